' Reads the installed Edge version from the registry and the OS bitness, then scans a fetched web
' page for a driver version starting with the same prefix. It shows whether the driver version
' recorded on MainTop is older than that version. Button7 downloads the matching zip into a Temp
' folder under the startup path through one WebClient that is reused across clicks. On success,
' the completion handler extracts the zip, puts msedgedriver.exe beside the application, records
' the version on MainTop, deletes Temp and closes the form. Label1 and Label2 carry the bitness
' and version that every later step reads, so the load order matters.
Imports System.IO
Imports System.Net
Imports System.IO.Compression
Imports System.ComponentModel
Public Class EGForm
    ''' <summary>
    ''' Created by the first download and kept for later ones, so its handlers are attached only
    ''' once; FormClosing detaches and disposes it.
    ''' </summary>
    Dim downloadClient As WebClient = Nothing
    ''' <summary>
    ''' Set by Button7 before the download starts and read by the completion handler as the archive
    ''' to extract.
    ''' </summary>
    Private fileName As String
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'EGバージョンを取り出す。
        'レジストリのキー
        Dim key As String = "HKEY_CURRENT_USER\SOFTWARE\Microsoft\Edge\BLBeacon"
        'レジストリのキー名
        Dim name As String = "Version"
        'レジストリの値を取得する
        Dim val As Object = My.Computer.Registry.GetValue(key, name, Nothing)
        ' Label2 is the version source for Form1_Load, Button4 and the download URL.
        Label2.Text = val
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'ビット確認
        If Environment.Is64BitOperatingSystem = True Then
            ' Button7 reads this back with Val to choose between the 64-bit and 32-bit archive.
            Label1.Text = 64
        Else
            Label1.Text = 32
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim CboAry(2) As String
        ' Centers this form over MainTop; the / result is a Double, converted back to an integer
        ' on assignment.
        Me.Left = MainTop.Left + (MainTop.Width - Me.Width) / 2
        Me.Top = MainTop.Top + (MainTop.Height - Me.Height) / 2
        Me.TopMost = True
        ' The probes run first because the following lines read Label2 and Label1.
        Button1_Click(Me, System.EventArgs.Empty)
        Button3_Click(Me, System.EventArgs.Empty)
        TextBox98.Text = Trim(Me.Label2.Text)
        TextBox99.Text = Trim(MainTop.TextBox99.Text)
        ' Keeps the first 10 characters as a search prefix, e.g. "120.0.2210.91" gives
        ' "120.0.2210".
        Label7.Text = Microsoft.VisualBasic.Left(Trim(Me.Label2.Text), 10)
        ' Must follow the Label7 assignment, since Button4 searches the page for Label7's text and
        ' fills TextBox1.
        Button4_Click(Me, System.EventArgs.Empty)
        ' The versions compare segment by segment, so "119.0.2151.105" ranks below "120.0.2210.91".
        CboAry(1) = Trim(TextBox99.Text)
        ' Index 0 of CboAry is never used.
        CboAry(2) = Trim(TextBox1.Text)
        Dim installed As Version = Nothing, latest As Version = Nothing
        ' Text that does not parse, such as text with letters, also leaves installed as Nothing.
        Version.TryParse(CboAry(1), installed)
        ' An empty TextBox1 gives no version, so Label9 (no update needed) is shown when the page
        ' gave no match; an empty TextBox99 counts as older than any version.
        If Version.TryParse(CboAry(2), latest) AndAlso (installed Is Nothing OrElse installed < latest) Then
            Label9.Visible = False
        Else
            Label9.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Fetches the page synchronously, so the form waits until the response arrives.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim ver As String, sIni As Integer
        Dim req As HttpWebRequest =
        CType(WebRequest.Create("https://developer.microsoft.com/ja-jp/microsoft-edge/tools/webdriver/"),
                  HttpWebRequest)
        ' GetResponse throws on a network failure or an HTTP error status: the error is shown and
        ' TextBox1 stays empty.
        Dim res As HttpWebResponse
        Try
            res = CType(req.GetResponse(), HttpWebResponse)
        Catch ex As WebException
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' The page is decoded as EUC-JP before searching.
        Dim enc = System.Text.Encoding.GetEncoding("euc-jp")
        Dim myStream As IO.Stream = res.GetResponseStream()
        Dim sr As New IO.StreamReader(myStream, enc)
        Dim html As String = sr.ReadToEnd()
        sr.Close()
        ' Label5 becomes 10 only when the full version text appears on the page; nothing else in
        ' this file reads Label5.
        If InStr(html, Trim(Me.Label2.Text)) > 0 Then
            Me.Label5.Text = 10
        End If
        ' The 10-character prefix finds a driver build even when its last segment differs from the
        ' browser's.
        ver = Trim(Me.Label7.Text)
        If InStr(html, Trim(ver)) > 0 Then
            'ドライバーのバージョンの書かれている箇所を1バイト目から検索して抽出
            sIni = Val(InStr(html, Trim(ver)))
            'バージョンの左端から数字と点の続く所までを抜き出し
            TextBox1.Text = System.Text.RegularExpressions.Regex.Match(Mid(html, sIni), "^\d+(\.\d+)*").Value
        End If



    End Sub

    ''' <summary>
    ''' Handlers are removed before CancelAsync, so the cancellation does not reach the completion
    ''' handler, which would show a message and call Close again.
    ''' </summary>
    Private Sub EGForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MainTop.ComboBox62.Text = "4.Microsoft Edge"
        If downloadClient IsNot Nothing Then
            RemoveHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
            RemoveHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
            downloadClient.CancelAsync()
            downloadClient.Dispose()
            downloadClient = Nothing
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Button7 stays disabled until the completion handler re-enables it; Button6 is the cancel
        ' button for this download.
        Button7.Enabled = False
        Button6.Enabled = True
        Label3.Visible = True
        Label4.Visible = True
        ProgressBar1.Visible = True
        Label6.Visible = True
        If Directory.Exists(Application.StartupPath & "\Temp\") = True Then

        Else
            Directory.CreateDirectory(Application.StartupPath & "\Temp\")
        End If
        'Befoer全ファイル消し
        Dim FD() As String = Directory.GetFiles(Application.StartupPath & "\Temp")
        For Each FFN As String In FD
            File.Delete(FFN)
        Next
        '#############################
        'ファイル保存先
        fileName = ""

        '##########################
        'ダウンロードされる方
        If Val(Me.Label1.Text) = 64 Then
            fileName = Application.StartupPath & "\Temp\edgedriver_win64.zip"
            ' The folder in the URL is the full browser version from Label2, not the version found
            ' in TextBox1.
            Dim DLURL As Uri = New Uri("https://msedgedriver.azureedge.net/" & Trim(Me.Label2.Text) & "/edgedriver_win64.zip")
            'ダウンロード処理
            If downloadClient Is Nothing Then
                downloadClient = New WebClient()
                AddHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
                AddHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
            End If
            ' Returns immediately; WebClient raises the progress and completion events through the
            ' UI synchronization context, so the handlers can update controls.
            downloadClient.DownloadFileAsync(DLURL, fileName)

        ElseIf Val(Me.Label1.Text) = 32 Then
            Dim DLURL As Uri = New Uri("https://msedgedriver.azureedge.net/" & Trim(Me.Label2.Text) & "/edgedriver_win32.zip")
            fileName = Application.StartupPath & "\Temp\edgedriver_win32.zip"
            If downloadClient Is Nothing Then
                downloadClient = New WebClient()
                AddHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
                AddHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
            End If
            downloadClient.DownloadFileAsync(DLURL, fileName)
        End If

    End Sub
    ''' <summary>
    ''' Button2 and Button6 share this handler; a cancelled download ends in the completion
    ''' handler's Cancelled branch, which closes the form.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button6.Click
        If downloadClient IsNot Nothing Then
            downloadClient.CancelAsync()
        End If
    End Sub
    'ダウンロード中の処理
    Private Sub downloadClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        'プログレスバーに値を設定
        If e.TotalBytesToReceive > 0 Then
            Me.ProgressBar1.Maximum = CInt(e.TotalBytesToReceive)
            Me.ProgressBar1.Value = CInt(e.BytesReceived)
        End If
        'ラベルに値を設定
        Me.Label4.Text = e.TotalBytesToReceive & " byte 中 " & _
                         e.BytesReceived & " byte 完了 "
        Me.Label6.Text = e.ProgressPercentage & " % 完了"
    End Sub
    'ダウンロード完了後の処理
    Private Sub downloadClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As ComponentModel.AsyncCompletedEventArgs)
        Dim DIRNAME As String
        If e.Cancelled = True Then
            ' A cancelled download closes the form without installing anything.
            MessageBox.Show("キャンセルされました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()

        ElseIf e.Error IsNot Nothing Then
            ' On error the form stays open, and the lines after the If re-enable Button7 for a
            ' retry.
            MessageBox.Show(e.Error.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("ダウンロードが完了しました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            '解凍する
            '32両方解凍後はtempの中に
            ZipFile.ExtractToDirectory(fileName, Application.StartupPath & "\Temp", System.Text.Encoding.GetEncoding("shift_jis"))
            ' Only one of the two archives exists, depending on which bitness was downloaded.
            If File.Exists(Application.StartupPath & "\Temp\edgedriver_win32.zip") = True Then
                File.Delete(Application.StartupPath & "\Temp\edgedriver_win32.zip")

            End If
            'ZIPファイルの削除
            If File.Exists(Application.StartupPath & "\Temp\edgedriver_win64.zip") = True Then
                File.Delete(Application.StartupPath & "\Temp\edgedriver_win64.zip")
            End If
            'メモの削除
            If Directory.Exists(Application.StartupPath & "\Temp\Driver_Notes") = True Then
                Directory.Delete(Application.StartupPath & "\Temp\Driver_Notes", True)
            End If
            'msedgedriver.exeの移動
            If File.Exists(Application.StartupPath & "\Temp\msedgedriver.exe") = True Then
                Dim newDriver As String = Application.StartupPath & "\Temp\msedgedriver.exe"
                ' File.Move throws if the target exists, so the installed driver goes first.
                'ファイルがあるときのみ効く
                If File.Exists(Application.StartupPath & "\msedgedriver.exe") = True Then
                    File.Delete(Application.StartupPath & "\msedgedriver.exe")
                End If
                File.Move(newDriver, Application.StartupPath & "\msedgedriver.exe")
                'Eageバージョンをメインフォームにセット
                MainTop.TextBox99.Text = Trim(Me.Label2.Text)

            End If
            'Tempの中にいるドライバーを解凍して親に移し後Temp削除
            DIRNAME = Application.StartupPath & "\Temp"
            ' Removes Temp recursively, including anything extraction left; Button7 recreates it
            ' on the next download.
            Directory.Delete(DIRNAME, True)
            '#####################

            'フォームを閉じる
            Me.Close()
        End If
        ' Reached in every branch once the message and any Close have returned.
        Button7.Enabled = True
        Button6.Enabled = False
    End Sub

   
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
