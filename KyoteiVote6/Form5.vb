Imports Microsoft.Win32
Public Class Form5
    Const KEY_WIN As String = "SOFTWARE\Clients\StartMenuInternet"

    ''' <summary>
    ''' Appends each subkey name under the machine-wide StartMenuInternet key to TextBox1, each
    ''' prefixed with "*"; for example, subkeys A and B add "*A*B". Label3_TextChanged later
    ''' searches this text for "Google Chrome".
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim regkey As RegistryKey
        Dim keyNameList As String()
        'レジストリキー
        regkey = Registry.LocalMachine.OpenSubKey(KEY_WIN, False)
        ' If the key cannot be opened, TextBox1 stays unchanged and the key-closing step below is
        ' skipped.
        If regkey Is Nothing Then Exit Sub

        'キーに含まれるサブキー一覧を取得
        keyNameList = regkey.GetSubKeyNames()

        'すべてのサブキーについて
        For Each keyName As String In keyNameList
            TextBox1.Text = TextBox1.Text & "*" & keyName

        Next

        'レジストリキーを閉じる
        regkey.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MainTop.ComboBox62.Text = "4.Microsoft Edge"
        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MainTop.ComboBox62.Text = "4.Microsoft Edge"
        ' Button1 opens the Chrome download page only when Label3 reads 2. ComboBox62 on MainTop
        ' is set to the Edge entry in every case.
        If Val(Label3.Text) = 2 Then
            Process.Start("https://www.google.com/intl/ja/chrome/")
        End If
        Me.Close()
    End Sub

    Private Sub Label3_TextChanged(sender As Object, e As EventArgs) Handles Label3.TextChanged
        ' When Label3 changes to 2, the form closes at once if the browser list already contains
        ' "Google Chrome" (case-insensitive). Otherwise the form is restored to normal size so the
        ' user can choose.
        If Val(Label3.Text) = 2 Then
            If Val(InStr(1, TextBox1.Text, "Google Chrome", CompareMethod.Text)) > 0 Then
                Me.Close()
            Else
                Me.WindowState = FormWindowState.Normal

            End If

        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()

    End Sub
End Class
