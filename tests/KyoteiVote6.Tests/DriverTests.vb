' The browser check and driver downloads (Form5, FirefoxForm, EGForm, WebDR, Win7DR), opened as MainTop opens them.
Public Class DriverTests
    ReadOnly top As MainTop = KyoteiVote6.My.MyProject.Forms.MainTop
    ReadOnly bits As String = If(Environment.Is64BitOperatingSystem, "64", "32")

    Sub New()
        top.ComboBox62.SelectedIndex = -1
        Ui.Answer(DialogResult.OK)
        ' Each download test finds its driver only if this run put it there.
        For Each name In {"geckodriver.exe", "msedgedriver.exe", "WebDriver.dll"}
            File.Delete(Path.Combine(Application.StartupPath, name))
        Next
    End Sub

    ' Pumps messages until done() holds (at most 20 s).
    Friend Shared Sub WaitFor(done As Func(Of Boolean))
        Dim until = Date.Now.AddSeconds(20)
        Do While Not done() AndAlso Date.Now < until
            Ui.Pump(100)
        Loop
    End Sub

    ' A zip holding the named entries, each with its own name as content.
    Private Shared Function Zip(ParamArray entries As String()) As Byte()
        Dim dir = Path.Combine(Path.GetTempPath(), "v6zip")
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        For Each e In entries
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(dir, "in", e)))
            File.WriteAllText(Path.Combine(dir, "in", e), e)
        Next
        IO.Compression.ZipFile.CreateFromDirectory(Path.Combine(dir, "in"), Path.Combine(dir, "a.zip"))
        Return File.ReadAllBytes(Path.Combine(dir, "a.zip"))
    End Function

    Private Function Beside(name As String) As Boolean
        Return File.Exists(Path.Combine(Application.StartupPath, name))
    End Function

    Private Function Browser(hasChrome As Boolean) As Form5
        Using key = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Clients\StartMenuInternet")
            key.CreateSubKey("Microsoft Edge").Close()
            If hasChrome Then key.CreateSubKey("Google Chrome").Close() Else key.DeleteSubKeyTree("Google Chrome", False)
        End Using
        Dim f As New Form5
        f.Show()
        f.Label3.Text = 2
        Return f
    End Function

    <Fact>
    Sub ChromeInstalledClosesTheCheck()
        Dim f = Browser(True)
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Clients\StartMenuInternet\Google Chrome")
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Sub NoChromeAsksAndFallsBackToEdge()
        Dim f = Browser(False)
        Assert.Equal(FormWindowState.Normal, f.WindowState)
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal("4.Microsoft Edge", top.ComboBox62.Text)
    End Sub

    <Fact>
    Sub FirefoxDriverIsInstalledAndItsVersionKept()
        top.TextBox105.Text = "0.34.0"
        Ui.Serve("github.com", "mozilla/geckodriver/releases/download/v0.34.0/geckodriver-v0.34.0-win" & bits & ".zip", Zip("geckodriver.exe"))
        top.FirefoxFormMenu.PerformClick()
        Dim f = Application.OpenForms.OfType(Of FirefoxForm).Single()
        f.Button1.PerformClick()
        WaitFor(Function() f.IsDisposed)
        Assert.True(Beside("geckodriver.exe"))
        Assert.Equal("0.34.0", top.TextBox104.Text)
        Assert.Equal("3.Firefox", top.ComboBox62.Text)
    End Sub

    Private Function Edge(installed As String, Optional latest As String = "120.0.2210.91") As EGForm
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Microsoft\Edge\BLBeacon", "Version", "120.0.2210.91")
        Ui.Serve("developer.microsoft.com", "ja-jp/microsoft-edge/tools/webdriver/index.html", Text.Encoding.ASCII.GetBytes("<td>Version: " & latest & ": x64</td>"))
        top.TextBox99.Text = installed
        top.EGFormMenu.PerformClick()
        Return Application.OpenForms.OfType(Of EGForm).Single()
    End Function

    <Fact>
    Sub EdgeDriverUpdateIsInstalledAndItsVersionKept()
        Ui.Serve("msedgedriver.azureedge.net", "120.0.2210.91/edgedriver_win" & bits & ".zip", Zip("msedgedriver.exe", "Driver_Notes/credits.html"))
        ' Its last segment has more digits than the latest's: the versions still rank by segment.
        Dim f = Edge("119.0.2151.105")
        Assert.Equal("120.0.2210.91", f.TextBox1.Text)
        Assert.False(f.Label9.Visible)
        f.Button7.PerformClick()
        WaitFor(Function() f.IsDisposed)
        Assert.True(Beside("msedgedriver.exe"))
        Assert.Equal("120.0.2210.91", top.TextBox99.Text)
        Assert.Equal("4.Microsoft Edge", top.ComboBox62.Text)
    End Sub

    <Fact>
    Sub EdgeDriverDownloadCanBeCancelled()
        Ui.Serve("msedgedriver.azureedge.net", "120.0.2210.91/edgedriver_win" & bits & ".zip", New Byte(20000000) {})
        Dim f = Edge("120.0.2210.91")
        Assert.True(f.Label9.Visible)
        File.WriteAllText(Path.Combine(Application.StartupPath, "msedgedriver.exe"), "installed")
        f.Button7.PerformClick()
        f.Button6.PerformClick()
        WaitFor(Function() f.IsDisposed)
        Assert.True(f.IsDisposed)
        Assert.True(Beside("msedgedriver.exe"))
    End Sub

    ' A latest version whose last segment has three digits is read whole and offered.
    <Fact>
    Sub EdgeDriverVersionIsReadWhole()
        Dim f = Edge("120.0.2210.91", "120.0.2210.133")
        Assert.Equal("120.0.2210.133", f.TextBox1.Text)
        Assert.False(f.Label9.Visible)
        f.Close()
    End Sub

    ' Without the driver page the form still opens, after showing the error.
    <Fact>
    Sub EdgeFormOpensWithoutTheDriverPage()
        File.Delete(Path.Combine(Environment.GetEnvironmentVariable("VOTE6_WEBROOT"), "developer.microsoft.com/ja-jp/microsoft-edge/tools/webdriver/index.html"))
        top.EGFormMenu.PerformClick()
        Application.OpenForms.OfType(Of EGForm).Single().Close()
        Assert.Equal(1, Ui.Seen.Count)
    End Sub

    <Fact>
    Sub WebDriverIsTakenFromTheNuGetPackage()
        Ui.Serve("www.nuget.org", "api/v2/package/Selenium.WebDriver/index.html", Zip("lib/netstandard2.0/WebDriver.dll", "Selenium.WebDriver.nuspec"))
        top.WebDRMenu.PerformClick()
        Dim f = Application.OpenForms.OfType(Of WebDR).Single()
        f.Button1.PerformClick()
        WaitFor(Function() f.IsDisposed)
        Assert.True(Beside("WebDriver.dll"))
        Assert.Equal("4.Microsoft Edge", top.ComboBox62.Text)
    End Sub

    <Fact>
    Sub Windows7DriversAreUnpackedBesideTheProgram()
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "v6w7")).FullName
        File.WriteAllText(Path.Combine(dir, "WebDriver.dll"), "dll")
        File.WriteAllText(Path.Combine(dir, "msedgedriver.exe"), "exe")
        Ui.Serve("files.example", "drivers/Windows7DR" & bits & ".lzh", Ui.Lzh(Path.Combine(dir, "WebDriver.dll"), Path.Combine(dir, "msedgedriver.exe")))
        top.Win7DRMenu.PerformClick()
        Dim f = Application.OpenForms.OfType(Of Win7DR).Single()
        f.Button1.PerformClick()
        WaitFor(Function() f.IsDisposed)
        Assert.True(Beside("WebDriver.dll") And Beside("msedgedriver.exe"))
        Assert.Equal("4.Microsoft Edge", top.ComboBox62.Text)
    End Sub
End Class
