Imports KyoteiVote6

Public Class StartTests
    Const Settings As String = "Software\VB and VBA Program Settings\MicroSoftB"

    ' Runs the program as its start does (My.Application: splash, then MainTop) until MainTop
    ' shows, then hands MainTop to check and closes it.
    Private Function StartProgram() As MainTop
        Dim top As MainTop = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               top = Application.OpenForms.OfType(Of MainTop)().FirstOrDefault(Function(f) f.Visible)
                               If top Is Nothing Then Exit Sub
                               t.Stop()
                               top.BeginInvoke(New Action(AddressOf top.Close))
                           End Sub
        t.Start()
        Call New KyoteiVote6.My.MyApplication().Run(New String() {})
        Return top
    End Function

    <Fact>
    Sub FirstStartBeginsTheTrialAndOpensMainTop()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(Settings, False)
        Dim top = StartProgram()
        Assert.NotNull(top)
        Assert.Equal(Format(Date.Now.AddDays(14), "yyyy/MM/dd"), GetSetting("MicroSoftB", "Settings", "KyoteiVote6data"))
        Assert.NotEqual("1234", GetSetting("MicroSoftB", "Settings", "SirealKyoteiVote6", "1234"))
        Assert.True(top.BangumiMenu.Enabled)
    End Sub

    <Fact>
    Sub ExpiredTrialLeavesOnlyRegistration()
        SaveSetting("MicroSoftB", "Settings", "SirealKyoteiVote6", "12345678")
        SaveSetting("MicroSoftB", "Settings", "KyoteiVote6data", Format(Date.Now.AddDays(-1), "yyyy/MM/dd"))
        Ui.Answer(DialogResult.OK)
        Dim top = StartProgram()
        Assert.Equal("10", top.KigenLabel.Text)
        Assert.Contains("期限切れ", Ui.Seen)
        Assert.Equal({top.UserFormMenu}, top.MenuStrip1.Items.Cast(Of ToolStripItem).Where(Function(i) i.Enabled))
    End Sub
End Class
