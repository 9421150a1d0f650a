Imports System.Net
Imports System.IO
Imports System.IO.Compression.DeflateStream
Imports System.Net.ServicePointManager
Imports System.Runtime.InteropServices

Public Class Form1
    Private downloadClient As WebClient = Nothing

    Private fileName As String

    Private Declare Function Unlha Lib "unlha32.dll" (ByVal hWindows As IntPtr, ByVal CmdLine As String, ByVal Console As String, ByVal size As Integer) As Integer
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next

        If Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName).Length > 1 Then

            End

        End If

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        End
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)
        On Error Resume Next

        Dim strdrive As String

        strdrive = Strings.Left(Application.StartupPath, 2)

        If System.IO.File.Exists(Application.StartupPath & "\KyoteiVote6.exe") = True Then
            System.IO.File.Delete(Application.StartupPath & "\KyoteiVote6.exe")

        End If

        If System.IO.Directory.Exists(strdrive & "\Vote6\Temp\") = True Then
        Else

            System.IO.Directory.CreateDirectory(strdrive & "\Vote6\Temp\")

        End If


        Dim ZIP_DownLoadUrl, ZipPath As String
        Dim filesname As String() = System.IO.Directory.GetFiles(strdrive & "\Vote6\Temp")

        For Each filename As String In filesname

            File.Delete(filename)

        Next

        'ダウンロードするファイルのURL
        ZIP_DownLoadUrl = "https://download.example/vote6/KyoteiVote6UP.lzh"

        ZipPath = strdrive & "\Vote6\Temp\KyoteiVote6UP.lzh"

        'ダウンロードするファイルのURLを作成する
        Dim imageUrl As Net.HttpWebRequest = CType(WebRequest.Create(ZIP_DownLoadUrl), Net.HttpWebRequest)
        'サーバーからの応答を受信するためのHttpWebResponseを取得
        Dim webRes As Net.HttpWebResponse = CType(imageUrl.GetResponse(), Net.HttpWebResponse)
        '応答データを受信するためのストリームを取得
        Dim imageStream As IO.Stream = webRes.GetResponseStream()

        Dim fs As New System.IO.FileStream(ZipPath, IO.FileMode.Create, IO.FileAccess.Write)
        Dim data As Integer
        Do
            data = imageStream.ReadByte()
            If data = -1 Then
                Exit Do
            End If
            fs.WriteByte(Convert.ToByte(data))
        Loop
        'ストリームを閉じる
        fs.Close()
        imageStream.Close()

        Threading.Thread.Sleep(2000)

        Dim buff As New String(" "c, 256)
        Dim CMD As String

        CMD = "e -n -jc " & strdrive & "\Vote6\Temp\KyoteiVote6UP.lzh " & strdrive & "\Vote6\"
        '解凍実行

        Unlha(Handle, CMD, buff, 256)

        If System.IO.File.Exists(strdrive & "\Vote6\KyoteiVote6.exe") = True Then
            System.IO.File.Move(strdrive & "\Vote6\KyoteiVote6.exe", Application.StartupPath & "\KyoteiVote6.exe")
            System.IO.File.Delete(strdrive & "\Vote6\KyoteiVote6.exe")
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        If downloadClient IsNot Nothing AndAlso downloadClient.IsBusy Then
            Exit Sub
        End If

        Dim strdrive As String

        strdrive = Strings.Left(Application.StartupPath, 2)

        Button6.Enabled = True
        Label4.Visible = True
        ProgressBar1.Visible = True
        Label7.Visible = True

        Dim uri As System.Uri

        If System.IO.Directory.Exists(strdrive & "\Vote6\Temp\") = True Then
        Else

            System.IO.Directory.CreateDirectory(strdrive & "\Vote6\Temp\")

        End If

        Dim filesname As String() = System.IO.Directory.GetFiles(strdrive & "\Vote6\Temp")

        For Each filename As String In filesname

            File.Delete(filename)

        Next

        fileName = strdrive & "\Vote6\Temp\KyoteiVote6UP.lzh"

        'ダウンロードするファイルのURL
        uri = New System.Uri("https://download.example/vote6/KyoteiVote6UP.lzh")

        If downloadClient Is Nothing Then
            downloadClient = New WebClient
            AddHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
            AddHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
        End If

        downloadClient.DownloadFileAsync(uri, fileName)

    End Sub
    Private Sub downloadClient_DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs)

        If e.TotalBytesToReceive > 0 Then
            ProgressBar1.Maximum = CInt(e.TotalBytesToReceive)
            ProgressBar1.Value = CInt(e.BytesReceived)
        End If
        Label4.Text = e.TotalBytesToReceive & " byte 中 " & e.BytesReceived & " byte 完了 "
        Label7.Text = e.ProgressPercentage & " % 完了"

    End Sub
    Private Sub downloadClient_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)

        Dim strdrive As String

        strdrive = Strings.Left(Application.StartupPath, 2)
        If e.Cancelled = True Then

            MessageBox.Show("キャンセルされました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            If System.IO.File.Exists(strdrive & "\Vote6\Temp\KyoteiVote6UP.lzh") = True Then
                System.IO.File.Delete(strdrive & "\Vote6\Temp\KyoteiVote6UP.lzh")
            End If

            Me.Close()

            Exit Sub
        End If

        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        MessageBox.Show("ダウンロードが完了しました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        Threading.Thread.Sleep(1000)

        Dim buff As New String(" "c, 256)
        Dim CMD As String

        CMD = "e -n -jc " & strdrive & "\Vote6\Temp\KyoteiVote6UP.lzh " & strdrive & "\Vote6\"
        '解凍実行

        Dim ret As Integer
        Try
            ret = Unlha(Handle, CMD, buff, 256)
        Catch ex As Exception
            ret = -1
        End Try
        If ret <> 0 Then
            MessageBox.Show("解凍に失敗しました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The completion panel shows only once the archive is extracted.
        ProgressBar1.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        GroupBox1.Location = New System.Drawing.Point(12, 2)
        If System.IO.File.Exists(strdrive & "\Vote6\Temp\KyoteiVote6UP.lzh") = True Then
            System.IO.File.Delete(strdrive & "\Vote6\Temp\KyoteiVote6UP.lzh")
        End If
        Button6.Enabled = False
        If System.IO.File.Exists(strdrive & "\Vote6\KyoteiVote6.exe") = True Then
            If System.IO.File.Exists(Application.StartupPath & "\KyoteiVote6.exe") = True Then
                System.IO.File.Delete(Application.StartupPath & "\KyoteiVote6.exe")
            End If
            System.IO.File.Move(strdrive & "\Vote6\KyoteiVote6.exe", Application.StartupPath & "\KyoteiVote6.exe")
            System.IO.File.Delete(strdrive & "\Vote6\KyoteiVote6.exe")
        Else
        End If

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        If downloadClient IsNot Nothing Then
            downloadClient.CancelAsync()
        End If

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        On Error Resume Next
        Dim ret As DialogResult = MessageBox.Show("KyoteiVote6を起動しますか　?",
        "確認",
        MessageBoxButtons.YesNo,
        MessageBoxIcon.Information,
        MessageBoxDefaultButton.Button2)
        If ret = DialogResult.Yes Then
            Process.Start(System.IO.Path.Combine(Application.StartupPath, "KyoteiVote6.exe"))
            End
        Else
            End

        End If

    End Sub
End Class
