
''' <summary>
''' Starts the whole program through My.MyApplication.Run after preparing its registry settings,
''' then inspects MainTop once it is visible. StartProgram polls OpenForms with a timer that ticks
''' inside Run's message loop. It runs the check on the first visible MainTop and queues its Close
''' so Run can return. Settings are read back with GetSetting, which stores under the key held in
''' Settings.
''' </summary>
Public Class StartTests
    Const Settings As String = "Software\VB and VBA Program Settings\MicroSoftB"

    ' Runs the program as its start does (My.Application: splash, then MainTop) until MainTop
    ' shows, checks it while it is open, then closes it.
    Private Sub StartProgram(check As Action(Of MainTop))
        Dim top As MainTop = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' Only a visible MainTop counts, so one that has been created but
                               ' not yet shown is skipped.
                               top = Application.OpenForms.OfType(Of MainTop)().FirstOrDefault(Function(f) f.Visible)
                               If top Is Nothing Then Exit Sub
                               t.Stop()
                               check(top)
                               ' Close is queued rather than called, so it runs after this tick
                               ' handler has returned.
                               top.BeginInvoke(New Action(AddressOf top.Close))
                           End Sub
        t.Start()
        Call New KyoteiVote6.My.MyApplication().Run(New String() {})
        Assert.NotNull(top)
    End Sub

    <Fact>
    Sub FirstStartBeginsTheTrialAndOpensMainTop()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(Settings, False)
        Dim bangumiEnabled As Boolean
        StartProgram(Sub(top) bangumiEnabled = top.BangumiMenu.Enabled)
        Assert.True(bangumiEnabled)
        Assert.Equal(Format(Date.Now.AddDays(14), "yyyy/MM/dd"), GetSetting("MicroSoftB", "Settings", "KyoteiVote6data"))
        ' GetSetting returns the default 1234 only when nothing is stored, so this requires some
        ' serial other than 1234 to have been written.
        Assert.NotEqual("1234", GetSetting("MicroSoftB", "Settings", "SirealKyoteiVote6", "1234"))
    End Sub

    <Fact>
    Sub ExpiredTrialLeavesOnlyRegistration()
        SaveSetting("MicroSoftB", "Settings", "SirealKyoteiVote6", "12345678")
        SaveSetting("MicroSoftB", "Settings", "KyoteiVote6data", Format(Date.Now.AddDays(-1), "yyyy/MM/dd"))
        Ui.Answer(DialogResult.OK)
        Dim state As String = Nothing, enabled As String() = Nothing
        StartProgram(Sub(top)
                         state = top.KigenLabel.Text
                         enabled = top.MenuStrip1.Items.Cast(Of ToolStripItem).Where(Function(i) i.Enabled).Select(Function(i) i.Text).ToArray()
                     End Sub)
        Assert.Equal("10", state)
        Assert.Contains("期限切れ", Ui.Seen)
        Assert.Equal({"ユーザー登録"}, enabled)
    End Sub
End Class
