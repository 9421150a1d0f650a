' Declares fields for a partial Windows Forms form: a component container, eight labels and one
' string.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class OzuHyg
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle these labels' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Label59 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label70 As Label

    Dim Drv As String

End Class
