Partial Public Class Bangumi
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.DateTimePicker1 = New DateTimePicker()
        Me.Button1 = New Button()
        Me.Label2 = New Label()
        Me.DateTimePicker2 = New DateTimePicker()
        Me.Button5 = New Button()
        Me.Label3 = New Label()
        Me.ComboBox1 = New ComboBox()
        Me.Button6 = New Button()
        Me.ProgressBar1 = New ProgressBar()
        Me.Label4 = New Label()
        Me.Bcod = New Label()
        Me.Kbas = New Label()
        Me.Taitol = New Label()
        Me.SbTitol = New Label()
        Me.sTime = New Label()
        Me.Label42 = New Label()
        Me.Label43 = New Label()
        Me.ListView1 = New ListView()
        Me.ListView6 = New ListView()
        Me.ListView4 = New ListView()
        Me.txtResult = New TextBox()
        Me.TextBox1 = New TextBox()
        Me.SuspendLayout()
        Me.Label1.Location = New Point(12, 16)
        Me.Label1.Size = New Size(60, 20)
        Me.Label1.Text = "番組表"
        Me.DateTimePicker1.Location = New Point(80, 12)
        Me.DateTimePicker1.Size = New Size(120, 23)
        Me.Button1.Location = New Point(210, 10)
        Me.Button1.Size = New Size(120, 27)
        Me.Button1.Text = "番組表取込"
        Me.Label2.Location = New Point(340, 16)
        Me.Label2.Size = New Size(100, 20)
        Me.DateTimePicker2.Location = New Point(80, 45)
        Me.DateTimePicker2.Size = New Size(120, 23)
        Me.Button5.Location = New Point(210, 43)
        Me.Button5.Size = New Size(120, 27)
        Me.Button5.Text = "成績取込"
        Me.Label3.Location = New Point(340, 49)
        Me.Label3.Size = New Size(100, 20)
        Me.ComboBox1.Location = New Point(80, 78)
        Me.ComboBox1.Size = New Size(120, 23)
        Me.Button6.Location = New Point(210, 76)
        Me.Button6.Size = New Size(120, 27)
        Me.Button6.Text = "期別取込"
        Me.ProgressBar1.Location = New Point(460, 12)
        Me.ProgressBar1.Size = New Size(300, 23)
        Me.ProgressBar1.Visible = False
        Me.Label4.Location = New Point(460, 49)
        Me.Label4.Size = New Size(100, 20)
        Me.Label4.Text = "完了"
        Me.Label4.Visible = False
        Me.Bcod.Location = New Point(12, 112)
        Me.Kbas.Location = New Point(60, 112)
        Me.Taitol.Location = New Point(170, 112)
        Me.SbTitol.Location = New Point(420, 112)
        Me.sTime.Location = New Point(560, 112)
        Me.Label42.Location = New Point(620, 112)
        Me.Label43.Location = New Point(680, 112)
        For Each w As Label In New Label() {Me.Bcod, Me.Kbas, Me.Taitol, Me.SbTitol, Me.sTime, Me.Label42, Me.Label43}
            w.AutoSize = True
            w.Text = ""
        Next
        Me.ListView1.Location = New Point(12, 135)
        Me.ListView1.Size = New Size(760, 200)
        Me.ListView6.Location = New Point(12, 345)
        Me.ListView6.Size = New Size(760, 160)
        Me.ListView4.Location = New Point(12, 515)
        Me.ListView4.Size = New Size(760, 100)
        Me.txtResult.Multiline = True
        Me.txtResult.Visible = False
        Me.TextBox1.Multiline = True
        Me.TextBox1.Visible = False
        Me.ClientSize = New Size(784, 627)
        Me.Controls.AddRange(New Control() {Me.Label1, Me.DateTimePicker1, Me.Button1, Me.Label2, Me.DateTimePicker2, Me.Button5, Me.Label3, Me.ComboBox1, Me.Button6, Me.ProgressBar1, Me.Label4, Me.Bcod, Me.Kbas, Me.Taitol, Me.SbTitol, Me.sTime, Me.Label42, Me.Label43, Me.ListView1, Me.ListView6, Me.ListView4, Me.txtResult, Me.TextBox1})
        Me.Name = "Bangumi"
        Me.Text = "番組表"
        Me.ResumeLayout(False)
    End Sub
End Class
