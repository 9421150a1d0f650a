Partial Class OzuHyg
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OzuHyg))
        Me.OzuLabel4.BackColor = System.Drawing.Color.White
        Me.OzuLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel4.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel4.Location = New System.Drawing.Point(115, 99)
        Me.OzuLabel4.Name = "OzuLabel4"
        Me.OzuLabel4.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel4.TabIndex = 11
        Me.OzuLabel4.Tag = "Kaime"
        Me.OzuLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.KaimeLabel4.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel4.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel4.Location = New System.Drawing.Point(48, 99)
        Me.KaimeLabel4.Name = "KaimeLabel4"
        Me.KaimeLabel4.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel4.TabIndex = 10
        Me.KaimeLabel4.Tag = "Kaime"
        Me.KaimeLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.BackColor = System.Drawing.Color.Yellow
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(13, 99)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 18)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "4"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OzuLabel3.BackColor = System.Drawing.Color.White
        Me.OzuLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel3.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel3.Location = New System.Drawing.Point(115, 81)
        Me.OzuLabel3.Name = "OzuLabel3"
        Me.OzuLabel3.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel3.TabIndex = 8
        Me.OzuLabel3.Tag = "Kaime"
        Me.OzuLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.KaimeLabel3.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel3.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel3.Location = New System.Drawing.Point(48, 81)
        Me.KaimeLabel3.Name = "KaimeLabel3"
        Me.KaimeLabel3.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel3.TabIndex = 7
        Me.KaimeLabel3.Tag = "Kaime"
        Me.KaimeLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.BackColor = System.Drawing.Color.Yellow
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 18)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "3"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OzuLabel2.BackColor = System.Drawing.Color.White
        Me.OzuLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel2.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel2.Location = New System.Drawing.Point(115, 63)
        Me.OzuLabel2.Name = "OzuLabel2"
        Me.OzuLabel2.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel2.TabIndex = 5
        Me.OzuLabel2.Tag = "Kaime"
        Me.OzuLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.KaimeLabel2.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel2.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel2.Location = New System.Drawing.Point(48, 63)
        Me.KaimeLabel2.Name = "KaimeLabel2"
        Me.KaimeLabel2.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel2.TabIndex = 4
        Me.KaimeLabel2.Tag = "Kaime"
        Me.KaimeLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.BackColor = System.Drawing.Color.Yellow
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 18)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OzuLabel1.BackColor = System.Drawing.Color.White
        Me.OzuLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel1.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel1.Location = New System.Drawing.Point(115, 45)
        Me.OzuLabel1.Name = "OzuLabel1"
        Me.OzuLabel1.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel1.TabIndex = 2
        Me.OzuLabel1.Tag = "Kaime"
        Me.OzuLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.KaimeLabel1.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel1.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel1.Location = New System.Drawing.Point(48, 45)
        Me.KaimeLabel1.Name = "KaimeLabel1"
        Me.KaimeLabel1.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel1.TabIndex = 1
        Me.KaimeLabel1.Tag = "Kaime"
        Me.KaimeLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(352, 641)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 12)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "0"
        Label55.AutoSize = True
        Label55.ForeColor = Color.White
        Label55.Location = New Point(388, 652)
        Label55.Name = "Label55"
        Label55.Size = New Size(11, 12)
        Label55.TabIndex = 2
        Label55.Text = "0"
        Label53.BackColor = Color.Black
        Label53.BorderStyle = BorderStyle.Fixed3D
        Label53.FlatStyle = FlatStyle.Flat
        Label53.Font = New Font("ＭＳ 明朝", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Label53.ForeColor = Color.White
        Label53.Location = New Point(1196, 129)
        Label53.Name = "Label53"
        Label53.Size = New Size(106, 18)
        Label53.TabIndex = 394
        Label53.Text = "舟券"
        Label53.TextAlign = ContentAlignment.MiddleCenter
        Label5.BackColor = Color.Black
        Label5.BorderStyle = BorderStyle.Fixed3D
        Label5.FlatStyle = FlatStyle.Flat
        Label5.Font = New Font("ＭＳ 明朝", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Label5.ForeColor = Color.White
        Label5.Location = New Point(1084, 129)
        Label5.Name = "Label5"
        Label5.Size = New Size(106, 18)
        Label5.TabIndex = 363
        Label5.Text = "グループ"
        Label5.TextAlign = ContentAlignment.MiddleCenter
        Label4.BackColor = Color.Black
        Label4.BorderStyle = BorderStyle.Fixed3D
        Label4.FlatStyle = FlatStyle.Flat
        Label4.Font = New Font("ＭＳ 明朝", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Label4.ForeColor = Color.White
        Label4.Location = New Point(1020, 129)
        Label4.Name = "Label4"
        Label4.Size = New Size(71, 18)
        Label4.TabIndex = 362
        Label4.Text = "時間"
        Label4.TextAlign = ContentAlignment.MiddleCenter
        Label3.BackColor = Color.Black
        Label3.BorderStyle = BorderStyle.Fixed3D
        Label3.FlatStyle = FlatStyle.Flat
        Label3.Font = New Font("ＭＳ 明朝", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Label3.ForeColor = Color.White
        Label3.Location = New Point(964, 129)
        Label3.Name = "Label3"
        Label3.Size = New Size(59, 18)
        Label3.TabIndex = 361
        Label3.Text = "レース"
        Label3.TextAlign = ContentAlignment.MiddleCenter
        Label2.BackColor = Color.Black
        Label2.BorderStyle = BorderStyle.Fixed3D
        Label2.FlatStyle = FlatStyle.Flat
        Label2.Font = New Font("ＭＳ 明朝", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Label2.ForeColor = Color.White
        Label2.Location = New Point(862, 129)
        Label2.Name = "Label2"
        Label2.Size = New Size(106, 18)
        Label2.TabIndex = 360
        Label2.Text = "競艇場"
        Label2.TextAlign = ContentAlignment.MiddleCenter
        Label70.AutoSize = True
        Label70.Location = New Point(913, 251)
        Label70.Name = "Label70"
        Label70.Size = New Size(11, 12)
        Label70.TabIndex = 395
        Label70.Text = "0"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(831, 607)
        Controls.Add(Label70)
        Controls.Add(Label53)
        Controls.Add(Label55)
        Controls.Add(Label37)
        Controls.Add(GroupBox1)
        Controls.Add(Label2)
        Controls.Add(Label3)
        Controls.Add(Label4)
        Controls.Add(Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "OzuHyg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "オッズ表示"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
