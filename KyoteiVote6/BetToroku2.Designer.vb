Partial Class BetToroku2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BetToroku2))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.すべて削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.利益目標 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.均等金額 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TextLoss24 = New System.Windows.Forms.TextBox()
        Me.BBLabel24 = New System.Windows.Forms.Label()
        Me.TextLoss23 = New System.Windows.Forms.TextBox()
        Me.BBLabel23 = New System.Windows.Forms.Label()
        Me.TextLoss22 = New System.Windows.Forms.TextBox()
        Me.BBLabel22 = New System.Windows.Forms.Label()
        Me.TextLoss21 = New System.Windows.Forms.TextBox()
        Me.BBLabel21 = New System.Windows.Forms.Label()
        Me.TextLoss20 = New System.Windows.Forms.TextBox()
        Me.BBLabel20 = New System.Windows.Forms.Label()
        Me.TextLoss19 = New System.Windows.Forms.TextBox()
        Me.BBLabel19 = New System.Windows.Forms.Label()
        Me.TextLoss18 = New System.Windows.Forms.TextBox()
        Me.BBLabel18 = New System.Windows.Forms.Label()
        Me.TextLoss17 = New System.Windows.Forms.TextBox()
        Me.BBLabel17 = New System.Windows.Forms.Label()
        Me.TextLoss16 = New System.Windows.Forms.TextBox()
        Me.BBLabel16 = New System.Windows.Forms.Label()
        Me.TextLoss15 = New System.Windows.Forms.TextBox()
        Me.BBLabel15 = New System.Windows.Forms.Label()
        Me.TextLoss14 = New System.Windows.Forms.TextBox()
        Me.BBLabel14 = New System.Windows.Forms.Label()
        Me.TextLoss13 = New System.Windows.Forms.TextBox()
        Me.BBLabel13 = New System.Windows.Forms.Label()
        Me.TextLoss12 = New System.Windows.Forms.TextBox()
        Me.BBLabel12 = New System.Windows.Forms.Label()
        Me.TextLoss11 = New System.Windows.Forms.TextBox()
        Me.BBLabel11 = New System.Windows.Forms.Label()
        Me.TextLoss10 = New System.Windows.Forms.TextBox()
        Me.BBLabel10 = New System.Windows.Forms.Label()
        Me.TextLoss9 = New System.Windows.Forms.TextBox()
        Me.BBLabel9 = New System.Windows.Forms.Label()
        Me.TextLoss8 = New System.Windows.Forms.TextBox()
        Me.BBLabel8 = New System.Windows.Forms.Label()
        Me.TextLoss7 = New System.Windows.Forms.TextBox()
        Me.BBLabel7 = New System.Windows.Forms.Label()
        Me.TextLoss6 = New System.Windows.Forms.TextBox()
        Me.BBLabel6 = New System.Windows.Forms.Label()
        Me.TextLoss5 = New System.Windows.Forms.TextBox()
        Me.BBLabel5 = New System.Windows.Forms.Label()
        Me.TextLoss4 = New System.Windows.Forms.TextBox()
        Me.BBLabel4 = New System.Windows.Forms.Label()
        Me.TextLoss3 = New System.Windows.Forms.TextBox()
        Me.BBLabel3 = New System.Windows.Forms.Label()
        Me.TextLoss2 = New System.Windows.Forms.TextBox()
        Me.BBLabel2 = New System.Windows.Forms.Label()
        Me.TextLoss1 = New System.Windows.Forms.TextBox()
        Me.BBLabel1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RadioButton9)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Controls.Add(Me.RadioButton7)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.DataGridView2)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(949, 680)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton9.ForeColor = System.Drawing.Color.Black
        Me.RadioButton9.Location = New System.Drawing.Point(537, 59)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(153, 19)
        Me.RadioButton9.TabIndex = 1150
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "サンプルファイル"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(752, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(189, 34)
        Me.Button1.TabIndex = 1149
        Me.Button1.Text = "インポートデータ"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Transparent
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(15, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 23)
        Me.Label3.TabIndex = 1147
        Me.Label3.Text = "Date"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("HGS明朝E", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(65, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 23)
        Me.Label4.TabIndex = 1148
        Me.Label4.Text = "2013/09/13"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton8.ForeColor = System.Drawing.Color.Black
        Me.RadioButton8.Location = New System.Drawing.Point(377, 34)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(137, 19)
        Me.RadioButton8.TabIndex = 1146
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "振分金額を登録"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton7.ForeColor = System.Drawing.Color.Black
        Me.RadioButton7.Location = New System.Drawing.Point(212, 34)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(137, 19)
        Me.RadioButton7.TabIndex = 1145
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "利益目標を登録"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton6.ForeColor = System.Drawing.Color.Black
        Me.RadioButton6.Location = New System.Drawing.Point(537, 13)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(121, 19)
        Me.RadioButton6.TabIndex = 1144
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "すべ枚数指定"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.Color.Black
        Me.RadioButton5.Location = New System.Drawing.Point(377, 13)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(137, 19)
        Me.RadioButton5.TabIndex = 1143
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "すべて振分配分"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(212, 13)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(137, 19)
        Me.RadioButton2.TabIndex = 1142
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "すべて追上投票"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column4, Me.Column2, Me.Column3, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column89, Me.Column90, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30, Me.Column31, Me.Column32, Me.Column33, Me.Column34, Me.Column35, Me.Column36, Me.Column37, Me.Column38, Me.Column39, Me.Column40, Me.Column41, Me.Column42, Me.Column43, Me.Column44, Me.Column45, Me.Column46, Me.Column47, Me.Column48, Me.Column49, Me.Column50, Me.Column51, Me.Column52, Me.Column53, Me.Column54, Me.Column55, Me.Column56, Me.Column57, Me.Column58, Me.Column59, Me.Column60, Me.Column61, Me.Column62, Me.Column63, Me.Column64, Me.Column65, Me.Column66, Me.Column67, Me.Column68, Me.Column69, Me.Column70, Me.Column71, Me.Column72, Me.Column73, Me.Column74, Me.Column75, Me.Column76, Me.Column77, Me.Column78, Me.Column79, Me.Column80, Me.Column81, Me.Column82, Me.Column83, Me.Column84, Me.Column85, Me.Column86, Me.Column87, Me.Column88, Me.Column91})
        Me.DataGridView2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView2.GridColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2.Location = New System.Drawing.Point(9, 82)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(737, 589)
        Me.DataGridView2.TabIndex = 1141
        '
        'Column1
        '
        Me.Column1.HeaderText = "No-Gr"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column1.Width = 60
        '
        'Column4
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column4.HeaderText = "Gr番号"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column4.Width = 75
        '
        'Column2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column2.HeaderText = "競艇場"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 80
        '
        'Column3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column3.HeaderText = "レース"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 75
        '
        'Column5
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column5.HeaderText = "投票締切"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 85
        '
        'Column6
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column6.HeaderText = "投票時間"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 85
        '
        'Column7
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column7.HeaderText = "舟券"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        Me.Column8.HeaderText = "配分方式"
        Me.Column8.Items.AddRange(New Object() {"追上配分", "振分配分", "枚数指定"})
        Me.Column8.Name = "Column8"
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column89
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column89.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column89.HeaderText = "利益目標"
        Me.Column89.Name = "Column89"
        '
        'Column90
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column90.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column90.HeaderText = "振分金額"
        Me.Column90.Name = "Column90"
        '
        'Column9
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column9.HeaderText = "買目1"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 75
        '
        'Column10
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column10.HeaderText = "枚数"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 75
        '
        'Column11
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column11.HeaderText = "買目2"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 75
        '
        'Column12
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column12.HeaderText = "枚数"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 75
        '
        'Column13
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column13.HeaderText = "買目3"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 75
        '
        'Column14
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column14.HeaderText = "枚数"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 75
        '
        'Column15
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column15.HeaderText = "買目4"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 75
        '
        'Column16
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column16.HeaderText = "枚数"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 75
        '
        'Column17
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column17.HeaderText = "買目5"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 75
        '
        'Column18
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column18.HeaderText = "枚数"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 75
        '
        'Column19
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column19.HeaderText = "買目6"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 75
        '
        'Column20
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column20.HeaderText = "枚数"
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 75
        '
        'Column21
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column21.HeaderText = "買目7"
        Me.Column21.Name = "Column21"
        Me.Column21.Width = 75
        '
        'Column22
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column22.HeaderText = "枚数"
        Me.Column22.Name = "Column22"
        Me.Column22.Width = 75
        '
        'Column23
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column23.HeaderText = "買目8"
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 75
        '
        'Column24
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column24.HeaderText = "枚数"
        Me.Column24.Name = "Column24"
        Me.Column24.Width = 75
        '
        'Column25
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column25.HeaderText = "買目9"
        Me.Column25.Name = "Column25"
        Me.Column25.Width = 75
        '
        'Column26
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column26.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column26.HeaderText = "枚数"
        Me.Column26.Name = "Column26"
        Me.Column26.Width = 75
        '
        'Column27
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column27.DefaultCellStyle = DataGridViewCellStyle27
        Me.Column27.HeaderText = "買目10"
        Me.Column27.Name = "Column27"
        Me.Column27.Width = 75
        '
        'Column28
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column28.DefaultCellStyle = DataGridViewCellStyle28
        Me.Column28.HeaderText = "枚数"
        Me.Column28.Name = "Column28"
        Me.Column28.Width = 75
        '
        'Column29
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column29.DefaultCellStyle = DataGridViewCellStyle29
        Me.Column29.HeaderText = "買目11"
        Me.Column29.Name = "Column29"
        Me.Column29.Width = 75
        '
        'Column30
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column30.DefaultCellStyle = DataGridViewCellStyle30
        Me.Column30.HeaderText = "枚数"
        Me.Column30.Name = "Column30"
        Me.Column30.Width = 75
        '
        'Column31
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column31.DefaultCellStyle = DataGridViewCellStyle31
        Me.Column31.HeaderText = "買目12"
        Me.Column31.Name = "Column31"
        Me.Column31.Width = 75
        '
        'Column32
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column32.DefaultCellStyle = DataGridViewCellStyle32
        Me.Column32.HeaderText = "枚数"
        Me.Column32.Name = "Column32"
        Me.Column32.Width = 75
        '
        'Column33
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column33.DefaultCellStyle = DataGridViewCellStyle33
        Me.Column33.HeaderText = "買目13"
        Me.Column33.Name = "Column33"
        Me.Column33.Width = 75
        '
        'Column34
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column34.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column34.HeaderText = "枚数"
        Me.Column34.Name = "Column34"
        Me.Column34.Width = 75
        '
        'Column35
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column35.DefaultCellStyle = DataGridViewCellStyle35
        Me.Column35.HeaderText = "買目14"
        Me.Column35.Name = "Column35"
        Me.Column35.Width = 75
        '
        'Column36
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column36.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column36.HeaderText = "枚数"
        Me.Column36.Name = "Column36"
        Me.Column36.Width = 75
        '
        'Column37
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column37.DefaultCellStyle = DataGridViewCellStyle37
        Me.Column37.HeaderText = "買目15"
        Me.Column37.Name = "Column37"
        Me.Column37.Width = 75
        '
        'Column38
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column38.DefaultCellStyle = DataGridViewCellStyle38
        Me.Column38.HeaderText = "枚数"
        Me.Column38.Name = "Column38"
        Me.Column38.Width = 75
        '
        'Column39
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column39.DefaultCellStyle = DataGridViewCellStyle39
        Me.Column39.HeaderText = "買目16"
        Me.Column39.Name = "Column39"
        Me.Column39.Width = 75
        '
        'Column40
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column40.DefaultCellStyle = DataGridViewCellStyle40
        Me.Column40.HeaderText = "枚数"
        Me.Column40.Name = "Column40"
        Me.Column40.Width = 75
        '
        'Column41
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column41.DefaultCellStyle = DataGridViewCellStyle41
        Me.Column41.HeaderText = "買目17"
        Me.Column41.Name = "Column41"
        Me.Column41.Width = 75
        '
        'Column42
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column42.DefaultCellStyle = DataGridViewCellStyle42
        Me.Column42.HeaderText = "枚数"
        Me.Column42.Name = "Column42"
        Me.Column42.Width = 75
        '
        'Column43
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column43.DefaultCellStyle = DataGridViewCellStyle43
        Me.Column43.HeaderText = "買目18"
        Me.Column43.Name = "Column43"
        Me.Column43.Width = 75
        '
        'Column44
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column44.DefaultCellStyle = DataGridViewCellStyle44
        Me.Column44.HeaderText = "枚数"
        Me.Column44.Name = "Column44"
        Me.Column44.Width = 75
        '
        'Column45
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column45.DefaultCellStyle = DataGridViewCellStyle45
        Me.Column45.HeaderText = "買目19"
        Me.Column45.Name = "Column45"
        Me.Column45.Width = 75
        '
        'Column46
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column46.DefaultCellStyle = DataGridViewCellStyle46
        Me.Column46.HeaderText = "枚数"
        Me.Column46.Name = "Column46"
        Me.Column46.Width = 75
        '
        'Column47
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column47.DefaultCellStyle = DataGridViewCellStyle47
        Me.Column47.HeaderText = "買目20"
        Me.Column47.Name = "Column47"
        Me.Column47.Width = 75
        '
        'Column48
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column48.DefaultCellStyle = DataGridViewCellStyle48
        Me.Column48.HeaderText = "枚数"
        Me.Column48.Name = "Column48"
        Me.Column48.Width = 75
        '
        'Column49
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column49.DefaultCellStyle = DataGridViewCellStyle49
        Me.Column49.HeaderText = "買目21"
        Me.Column49.Name = "Column49"
        Me.Column49.Width = 75
        '
        'Column50
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column50.DefaultCellStyle = DataGridViewCellStyle50
        Me.Column50.HeaderText = "枚数"
        Me.Column50.Name = "Column50"
        Me.Column50.Width = 75
        '
        'Column51
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column51.DefaultCellStyle = DataGridViewCellStyle51
        Me.Column51.HeaderText = "買目22"
        Me.Column51.Name = "Column51"
        Me.Column51.Width = 75
        '
        'Column52
        '
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column52.DefaultCellStyle = DataGridViewCellStyle52
        Me.Column52.HeaderText = "枚数"
        Me.Column52.Name = "Column52"
        Me.Column52.Width = 75
        '
        'Column53
        '
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column53.DefaultCellStyle = DataGridViewCellStyle53
        Me.Column53.HeaderText = "買目23"
        Me.Column53.Name = "Column53"
        Me.Column53.Width = 75
        '
        'Column54
        '
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column54.DefaultCellStyle = DataGridViewCellStyle54
        Me.Column54.HeaderText = "枚数"
        Me.Column54.Name = "Column54"
        Me.Column54.Width = 75
        '
        'Column55
        '
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column55.DefaultCellStyle = DataGridViewCellStyle55
        Me.Column55.HeaderText = "買目24"
        Me.Column55.Name = "Column55"
        Me.Column55.Width = 75
        '
        'Column56
        '
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column56.DefaultCellStyle = DataGridViewCellStyle56
        Me.Column56.HeaderText = "枚数"
        Me.Column56.Name = "Column56"
        Me.Column56.Width = 75
        '
        'Column57
        '
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column57.DefaultCellStyle = DataGridViewCellStyle57
        Me.Column57.HeaderText = "買目25"
        Me.Column57.Name = "Column57"
        Me.Column57.Width = 75
        '
        'Column58
        '
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column58.DefaultCellStyle = DataGridViewCellStyle58
        Me.Column58.HeaderText = "枚数"
        Me.Column58.Name = "Column58"
        Me.Column58.Width = 75
        '
        'Column59
        '
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column59.DefaultCellStyle = DataGridViewCellStyle59
        Me.Column59.HeaderText = "買目26"
        Me.Column59.Name = "Column59"
        Me.Column59.Width = 75
        '
        'Column60
        '
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column60.DefaultCellStyle = DataGridViewCellStyle60
        Me.Column60.HeaderText = "枚数"
        Me.Column60.Name = "Column60"
        Me.Column60.Width = 75
        '
        'Column61
        '
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column61.DefaultCellStyle = DataGridViewCellStyle61
        Me.Column61.HeaderText = "買目27"
        Me.Column61.Name = "Column61"
        Me.Column61.Width = 75
        '
        'Column62
        '
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column62.DefaultCellStyle = DataGridViewCellStyle62
        Me.Column62.HeaderText = "枚数"
        Me.Column62.Name = "Column62"
        Me.Column62.Width = 75
        '
        'Column63
        '
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column63.DefaultCellStyle = DataGridViewCellStyle63
        Me.Column63.HeaderText = "買目28"
        Me.Column63.Name = "Column63"
        Me.Column63.Width = 75
        '
        'Column64
        '
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column64.DefaultCellStyle = DataGridViewCellStyle64
        Me.Column64.HeaderText = "枚数"
        Me.Column64.Name = "Column64"
        Me.Column64.Width = 75
        '
        'Column65
        '
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column65.DefaultCellStyle = DataGridViewCellStyle65
        Me.Column65.HeaderText = "買目29"
        Me.Column65.Name = "Column65"
        Me.Column65.Width = 75
        '
        'Column66
        '
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column66.DefaultCellStyle = DataGridViewCellStyle66
        Me.Column66.HeaderText = "枚数"
        Me.Column66.Name = "Column66"
        Me.Column66.Width = 75
        '
        'Column67
        '
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column67.DefaultCellStyle = DataGridViewCellStyle67
        Me.Column67.HeaderText = "買目30"
        Me.Column67.Name = "Column67"
        Me.Column67.Width = 75
        '
        'Column68
        '
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column68.DefaultCellStyle = DataGridViewCellStyle68
        Me.Column68.HeaderText = "枚数"
        Me.Column68.Name = "Column68"
        Me.Column68.Width = 75
        '
        'Column69
        '
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column69.DefaultCellStyle = DataGridViewCellStyle69
        Me.Column69.HeaderText = "買目31"
        Me.Column69.Name = "Column69"
        Me.Column69.Width = 75
        '
        'Column70
        '
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column70.DefaultCellStyle = DataGridViewCellStyle70
        Me.Column70.HeaderText = "枚数"
        Me.Column70.Name = "Column70"
        Me.Column70.Width = 75
        '
        'Column71
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column71.DefaultCellStyle = DataGridViewCellStyle71
        Me.Column71.HeaderText = "買目32"
        Me.Column71.Name = "Column71"
        Me.Column71.Width = 75
        '
        'Column72
        '
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column72.DefaultCellStyle = DataGridViewCellStyle72
        Me.Column72.HeaderText = "枚数"
        Me.Column72.Name = "Column72"
        Me.Column72.Width = 75
        '
        'Column73
        '
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column73.DefaultCellStyle = DataGridViewCellStyle73
        Me.Column73.HeaderText = "買目33"
        Me.Column73.Name = "Column73"
        Me.Column73.Width = 75
        '
        'Column74
        '
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column74.DefaultCellStyle = DataGridViewCellStyle74
        Me.Column74.HeaderText = "枚数"
        Me.Column74.Name = "Column74"
        Me.Column74.Width = 75
        '
        'Column75
        '
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column75.DefaultCellStyle = DataGridViewCellStyle75
        Me.Column75.HeaderText = "買目34"
        Me.Column75.Name = "Column75"
        Me.Column75.Width = 75
        '
        'Column76
        '
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column76.DefaultCellStyle = DataGridViewCellStyle76
        Me.Column76.HeaderText = "枚数"
        Me.Column76.Name = "Column76"
        Me.Column76.Width = 75
        '
        'Column77
        '
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column77.DefaultCellStyle = DataGridViewCellStyle77
        Me.Column77.HeaderText = "買目35"
        Me.Column77.Name = "Column77"
        Me.Column77.Width = 75
        '
        'Column78
        '
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column78.DefaultCellStyle = DataGridViewCellStyle78
        Me.Column78.HeaderText = "枚数"
        Me.Column78.Name = "Column78"
        Me.Column78.Width = 75
        '
        'Column79
        '
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column79.DefaultCellStyle = DataGridViewCellStyle79
        Me.Column79.HeaderText = "買目36"
        Me.Column79.Name = "Column79"
        Me.Column79.Width = 75
        '
        'Column80
        '
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column80.DefaultCellStyle = DataGridViewCellStyle80
        Me.Column80.HeaderText = "枚数"
        Me.Column80.Name = "Column80"
        Me.Column80.Width = 75
        '
        'Column81
        '
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column81.DefaultCellStyle = DataGridViewCellStyle81
        Me.Column81.HeaderText = "買目37"
        Me.Column81.Name = "Column81"
        Me.Column81.Width = 75
        '
        'Column82
        '
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column82.DefaultCellStyle = DataGridViewCellStyle82
        Me.Column82.HeaderText = "枚数"
        Me.Column82.Name = "Column82"
        Me.Column82.Width = 75
        '
        'Column83
        '
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column83.DefaultCellStyle = DataGridViewCellStyle83
        Me.Column83.HeaderText = "買目38"
        Me.Column83.Name = "Column83"
        Me.Column83.Width = 75
        '
        'Column84
        '
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column84.DefaultCellStyle = DataGridViewCellStyle84
        Me.Column84.HeaderText = "枚数"
        Me.Column84.Name = "Column84"
        Me.Column84.Width = 75
        '
        'Column85
        '
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column85.DefaultCellStyle = DataGridViewCellStyle85
        Me.Column85.HeaderText = "買目39"
        Me.Column85.Name = "Column85"
        Me.Column85.Width = 75
        '
        'Column86
        '
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column86.DefaultCellStyle = DataGridViewCellStyle86
        Me.Column86.HeaderText = "枚数"
        Me.Column86.Name = "Column86"
        Me.Column86.Width = 75
        '
        'Column87
        '
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column87.DefaultCellStyle = DataGridViewCellStyle87
        Me.Column87.HeaderText = "買目40"
        Me.Column87.Name = "Column87"
        Me.Column87.Width = 75
        '
        'Column88
        '
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column88.DefaultCellStyle = DataGridViewCellStyle88
        Me.Column88.HeaderText = "枚数"
        Me.Column88.Name = "Column88"
        Me.Column88.Width = 75
        '
        'Column91
        '
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column91.DefaultCellStyle = DataGridViewCellStyle89
        Me.Column91.HeaderText = "成績時間"
        Me.Column91.Name = "Column91"
        Me.Column91.ReadOnly = True
        Me.Column91.Width = 90
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.削除ToolStripMenuItem, Me.ToolStripMenuItem1, Me.すべて削除ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(137, 54)
        '
        '削除ToolStripMenuItem
        '
        Me.削除ToolStripMenuItem.Name = "削除ToolStripMenuItem"
        Me.削除ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.削除ToolStripMenuItem.Text = "削除"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(133, 6)
        '
        'すべて削除ToolStripMenuItem
        '
        Me.すべて削除ToolStripMenuItem.Name = "すべて削除ToolStripMenuItem"
        Me.すべて削除ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.すべて削除ToolStripMenuItem.Text = "すべて削除"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.利益目標, Me.均等金額})
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(752, 82)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(189, 592)
        Me.DataGridView1.TabIndex = 1140
        '
        'No
        '
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.No.DefaultCellStyle = DataGridViewCellStyle90
        Me.No.HeaderText = "No"
        Me.No.Name = "No"
        Me.No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.No.Width = 55
        '
        '利益目標
        '
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.利益目標.DefaultCellStyle = DataGridViewCellStyle91
        Me.利益目標.HeaderText = "利益目標"
        Me.利益目標.Name = "利益目標"
        Me.利益目標.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.利益目標.Width = 65
        '
        '均等金額
        '
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.均等金額.DefaultCellStyle = DataGridViewCellStyle92
        Me.均等金額.HeaderText = "振分金額"
        Me.均等金額.Name = "均等金額"
        Me.均等金額.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.均等金額.Width = 65
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("HGP明朝E", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(10, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(168, 27)
        Me.Label57.TabIndex = 1138
        Me.Label57.Text = "KyoteiVote6"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(377, 57)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(89, 19)
        Me.RadioButton1.TabIndex = 1137
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "損金一覧"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3.Location = New System.Drawing.Point(212, 59)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(146, 17)
        Me.CheckBox3.TabIndex = 1136
        Me.CheckBox3.Text = "前回損金を追い上げる"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(752, 47)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(191, 34)
        Me.Button8.TabIndex = 1135
        Me.Button8.Text = "投票登録"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.RadioButton4)
        Me.GroupBox6.Controls.Add(Me.RadioButton3)
        Me.GroupBox6.Controls.Add(Me.TextLoss24)
        Me.GroupBox6.Controls.Add(Me.BBLabel24)
        Me.GroupBox6.Controls.Add(Me.TextLoss23)
        Me.GroupBox6.Controls.Add(Me.BBLabel23)
        Me.GroupBox6.Controls.Add(Me.TextLoss22)
        Me.GroupBox6.Controls.Add(Me.BBLabel22)
        Me.GroupBox6.Controls.Add(Me.TextLoss21)
        Me.GroupBox6.Controls.Add(Me.BBLabel21)
        Me.GroupBox6.Controls.Add(Me.TextLoss20)
        Me.GroupBox6.Controls.Add(Me.BBLabel20)
        Me.GroupBox6.Controls.Add(Me.TextLoss19)
        Me.GroupBox6.Controls.Add(Me.BBLabel19)
        Me.GroupBox6.Controls.Add(Me.TextLoss18)
        Me.GroupBox6.Controls.Add(Me.BBLabel18)
        Me.GroupBox6.Controls.Add(Me.TextLoss17)
        Me.GroupBox6.Controls.Add(Me.BBLabel17)
        Me.GroupBox6.Controls.Add(Me.TextLoss16)
        Me.GroupBox6.Controls.Add(Me.BBLabel16)
        Me.GroupBox6.Controls.Add(Me.TextLoss15)
        Me.GroupBox6.Controls.Add(Me.BBLabel15)
        Me.GroupBox6.Controls.Add(Me.TextLoss14)
        Me.GroupBox6.Controls.Add(Me.BBLabel14)
        Me.GroupBox6.Controls.Add(Me.TextLoss13)
        Me.GroupBox6.Controls.Add(Me.BBLabel13)
        Me.GroupBox6.Controls.Add(Me.TextLoss12)
        Me.GroupBox6.Controls.Add(Me.BBLabel12)
        Me.GroupBox6.Controls.Add(Me.TextLoss11)
        Me.GroupBox6.Controls.Add(Me.BBLabel11)
        Me.GroupBox6.Controls.Add(Me.TextLoss10)
        Me.GroupBox6.Controls.Add(Me.BBLabel10)
        Me.GroupBox6.Controls.Add(Me.TextLoss9)
        Me.GroupBox6.Controls.Add(Me.BBLabel9)
        Me.GroupBox6.Controls.Add(Me.TextLoss8)
        Me.GroupBox6.Controls.Add(Me.BBLabel8)
        Me.GroupBox6.Controls.Add(Me.TextLoss7)
        Me.GroupBox6.Controls.Add(Me.BBLabel7)
        Me.GroupBox6.Controls.Add(Me.TextLoss6)
        Me.GroupBox6.Controls.Add(Me.BBLabel6)
        Me.GroupBox6.Controls.Add(Me.TextLoss5)
        Me.GroupBox6.Controls.Add(Me.BBLabel5)
        Me.GroupBox6.Controls.Add(Me.TextLoss4)
        Me.GroupBox6.Controls.Add(Me.BBLabel4)
        Me.GroupBox6.Controls.Add(Me.TextLoss3)
        Me.GroupBox6.Controls.Add(Me.BBLabel3)
        Me.GroupBox6.Controls.Add(Me.TextLoss2)
        Me.GroupBox6.Controls.Add(Me.BBLabel2)
        Me.GroupBox6.Controls.Add(Me.TextLoss1)
        Me.GroupBox6.Controls.Add(Me.BBLabel1)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(39, 727)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(340, 310)
        Me.GroupBox6.TabIndex = 1139
        Me.GroupBox6.TabStop = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(19, 279)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton4.TabIndex = 49
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "クリア"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(236, 279)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton3.TabIndex = 48
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "更新/閉じる"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TextLoss24
        '
        Me.TextLoss24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss24.Location = New System.Drawing.Point(257, 248)
        Me.TextLoss24.Name = "TextLoss24"
        Me.TextLoss24.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss24.TabIndex = 47
        Me.TextLoss24.Tag = "Loss22"
        Me.TextLoss24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel24
        '
        Me.BBLabel24.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel24.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel24.ForeColor = System.Drawing.Color.Black
        Me.BBLabel24.Location = New System.Drawing.Point(179, 248)
        Me.BBLabel24.Name = "BBLabel24"
        Me.BBLabel24.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel24.TabIndex = 46
        Me.BBLabel24.Tag = "BBLabel"
        Me.BBLabel24.Text = "01　浜名湖"
        Me.BBLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss23
        '
        Me.TextLoss23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss23.Location = New System.Drawing.Point(257, 228)
        Me.TextLoss23.Name = "TextLoss23"
        Me.TextLoss23.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss23.TabIndex = 45
        Me.TextLoss23.Tag = "Loss22"
        Me.TextLoss23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel23
        '
        Me.BBLabel23.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel23.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel23.ForeColor = System.Drawing.Color.Black
        Me.BBLabel23.Location = New System.Drawing.Point(179, 228)
        Me.BBLabel23.Name = "BBLabel23"
        Me.BBLabel23.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel23.TabIndex = 44
        Me.BBLabel23.Tag = "BBLabel"
        Me.BBLabel23.Text = "01　浜名湖"
        Me.BBLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss22
        '
        Me.TextLoss22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss22.Location = New System.Drawing.Point(257, 208)
        Me.TextLoss22.Name = "TextLoss22"
        Me.TextLoss22.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss22.TabIndex = 43
        Me.TextLoss22.Tag = "Loss22"
        Me.TextLoss22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel22
        '
        Me.BBLabel22.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel22.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel22.ForeColor = System.Drawing.Color.Black
        Me.BBLabel22.Location = New System.Drawing.Point(179, 208)
        Me.BBLabel22.Name = "BBLabel22"
        Me.BBLabel22.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel22.TabIndex = 42
        Me.BBLabel22.Tag = "BBLabel"
        Me.BBLabel22.Text = "01　浜名湖"
        Me.BBLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss21
        '
        Me.TextLoss21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss21.Location = New System.Drawing.Point(257, 188)
        Me.TextLoss21.Name = "TextLoss21"
        Me.TextLoss21.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss21.TabIndex = 41
        Me.TextLoss21.Tag = "Loss22"
        Me.TextLoss21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel21
        '
        Me.BBLabel21.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel21.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel21.ForeColor = System.Drawing.Color.Black
        Me.BBLabel21.Location = New System.Drawing.Point(179, 188)
        Me.BBLabel21.Name = "BBLabel21"
        Me.BBLabel21.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel21.TabIndex = 40
        Me.BBLabel21.Tag = "BBLabel"
        Me.BBLabel21.Text = "01　浜名湖"
        Me.BBLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss20
        '
        Me.TextLoss20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss20.Location = New System.Drawing.Point(257, 168)
        Me.TextLoss20.Name = "TextLoss20"
        Me.TextLoss20.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss20.TabIndex = 39
        Me.TextLoss20.Tag = "Loss22"
        Me.TextLoss20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel20
        '
        Me.BBLabel20.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel20.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel20.ForeColor = System.Drawing.Color.Black
        Me.BBLabel20.Location = New System.Drawing.Point(179, 168)
        Me.BBLabel20.Name = "BBLabel20"
        Me.BBLabel20.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel20.TabIndex = 38
        Me.BBLabel20.Tag = "BBLabel"
        Me.BBLabel20.Text = "01　浜名湖"
        Me.BBLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss19
        '
        Me.TextLoss19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss19.Location = New System.Drawing.Point(257, 148)
        Me.TextLoss19.Name = "TextLoss19"
        Me.TextLoss19.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss19.TabIndex = 37
        Me.TextLoss19.Tag = "Loss22"
        Me.TextLoss19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel19
        '
        Me.BBLabel19.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel19.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel19.ForeColor = System.Drawing.Color.Black
        Me.BBLabel19.Location = New System.Drawing.Point(179, 148)
        Me.BBLabel19.Name = "BBLabel19"
        Me.BBLabel19.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel19.TabIndex = 36
        Me.BBLabel19.Tag = "BBLabel"
        Me.BBLabel19.Text = "01　浜名湖"
        Me.BBLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss18
        '
        Me.TextLoss18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss18.Location = New System.Drawing.Point(257, 128)
        Me.TextLoss18.Name = "TextLoss18"
        Me.TextLoss18.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss18.TabIndex = 35
        Me.TextLoss18.Tag = "Loss22"
        Me.TextLoss18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel18
        '
        Me.BBLabel18.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel18.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel18.ForeColor = System.Drawing.Color.Black
        Me.BBLabel18.Location = New System.Drawing.Point(179, 128)
        Me.BBLabel18.Name = "BBLabel18"
        Me.BBLabel18.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel18.TabIndex = 34
        Me.BBLabel18.Tag = "BBLabel"
        Me.BBLabel18.Text = "01　浜名湖"
        Me.BBLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss17
        '
        Me.TextLoss17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss17.Location = New System.Drawing.Point(257, 108)
        Me.TextLoss17.Name = "TextLoss17"
        Me.TextLoss17.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss17.TabIndex = 33
        Me.TextLoss17.Tag = "Loss22"
        Me.TextLoss17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel17
        '
        Me.BBLabel17.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel17.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel17.ForeColor = System.Drawing.Color.Black
        Me.BBLabel17.Location = New System.Drawing.Point(179, 108)
        Me.BBLabel17.Name = "BBLabel17"
        Me.BBLabel17.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel17.TabIndex = 32
        Me.BBLabel17.Tag = "BBLabel"
        Me.BBLabel17.Text = "01　浜名湖"
        Me.BBLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss16
        '
        Me.TextLoss16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss16.Location = New System.Drawing.Point(257, 88)
        Me.TextLoss16.Name = "TextLoss16"
        Me.TextLoss16.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss16.TabIndex = 31
        Me.TextLoss16.Tag = "Loss22"
        Me.TextLoss16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel16
        '
        Me.BBLabel16.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel16.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel16.ForeColor = System.Drawing.Color.Black
        Me.BBLabel16.Location = New System.Drawing.Point(179, 88)
        Me.BBLabel16.Name = "BBLabel16"
        Me.BBLabel16.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel16.TabIndex = 30
        Me.BBLabel16.Tag = "BBLabel"
        Me.BBLabel16.Text = "01　浜名湖"
        Me.BBLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss15
        '
        Me.TextLoss15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss15.Location = New System.Drawing.Point(257, 69)
        Me.TextLoss15.Name = "TextLoss15"
        Me.TextLoss15.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss15.TabIndex = 29
        Me.TextLoss15.Tag = "Loss22"
        Me.TextLoss15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel15
        '
        Me.BBLabel15.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel15.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel15.ForeColor = System.Drawing.Color.Black
        Me.BBLabel15.Location = New System.Drawing.Point(179, 69)
        Me.BBLabel15.Name = "BBLabel15"
        Me.BBLabel15.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel15.TabIndex = 28
        Me.BBLabel15.Tag = "BBLabel"
        Me.BBLabel15.Text = "01　浜名湖"
        Me.BBLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss14
        '
        Me.TextLoss14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss14.Location = New System.Drawing.Point(257, 49)
        Me.TextLoss14.Name = "TextLoss14"
        Me.TextLoss14.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss14.TabIndex = 27
        Me.TextLoss14.Tag = "Loss22"
        Me.TextLoss14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel14
        '
        Me.BBLabel14.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel14.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel14.ForeColor = System.Drawing.Color.Black
        Me.BBLabel14.Location = New System.Drawing.Point(179, 49)
        Me.BBLabel14.Name = "BBLabel14"
        Me.BBLabel14.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel14.TabIndex = 26
        Me.BBLabel14.Tag = "BBLabel"
        Me.BBLabel14.Text = "01　浜名湖"
        Me.BBLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss13
        '
        Me.TextLoss13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss13.Location = New System.Drawing.Point(257, 29)
        Me.TextLoss13.Name = "TextLoss13"
        Me.TextLoss13.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss13.TabIndex = 25
        Me.TextLoss13.Tag = "Loss22"
        Me.TextLoss13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel13
        '
        Me.BBLabel13.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel13.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel13.ForeColor = System.Drawing.Color.Black
        Me.BBLabel13.Location = New System.Drawing.Point(179, 29)
        Me.BBLabel13.Name = "BBLabel13"
        Me.BBLabel13.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel13.TabIndex = 24
        Me.BBLabel13.Tag = "BBLabel"
        Me.BBLabel13.Text = "01　浜名湖"
        Me.BBLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss12
        '
        Me.TextLoss12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss12.Location = New System.Drawing.Point(96, 246)
        Me.TextLoss12.Name = "TextLoss12"
        Me.TextLoss12.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss12.TabIndex = 23
        Me.TextLoss12.Tag = "Loss22"
        Me.TextLoss12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel12
        '
        Me.BBLabel12.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel12.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel12.ForeColor = System.Drawing.Color.Black
        Me.BBLabel12.Location = New System.Drawing.Point(18, 246)
        Me.BBLabel12.Name = "BBLabel12"
        Me.BBLabel12.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel12.TabIndex = 22
        Me.BBLabel12.Tag = "BBLabel"
        Me.BBLabel12.Text = "01　浜名湖"
        Me.BBLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss11
        '
        Me.TextLoss11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss11.Location = New System.Drawing.Point(96, 226)
        Me.TextLoss11.Name = "TextLoss11"
        Me.TextLoss11.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss11.TabIndex = 21
        Me.TextLoss11.Tag = "Loss22"
        Me.TextLoss11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel11
        '
        Me.BBLabel11.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel11.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel11.ForeColor = System.Drawing.Color.Black
        Me.BBLabel11.Location = New System.Drawing.Point(18, 226)
        Me.BBLabel11.Name = "BBLabel11"
        Me.BBLabel11.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel11.TabIndex = 20
        Me.BBLabel11.Tag = "BBLabel"
        Me.BBLabel11.Text = "01　浜名湖"
        Me.BBLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss10
        '
        Me.TextLoss10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss10.Location = New System.Drawing.Point(96, 206)
        Me.TextLoss10.Name = "TextLoss10"
        Me.TextLoss10.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss10.TabIndex = 19
        Me.TextLoss10.Tag = "Loss22"
        Me.TextLoss10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel10
        '
        Me.BBLabel10.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel10.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel10.ForeColor = System.Drawing.Color.Black
        Me.BBLabel10.Location = New System.Drawing.Point(18, 206)
        Me.BBLabel10.Name = "BBLabel10"
        Me.BBLabel10.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel10.TabIndex = 18
        Me.BBLabel10.Tag = "BBLabel"
        Me.BBLabel10.Text = "01　浜名湖"
        Me.BBLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss9
        '
        Me.TextLoss9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss9.Location = New System.Drawing.Point(96, 186)
        Me.TextLoss9.Name = "TextLoss9"
        Me.TextLoss9.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss9.TabIndex = 17
        Me.TextLoss9.Tag = "Loss22"
        Me.TextLoss9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel9
        '
        Me.BBLabel9.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel9.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel9.ForeColor = System.Drawing.Color.Black
        Me.BBLabel9.Location = New System.Drawing.Point(18, 186)
        Me.BBLabel9.Name = "BBLabel9"
        Me.BBLabel9.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel9.TabIndex = 16
        Me.BBLabel9.Tag = "BBLabel"
        Me.BBLabel9.Text = "01　浜名湖"
        Me.BBLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss8
        '
        Me.TextLoss8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss8.Location = New System.Drawing.Point(96, 166)
        Me.TextLoss8.Name = "TextLoss8"
        Me.TextLoss8.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss8.TabIndex = 15
        Me.TextLoss8.Tag = "Loss22"
        Me.TextLoss8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel8
        '
        Me.BBLabel8.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel8.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel8.ForeColor = System.Drawing.Color.Black
        Me.BBLabel8.Location = New System.Drawing.Point(18, 166)
        Me.BBLabel8.Name = "BBLabel8"
        Me.BBLabel8.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel8.TabIndex = 14
        Me.BBLabel8.Tag = "BBLabel"
        Me.BBLabel8.Text = "01　浜名湖"
        Me.BBLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss7
        '
        Me.TextLoss7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss7.Location = New System.Drawing.Point(96, 146)
        Me.TextLoss7.Name = "TextLoss7"
        Me.TextLoss7.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss7.TabIndex = 13
        Me.TextLoss7.Tag = "Loss22"
        Me.TextLoss7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel7
        '
        Me.BBLabel7.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel7.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel7.ForeColor = System.Drawing.Color.Black
        Me.BBLabel7.Location = New System.Drawing.Point(18, 146)
        Me.BBLabel7.Name = "BBLabel7"
        Me.BBLabel7.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel7.TabIndex = 12
        Me.BBLabel7.Tag = "BBLabel"
        Me.BBLabel7.Text = "01　桐生"
        Me.BBLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss6
        '
        Me.TextLoss6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss6.Location = New System.Drawing.Point(96, 126)
        Me.TextLoss6.Name = "TextLoss6"
        Me.TextLoss6.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss6.TabIndex = 11
        Me.TextLoss6.Tag = "Loss22"
        Me.TextLoss6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel6
        '
        Me.BBLabel6.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel6.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel6.ForeColor = System.Drawing.Color.Black
        Me.BBLabel6.Location = New System.Drawing.Point(18, 126)
        Me.BBLabel6.Name = "BBLabel6"
        Me.BBLabel6.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel6.TabIndex = 10
        Me.BBLabel6.Tag = "BBLabel"
        Me.BBLabel6.Text = "01　桐生"
        Me.BBLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss5
        '
        Me.TextLoss5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss5.Location = New System.Drawing.Point(96, 106)
        Me.TextLoss5.Name = "TextLoss5"
        Me.TextLoss5.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss5.TabIndex = 9
        Me.TextLoss5.Tag = "Loss22"
        Me.TextLoss5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel5
        '
        Me.BBLabel5.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel5.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel5.ForeColor = System.Drawing.Color.Black
        Me.BBLabel5.Location = New System.Drawing.Point(18, 106)
        Me.BBLabel5.Name = "BBLabel5"
        Me.BBLabel5.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel5.TabIndex = 8
        Me.BBLabel5.Tag = "BBLabel"
        Me.BBLabel5.Text = "01　桐生"
        Me.BBLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss4
        '
        Me.TextLoss4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss4.Location = New System.Drawing.Point(96, 87)
        Me.TextLoss4.Name = "TextLoss4"
        Me.TextLoss4.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss4.TabIndex = 7
        Me.TextLoss4.Tag = "Loss22"
        Me.TextLoss4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel4
        '
        Me.BBLabel4.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel4.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel4.ForeColor = System.Drawing.Color.Black
        Me.BBLabel4.Location = New System.Drawing.Point(18, 87)
        Me.BBLabel4.Name = "BBLabel4"
        Me.BBLabel4.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel4.TabIndex = 6
        Me.BBLabel4.Tag = "BBLabel"
        Me.BBLabel4.Text = "01　桐生"
        Me.BBLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss3
        '
        Me.TextLoss3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss3.Location = New System.Drawing.Point(96, 69)
        Me.TextLoss3.Name = "TextLoss3"
        Me.TextLoss3.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss3.TabIndex = 5
        Me.TextLoss3.Tag = "Loss22"
        Me.TextLoss3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel3
        '
        Me.BBLabel3.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel3.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel3.ForeColor = System.Drawing.Color.Black
        Me.BBLabel3.Location = New System.Drawing.Point(18, 69)
        Me.BBLabel3.Name = "BBLabel3"
        Me.BBLabel3.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel3.TabIndex = 4
        Me.BBLabel3.Tag = "BBLabel"
        Me.BBLabel3.Text = "01　桐生"
        Me.BBLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss2
        '
        Me.TextLoss2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss2.Location = New System.Drawing.Point(96, 49)
        Me.TextLoss2.Name = "TextLoss2"
        Me.TextLoss2.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss2.TabIndex = 3
        Me.TextLoss2.Tag = "Loss22"
        Me.TextLoss2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel2
        '
        Me.BBLabel2.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel2.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel2.ForeColor = System.Drawing.Color.Black
        Me.BBLabel2.Location = New System.Drawing.Point(18, 49)
        Me.BBLabel2.Name = "BBLabel2"
        Me.BBLabel2.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel2.TabIndex = 2
        Me.BBLabel2.Tag = "BBLabel"
        Me.BBLabel2.Text = "01　桐生"
        Me.BBLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextLoss1
        '
        Me.TextLoss1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLoss1.Location = New System.Drawing.Point(96, 30)
        Me.TextLoss1.Name = "TextLoss1"
        Me.TextLoss1.Size = New System.Drawing.Size(69, 20)
        Me.TextLoss1.TabIndex = 1
        Me.TextLoss1.Tag = "Loss22"
        Me.TextLoss1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BBLabel1
        '
        Me.BBLabel1.BackColor = System.Drawing.Color.Yellow
        Me.BBLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBLabel1.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBLabel1.ForeColor = System.Drawing.Color.Black
        Me.BBLabel1.Location = New System.Drawing.Point(18, 29)
        Me.BBLabel1.Name = "BBLabel1"
        Me.BBLabel1.Size = New System.Drawing.Size(78, 21)
        Me.BBLabel1.TabIndex = 0
        Me.BBLabel1.Tag = "BBLabel"
        Me.BBLabel1.Text = "01　桐生"
        Me.BBLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(684, 746)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 1141
        Me.Label1.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(684, 717)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 1142
        Me.Label2.Text = "0"
        '
        'txtResult
        '
        Me.txtResult.Location = New System.Drawing.Point(444, 756)
        Me.txtResult.Multiline = True
        Me.txtResult.Name = "txtResult"
        Me.txtResult.Size = New System.Drawing.Size(161, 61)
        Me.txtResult.TabIndex = 1143
        '
        'BetToroku2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(ComponentResourceManager.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(955, 680)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(ComponentResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "BetToroku2"
        Me.Text = "登録確認"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
