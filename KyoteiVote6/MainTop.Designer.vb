<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainTop
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.KigenLabel = New System.Windows.Forms.Label()
        Me.KIgenDate = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView4 = New System.Windows.Forms.ListView()
        Me.ListView6 = New System.Windows.Forms.ListView()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox62 = New System.Windows.Forms.ComboBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.Lost1 = New System.Windows.Forms.TextBox()
        Me.Lost2 = New System.Windows.Forms.TextBox()
        Me.Lost3 = New System.Windows.Forms.TextBox()
        Me.Lost4 = New System.Windows.Forms.TextBox()
        Me.Lost5 = New System.Windows.Forms.TextBox()
        Me.Lost6 = New System.Windows.Forms.TextBox()
        Me.Lost7 = New System.Windows.Forms.TextBox()
        Me.Lost8 = New System.Windows.Forms.TextBox()
        Me.Lost9 = New System.Windows.Forms.TextBox()
        Me.Lost10 = New System.Windows.Forms.TextBox()
        Me.Lost11 = New System.Windows.Forms.TextBox()
        Me.Lost12 = New System.Windows.Forms.TextBox()
        Me.Lost13 = New System.Windows.Forms.TextBox()
        Me.Lost14 = New System.Windows.Forms.TextBox()
        Me.Lost15 = New System.Windows.Forms.TextBox()
        Me.Lost16 = New System.Windows.Forms.TextBox()
        Me.Lost17 = New System.Windows.Forms.TextBox()
        Me.Lost18 = New System.Windows.Forms.TextBox()
        Me.Lost19 = New System.Windows.Forms.TextBox()
        Me.Lost20 = New System.Windows.Forms.TextBox()
        Me.Lost21 = New System.Windows.Forms.TextBox()
        Me.Lost22 = New System.Windows.Forms.TextBox()
        Me.Lost23 = New System.Windows.Forms.TextBox()
        Me.Lost24 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DriverMenu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "ドライバ"}
        Me.BangumiMenu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "番組データ"}
        Me.BetToroku2Menu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "投票インポート"}
        Me.BetToroku3Menu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "投票パターン"}
        Me.GrTHyjiMenu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "グループ表示"}
        Me.SyusiHMenu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "収支"}
        Me.LastinfoMenu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "直前情報"}
        Me.UserFormMenu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "ユーザー登録"}
        Me.EGFormMenu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "Edgeドライバ"}
        Me.FirefoxFormMenu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "Firefoxドライバ"}
        Me.WebDRMenu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "WebDriver"}
        Me.Win7DRMenu = New System.Windows.Forms.ToolStripMenuItem() With {.Text = "Windows7ドライバ"}
        Me.SuspendLayout()
        Me.ListView4.CheckBoxes = True
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BangumiMenu, Me.BetToroku2Menu, Me.BetToroku3Menu, Me.GrTHyjiMenu, Me.SyusiHMenu, Me.LastinfoMenu, Me.UserFormMenu, Me.DriverMenu})
        Me.DriverMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EGFormMenu, Me.FirefoxFormMenu, Me.WebDRMenu, Me.Win7DRMenu})
        Me.KigenLabel.Location = New System.Drawing.Point(700, 30)
        Me.KIgenDate.Location = New System.Drawing.Point(810, 30)
        Me.Label2.Location = New System.Drawing.Point(10, 30)
        Me.Label18.Location = New System.Drawing.Point(120, 30)
        Me.Label62.Location = New System.Drawing.Point(230, 30)
        Me.Label63.Location = New System.Drawing.Point(340, 30)
        Me.ComboBox5.Location = New System.Drawing.Point(450, 30)
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.Location = New System.Drawing.Point(10, 560)
        Me.ComboBox62.Location = New System.Drawing.Point(580, 30)
        Me.ComboBox62.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox62.Items.AddRange(New Object() {"2.Google Chrome", "3.Firefox", "4.Microsoft Edge"})
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.SetBounds(10, 60, 480, 250)
        Me.ListView4.View = System.Windows.Forms.View.Details
        Me.ListView4.SetBounds(10, 320, 900, 230)
        Me.ListView6.View = System.Windows.Forms.View.Details
        Me.ListView6.SetBounds(500, 60, 410, 250)
        Me.TextBox99.Location = New System.Drawing.Point(160, 560)
        Me.TextBox104.Location = New System.Drawing.Point(270, 560)
        Me.TextBox105.Location = New System.Drawing.Point(380, 560)
        Me.txtResult.SetBounds(490, 560, 420, 20)
        Me.Lost1.SetBounds(10, 590, 35, 20)
        Me.Lost1.Text = "0"
        Me.Lost2.SetBounds(47, 590, 35, 20)
        Me.Lost2.Text = "0"
        Me.Lost3.SetBounds(84, 590, 35, 20)
        Me.Lost3.Text = "0"
        Me.Lost4.SetBounds(121, 590, 35, 20)
        Me.Lost4.Text = "0"
        Me.Lost5.SetBounds(158, 590, 35, 20)
        Me.Lost5.Text = "0"
        Me.Lost6.SetBounds(195, 590, 35, 20)
        Me.Lost6.Text = "0"
        Me.Lost7.SetBounds(232, 590, 35, 20)
        Me.Lost7.Text = "0"
        Me.Lost8.SetBounds(269, 590, 35, 20)
        Me.Lost8.Text = "0"
        Me.Lost9.SetBounds(306, 590, 35, 20)
        Me.Lost9.Text = "0"
        Me.Lost10.SetBounds(343, 590, 35, 20)
        Me.Lost10.Text = "0"
        Me.Lost11.SetBounds(380, 590, 35, 20)
        Me.Lost11.Text = "0"
        Me.Lost12.SetBounds(417, 590, 35, 20)
        Me.Lost12.Text = "0"
        Me.Lost13.SetBounds(454, 590, 35, 20)
        Me.Lost13.Text = "0"
        Me.Lost14.SetBounds(491, 590, 35, 20)
        Me.Lost14.Text = "0"
        Me.Lost15.SetBounds(528, 590, 35, 20)
        Me.Lost15.Text = "0"
        Me.Lost16.SetBounds(565, 590, 35, 20)
        Me.Lost16.Text = "0"
        Me.Lost17.SetBounds(602, 590, 35, 20)
        Me.Lost17.Text = "0"
        Me.Lost18.SetBounds(639, 590, 35, 20)
        Me.Lost18.Text = "0"
        Me.Lost19.SetBounds(676, 590, 35, 20)
        Me.Lost19.Text = "0"
        Me.Lost20.SetBounds(713, 590, 35, 20)
        Me.Lost20.Text = "0"
        Me.Lost21.SetBounds(750, 590, 35, 20)
        Me.Lost21.Text = "0"
        Me.Lost22.SetBounds(787, 590, 35, 20)
        Me.Lost22.Text = "0"
        Me.Lost23.SetBounds(824, 590, 35, 20)
        Me.Lost23.Text = "0"
        Me.Lost24.SetBounds(861, 590, 35, 20)
        Me.Lost24.Text = "0"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.MenuStrip1, Me.KigenLabel, Me.KIgenDate, Me.Label2, Me.Label18, Me.Label62, Me.Label63, Me.ListView1, Me.ListView4, Me.ListView6, Me.ComboBox5, Me.ComboBox14, Me.ComboBox62, Me.TextBox99, Me.TextBox104, Me.TextBox105, Me.txtResult, Me.Lost1, Me.Lost2, Me.Lost3, Me.Lost4, Me.Lost5, Me.Lost6, Me.Lost7, Me.Lost8, Me.Lost9, Me.Lost10, Me.Lost11, Me.Lost12, Me.Lost13, Me.Lost14, Me.Lost15, Me.Lost16, Me.Lost17, Me.Lost18, Me.Lost19, Me.Lost20, Me.Lost21, Me.Lost22, Me.Lost23, Me.Lost24})
        Me.MainMenuStrip = Me.MenuStrip1
        Me.ClientSize = New System.Drawing.Size(920, 891)
        Me.Name = "MainTop"
        Me.Text = "KyoteiVote6"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents KigenLabel As System.Windows.Forms.Label
    Friend WithEvents KIgenDate As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    Friend WithEvents ListView6 As System.Windows.Forms.ListView
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox62 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    Friend WithEvents Lost1 As System.Windows.Forms.TextBox
    Friend WithEvents Lost2 As System.Windows.Forms.TextBox
    Friend WithEvents Lost3 As System.Windows.Forms.TextBox
    Friend WithEvents Lost4 As System.Windows.Forms.TextBox
    Friend WithEvents Lost5 As System.Windows.Forms.TextBox
    Friend WithEvents Lost6 As System.Windows.Forms.TextBox
    Friend WithEvents Lost7 As System.Windows.Forms.TextBox
    Friend WithEvents Lost8 As System.Windows.Forms.TextBox
    Friend WithEvents Lost9 As System.Windows.Forms.TextBox
    Friend WithEvents Lost10 As System.Windows.Forms.TextBox
    Friend WithEvents Lost11 As System.Windows.Forms.TextBox
    Friend WithEvents Lost12 As System.Windows.Forms.TextBox
    Friend WithEvents Lost13 As System.Windows.Forms.TextBox
    Friend WithEvents Lost14 As System.Windows.Forms.TextBox
    Friend WithEvents Lost15 As System.Windows.Forms.TextBox
    Friend WithEvents Lost16 As System.Windows.Forms.TextBox
    Friend WithEvents Lost17 As System.Windows.Forms.TextBox
    Friend WithEvents Lost18 As System.Windows.Forms.TextBox
    Friend WithEvents Lost19 As System.Windows.Forms.TextBox
    Friend WithEvents Lost20 As System.Windows.Forms.TextBox
    Friend WithEvents Lost21 As System.Windows.Forms.TextBox
    Friend WithEvents Lost22 As System.Windows.Forms.TextBox
    Friend WithEvents Lost23 As System.Windows.Forms.TextBox
    Friend WithEvents Lost24 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DriverMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BangumiMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BetToroku2Menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BetToroku3Menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrTHyjiMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SyusiHMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LastinfoMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserFormMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EGFormMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirefoxFormMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebDRMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Win7DRMenu As System.Windows.Forms.ToolStripMenuItem
End Class
