''' <summary>
''' Restores this form's size from TopLeft2.txt in the startup folder, centres it over MainTop and
''' shows the address in MainTop's result box; closing writes the size back.
''' </summary>
Public Class Lastinfo
    Private Sub Lastinfo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Stored as height then width, the order Load reads.
        Dim s As String = CStr(Me.Height) & ", " & CStr(Me.Width)

        Dim Err_Renamed As Exception
        Try
            My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\TopLeft2.txt", s, False)
        Catch ex As Exception
            Err_Renamed = ex
        End Try

    End Sub
    Private Sub Lastinfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If System.IO.File.Exists(Application.StartupPath & "\TopLeft2.txt") Then
            Dim a As String
            a = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\TopLeft2.txt")
            ' Example: "400, 600" gives i = 4, height 400, width 600 after Val skips the space.
            Dim i As Integer = InStr(a, ",")
            Me.Height = Val(Mid(a, 1, i - 1))
            Me.Width = Val(Mid(a, i + 1))
        End If
        Me.Left = MainTop.Left + (MainTop.Width - Me.Width) / 2
        Me.Top = MainTop.Top + (MainTop.Height - Me.Height) / 2
        WebBrowser1.ScriptErrorsSuppressed = True
        WebBrowser1.Navigate(Trim(MainTop.txtResult.Text))
    End Sub
End Class
