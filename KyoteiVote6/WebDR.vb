Imports System.IO
Imports System.Net
Public Class WebDR
    ''' <summary>
    ''' Created on the first start click and then reused. FormClosing unhooks, cancels and disposes
    ''' it, then sets it back to Nothing.
    ''' </summary>
    Private downloadClient As WebClient = Nothing
    Private fileName As String

    Private Sub WebDR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Centres this window over MainTop. The "/" gives a Double, which is converted to Integer
        ' on assignment.
        Me.Left = MainTop.Left + (MainTop.Width - Me.Width) / 2
        Me.Top = MainTop.Top + (MainTop.Height - Me.Height) / 2
        Me.TopMost = True

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Enabled = False
        Button2.Enabled = True

        Label3.Visible = True
        Label4.Visible = True
        ProgressBar1.Visible = True
        Label3.Visible = True

        ' Temp is deleted and recreated so extraction starts in an empty folder, because
        ' ExtractToDirectory throws if a file it writes already exists.
        If Directory.Exists(Application.StartupPath & "\Temp\") Then
            Dim FOLDERNAME2 As String = Application.StartupPath & "\Temp"
            Directory.Delete(FOLDERNAME2, True) 'Temp

        End If


        If Directory.Exists(Application.StartupPath & "\Temp\") Then


        Else

            Directory.CreateDirectory(Application.StartupPath & "\Temp\")
        End If

        For Each stFileName As String In System.IO.Directory.GetFiles(Application.StartupPath & "\Temp")
            System.IO.File.Delete(stFileName)
        Next

        fileName = Application.StartupPath & "\Temp\SeleniumWebDriver.zip" 'ダウンロードするファイル名
        Dim url As New Uri("https://www.nuget.org/api/v2/package/Selenium.WebDriver/") 'ファイルのURL

        ' The handlers are attached only when the client is created, so a second download does not
        ' raise each callback twice.
        If downloadClient Is Nothing Then
            downloadClient = New WebClient
            AddHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
            AddHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted

        End If

        ' Returns immediately. Progress and the final result arrive through the two handlers
        ' below, and Button2 can cancel in the meantime.
        downloadClient.DownloadFileAsync(url, fileName)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If downloadClient IsNot Nothing Then

            downloadClient.CancelAsync()

        End If

    End Sub

    Private Sub downloadClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        ' When the server sends no length, TotalBytesToReceive is -1. In that case the bar is left
        ' alone, but the label still shows -1 as the total.
        If e.TotalBytesToReceive > 0 Then
            ProgressBar1.Maximum = CInt(e.TotalBytesToReceive)
            ProgressBar1.Value = CInt(e.BytesReceived)
        End If

        Label4.Text = CType(e.TotalBytesToReceive, String) & " byte 中 " & CType(e.BytesReceived, String) & " byte 完了 "

    End Sub

    Private Sub downloadClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        ' A cancel closes the form. An error only shows its message and leaves the form open, with
        ' the buttons reset below so the user can retry.
        If e.Cancelled Then


            MessageBox.Show("キャンセルされました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)


            Me.Close()

        ElseIf e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else


            MessageBox.Show("ダウンロードが完了しました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)


            ' The package is a zip archive. Its entry names are decoded as Shift_JIS and extracted
            ' beside the zip in Temp.
            Compression.ZipFile.ExtractToDirectory(fileName, Application.StartupPath & "\Temp", System.Text.Encoding.GetEncoding("shift_jis")) '解凍

            ' Only the netstandard2.0 build of WebDriver.dll is copied out. An existing copy
            ' beside the executable is deleted first, because File.Move throws when the
            ' destination exists.
            If File.Exists(Application.StartupPath & "\Temp\lib\netstandard2.0\WebDriver.dll") Then
                ' This local fileName hides the field holding the zip path.
                Dim fileName As String = Application.StartupPath & "\Temp\lib\netstandard2.0\WebDriver.dll"
                '移動元と移動先の指定をすると上の階層へ移動(切り取り)してくれる
                If File.Exists(Application.StartupPath & "\WebDriver.dll") Then
                    File.Delete(Application.StartupPath & "\WebDriver.dll")
                End If
                File.Move(fileName, Application.StartupPath & "\WebDriver.dll")

            End If

            ' Removes the whole Temp folder, including the downloaded zip and the other extracted
            ' files.
            Dim FOLDERNAME2 As String = Application.StartupPath & "\Temp"
            Directory.Delete(FOLDERNAME2, True) 'Temp
            Me.Close()

        End If
        Button1.Enabled = True
        Button2.Enabled = False


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub WebDR_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Any way of closing resets ComboBox62 to the Edge entry. The handlers are removed before
        ' CancelAsync, so the cancelled completion does not show a message or call Close again.
        MainTop.ComboBox62.Text = "4.Microsoft Edge"
        If downloadClient IsNot Nothing Then
            RemoveHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
            RemoveHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
            downloadClient.CancelAsync()
            downloadClient.Dispose()
            downloadClient = Nothing
        End If


    End Sub
End Class
