<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BetToroku3
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents すべて同じ配分方法ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ' Creates a control at (x, y) in parent, w wide (and h high when given).
    Private Function Put(Of T As {Control, New})(parent As Control, x As Integer, y As Integer, w As Integer, Optional h As Integer = 0, Optional text As String = "", Optional tag As String = Nothing) As T
        ' The tag is how RadioButton7_CheckedChanged finds the pick and stake boxes to clear, by
        ' testing for "Kaim1" and "Miau1".
        Dim c As New T With {.Location = New Point(x, y), .Width = w, .Text = text, .Tag = tag}
        ' When h is 0, the control keeps its default height, so the combo boxes and text boxes
        ' created without h keep their standard size.
        If h > 0 Then c.Height = h
        parent.Controls.Add(c)
        Return c
    End Function

    Private Sub InitializeComponent()
        Dim boats = Split("1 2 3 4 5 6"), i As Integer
        SuspendLayout()
        ClientSize = New Size(880, 680)
        Text = "買目パターン登録"
        ' Lists, small grids and the loss panel are parked off-screen (added first, so they lie on top when shown).
        CheckedListBox1 = Put(Of CheckedListBox)(Me, 141, 702, 100, 230)
        CheckedListBox2 = Put(Of CheckedListBox)(Me, 251, 702, 80, 230)
        CheckedListBox3 = Put(Of CheckedListBox)(Me, 26, 726, 100, 110)
        CheckedListBox4 = Put(Of CheckedListBox)(Me, 331, 726, 100, 110)
        CheckedListBox5 = Put(Of CheckedListBox)(Me, 398, 726, 100, 110)
        CheckedListBox6 = Put(Of CheckedListBox)(Me, 398, 834, 100, 110)
        CheckedListBox1.Items.Add("すべて")
        CheckedListBox2.Items.AddRange(Split("すべて 01R 02R 03R 04R 05R 06R 07R 08R 09R 10R 11R 12R"))
        For Each l In {CheckedListBox1, CheckedListBox2, CheckedListBox3, CheckedListBox4, CheckedListBox5, CheckedListBox6}
            l.CheckOnClick = True
            If l.Items.Count = 0 Then l.Items.AddRange(boats)
        Next
        DataGridView1 = Put(Of DataGridView)(Me, 891, 37, 98, 280)
        DataGridView3 = Put(Of DataGridView)(Me, 1002, 36, 98, 280)
        ToolStripMenuItem3 = New ToolStripMenuItem("すべて削除")
        ToolStripMenuItem2 = New ToolStripMenuItem("すべて削除")
        DataGridView1.ContextMenuStrip = New ContextMenuStrip()
        DataGridView1.ContextMenuStrip.Items.Add(ToolStripMenuItem3)
        DataGridView3.ContextMenuStrip = New ContextMenuStrip()
        DataGridView3.ContextMenuStrip.Items.Add(ToolStripMenuItem2)
        For Each g In {DataGridView1, DataGridView3}
            g.RowHeadersVisible = False
            g.AllowUserToAddRows = False
            g.Columns.Add("R", "R")
            g.Columns.Add("Kin", "金額")
            g.Columns(0).Width = 35
            g.Columns(1).Width = 60
        Next
        GroupBox6 = Put(Of GroupBox)(Me, 92, 1790, 500, 205, "ロスカット")
        Dim lb = Function(n As Integer) Put(Of Label)(GroupBox6, 10 + 120 * ((n - 1) \ 6), 23 + 25 * ((n - 1) Mod 6), 45)
        Dim tb = Function(n As Integer) Put(Of TextBox)(GroupBox6, 55 + 120 * ((n - 1) \ 6), 20 + 25 * ((n - 1) Mod 6), 60, , , "Loss22")
        BBLabel1 = lb(1) : TextLoss1 = tb(1) : BBLabel2 = lb(2) : TextLoss2 = tb(2) : BBLabel3 = lb(3) : TextLoss3 = tb(3)
        BBLabel4 = lb(4) : TextLoss4 = tb(4) : BBLabel5 = lb(5) : TextLoss5 = tb(5) : BBLabel6 = lb(6) : TextLoss6 = tb(6)
        BBLabel7 = lb(7) : TextLoss7 = tb(7) : BBLabel8 = lb(8) : TextLoss8 = tb(8) : BBLabel9 = lb(9) : TextLoss9 = tb(9)
        BBLabel10 = lb(10) : TextLoss10 = tb(10) : BBLabel11 = lb(11) : TextLoss11 = tb(11) : BBLabel12 = lb(12) : TextLoss12 = tb(12)
        BBLabel13 = lb(13) : TextLoss13 = tb(13) : BBLabel14 = lb(14) : TextLoss14 = tb(14) : BBLabel15 = lb(15) : TextLoss15 = tb(15)
        BBLabel16 = lb(16) : TextLoss16 = tb(16) : BBLabel17 = lb(17) : TextLoss17 = tb(17) : BBLabel18 = lb(18) : TextLoss18 = tb(18)
        BBLabel19 = lb(19) : TextLoss19 = tb(19) : BBLabel20 = lb(20) : TextLoss20 = tb(20) : BBLabel21 = lb(21) : TextLoss21 = tb(21)
        BBLabel22 = lb(22) : TextLoss22 = tb(22) : BBLabel23 = lb(23) : TextLoss23 = tb(23) : BBLabel24 = lb(24) : TextLoss24 = tb(24)
        RadioButton5 = Put(Of RadioButton)(GroupBox6, 10, 175, 80, , "棄権")
        RadioButton6 = Put(Of RadioButton)(GroupBox6, 120, 175, 80, , "更新")
        ' Mode buttons in a container of their own.
        Dim modes = Put(Of Panel)(Me, 120, 4, 420, 26)
        RadioButton1 = Put(Of RadioButton)(modes, 0, 2, 70, , "買目")
        RadioButton2 = Put(Of RadioButton)(modes, 80, 2, 80, , "軸指定")
        RadioButton3 = Put(Of RadioButton)(modes, 170, 2, 80, , "マルチ")
        RadioButton8 = Put(Of RadioButton)(modes, 260, 2, 130, , "フォーメーション")
        Label4 = Put(Of Label)(Me, 10, 10, 100)
        Funeken1 = Put(Of ComboBox)(Me, 10, 35, 110)
        ComboBox1 = Put(Of ComboBox)(Me, 126, 35, 100)
        Rece1 = Put(Of ComboBox)(Me, 232, 35, 80)
        ComboBox14 = Put(Of ComboBox)(Me, 320, 35, 80)
        ComboBox14.Items.AddRange(Split("01 02 03 04 05 06 07 08 09 10 11 12 13 14 15 16 17 18 19 20 21 22 23 24 場コード"))
        Loss1 = Put(Of TextBox)(Me, 405, 35, 60)
        ComboBox6 = Put(Of ComboBox)(Me, 504, 35, 95, , "追上配分")
        ComboBox7 = Put(Of ComboBox)(Me, 604, 35, 95, , "振分配分")
        CheckBox1 = Put(Of CheckBox)(Me, 710, 35, 160, , "追上配分")
        CheckBox2 = Put(Of CheckBox)(Me, 710, 60, 160, , "振分配分")
        CheckBox3 = Put(Of CheckBox)(Me, 710, 85, 160, , "ロスカット設定")
        RadioButton4 = Put(Of RadioButton)(Me, 710, 110, 160, , "ロスカット一覧")
        Button1 = Put(Of Button)(Me, 710, 140, 160, 28, "作成")
        Button8 = Put(Of Button)(Me, 710, 175, 160, 28, "登録")
        TextBox65 = Put(Of TextBox)(Me, 900, 0, 10)
        ' Pick boxes (Kaim1) over stake boxes (Miau1); the first in GroupBox1.Controls fills the last pick column.
        GroupBox1 = Put(Of GroupBox)(Me, 10, 62, 480, 130, "買目")
        Dim kb = Function(k As Integer, tag As String) Put(Of TextBox)(GroupBox1, 10 + 57 * k, If(tag = "Kaim1", 20, 48), 50, , , tag)
        TextBox39 = kb(7, "Kaim1") : TextBox40 = kb(7, "Miau1") : TextBox37 = kb(6, "Kaim1") : TextBox38 = kb(6, "Miau1") : TextBox35 = kb(5, "Kaim1") : TextBox36 = kb(5, "Miau1") : TextBox33 = kb(4, "Kaim1") : TextBox34 = kb(4, "Miau1")
        TextBox31 = kb(3, "Kaim1") : TextBox32 = kb(3, "Miau1") : TextBox29 = kb(2, "Kaim1") : TextBox30 = kb(2, "Miau1") : TextBox27 = kb(1, "Kaim1") : TextBox28 = kb(1, "Miau1") : TextBox25 = kb(0, "Kaim1") : TextBox26 = kb(0, "Miau1")
        RadioButton7 = Put(Of RadioButton)(GroupBox1, 10, 85, 80, , "クリア")
        Jik1 = Put(Of ComboBox)(Me, 10, 200, 60)
        Jogay1 = Put(Of ComboBox)(Me, 80, 200, 60)
        Jogay13 = Put(Of ComboBox)(Me, 150, 200, 60)
        For Each b In {Jik1, Jogay1, Jogay13}
            b.Items.AddRange(boats)
        Next
        ComboBox5 = Put(Of ComboBox)(Me, 465, 202, 100)
        ComboBox2 = Put(Of ComboBox)(Me, 77, 256, 100)
        ComboBox3 = Put(Of ComboBox)(Me, 191, 256, 100)
        ComboBox4 = Put(Of ComboBox)(Me, 306, 256, 100)
        ' The bet grid: BetToroku2's 91 columns in the same order.
        DataGridView2 = Put(Of DataGridView)(Me, 10, 290, 860, 380)
        DataGridView2.AllowUserToAddRows = False
        Dim c = Split("1 No-Gr 4 Gr番号 2 競艇場 3 レース 5 投票締切 6 投票時間 7 舟券")
        For i = 0 To 12 Step 2
            DataGridView2.Columns.Add("Column" & c(i), c(i + 1))
        Next
        Column8 = New DataGridViewComboBoxColumn With {.Name = "Column8", .HeaderText = "配分方式"}
        Column8.Items.AddRange("追上配分", "振分配分", "枚数指定")
        DataGridView2.Columns.Add(Column8)
        DataGridView2.Columns.Add("Column89", "利益目標")
        DataGridView2.Columns.Add("Column90", "振分金額")
        For i = 9 To 88
            DataGridView2.Columns.Add("Column" & i, If(i Mod 2 = 1, "買目" & (i - 7) \ 2, "枚数"))
        Next
        DataGridView2.Columns.Add("Column91", "成績時間")
        削除ToolStripMenuItem = New ToolStripMenuItem("削除")
        ToolStripMenuItem1 = New ToolStripSeparator()
        すべて削除ToolStripMenuItem = New ToolStripMenuItem("すべて削除")
        すべて同じ配分方法ToolStripMenuItem = New ToolStripMenuItem("すべて同じ配分方法")
        ContextMenuStrip1 = New ContextMenuStrip()
        ContextMenuStrip1.Items.AddRange({削除ToolStripMenuItem, ToolStripMenuItem1, すべて削除ToolStripMenuItem, すべて同じ配分方法ToolStripMenuItem})
        DataGridView2.ContextMenuStrip = ContextMenuStrip1
        ResumeLayout(False)
    End Sub
End Class
