' Centres this form over the MainTop form on load and keeps the startup drive.
Partial Public Class HaibunH
    Inherits System.Windows.Forms.Form

    Dim Drv As String   ' ドライブ


    Private Sub HaibunH_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Left = MainTop.Left + (MainTop.Width - Me.Width) / 2
        Me.Top = MainTop.Top + (MainTop.Height - Me.Height) / 2

        ' Example: "C:\Apps" gives "C:".
        Drv = Microsoft.VisualBasic.Left(Application.StartupPath, 2)

    End Sub
End Class
