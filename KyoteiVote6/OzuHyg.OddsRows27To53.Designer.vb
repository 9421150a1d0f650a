Partial Class OzuHyg
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.KaimeLabel53.Location = New System.Drawing.Point(215, 441)
        Me.KaimeLabel53.Name = "KaimeLabel53"
        Me.KaimeLabel53.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel53.TabIndex = 157
        Me.KaimeLabel53.Tag = "Kaime"
        Me.KaimeLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.Yellow
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label159.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label159.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.Location = New System.Drawing.Point(180, 441)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(40, 18)
        Me.Label159.TabIndex = 156
        Me.Label159.Text = "53"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel52
        '
        Me.OzuLabel52.BackColor = System.Drawing.Color.White
        Me.OzuLabel52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel52.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel52.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel52.Location = New System.Drawing.Point(282, 423)
        Me.OzuLabel52.Name = "OzuLabel52"
        Me.OzuLabel52.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel52.TabIndex = 155
        Me.OzuLabel52.Tag = "Kaime"
        Me.OzuLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel52
        '
        Me.KaimeLabel52.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel52.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel52.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel52.Location = New System.Drawing.Point(215, 423)
        Me.KaimeLabel52.Name = "KaimeLabel52"
        Me.KaimeLabel52.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel52.TabIndex = 154
        Me.KaimeLabel52.Tag = "Kaime"
        Me.KaimeLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.Yellow
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label156.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label156.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(180, 423)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(40, 18)
        Me.Label156.TabIndex = 153
        Me.Label156.Text = "52"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel51
        '
        Me.OzuLabel51.BackColor = System.Drawing.Color.White
        Me.OzuLabel51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel51.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel51.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel51.Location = New System.Drawing.Point(282, 405)
        Me.OzuLabel51.Name = "OzuLabel51"
        Me.OzuLabel51.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel51.TabIndex = 152
        Me.OzuLabel51.Tag = "Kaime"
        Me.OzuLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel51
        '
        Me.KaimeLabel51.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel51.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel51.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel51.Location = New System.Drawing.Point(215, 405)
        Me.KaimeLabel51.Name = "KaimeLabel51"
        Me.KaimeLabel51.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel51.TabIndex = 151
        Me.KaimeLabel51.Tag = "Kaime"
        Me.KaimeLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Yellow
        Me.Label153.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label153.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label153.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.Location = New System.Drawing.Point(180, 405)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(40, 18)
        Me.Label153.TabIndex = 150
        Me.Label153.Text = "51"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel50
        '
        Me.OzuLabel50.BackColor = System.Drawing.Color.White
        Me.OzuLabel50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel50.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel50.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel50.Location = New System.Drawing.Point(282, 387)
        Me.OzuLabel50.Name = "OzuLabel50"
        Me.OzuLabel50.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel50.TabIndex = 149
        Me.OzuLabel50.Tag = "Kaime"
        Me.OzuLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel50
        '
        Me.KaimeLabel50.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel50.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel50.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel50.Location = New System.Drawing.Point(215, 387)
        Me.KaimeLabel50.Name = "KaimeLabel50"
        Me.KaimeLabel50.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel50.TabIndex = 148
        Me.KaimeLabel50.Tag = "Kaime"
        Me.KaimeLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.Yellow
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label150.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.Location = New System.Drawing.Point(180, 387)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(40, 18)
        Me.Label150.TabIndex = 147
        Me.Label150.Text = "50"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel49
        '
        Me.OzuLabel49.BackColor = System.Drawing.Color.White
        Me.OzuLabel49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel49.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel49.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel49.Location = New System.Drawing.Point(282, 369)
        Me.OzuLabel49.Name = "OzuLabel49"
        Me.OzuLabel49.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel49.TabIndex = 146
        Me.OzuLabel49.Tag = "Kaime"
        Me.OzuLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel49
        '
        Me.KaimeLabel49.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel49.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel49.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel49.Location = New System.Drawing.Point(215, 369)
        Me.KaimeLabel49.Name = "KaimeLabel49"
        Me.KaimeLabel49.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel49.TabIndex = 145
        Me.KaimeLabel49.Tag = "Kaime"
        Me.KaimeLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Yellow
        Me.Label147.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label147.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label147.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(180, 369)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(40, 18)
        Me.Label147.TabIndex = 144
        Me.Label147.Text = "49"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel48
        '
        Me.OzuLabel48.BackColor = System.Drawing.Color.White
        Me.OzuLabel48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel48.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel48.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel48.Location = New System.Drawing.Point(282, 351)
        Me.OzuLabel48.Name = "OzuLabel48"
        Me.OzuLabel48.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel48.TabIndex = 143
        Me.OzuLabel48.Tag = "Kaime"
        Me.OzuLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel48
        '
        Me.KaimeLabel48.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel48.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel48.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel48.Location = New System.Drawing.Point(215, 351)
        Me.KaimeLabel48.Name = "KaimeLabel48"
        Me.KaimeLabel48.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel48.TabIndex = 142
        Me.KaimeLabel48.Tag = "Kaime"
        Me.KaimeLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Yellow
        Me.Label144.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label144.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label144.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(180, 351)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(40, 18)
        Me.Label144.TabIndex = 141
        Me.Label144.Text = "48"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel47
        '
        Me.OzuLabel47.BackColor = System.Drawing.Color.White
        Me.OzuLabel47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel47.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel47.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel47.Location = New System.Drawing.Point(282, 333)
        Me.OzuLabel47.Name = "OzuLabel47"
        Me.OzuLabel47.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel47.TabIndex = 140
        Me.OzuLabel47.Tag = "Kaime"
        Me.OzuLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel47
        '
        Me.KaimeLabel47.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel47.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel47.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel47.Location = New System.Drawing.Point(215, 333)
        Me.KaimeLabel47.Name = "KaimeLabel47"
        Me.KaimeLabel47.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel47.TabIndex = 139
        Me.KaimeLabel47.Tag = "Kaime"
        Me.KaimeLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.Yellow
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label141.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label141.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(180, 333)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(40, 18)
        Me.Label141.TabIndex = 138
        Me.Label141.Text = "47"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel46
        '
        Me.OzuLabel46.BackColor = System.Drawing.Color.White
        Me.OzuLabel46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel46.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel46.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel46.Location = New System.Drawing.Point(282, 315)
        Me.OzuLabel46.Name = "OzuLabel46"
        Me.OzuLabel46.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel46.TabIndex = 137
        Me.OzuLabel46.Tag = "Kaime"
        Me.OzuLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel46
        '
        Me.KaimeLabel46.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel46.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel46.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel46.Location = New System.Drawing.Point(215, 315)
        Me.KaimeLabel46.Name = "KaimeLabel46"
        Me.KaimeLabel46.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel46.TabIndex = 136
        Me.KaimeLabel46.Tag = "Kaime"
        Me.KaimeLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Yellow
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label138.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(180, 315)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(40, 18)
        Me.Label138.TabIndex = 135
        Me.Label138.Text = "46"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel45
        '
        Me.OzuLabel45.BackColor = System.Drawing.Color.White
        Me.OzuLabel45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel45.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel45.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel45.Location = New System.Drawing.Point(282, 297)
        Me.OzuLabel45.Name = "OzuLabel45"
        Me.OzuLabel45.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel45.TabIndex = 134
        Me.OzuLabel45.Tag = "Kaime"
        Me.OzuLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel45
        '
        Me.KaimeLabel45.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel45.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel45.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel45.Location = New System.Drawing.Point(215, 297)
        Me.KaimeLabel45.Name = "KaimeLabel45"
        Me.KaimeLabel45.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel45.TabIndex = 133
        Me.KaimeLabel45.Tag = "Kaime"
        Me.KaimeLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Yellow
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label135.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(180, 297)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(40, 18)
        Me.Label135.TabIndex = 132
        Me.Label135.Text = "45"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel44
        '
        Me.OzuLabel44.BackColor = System.Drawing.Color.White
        Me.OzuLabel44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel44.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel44.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel44.Location = New System.Drawing.Point(282, 279)
        Me.OzuLabel44.Name = "OzuLabel44"
        Me.OzuLabel44.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel44.TabIndex = 131
        Me.OzuLabel44.Tag = "Kaime"
        Me.OzuLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel44
        '
        Me.KaimeLabel44.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel44.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel44.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel44.Location = New System.Drawing.Point(215, 279)
        Me.KaimeLabel44.Name = "KaimeLabel44"
        Me.KaimeLabel44.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel44.TabIndex = 130
        Me.KaimeLabel44.Tag = "Kaime"
        Me.KaimeLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Yellow
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label132.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label132.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(180, 279)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(40, 18)
        Me.Label132.TabIndex = 129
        Me.Label132.Text = "44"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel43
        '
        Me.OzuLabel43.BackColor = System.Drawing.Color.White
        Me.OzuLabel43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel43.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel43.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel43.Location = New System.Drawing.Point(282, 261)
        Me.OzuLabel43.Name = "OzuLabel43"
        Me.OzuLabel43.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel43.TabIndex = 128
        Me.OzuLabel43.Tag = "Kaime"
        Me.OzuLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel43
        '
        Me.KaimeLabel43.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel43.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel43.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel43.Location = New System.Drawing.Point(215, 261)
        Me.KaimeLabel43.Name = "KaimeLabel43"
        Me.KaimeLabel43.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel43.TabIndex = 127
        Me.KaimeLabel43.Tag = "Kaime"
        Me.KaimeLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Yellow
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label129.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label129.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(180, 261)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(40, 18)
        Me.Label129.TabIndex = 126
        Me.Label129.Text = "43"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel42
        '
        Me.OzuLabel42.BackColor = System.Drawing.Color.White
        Me.OzuLabel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel42.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel42.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel42.Location = New System.Drawing.Point(282, 243)
        Me.OzuLabel42.Name = "OzuLabel42"
        Me.OzuLabel42.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel42.TabIndex = 125
        Me.OzuLabel42.Tag = "Kaime"
        Me.OzuLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel42
        '
        Me.KaimeLabel42.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel42.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel42.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel42.Location = New System.Drawing.Point(215, 243)
        Me.KaimeLabel42.Name = "KaimeLabel42"
        Me.KaimeLabel42.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel42.TabIndex = 124
        Me.KaimeLabel42.Tag = "Kaime"
        Me.KaimeLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.Yellow
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label126.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(180, 243)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(40, 18)
        Me.Label126.TabIndex = 123
        Me.Label126.Text = "42"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel41
        '
        Me.OzuLabel41.BackColor = System.Drawing.Color.White
        Me.OzuLabel41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel41.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel41.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel41.Location = New System.Drawing.Point(282, 225)
        Me.OzuLabel41.Name = "OzuLabel41"
        Me.OzuLabel41.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel41.TabIndex = 122
        Me.OzuLabel41.Tag = "Kaime"
        Me.OzuLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel41
        '
        Me.KaimeLabel41.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel41.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel41.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel41.Location = New System.Drawing.Point(215, 225)
        Me.KaimeLabel41.Name = "KaimeLabel41"
        Me.KaimeLabel41.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel41.TabIndex = 121
        Me.KaimeLabel41.Tag = "Kaime"
        Me.KaimeLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Yellow
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label123.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(180, 225)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(40, 18)
        Me.Label123.TabIndex = 120
        Me.Label123.Text = "41"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel40
        '
        Me.OzuLabel40.BackColor = System.Drawing.Color.White
        Me.OzuLabel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel40.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel40.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel40.Location = New System.Drawing.Point(282, 207)
        Me.OzuLabel40.Name = "OzuLabel40"
        Me.OzuLabel40.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel40.TabIndex = 119
        Me.OzuLabel40.Tag = "Kaime"
        Me.OzuLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel40
        '
        Me.KaimeLabel40.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel40.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel40.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel40.Location = New System.Drawing.Point(215, 207)
        Me.KaimeLabel40.Name = "KaimeLabel40"
        Me.KaimeLabel40.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel40.TabIndex = 118
        Me.KaimeLabel40.Tag = "Kaime"
        Me.KaimeLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Yellow
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label120.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(180, 207)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(40, 18)
        Me.Label120.TabIndex = 117
        Me.Label120.Text = "40"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel39
        '
        Me.OzuLabel39.BackColor = System.Drawing.Color.White
        Me.OzuLabel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel39.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel39.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel39.Location = New System.Drawing.Point(282, 189)
        Me.OzuLabel39.Name = "OzuLabel39"
        Me.OzuLabel39.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel39.TabIndex = 116
        Me.OzuLabel39.Tag = "Kaime"
        Me.OzuLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel39
        '
        Me.KaimeLabel39.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel39.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel39.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel39.Location = New System.Drawing.Point(215, 189)
        Me.KaimeLabel39.Name = "KaimeLabel39"
        Me.KaimeLabel39.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel39.TabIndex = 115
        Me.KaimeLabel39.Tag = "Kaime"
        Me.KaimeLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Yellow
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label117.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(180, 189)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(40, 18)
        Me.Label117.TabIndex = 114
        Me.Label117.Text = "39"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel38
        '
        Me.OzuLabel38.BackColor = System.Drawing.Color.White
        Me.OzuLabel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel38.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel38.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel38.Location = New System.Drawing.Point(282, 171)
        Me.OzuLabel38.Name = "OzuLabel38"
        Me.OzuLabel38.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel38.TabIndex = 113
        Me.OzuLabel38.Tag = "Kaime"
        Me.OzuLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel38
        '
        Me.KaimeLabel38.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel38.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel38.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel38.Location = New System.Drawing.Point(215, 171)
        Me.KaimeLabel38.Name = "KaimeLabel38"
        Me.KaimeLabel38.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel38.TabIndex = 112
        Me.KaimeLabel38.Tag = "Kaime"
        Me.KaimeLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Yellow
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label114.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(180, 171)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(40, 18)
        Me.Label114.TabIndex = 111
        Me.Label114.Text = "38"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel37
        '
        Me.OzuLabel37.BackColor = System.Drawing.Color.White
        Me.OzuLabel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel37.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel37.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel37.Location = New System.Drawing.Point(282, 153)
        Me.OzuLabel37.Name = "OzuLabel37"
        Me.OzuLabel37.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel37.TabIndex = 110
        Me.OzuLabel37.Tag = "Kaime"
        Me.OzuLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel37
        '
        Me.KaimeLabel37.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel37.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel37.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel37.Location = New System.Drawing.Point(215, 153)
        Me.KaimeLabel37.Name = "KaimeLabel37"
        Me.KaimeLabel37.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel37.TabIndex = 109
        Me.KaimeLabel37.Tag = "Kaime"
        Me.KaimeLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Yellow
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label111.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(180, 153)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(40, 18)
        Me.Label111.TabIndex = 108
        Me.Label111.Text = "37"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel36
        '
        Me.OzuLabel36.BackColor = System.Drawing.Color.White
        Me.OzuLabel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel36.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel36.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel36.Location = New System.Drawing.Point(282, 135)
        Me.OzuLabel36.Name = "OzuLabel36"
        Me.OzuLabel36.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel36.TabIndex = 107
        Me.OzuLabel36.Tag = "Kaime"
        Me.OzuLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel36
        '
        Me.KaimeLabel36.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel36.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel36.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel36.Location = New System.Drawing.Point(215, 135)
        Me.KaimeLabel36.Name = "KaimeLabel36"
        Me.KaimeLabel36.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel36.TabIndex = 106
        Me.KaimeLabel36.Tag = "Kaime"
        Me.KaimeLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Yellow
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label108.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(180, 135)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(40, 18)
        Me.Label108.TabIndex = 105
        Me.Label108.Text = "36"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel35
        '
        Me.OzuLabel35.BackColor = System.Drawing.Color.White
        Me.OzuLabel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel35.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel35.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel35.Location = New System.Drawing.Point(282, 117)
        Me.OzuLabel35.Name = "OzuLabel35"
        Me.OzuLabel35.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel35.TabIndex = 104
        Me.OzuLabel35.Tag = "Kaime"
        Me.OzuLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel35
        '
        Me.KaimeLabel35.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel35.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel35.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel35.Location = New System.Drawing.Point(215, 117)
        Me.KaimeLabel35.Name = "KaimeLabel35"
        Me.KaimeLabel35.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel35.TabIndex = 103
        Me.KaimeLabel35.Tag = "Kaime"
        Me.KaimeLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Yellow
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label105.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(180, 117)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(40, 18)
        Me.Label105.TabIndex = 102
        Me.Label105.Text = "35"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel34
        '
        Me.OzuLabel34.BackColor = System.Drawing.Color.White
        Me.OzuLabel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel34.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel34.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel34.Location = New System.Drawing.Point(282, 99)
        Me.OzuLabel34.Name = "OzuLabel34"
        Me.OzuLabel34.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel34.TabIndex = 101
        Me.OzuLabel34.Tag = "Kaime"
        Me.OzuLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel34
        '
        Me.KaimeLabel34.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel34.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel34.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel34.Location = New System.Drawing.Point(215, 99)
        Me.KaimeLabel34.Name = "KaimeLabel34"
        Me.KaimeLabel34.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel34.TabIndex = 100
        Me.KaimeLabel34.Tag = "Kaime"
        Me.KaimeLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Yellow
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label102.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(180, 99)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(40, 18)
        Me.Label102.TabIndex = 99
        Me.Label102.Text = "34"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel33
        '
        Me.OzuLabel33.BackColor = System.Drawing.Color.White
        Me.OzuLabel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel33.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel33.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel33.Location = New System.Drawing.Point(282, 81)
        Me.OzuLabel33.Name = "OzuLabel33"
        Me.OzuLabel33.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel33.TabIndex = 98
        Me.OzuLabel33.Tag = "Kaime"
        Me.OzuLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel33
        '
        Me.KaimeLabel33.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel33.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel33.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel33.Location = New System.Drawing.Point(215, 81)
        Me.KaimeLabel33.Name = "KaimeLabel33"
        Me.KaimeLabel33.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel33.TabIndex = 97
        Me.KaimeLabel33.Tag = "Kaime"
        Me.KaimeLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Yellow
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label99.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(180, 81)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(40, 18)
        Me.Label99.TabIndex = 96
        Me.Label99.Text = "33"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel32
        '
        Me.OzuLabel32.BackColor = System.Drawing.Color.White
        Me.OzuLabel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel32.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel32.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel32.Location = New System.Drawing.Point(282, 63)
        Me.OzuLabel32.Name = "OzuLabel32"
        Me.OzuLabel32.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel32.TabIndex = 95
        Me.OzuLabel32.Tag = "Kaime"
        Me.OzuLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel32
        '
        Me.KaimeLabel32.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel32.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel32.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel32.Location = New System.Drawing.Point(215, 63)
        Me.KaimeLabel32.Name = "KaimeLabel32"
        Me.KaimeLabel32.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel32.TabIndex = 94
        Me.KaimeLabel32.Tag = "Kaime"
        Me.KaimeLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Yellow
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label96.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(180, 63)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(40, 18)
        Me.Label96.TabIndex = 93
        Me.Label96.Text = "32"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel31
        '
        Me.OzuLabel31.BackColor = System.Drawing.Color.White
        Me.OzuLabel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel31.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel31.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel31.Location = New System.Drawing.Point(282, 45)
        Me.OzuLabel31.Name = "OzuLabel31"
        Me.OzuLabel31.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel31.TabIndex = 92
        Me.OzuLabel31.Tag = "Kaime"
        Me.OzuLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel31
        '
        Me.KaimeLabel31.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel31.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel31.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel31.Location = New System.Drawing.Point(215, 45)
        Me.KaimeLabel31.Name = "KaimeLabel31"
        Me.KaimeLabel31.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel31.TabIndex = 91
        Me.KaimeLabel31.Tag = "Kaime"
        Me.KaimeLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Yellow
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label93.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(180, 45)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(40, 18)
        Me.Label93.TabIndex = 90
        Me.Label93.Text = "31"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel30
        '
        Me.OzuLabel30.BackColor = System.Drawing.Color.White
        Me.OzuLabel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel30.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel30.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel30.Location = New System.Drawing.Point(115, 567)
        Me.OzuLabel30.Name = "OzuLabel30"
        Me.OzuLabel30.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel30.TabIndex = 89
        Me.OzuLabel30.Tag = "Kaime"
        Me.OzuLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel30
        '
        Me.KaimeLabel30.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel30.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel30.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel30.Location = New System.Drawing.Point(48, 567)
        Me.KaimeLabel30.Name = "KaimeLabel30"
        Me.KaimeLabel30.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel30.TabIndex = 88
        Me.KaimeLabel30.Tag = "Kaime"
        Me.KaimeLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Yellow
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label90.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(13, 567)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(40, 18)
        Me.Label90.TabIndex = 87
        Me.Label90.Text = "30"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel29
        '
        Me.OzuLabel29.BackColor = System.Drawing.Color.White
        Me.OzuLabel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel29.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel29.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel29.Location = New System.Drawing.Point(115, 549)
        Me.OzuLabel29.Name = "OzuLabel29"
        Me.OzuLabel29.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel29.TabIndex = 86
        Me.OzuLabel29.Tag = "Kaime"
        Me.OzuLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel29
        '
        Me.KaimeLabel29.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel29.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel29.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel29.Location = New System.Drawing.Point(48, 549)
        Me.KaimeLabel29.Name = "KaimeLabel29"
        Me.KaimeLabel29.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel29.TabIndex = 85
        Me.KaimeLabel29.Tag = "Kaime"
        Me.KaimeLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Yellow
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label87.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(13, 549)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(40, 18)
        Me.Label87.TabIndex = 84
        Me.Label87.Text = "29"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel28
        '
        Me.OzuLabel28.BackColor = System.Drawing.Color.White
        Me.OzuLabel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel28.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel28.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel28.Location = New System.Drawing.Point(115, 531)
        Me.OzuLabel28.Name = "OzuLabel28"
        Me.OzuLabel28.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel28.TabIndex = 83
        Me.OzuLabel28.Tag = "Kaime"
        Me.OzuLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel28
        '
        Me.KaimeLabel28.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel28.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel28.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel28.Location = New System.Drawing.Point(48, 531)
        Me.KaimeLabel28.Name = "KaimeLabel28"
        Me.KaimeLabel28.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel28.TabIndex = 82
        Me.KaimeLabel28.Tag = "Kaime"
        Me.KaimeLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Yellow
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label84.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(13, 531)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(40, 18)
        Me.Label84.TabIndex = 81
        Me.Label84.Text = "28"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel27
        '
        Me.OzuLabel27.BackColor = System.Drawing.Color.White
        Me.OzuLabel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel27.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel27.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel27.Location = New System.Drawing.Point(115, 513)
        Me.OzuLabel27.Name = "OzuLabel27"
        Me.OzuLabel27.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel27.TabIndex = 80
        Me.OzuLabel27.Tag = "Kaime"
        Me.OzuLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel27
        '
        Me.KaimeLabel27.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel27.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel27.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel27.Location = New System.Drawing.Point(48, 513)
        Me.KaimeLabel27.Name = "KaimeLabel27"
        Me.KaimeLabel27.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel27.TabIndex = 79
        Me.KaimeLabel27.Tag = "Kaime"
        Me.KaimeLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Yellow
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label81.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(13, 513)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(40, 18)
        Me.Label81.TabIndex = 78
        Me.Label81.Text = "27"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel26
        '
        Me.OzuLabel26.BackColor = System.Drawing.Color.White
        Me.OzuLabel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel26.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel26.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
