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
        Me.SuspendLayout()
        Me.ListView4.CheckBoxes = True
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.KigenLabel, Me.KIgenDate, Me.Label2, Me.Label18, Me.Label62, Me.Label63, Me.ListView1, Me.ListView4, Me.ListView6, Me.ComboBox5, Me.ComboBox14, Me.ComboBox62, Me.TextBox99, Me.TextBox104, Me.TextBox105, Me.txtResult, Me.Lost1, Me.Lost2, Me.Lost3, Me.Lost4, Me.Lost5, Me.Lost6, Me.Lost7, Me.Lost8, Me.Lost9, Me.Lost10, Me.Lost11, Me.Lost12, Me.Lost13, Me.Lost14, Me.Lost15, Me.Lost16, Me.Lost17, Me.Lost18, Me.Lost19, Me.Lost20, Me.Lost21, Me.Lost22, Me.Lost23, Me.Lost24})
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
End Class
