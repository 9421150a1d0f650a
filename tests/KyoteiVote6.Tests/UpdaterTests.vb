' The updater (003 Form1): download KyoteiVote6UP.lzh, extract it into <drive>\Vote6\, install KyoteiVote6.exe beside it.
Public Class UpdaterTests
    ReadOnly installed As String = Path.Combine(Application.StartupPath, "KyoteiVote6.exe")
    ReadOnly archive As String = Ui.VoteDir() & "Temp/KyoteiVote6UP.lzh"

    ''' <summary>
    ''' Every message box is answered with OK before the form shows, then Button7 starts the update.
    ''' </summary>
    Private Function Start() As KyoteiVote6VerUp2.Form1
        Ui.Answer(DialogResult.OK)
        Dim f = KyoteiVote6VerUp2.My.MyProject.Forms.Form1
        f.Show()
        f.Button7.PerformClick()
        Return f
    End Function

    <Fact>
    Sub UpdateInstallsTheProgramFromTheArchive()
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "v6up")).FullName
        ' The test assembly is packed as KyoteiVote6.exe, so the installed bytes can be compared
        ' with known content.
        File.Copy(GetType(KyoteiVote6.MainTop).Assembly.Location, Path.Combine(dir, "KyoteiVote6.exe"), True)
        Ui.Serve("download.example", "vote6/KyoteiVote6UP.lzh", Ui.Lzh(Path.Combine(dir, "KyoteiVote6.exe")))
        Dim f = Start()
        DriverTests.WaitFor(Function() File.Exists(installed))
        Assert.Equal(File.ReadAllBytes(Path.Combine(dir, "KyoteiVote6.exe")), File.ReadAllBytes(installed))
        ' Both the downloaded archive and the copy extracted into the Vote6 folder must be gone
        ' after installing.
        Assert.False(File.Exists(archive) Or File.Exists(Ui.VoteDir() & "KyoteiVote6.exe"))
        Assert.False(f.Button7.Visible)
        f.Close()
        File.Delete(installed)
    End Sub

    <Fact>
    Sub CancelledUpdateDropsThePartialArchive()
        ' The archive is 20,000,001 zero bytes, about 20 MB, so the download is still running when
        ' Button6 cancels it.
        Ui.Serve("download.example", "vote6/KyoteiVote6UP.lzh", New Byte(20000000) {})
        ' This marker text must survive the cancelled update unchanged.
        File.WriteAllText(installed, "installed")
        Dim f = Start()
        f.Button6.PerformClick()
        DriverTests.WaitFor(Function() f.IsDisposed)
        Assert.True(f.IsDisposed)
        Assert.False(File.Exists(archive))
        Assert.Equal("installed", File.ReadAllText(installed))
        File.Delete(installed)
    End Sub
End Class
