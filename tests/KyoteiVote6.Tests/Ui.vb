' Shared test helpers: pumping messages, answering modal message boxes, the data and web folders.
Public Module Ui
    ' Texts of the message boxes answered so far (cleared by Answer).
    Public ReadOnly Seen As New List(Of String)
    Private WithEvents answerer As Timer
    Private answerWith As DialogResult

    ' Lets queued window messages run for about ms milliseconds.
    Public Sub Pump(Optional ms As Integer = 200)
        Dim until = Date.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ' From now on every message box is answered with the button that gives result (or its only button).
    Public Sub Answer(result As DialogResult)
        answerWith = result
        Seen.Clear()
        answerer?.Stop()
        ' A new timer each time: it ticks in the message loop of the thread that asks.
        answerer = New Timer With {.Interval = 100}
        answerer.Start()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.GetType().Name.Contains("MessageBox") Then Continue For
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            Seen.Add(String.Join(" ", f.Controls.OfType(Of Control).Where(Function(c) Not TypeOf c Is Button).Select(Function(c) c.Text)) & f.Text)
            ' Mono's boxes don't give every button its DialogResult: its text names it too.
            Dim b = If(buttons.FirstOrDefault(Function(x) x.DialogResult = answerWith OrElse x.Text.Replace("&", "") = answerWith.ToString()), buttons.FirstOrDefault())
            If b IsNot Nothing Then b.PerformClick() Else f.Close()
        Next
    End Sub

    ' The program's data folder, Left(StartupPath, 2) & "\Vote6\", as a path for the tests.
    Public Function VoteDir() As String
        Return Strings.Left(Application.StartupPath, 2) & "/Vote6/"
    End Function

    ' Puts a file where the web stand-in serves it as http(s)://host/path.
    Public Sub Serve(host As String, path As String, data As Byte())
        Dim f = IO.Path.Combine(Environment.GetEnvironmentVariable("VOTE6_WEBROOT"), host, path.TrimStart("/"c))
        Directory.CreateDirectory(IO.Path.GetDirectoryName(f))
        File.WriteAllBytes(f, data)
    End Sub

    ' Packs files into an LZH archive with jlha and returns its bytes.
    Public Function Lzh(ParamArray files As String()) As Byte()
        Dim dir = IO.Path.GetDirectoryName(files(0))
        Dim arc = IO.Path.Combine(dir, "pack.lzh")
        File.Delete(arc)
        Dim p = Process.Start(New ProcessStartInfo("jlha", "a pack.lzh " & String.Join(" ", files.Select(Function(f) IO.Path.GetFileName(f)))) With {.WorkingDirectory = dir, .UseShellExecute = False})
        p.WaitForExit()
        Return File.ReadAllBytes(arc)
    End Function
End Module
