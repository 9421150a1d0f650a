Partial Class GrTHyji
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GrTHyji))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.THR1_12 = New System.Windows.Forms.Label()
        Me.THM1_12 = New System.Windows.Forms.Label()
        Me.THK1_12 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.THR1_11 = New System.Windows.Forms.Label()
        Me.THM1_11 = New System.Windows.Forms.Label()
        Me.THK1_11 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.THR1_10 = New System.Windows.Forms.Label()
        Me.THM1_10 = New System.Windows.Forms.Label()
        Me.THK1_10 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.THR1_9 = New System.Windows.Forms.Label()
        Me.THM1_9 = New System.Windows.Forms.Label()
        Me.THK1_9 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.THR1_8 = New System.Windows.Forms.Label()
        Me.THM1_8 = New System.Windows.Forms.Label()
        Me.THK1_8 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.THR1_7 = New System.Windows.Forms.Label()
        Me.THM1_7 = New System.Windows.Forms.Label()
        Me.THK1_7 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.THR1_6 = New System.Windows.Forms.Label()
        Me.THM1_6 = New System.Windows.Forms.Label()
        Me.THK1_6 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.THR1_5 = New System.Windows.Forms.Label()
        Me.THM1_5 = New System.Windows.Forms.Label()
        Me.THK1_5 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.THR1_4 = New System.Windows.Forms.Label()
        Me.THM1_4 = New System.Windows.Forms.Label()
        Me.THK1_4 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.THR1_3 = New System.Windows.Forms.Label()
        Me.THM1_3 = New System.Windows.Forms.Label()
        Me.THK1_3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.THR1_2 = New System.Windows.Forms.Label()
        Me.THM1_2 = New System.Windows.Forms.Label()
        Me.THK1_2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.THR1_1 = New System.Windows.Forms.Label()
        Me.THM1_1 = New System.Windows.Forms.Label()
        Me.THK1_1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.THvote3 = New System.Windows.Forms.Label()
        Me.THvote2 = New System.Windows.Forms.Label()
        Me.THvote1 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.配分表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.オッズ表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelT1 = New System.Windows.Forms.Panel()
        Me.BBN1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.PanelT1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Panel12)
        Me.GroupBox1.Controls.Add(Me.Panel11)
        Me.GroupBox1.Controls.Add(Me.Panel10)
        Me.GroupBox1.Controls.Add(Me.Panel9)
        Me.GroupBox1.Controls.Add(Me.Panel8)
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.THvote3)
        Me.GroupBox1.Controls.Add(Me.THvote2)
        Me.GroupBox1.Controls.Add(Me.THvote1)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.ListView1)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(880, 555)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(580, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 21)
        Me.Label7.TabIndex = 182
        Me.Label7.Text = "払　戻"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.THR1_12)
        Me.Panel12.Controls.Add(Me.THM1_12)
        Me.Panel12.Controls.Add(Me.THK1_12)
        Me.Panel12.Controls.Add(Me.PictureBox12)
        Me.Panel12.Location = New System.Drawing.Point(799, 63)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(73, 51)
        Me.Panel12.TabIndex = 181
        '
        'THR1_12
        '
        Me.THR1_12.BackColor = System.Drawing.Color.Transparent
        Me.THR1_12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_12.ForeColor = System.Drawing.Color.White
        Me.THR1_12.Location = New System.Drawing.Point(2, 33)
        Me.THR1_12.Name = "THR1_12"
        Me.THR1_12.Size = New System.Drawing.Size(66, 13)
        Me.THR1_12.TabIndex = 140
        Me.THR1_12.Tag = "THR1"
        Me.THR1_12.Text = "0"
        Me.THR1_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_12
        '
        Me.THM1_12.BackColor = System.Drawing.Color.Transparent
        Me.THM1_12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_12.ForeColor = System.Drawing.Color.White
        Me.THM1_12.Location = New System.Drawing.Point(2, 19)
        Me.THM1_12.Name = "THM1_12"
        Me.THM1_12.Size = New System.Drawing.Size(66, 13)
        Me.THM1_12.TabIndex = 139
        Me.THM1_12.Tag = "THM1"
        Me.THM1_12.Text = "0"
        Me.THM1_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_12
        '
        Me.THK1_12.BackColor = System.Drawing.Color.Transparent
        Me.THK1_12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_12.ForeColor = System.Drawing.Color.White
        Me.THK1_12.Location = New System.Drawing.Point(2, 3)
        Me.THK1_12.Name = "THK1_12"
        Me.THK1_12.Size = New System.Drawing.Size(66, 15)
        Me.THK1_12.TabIndex = 138
        Me.THK1_12.Tag = "THK1"
        Me.THK1_12.Text = "0"
        Me.THK1_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Black
        Me.PictureBox12.InitialImage = Nothing
        Me.PictureBox12.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox12.TabIndex = 134
        Me.PictureBox12.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.THR1_11)
        Me.Panel11.Controls.Add(Me.THM1_11)
        Me.Panel11.Controls.Add(Me.THK1_11)
        Me.Panel11.Controls.Add(Me.PictureBox11)
        Me.Panel11.Location = New System.Drawing.Point(727, 63)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(73, 51)
        Me.Panel11.TabIndex = 180
        '
        'THR1_11
        '
        Me.THR1_11.BackColor = System.Drawing.Color.Transparent
        Me.THR1_11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_11.ForeColor = System.Drawing.Color.White
        Me.THR1_11.Location = New System.Drawing.Point(2, 33)
        Me.THR1_11.Name = "THR1_11"
        Me.THR1_11.Size = New System.Drawing.Size(66, 13)
        Me.THR1_11.TabIndex = 140
        Me.THR1_11.Tag = "THR1"
        Me.THR1_11.Text = "0"
        Me.THR1_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_11
        '
        Me.THM1_11.BackColor = System.Drawing.Color.Transparent
        Me.THM1_11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_11.ForeColor = System.Drawing.Color.White
        Me.THM1_11.Location = New System.Drawing.Point(2, 19)
        Me.THM1_11.Name = "THM1_11"
        Me.THM1_11.Size = New System.Drawing.Size(66, 13)
        Me.THM1_11.TabIndex = 139
        Me.THM1_11.Tag = "THM1"
        Me.THM1_11.Text = "0"
        Me.THM1_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_11
        '
        Me.THK1_11.BackColor = System.Drawing.Color.Transparent
        Me.THK1_11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_11.ForeColor = System.Drawing.Color.White
        Me.THK1_11.Location = New System.Drawing.Point(2, 3)
        Me.THK1_11.Name = "THK1_11"
        Me.THK1_11.Size = New System.Drawing.Size(66, 15)
        Me.THK1_11.TabIndex = 138
        Me.THK1_11.Tag = "THK1"
        Me.THK1_11.Text = "0"
        Me.THK1_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Black
        Me.PictureBox11.InitialImage = Nothing
        Me.PictureBox11.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox11.TabIndex = 134
        Me.PictureBox11.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.THR1_10)
        Me.Panel10.Controls.Add(Me.THM1_10)
        Me.Panel10.Controls.Add(Me.THK1_10)
        Me.Panel10.Controls.Add(Me.PictureBox10)
        Me.Panel10.Location = New System.Drawing.Point(655, 63)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(73, 51)
        Me.Panel10.TabIndex = 179
        '
        'THR1_10
        '
        Me.THR1_10.BackColor = System.Drawing.Color.Transparent
        Me.THR1_10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_10.ForeColor = System.Drawing.Color.White
        Me.THR1_10.Location = New System.Drawing.Point(2, 33)
        Me.THR1_10.Name = "THR1_10"
        Me.THR1_10.Size = New System.Drawing.Size(66, 13)
        Me.THR1_10.TabIndex = 140
        Me.THR1_10.Tag = "THR1"
        Me.THR1_10.Text = "0"
        Me.THR1_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_10
        '
        Me.THM1_10.BackColor = System.Drawing.Color.Transparent
        Me.THM1_10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_10.ForeColor = System.Drawing.Color.White
        Me.THM1_10.Location = New System.Drawing.Point(2, 19)
        Me.THM1_10.Name = "THM1_10"
        Me.THM1_10.Size = New System.Drawing.Size(66, 13)
        Me.THM1_10.TabIndex = 139
        Me.THM1_10.Tag = "THM1"
        Me.THM1_10.Text = "0"
        Me.THM1_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_10
        '
        Me.THK1_10.BackColor = System.Drawing.Color.Transparent
        Me.THK1_10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_10.ForeColor = System.Drawing.Color.White
        Me.THK1_10.Location = New System.Drawing.Point(2, 3)
        Me.THK1_10.Name = "THK1_10"
        Me.THK1_10.Size = New System.Drawing.Size(66, 15)
        Me.THK1_10.TabIndex = 138
        Me.THK1_10.Tag = "THK1"
        Me.THK1_10.Text = "0"
        Me.THK1_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Black
        Me.PictureBox10.InitialImage = Nothing
        Me.PictureBox10.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox10.TabIndex = 134
        Me.PictureBox10.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.THR1_9)
        Me.Panel9.Controls.Add(Me.THM1_9)
        Me.Panel9.Controls.Add(Me.THK1_9)
        Me.Panel9.Controls.Add(Me.PictureBox9)
        Me.Panel9.Location = New System.Drawing.Point(583, 63)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(73, 51)
        Me.Panel9.TabIndex = 178
        '
        'THR1_9
        '
        Me.THR1_9.BackColor = System.Drawing.Color.Transparent
        Me.THR1_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_9.ForeColor = System.Drawing.Color.White
        Me.THR1_9.Location = New System.Drawing.Point(2, 33)
        Me.THR1_9.Name = "THR1_9"
        Me.THR1_9.Size = New System.Drawing.Size(66, 13)
        Me.THR1_9.TabIndex = 140
        Me.THR1_9.Tag = "THR1"
        Me.THR1_9.Text = "0"
        Me.THR1_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_9
        '
        Me.THM1_9.BackColor = System.Drawing.Color.Transparent
        Me.THM1_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_9.ForeColor = System.Drawing.Color.White
        Me.THM1_9.Location = New System.Drawing.Point(2, 19)
        Me.THM1_9.Name = "THM1_9"
        Me.THM1_9.Size = New System.Drawing.Size(66, 13)
        Me.THM1_9.TabIndex = 139
        Me.THM1_9.Tag = "THM1"
        Me.THM1_9.Text = "0"
        Me.THM1_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_9
        '
        Me.THK1_9.BackColor = System.Drawing.Color.Transparent
        Me.THK1_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_9.ForeColor = System.Drawing.Color.White
        Me.THK1_9.Location = New System.Drawing.Point(2, 3)
        Me.THK1_9.Name = "THK1_9"
        Me.THK1_9.Size = New System.Drawing.Size(66, 15)
        Me.THK1_9.TabIndex = 138
        Me.THK1_9.Tag = "THK1"
        Me.THK1_9.Text = "0"
        Me.THK1_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Black
        Me.PictureBox9.InitialImage = Nothing
        Me.PictureBox9.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 134
        Me.PictureBox9.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.THR1_8)
        Me.Panel8.Controls.Add(Me.THM1_8)
        Me.Panel8.Controls.Add(Me.THK1_8)
        Me.Panel8.Controls.Add(Me.PictureBox8)
        Me.Panel8.Location = New System.Drawing.Point(511, 63)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(73, 51)
        Me.Panel8.TabIndex = 177
        '
        'THR1_8
        '
        Me.THR1_8.BackColor = System.Drawing.Color.Transparent
        Me.THR1_8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_8.ForeColor = System.Drawing.Color.White
        Me.THR1_8.Location = New System.Drawing.Point(2, 33)
        Me.THR1_8.Name = "THR1_8"
        Me.THR1_8.Size = New System.Drawing.Size(66, 13)
        Me.THR1_8.TabIndex = 140
        Me.THR1_8.Tag = "THR1"
        Me.THR1_8.Text = "0"
        Me.THR1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_8
        '
        Me.THM1_8.BackColor = System.Drawing.Color.Transparent
        Me.THM1_8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_8.ForeColor = System.Drawing.Color.White
        Me.THM1_8.Location = New System.Drawing.Point(2, 19)
        Me.THM1_8.Name = "THM1_8"
        Me.THM1_8.Size = New System.Drawing.Size(66, 13)
        Me.THM1_8.TabIndex = 139
        Me.THM1_8.Tag = "THM1"
        Me.THM1_8.Text = "0"
        Me.THM1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_8
        '
        Me.THK1_8.BackColor = System.Drawing.Color.Transparent
        Me.THK1_8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_8.ForeColor = System.Drawing.Color.White
        Me.THK1_8.Location = New System.Drawing.Point(2, 3)
        Me.THK1_8.Name = "THK1_8"
        Me.THK1_8.Size = New System.Drawing.Size(66, 15)
        Me.THK1_8.TabIndex = 138
        Me.THK1_8.Tag = "THK1"
        Me.THK1_8.Text = "0"
        Me.THK1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Black
        Me.PictureBox8.InitialImage = Nothing
        Me.PictureBox8.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 134
        Me.PictureBox8.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.THR1_7)
        Me.Panel7.Controls.Add(Me.THM1_7)
        Me.Panel7.Controls.Add(Me.THK1_7)
        Me.Panel7.Controls.Add(Me.PictureBox7)
        Me.Panel7.Location = New System.Drawing.Point(439, 63)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(73, 51)
        Me.Panel7.TabIndex = 176
        '
        'THR1_7
        '
        Me.THR1_7.BackColor = System.Drawing.Color.Transparent
        Me.THR1_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_7.ForeColor = System.Drawing.Color.White
        Me.THR1_7.Location = New System.Drawing.Point(2, 33)
        Me.THR1_7.Name = "THR1_7"
        Me.THR1_7.Size = New System.Drawing.Size(66, 13)
        Me.THR1_7.TabIndex = 140
        Me.THR1_7.Tag = "THR1"
        Me.THR1_7.Text = "0"
        Me.THR1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_7
        '
        Me.THM1_7.BackColor = System.Drawing.Color.Transparent
        Me.THM1_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_7.ForeColor = System.Drawing.Color.White
        Me.THM1_7.Location = New System.Drawing.Point(2, 19)
        Me.THM1_7.Name = "THM1_7"
        Me.THM1_7.Size = New System.Drawing.Size(66, 13)
        Me.THM1_7.TabIndex = 139
        Me.THM1_7.Tag = "THM1"
        Me.THM1_7.Text = "0"
        Me.THM1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_7
        '
        Me.THK1_7.BackColor = System.Drawing.Color.Transparent
        Me.THK1_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_7.ForeColor = System.Drawing.Color.White
        Me.THK1_7.Location = New System.Drawing.Point(2, 3)
        Me.THK1_7.Name = "THK1_7"
        Me.THK1_7.Size = New System.Drawing.Size(66, 15)
        Me.THK1_7.TabIndex = 138
        Me.THK1_7.Tag = "THK1"
        Me.THK1_7.Text = "0"
        Me.THK1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Black
        Me.PictureBox7.InitialImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox7.TabIndex = 134
        Me.PictureBox7.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.THR1_6)
        Me.Panel6.Controls.Add(Me.THM1_6)
        Me.Panel6.Controls.Add(Me.THK1_6)
        Me.Panel6.Controls.Add(Me.PictureBox6)
        Me.Panel6.Location = New System.Drawing.Point(367, 63)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(73, 51)
        Me.Panel6.TabIndex = 175
        '
        'THR1_6
        '
        Me.THR1_6.BackColor = System.Drawing.Color.Transparent
        Me.THR1_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_6.ForeColor = System.Drawing.Color.White
        Me.THR1_6.Location = New System.Drawing.Point(2, 33)
        Me.THR1_6.Name = "THR1_6"
        Me.THR1_6.Size = New System.Drawing.Size(66, 13)
        Me.THR1_6.TabIndex = 140
        Me.THR1_6.Tag = "THR1"
        Me.THR1_6.Text = "0"
        Me.THR1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_6
        '
        Me.THM1_6.BackColor = System.Drawing.Color.Transparent
        Me.THM1_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_6.ForeColor = System.Drawing.Color.White
        Me.THM1_6.Location = New System.Drawing.Point(2, 19)
        Me.THM1_6.Name = "THM1_6"
        Me.THM1_6.Size = New System.Drawing.Size(66, 13)
        Me.THM1_6.TabIndex = 139
        Me.THM1_6.Tag = "THM1"
        Me.THM1_6.Text = "0"
        Me.THM1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_6
        '
        Me.THK1_6.BackColor = System.Drawing.Color.Transparent
        Me.THK1_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_6.ForeColor = System.Drawing.Color.White
        Me.THK1_6.Location = New System.Drawing.Point(2, 3)
        Me.THK1_6.Name = "THK1_6"
        Me.THK1_6.Size = New System.Drawing.Size(66, 15)
        Me.THK1_6.TabIndex = 138
        Me.THK1_6.Tag = "THK1"
        Me.THK1_6.Text = "0"
        Me.THK1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Black
        Me.PictureBox6.InitialImage = Nothing
        Me.PictureBox6.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 134
        Me.PictureBox6.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.THR1_5)
        Me.Panel5.Controls.Add(Me.THM1_5)
        Me.Panel5.Controls.Add(Me.THK1_5)
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Location = New System.Drawing.Point(295, 63)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(73, 51)
        Me.Panel5.TabIndex = 174
        '
        'THR1_5
        '
        Me.THR1_5.BackColor = System.Drawing.Color.Transparent
        Me.THR1_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_5.ForeColor = System.Drawing.Color.White
        Me.THR1_5.Location = New System.Drawing.Point(2, 33)
        Me.THR1_5.Name = "THR1_5"
        Me.THR1_5.Size = New System.Drawing.Size(66, 13)
        Me.THR1_5.TabIndex = 140
        Me.THR1_5.Tag = "THR1"
        Me.THR1_5.Text = "0"
        Me.THR1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_5
        '
        Me.THM1_5.BackColor = System.Drawing.Color.Transparent
        Me.THM1_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_5.ForeColor = System.Drawing.Color.White
        Me.THM1_5.Location = New System.Drawing.Point(2, 19)
        Me.THM1_5.Name = "THM1_5"
        Me.THM1_5.Size = New System.Drawing.Size(66, 13)
        Me.THM1_5.TabIndex = 139
        Me.THM1_5.Tag = "THM1"
        Me.THM1_5.Text = "0"
        Me.THM1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_5
        '
        Me.THK1_5.BackColor = System.Drawing.Color.Transparent
        Me.THK1_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_5.ForeColor = System.Drawing.Color.White
        Me.THK1_5.Location = New System.Drawing.Point(2, 3)
        Me.THK1_5.Name = "THK1_5"
        Me.THK1_5.Size = New System.Drawing.Size(66, 15)
        Me.THK1_5.TabIndex = 138
        Me.THK1_5.Tag = "THK1"
        Me.THK1_5.Text = "0"
        Me.THK1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Black
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 134
        Me.PictureBox5.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.THR1_4)
        Me.Panel4.Controls.Add(Me.THM1_4)
        Me.Panel4.Controls.Add(Me.THK1_4)
        Me.Panel4.Controls.Add(Me.PictureBox4)
        Me.Panel4.Location = New System.Drawing.Point(223, 63)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(73, 51)
        Me.Panel4.TabIndex = 173
        '
        'THR1_4
        '
        Me.THR1_4.BackColor = System.Drawing.Color.Transparent
        Me.THR1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_4.ForeColor = System.Drawing.Color.White
        Me.THR1_4.Location = New System.Drawing.Point(2, 33)
        Me.THR1_4.Name = "THR1_4"
        Me.THR1_4.Size = New System.Drawing.Size(66, 13)
        Me.THR1_4.TabIndex = 140
        Me.THR1_4.Tag = "THR1"
        Me.THR1_4.Text = "0"
        Me.THR1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_4
        '
        Me.THM1_4.BackColor = System.Drawing.Color.Transparent
        Me.THM1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_4.ForeColor = System.Drawing.Color.White
        Me.THM1_4.Location = New System.Drawing.Point(2, 19)
        Me.THM1_4.Name = "THM1_4"
        Me.THM1_4.Size = New System.Drawing.Size(66, 13)
        Me.THM1_4.TabIndex = 139
        Me.THM1_4.Tag = "THM1"
        Me.THM1_4.Text = "0"
        Me.THM1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_4
        '
        Me.THK1_4.BackColor = System.Drawing.Color.Transparent
        Me.THK1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_4.ForeColor = System.Drawing.Color.White
        Me.THK1_4.Location = New System.Drawing.Point(2, 3)
        Me.THK1_4.Name = "THK1_4"
        Me.THK1_4.Size = New System.Drawing.Size(66, 15)
        Me.THK1_4.TabIndex = 138
        Me.THK1_4.Tag = "THK1"
        Me.THK1_4.Text = "0"
        Me.THK1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(3, 1)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 134
        Me.PictureBox4.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.THR1_3)
        Me.Panel3.Controls.Add(Me.THM1_3)
        Me.Panel3.Controls.Add(Me.THK1_3)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Location = New System.Drawing.Point(153, 63)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(73, 51)
        Me.Panel3.TabIndex = 172
        '
        'THR1_3
        '
        Me.THR1_3.BackColor = System.Drawing.Color.Transparent
        Me.THR1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_3.ForeColor = System.Drawing.Color.White
        Me.THR1_3.Location = New System.Drawing.Point(2, 33)
        Me.THR1_3.Name = "THR1_3"
        Me.THR1_3.Size = New System.Drawing.Size(66, 13)
        Me.THR1_3.TabIndex = 140
        Me.THR1_3.Tag = "THR1"
        Me.THR1_3.Text = "0"
        Me.THR1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_3
        '
        Me.THM1_3.BackColor = System.Drawing.Color.Transparent
        Me.THM1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_3.ForeColor = System.Drawing.Color.White
        Me.THM1_3.Location = New System.Drawing.Point(2, 19)
        Me.THM1_3.Name = "THM1_3"
        Me.THM1_3.Size = New System.Drawing.Size(66, 13)
        Me.THM1_3.TabIndex = 139
        Me.THM1_3.Tag = "THM1"
        Me.THM1_3.Text = "0"
        Me.THM1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_3
        '
        Me.THK1_3.BackColor = System.Drawing.Color.Transparent
        Me.THK1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_3.ForeColor = System.Drawing.Color.White
        Me.THK1_3.Location = New System.Drawing.Point(2, 3)
        Me.THK1_3.Name = "THK1_3"
        Me.THK1_3.Size = New System.Drawing.Size(66, 15)
        Me.THK1_3.TabIndex = 138
        Me.THK1_3.Tag = "THK1"
        Me.THK1_3.Text = "0"
        Me.THK1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 134
        Me.PictureBox3.TabStop = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(799, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(73, 18)
        Me.Label20.TabIndex = 171
        Me.Label20.Text = "12"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(727, 46)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 18)
        Me.Label19.TabIndex = 170
        Me.Label19.Text = "11"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(655, 46)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 18)
        Me.Label18.TabIndex = 169
        Me.Label18.Text = "10"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(583, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(73, 18)
        Me.Label17.TabIndex = 168
        Me.Label17.Text = "9"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(511, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 18)
        Me.Label16.TabIndex = 167
        Me.Label16.Text = "8"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(439, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 18)
        Me.Label15.TabIndex = 166
        Me.Label15.Text = "7"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(367, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 18)
        Me.Label14.TabIndex = 165
        Me.Label14.Text = "6"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(295, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 18)
        Me.Label13.TabIndex = 164
        Me.Label13.Text = "5"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(223, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 18)
        Me.Label12.TabIndex = 163
        Me.Label12.Text = "4"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(151, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 18)
        Me.Label11.TabIndex = 162
        Me.Label11.Text = "3"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(79, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 18)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.THR1_2)
        Me.Panel1.Controls.Add(Me.THM1_2)
        Me.Panel1.Controls.Add(Me.THK1_2)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Location = New System.Drawing.Point(79, 63)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(73, 51)
        Me.Panel1.TabIndex = 160
        '
        'THR1_2
        '
        Me.THR1_2.BackColor = System.Drawing.Color.Transparent
        Me.THR1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_2.ForeColor = System.Drawing.Color.White
        Me.THR1_2.Location = New System.Drawing.Point(2, 33)
        Me.THR1_2.Name = "THR1_2"
        Me.THR1_2.Size = New System.Drawing.Size(66, 13)
        Me.THR1_2.TabIndex = 140
        Me.THR1_2.Tag = "THR1"
        Me.THR1_2.Text = "0"
        Me.THR1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_2
        '
        Me.THM1_2.BackColor = System.Drawing.Color.Transparent
        Me.THM1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_2.ForeColor = System.Drawing.Color.White
        Me.THM1_2.Location = New System.Drawing.Point(2, 19)
        Me.THM1_2.Name = "THM1_2"
        Me.THM1_2.Size = New System.Drawing.Size(66, 13)
        Me.THM1_2.TabIndex = 139
        Me.THM1_2.Tag = "THM1"
        Me.THM1_2.Text = "0"
        Me.THM1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_2
        '
        Me.THK1_2.BackColor = System.Drawing.Color.Transparent
        Me.THK1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_2.ForeColor = System.Drawing.Color.White
        Me.THK1_2.Location = New System.Drawing.Point(2, 3)
        Me.THK1_2.Name = "THK1_2"
        Me.THK1_2.Size = New System.Drawing.Size(66, 15)
        Me.THK1_2.TabIndex = 138
        Me.THK1_2.Tag = "THK1"
        Me.THK1_2.Text = "0"
        Me.THK1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(69, 47)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 134
        Me.PictureBox2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.THR1_1)
        Me.Panel2.Controls.Add(Me.THM1_1)
        Me.Panel2.Controls.Add(Me.THK1_1)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Location = New System.Drawing.Point(7, 63)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(73, 51)
        Me.Panel2.TabIndex = 159
        '
        'THR1_1
        '
        Me.THR1_1.BackColor = System.Drawing.Color.Transparent
        Me.THR1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THR1_1.ForeColor = System.Drawing.Color.White
        Me.THR1_1.Location = New System.Drawing.Point(2, 33)
        Me.THR1_1.Name = "THR1_1"
        Me.THR1_1.Size = New System.Drawing.Size(66, 13)
        Me.THR1_1.TabIndex = 140
        Me.THR1_1.Tag = "THR1"
        Me.THR1_1.Text = "0"
        Me.THR1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THM1_1
        '
        Me.THM1_1.BackColor = System.Drawing.Color.Transparent
        Me.THM1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THM1_1.ForeColor = System.Drawing.Color.White
        Me.THM1_1.Location = New System.Drawing.Point(2, 19)
        Me.THM1_1.Name = "THM1_1"
        Me.THM1_1.Size = New System.Drawing.Size(66, 13)
        Me.THM1_1.TabIndex = 139
        Me.THM1_1.Tag = "THM1"
        Me.THM1_1.Text = "0"
        Me.THM1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THK1_1
        '
        Me.THK1_1.BackColor = System.Drawing.Color.Transparent
        Me.THK1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THK1_1.ForeColor = System.Drawing.Color.White
        Me.THK1_1.Location = New System.Drawing.Point(2, 3)
        Me.THK1_1.Name = "THK1_1"
        Me.THK1_1.Size = New System.Drawing.Size(66, 15)
        Me.THK1_1.TabIndex = 138
        Me.THK1_1.Tag = "THK1"
        Me.THK1_1.Text = "0"
        Me.THK1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(73, 47)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 134
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(7, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 18)
        Me.Label6.TabIndex = 157
        Me.Label6.Text = "1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(276, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 21)
        Me.Label4.TabIndex = 22
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(95, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 21)
        Me.Label3.TabIndex = 21
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(185, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 21)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "グループ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(7, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 21)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "競艇場"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'THvote3
        '
        Me.THvote3.BackColor = System.Drawing.Color.White
        Me.THvote3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THvote3.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THvote3.Location = New System.Drawing.Point(784, 15)
        Me.THvote3.Name = "THvote3"
        Me.THvote3.Size = New System.Drawing.Size(85, 21)
        Me.THvote3.TabIndex = 16
        Me.THvote3.Tag = "THvote"
        Me.THvote3.Text = "0"
        Me.THvote3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THvote2
        '
        Me.THvote2.BackColor = System.Drawing.Color.White
        Me.THvote2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THvote2.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THvote2.Location = New System.Drawing.Point(645, 15)
        Me.THvote2.Name = "THvote2"
        Me.THvote2.Size = New System.Drawing.Size(85, 21)
        Me.THvote2.TabIndex = 15
        Me.THvote2.Tag = "THvote"
        Me.THvote2.Text = "0"
        Me.THvote2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THvote1
        '
        Me.THvote1.BackColor = System.Drawing.Color.White
        Me.THvote1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THvote1.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.THvote1.Location = New System.Drawing.Point(496, 15)
        Me.THvote1.Name = "THvote1"
        Me.THvote1.Size = New System.Drawing.Size(85, 21)
        Me.THvote1.TabIndex = 14
        Me.THvote1.Tag = "THvote"
        Me.THvote1.Text = "0"
        Me.THvote1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(728, 15)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(57, 21)
        Me.Label54.TabIndex = 13
        Me.Label54.Text = "利　益"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(654, 15)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(66, 21)
        Me.Label53.TabIndex = 12
        Me.Label53.Text = "払　戻"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("HGP明朝E", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(429, 15)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(69, 21)
        Me.Label52.TabIndex = 11
        Me.Label52.Text = "投票金額"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListView1
        '
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(7, 123)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(865, 426)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.配分表ToolStripMenuItem, Me.ToolStripMenuItem1, Me.オッズ表示ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(137, 54)
        '
        '配分表ToolStripMenuItem
        '
        Me.配分表ToolStripMenuItem.Name = "配分表ToolStripMenuItem"
        Me.配分表ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.配分表ToolStripMenuItem.Text = "配分表"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(133, 6)
        '
        'オッズ表示ToolStripMenuItem
        '
        Me.オッズ表示ToolStripMenuItem.Name = "オッズ表示ToolStripMenuItem"
        Me.オッズ表示ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.オッズ表示ToolStripMenuItem.Text = "オッズ表示"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(597, 617)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "0"
        '
        'PanelT1
        '
        Me.PanelT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelT1.Controls.Add(Me.BBN1)
        Me.PanelT1.Location = New System.Drawing.Point(28, 664)
        Me.PanelT1.Name = "PanelT1"
        Me.PanelT1.Size = New System.Drawing.Size(77, 51)
        Me.PanelT1.TabIndex = 158
        '
        'BBN1
        '
        Me.BBN1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBN1.ForeColor = System.Drawing.Color.White
        Me.BBN1.Location = New System.Drawing.Point(3, 9)
        Me.BBN1.Name = "BBN1"
        Me.BBN1.Size = New System.Drawing.Size(69, 15)
        Me.BBN1.TabIndex = 1
        Me.BBN1.Tag = "BBN"
        Me.BBN1.Text = "01　桐　生"
        Me.BBN1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrTHyji
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(888, 573)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PanelT1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "GrTHyji"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "投票データグループ表示"
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.PanelT1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
