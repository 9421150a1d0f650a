Partial Class BetToroku3
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents すべて同じ配分方法ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
