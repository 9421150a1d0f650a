Imports System.IO
Imports System.Net
Imports System.Windows.Forms

Public Class Win7DR
    Private downloadClient As WebClient = Nothing
    Dim fileName As String
    Dim N As Integer
    Private Declare Function Unlha Lib "unlha32.dll" _
                               Alias "Unlha" _
                               (ByVal hWindows As IntPtr,
                                ByVal CmdLine As String,
                                ByVal Console As String,
                                ByVal size As Integer) As Integer
    Private Sub Win7DR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dTop As Double
        Dim dLeft As Double

        dTop = (MainTop.Width - Me.Width) / 2
        Me.Left = MainTop.Left + dTop

        dLeft = (MainTop.Height - Me.Height) / 2
        Me.Top = MainTop.Top + dLeft
        Me.TopMost = True
        'OSの種類に応じた処理
        If (Environment.Is64BitOperatingSystem) Then
            'x64bitOS
            N = 64
        Else
            'x32bitOS
            N = 32
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '解凍先の一次フォルダを作成する
        Dim path As String
        Button1.Enabled = False
        Button2.Enabled = True
        Label3.Visible = True
        Label4.Visible = True
        ProgressBar1.Visible = True
        Label3.Visible = True
        Label6.Visible = True

        '解凍先一時フォルダの削除
        If (IO.Directory.Exists(Application.StartupPath & "\Temp\")) Then
            path = Application.StartupPath & "\Temp"
            IO.Directory.Delete(path, True)
        End If
        If (IO.Directory.Exists(Application.StartupPath & "\Temp\")) Then

        Else
            IO.Directory.CreateDirectory(Application.StartupPath & "\Temp\")
        End If
        For Each f In System.IO.Directory.GetFiles(Application.StartupPath & "\Temp")
            '一時フォルダに同様のファイルが存在する時は削除する
            System.IO.File.Delete(f)
        Next
        If (N = 32) Then
            'ダウンロードするファイルの名前
            fileName = Application.StartupPath & "\Temp\Windows7DR32.lzh"
            'ダウンロードするファイルのURI
            Dim target As New Uri("https://files.example/drivers/Windows7DR32.lzh")

            If (downloadClient Is Nothing) Then

                '新しいWebClientオブジェクトを作成する
                downloadClient = New WebClient()

                'イベントハンドラを追加する
                AddHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
                AddHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
            End If

            '非同期ダウンロードを開始する
            downloadClient.DownloadFileAsync(target, fileName)

        Else
            'ダウンロードするファイルの名前
            fileName = Application.StartupPath & "\Temp\Windows7DR64.lzh"
            'ダウンロードするファイルのURI
            Dim target As New Uri("https://files.example/drivers/Windows7DR64.lzh")

            If (downloadClient Is Nothing) Then

                '新しいWebClientオブジェクトを作成する
                downloadClient = New WebClient()

                'イベントハンドラを追加する
                AddHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
                AddHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
            End If

            '非同期ダウンロードを開始する
            downloadClient.DownloadFileAsync(target, fileName)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not (downloadClient Is Nothing) Then
            '非同期ダウンロードをキャンセルする
            downloadClient.CancelAsync()
        End If
    End Sub

    Private Sub downloadClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        If e.TotalBytesToReceive > 0 Then
            'ProgressBar1の最大値を変更
            ProgressBar1.Maximum = CType(e.TotalBytesToReceive, System.Int32)

            'ProgressBar1の値を変更
            ProgressBar1.Value = CType(e.BytesReceived, System.Int32)
        End If

        'Labelに表示
        Label4.Text = e.TotalBytesToReceive & " byte 中 " & e.BytesReceived & " byte 完了 "
        Label6.Text = e.ProgressPercentage & " % 完了"
    End Sub

    Private Sub downloadClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        Dim path As String
        If (e.Cancelled) Then
            'キャンセルされた
            MessageBox.Show("キャンセルされました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        ElseIf (Not (e.Error Is Nothing)) Then
            'エラーが発生した
            MessageBox.Show(e.Error.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            'ダウンロードが成功した
            MessageBox.Show("ダウンロードが完了しました。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Dim str As String = New String(" "c, 256)
            Dim CMD As String

            If (N = 32) Then
                CMD = "e -n -jc """ & Application.StartupPath & "\Temp\Windows7DR32.lzh"" """ & Application.StartupPath & "\"""
            Else
                CMD = "e -n -jc """ & Application.StartupPath & "\Temp\Windows7DR64.lzh"" """ & Application.StartupPath & "\"""
            End If
            ' The archive is extracted beside the program, so the drivers there go only now.
            If (System.IO.File.Exists(Application.StartupPath & "\WebDriver.dll")) Then
                System.IO.File.Delete(Application.StartupPath & "\WebDriver.dll")
            End If
            If (System.IO.File.Exists(Application.StartupPath & "\msedgedriver.exe")) Then
                System.IO.File.Delete(Application.StartupPath & "\msedgedriver.exe")
            End If
            If (Unlha(Me.Handle, CMD, str, 256) <> 0) Then
                MessageBox.Show("解凍に失敗しました。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Button1.Enabled = True
                Button2.Enabled = False
                Return
            End If
            If (System.IO.File.Exists(Application.StartupPath & "\Temp\WebDriver.dll")) Then
                Dim s As String = Application.StartupPath & "\Temp\WebDriver.dll"
                IO.File.Move(s, Application.StartupPath & "\WebDriver.dll")
            End If
            If (System.IO.File.Exists(Application.StartupPath & "\Temp\msedgedriver.exe")) Then
                Dim s As String = Application.StartupPath & "\Temp\msedgedriver.exe"
                IO.File.Move(s, Application.StartupPath & "\msedgedriver.exe")
            End If
            '一時解凍先フォルダを削除する
            path = Application.StartupPath & "\Temp"
            IO.Directory.Delete(path, True)
            Me.Close()
        End If

        Button1.Enabled = True
        Button2.Enabled = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Win7DR_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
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
