<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GrTHyji
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView1 As ListView
    Friend WithEvents Label1 As Label
    Friend WithEvents THvote3 As Label
    Friend WithEvents THvote2 As Label
    Friend WithEvents THvote1 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 配分表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents オッズ表示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel12 As Panel
    Friend WithEvents THR1_12 As Label
    Friend WithEvents THM1_12 As Label
    Friend WithEvents THK1_12 As Label
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents Panel11 As Panel
    Friend WithEvents THR1_11 As Label
    Friend WithEvents THM1_11 As Label
    Friend WithEvents THK1_11 As Label
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents Panel10 As Panel
    Friend WithEvents THR1_10 As Label
    Friend WithEvents THM1_10 As Label
    Friend WithEvents THK1_10 As Label
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents THR1_9 As Label
    Friend WithEvents THM1_9 As Label
    Friend WithEvents THK1_9 As Label
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents Panel8 As Panel
    Friend WithEvents THR1_8 As Label
    Friend WithEvents THM1_8 As Label
    Friend WithEvents THK1_8 As Label
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents Panel7 As Panel
    Friend WithEvents THR1_7 As Label
    Friend WithEvents THM1_7 As Label
    Friend WithEvents THK1_7 As Label
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents THR1_6 As Label
    Friend WithEvents THM1_6 As Label
    Friend WithEvents THK1_6 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents THR1_5 As Label
    Friend WithEvents THM1_5 As Label
    Friend WithEvents THK1_5 As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents THR1_4 As Label
    Friend WithEvents THM1_4 As Label
    Friend WithEvents THK1_4 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents THR1_3 As Label
    Friend WithEvents THM1_3 As Label
    Friend WithEvents THK1_3 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents THR1_2 As Label
    Friend WithEvents THM1_2 As Label
    Friend WithEvents THK1_2 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents THR1_1 As Label
    Friend WithEvents THM1_1 As Label
    Friend WithEvents THK1_1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PanelT1 As Panel
    Friend WithEvents BBN1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
End Class
