' When the form loads, it hides GroupBox1 and moves itself to MainTop's top-left position.
Partial Public Class OzuHyg
    Inherits System.Windows.Forms.Form

    Private Sub OzuHyg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Visible = False
        Me.Left = MainTop.Left
        Me.Top = MainTop.Top
    End Sub
End Class
