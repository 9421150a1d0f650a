Imports System.IO
Imports System.Net
Imports System.IO.Compression
Public Class FirefoxForm
    ''' <summary>
    ''' Created on the first download and reused on later clicks, so its two handlers are attached
    ''' only once. It is set back to Nothing only when the form closes.
    ''' </summary>
    Dim downloadClient As WebClient = Nothing
    ''' <summary>
    ''' Full path of the zip being downloaded. The completion handler reads it to extract the
    ''' archive, so it is assigned before DownloadFileAsync starts.
    ''' </summary>
    Dim fileName As String

    Private Sub FirefoxForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Centres the dialog over MainTop. For example, MainTop at Left 100 with Width 800 and
        ' this form 400 wide gives Left = 100 + (800 - 400) / 2 = 300.
        Me.Left = MainTop.Left + (MainTop.Width - Me.Width) / 2
        Me.Top = MainTop.Top + (MainTop.Height - Me.Height) / 2
        Me.TopMost = True
        ' TextBox1 gets the version to download from MainTop.TextBox105, and TextBox104 gets the
        ' version recorded as installed. Label9 is shown only when the two match after trimming.
        TextBox1.Text = Trim(MainTop.TextBox105.Text)
        TextBox104.Text = Trim(MainTop.TextBox104.Text)
        If Trim(TextBox1.Text) = Trim(TextBox104.Text) Then
            Label9.Visible = True
        End If

    End Sub

    Private Sub FirefoxForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including the Me.Close calls in the completion handler. The
        ' handlers are removed before CancelAsync, so a cancelled transfer's completion event is
        ' not handled by this closing form.
        MainTop.ComboBox62.Text = "3.Firefox"
        If downloadClient IsNot Nothing Then
            RemoveHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
            RemoveHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
            downloadClient.CancelAsync()
            downloadClient.Dispose()
            downloadClient = Nothing
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim DirArray As String()
        Dim File As String
        Dim Downloads As Uri

        ' The cancel button is enabled while a download may be running. The completion handler
        ' swaps both buttons back.
        Button1.Enabled = False
        Button2.Enabled = True
        Label3.Visible = True
        Label4.Visible = True
        ProgressBar1.Visible = True
        Label6.Visible = True

        ' Makes sure Temp exists and holds no files. ZipFile.ExtractToDirectory throws when a
        ' target file already exists, so leftover files are deleted first. Subfolders are not
        ' removed here.
        If Directory.Exists(Application.StartupPath & "\Temp\") = True Then
        Else
            Directory.CreateDirectory(Application.StartupPath & "\Temp\")
        End If
        DirArray = Directory.GetFiles(Application.StartupPath & "\Temp")
        For Each File In DirArray
            IO.File.Delete(File)
        Next File

        ' Label1 picks the build: 32 fetches the win32 zip and 64 the win64 zip. Any other value
        ' starts no download. Val reads the leading number, so text such as "64bit" counts as 64.
        If Val(Label1.Text) = 32 Then
            ' The release tag in the URL and the local file name both embed the same trimmed
            ' version from MainTop.TextBox105.
            Downloads = New Uri("https://github.com/mozilla/geckodriver/releases/download/v" & Trim(MainTop.TextBox105.Text) & "/geckodriver-v" & Trim(MainTop.TextBox105.Text) & "-win32.zip")
            'ダウンロードファイル名
            fileName = Application.StartupPath & "\Temp\geckodriver-v" & Trim(MainTop.TextBox105.Text) & "-win32.zip"
            If downloadClient Is Nothing Then
                downloadClient = New WebClient
                AddHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
                AddHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
            End If
            ' Returns at once. Progress and the final result arrive through the two handlers
            ' attached above.
            downloadClient.DownloadFileAsync(Downloads, fileName)

        ElseIf Val(Label1.Text) = 64 Then

            Downloads = New Uri("https://github.com/mozilla/geckodriver/releases/download/v" & Trim(MainTop.TextBox105.Text) & "/geckodriver-v" & Trim(MainTop.TextBox105.Text) & "-win64.zip")
            'ダウンロードファイル名
            fileName = Application.StartupPath & "\Temp\geckodriver-v" & Trim(MainTop.TextBox105.Text) & "-win64.zip"
            If downloadClient Is Nothing Then
                downloadClient = New WebClient
                AddHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
                AddHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
            End If
            downloadClient.DownloadFileAsync(Downloads, fileName)

        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If downloadClient IsNot Nothing Then
            ' A cancelled download still raises DownloadFileCompleted, with e.Cancelled set; that
            ' handler shows a notice and closes the form.
            downloadClient.CancelAsync()
        End If
    End Sub

    Private Sub downloadClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
        ' TotalBytesToReceive is -1 when the server sends no length, so the bar moves only when
        ' the size is known. Maximum is set before Value so that Value stays within range.
        If e.TotalBytesToReceive > 0 Then
            ProgressBar1.Maximum = CInt(e.TotalBytesToReceive)
            ProgressBar1.Value = CInt(e.BytesReceived)
        End If
        Label4.Text = CStr(e.TotalBytesToReceive) & " byte 中 " & CStr(e.BytesReceived) & " byte 完了 "
        Label6.Text = CStr(e.ProgressPercentage) & " % 完了"
    End Sub

    Private Sub downloadClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        If e.Cancelled Then
            MessageBox.Show("キャンセルされました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        ElseIf e.Error Is Nothing Then
            MessageBox.Show("ダウンロードが完了しました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Entry names are decoded as Shift_JIS. Afterwards both possible zip names are checked
            ' and deleted, since either build may be the one that was downloaded.
            ZipFile.ExtractToDirectory(fileName, Application.StartupPath & "\Temp", System.Text.Encoding.GetEncoding("shift_jis"))
            If IO.File.Exists(Application.StartupPath & "\Temp\geckodriver-v" & Trim(MainTop.TextBox105.Text) & "-win32.zip") Then
                IO.File.Delete(Application.StartupPath & "\Temp\geckodriver-v" & Trim(MainTop.TextBox105.Text) & "-win32.zip")
            End If
            If IO.File.Exists(Application.StartupPath & "\Temp\geckodriver-v" & Trim(MainTop.TextBox105.Text) & "-win64.zip") Then
                IO.File.Delete(Application.StartupPath & "\Temp\geckodriver-v" & Trim(MainTop.TextBox105.Text) & "-win64.zip")
            End If

            ' File.Move fails if the destination exists, so any old geckodriver.exe beside the
            ' application is deleted first. MainTop.TextBox104 then records the version just
            ' installed.
            If IO.File.Exists(Application.StartupPath & "\Temp\geckodriver.exe") Then
                Dim moveF As String = Application.StartupPath & "\Temp\geckodriver.exe"
                If IO.File.Exists(Application.StartupPath & "\geckodriver.exe") Then
                    IO.File.Delete(Application.StartupPath & "\geckodriver.exe")
                End If
                IO.File.Move(moveF, Application.StartupPath & "\geckodriver.exe")
                MainTop.TextBox104.Text = Trim(MainTop.TextBox105.Text)
            End If
            ' Deletes Temp and everything in it. The next download click recreates the folder.
            Dim Directory As String = Application.StartupPath & "\Temp"    '削除するフォルダのパス
            System.IO.Directory.Delete(Directory, True)
            Me.Close()

        Else
            ' On an error the form stays open, and the buttons below are reset so the user can try
            ' again.
            MessageBox.Show(e.Error.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Button1.Enabled = True
        Button2.Enabled = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Closing raises FormClosing, which cancels and disposes any download still running.
        Me.Close()
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

    End Sub

    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click

    End Sub

    Private Sub TextBox104_TextChanged(sender As Object, e As EventArgs) Handles TextBox104.TextChanged

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label386_Click(sender As Object, e As EventArgs) Handles Label386.Click

    End Sub
End Class
