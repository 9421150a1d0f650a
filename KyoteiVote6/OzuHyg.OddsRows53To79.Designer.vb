Partial Class OzuHyg
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Label240
        '
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel79
        '
        Me.OzuLabel79.BackColor = System.Drawing.Color.White
        Me.OzuLabel79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel79.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel79.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel79.Location = New System.Drawing.Point(449, 369)
        Me.OzuLabel79.Name = "OzuLabel79"
        Me.OzuLabel79.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel79.TabIndex = 236
        Me.OzuLabel79.Tag = "Kaime"
        Me.OzuLabel79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel79
        '
        Me.KaimeLabel79.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel79.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel79.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel79.Location = New System.Drawing.Point(382, 369)
        Me.KaimeLabel79.Name = "KaimeLabel79"
        Me.KaimeLabel79.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel79.TabIndex = 235
        Me.KaimeLabel79.Tag = "Kaime"
        Me.KaimeLabel79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.Yellow
        Me.Label237.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label237.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label237.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.Location = New System.Drawing.Point(347, 369)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(40, 18)
        Me.Label237.TabIndex = 234
        Me.Label237.Text = "79"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel78
        '
        Me.OzuLabel78.BackColor = System.Drawing.Color.White
        Me.OzuLabel78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel78.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel78.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel78.Location = New System.Drawing.Point(449, 351)
        Me.OzuLabel78.Name = "OzuLabel78"
        Me.OzuLabel78.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel78.TabIndex = 233
        Me.OzuLabel78.Tag = "Kaime"
        Me.OzuLabel78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel78
        '
        Me.KaimeLabel78.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel78.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel78.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel78.Location = New System.Drawing.Point(382, 351)
        Me.KaimeLabel78.Name = "KaimeLabel78"
        Me.KaimeLabel78.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel78.TabIndex = 232
        Me.KaimeLabel78.Tag = "Kaime"
        Me.KaimeLabel78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.Yellow
        Me.Label234.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label234.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label234.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label234.Location = New System.Drawing.Point(347, 351)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(40, 18)
        Me.Label234.TabIndex = 231
        Me.Label234.Text = "78"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel77
        '
        Me.OzuLabel77.BackColor = System.Drawing.Color.White
        Me.OzuLabel77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel77.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel77.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel77.Location = New System.Drawing.Point(449, 333)
        Me.OzuLabel77.Name = "OzuLabel77"
        Me.OzuLabel77.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel77.TabIndex = 230
        Me.OzuLabel77.Tag = "Kaime"
        Me.OzuLabel77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel77
        '
        Me.KaimeLabel77.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel77.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel77.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel77.Location = New System.Drawing.Point(382, 333)
        Me.KaimeLabel77.Name = "KaimeLabel77"
        Me.KaimeLabel77.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel77.TabIndex = 229
        Me.KaimeLabel77.Tag = "Kaime"
        Me.KaimeLabel77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label231
        '
        Me.Label231.BackColor = System.Drawing.Color.Yellow
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label231.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label231.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.Location = New System.Drawing.Point(347, 333)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(40, 18)
        Me.Label231.TabIndex = 228
        Me.Label231.Text = "77"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel76
        '
        Me.OzuLabel76.BackColor = System.Drawing.Color.White
        Me.OzuLabel76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel76.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel76.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel76.Location = New System.Drawing.Point(449, 315)
        Me.OzuLabel76.Name = "OzuLabel76"
        Me.OzuLabel76.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel76.TabIndex = 227
        Me.OzuLabel76.Tag = "Kaime"
        Me.OzuLabel76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel76
        '
        Me.KaimeLabel76.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel76.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel76.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel76.Location = New System.Drawing.Point(382, 315)
        Me.KaimeLabel76.Name = "KaimeLabel76"
        Me.KaimeLabel76.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel76.TabIndex = 226
        Me.KaimeLabel76.Tag = "Kaime"
        Me.KaimeLabel76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.Yellow
        Me.Label228.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label228.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label228.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label228.Location = New System.Drawing.Point(347, 315)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(40, 18)
        Me.Label228.TabIndex = 225
        Me.Label228.Text = "76"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel75
        '
        Me.OzuLabel75.BackColor = System.Drawing.Color.White
        Me.OzuLabel75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel75.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel75.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel75.Location = New System.Drawing.Point(449, 297)
        Me.OzuLabel75.Name = "OzuLabel75"
        Me.OzuLabel75.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel75.TabIndex = 224
        Me.OzuLabel75.Tag = "Kaime"
        Me.OzuLabel75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel75
        '
        Me.KaimeLabel75.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel75.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel75.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel75.Location = New System.Drawing.Point(382, 297)
        Me.KaimeLabel75.Name = "KaimeLabel75"
        Me.KaimeLabel75.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel75.TabIndex = 223
        Me.KaimeLabel75.Tag = "Kaime"
        Me.KaimeLabel75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.Yellow
        Me.Label225.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label225.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label225.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.Location = New System.Drawing.Point(347, 297)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(40, 18)
        Me.Label225.TabIndex = 222
        Me.Label225.Text = "75"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel74
        '
        Me.OzuLabel74.BackColor = System.Drawing.Color.White
        Me.OzuLabel74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel74.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel74.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel74.Location = New System.Drawing.Point(449, 279)
        Me.OzuLabel74.Name = "OzuLabel74"
        Me.OzuLabel74.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel74.TabIndex = 221
        Me.OzuLabel74.Tag = "Kaime"
        Me.OzuLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel74
        '
        Me.KaimeLabel74.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel74.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel74.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel74.Location = New System.Drawing.Point(382, 279)
        Me.KaimeLabel74.Name = "KaimeLabel74"
        Me.KaimeLabel74.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel74.TabIndex = 220
        Me.KaimeLabel74.Tag = "Kaime"
        Me.KaimeLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.Yellow
        Me.Label222.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label222.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label222.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.Location = New System.Drawing.Point(347, 279)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(40, 18)
        Me.Label222.TabIndex = 219
        Me.Label222.Text = "74"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel73
        '
        Me.OzuLabel73.BackColor = System.Drawing.Color.White
        Me.OzuLabel73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel73.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel73.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel73.Location = New System.Drawing.Point(449, 261)
        Me.OzuLabel73.Name = "OzuLabel73"
        Me.OzuLabel73.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel73.TabIndex = 218
        Me.OzuLabel73.Tag = "Kaime"
        Me.OzuLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel73
        '
        Me.KaimeLabel73.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel73.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel73.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel73.Location = New System.Drawing.Point(382, 261)
        Me.KaimeLabel73.Name = "KaimeLabel73"
        Me.KaimeLabel73.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel73.TabIndex = 217
        Me.KaimeLabel73.Tag = "Kaime"
        Me.KaimeLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.Yellow
        Me.Label219.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label219.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label219.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.Location = New System.Drawing.Point(347, 261)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(40, 18)
        Me.Label219.TabIndex = 216
        Me.Label219.Text = "73"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel72
        '
        Me.OzuLabel72.BackColor = System.Drawing.Color.White
        Me.OzuLabel72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel72.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel72.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel72.Location = New System.Drawing.Point(449, 243)
        Me.OzuLabel72.Name = "OzuLabel72"
        Me.OzuLabel72.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel72.TabIndex = 215
        Me.OzuLabel72.Tag = "Kaime"
        Me.OzuLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel72
        '
        Me.KaimeLabel72.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel72.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel72.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel72.Location = New System.Drawing.Point(382, 243)
        Me.KaimeLabel72.Name = "KaimeLabel72"
        Me.KaimeLabel72.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel72.TabIndex = 214
        Me.KaimeLabel72.Tag = "Kaime"
        Me.KaimeLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.Yellow
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label216.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label216.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label216.Location = New System.Drawing.Point(347, 243)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(40, 18)
        Me.Label216.TabIndex = 213
        Me.Label216.Text = "72"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel71
        '
        Me.OzuLabel71.BackColor = System.Drawing.Color.White
        Me.OzuLabel71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel71.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel71.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel71.Location = New System.Drawing.Point(449, 225)
        Me.OzuLabel71.Name = "OzuLabel71"
        Me.OzuLabel71.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel71.TabIndex = 212
        Me.OzuLabel71.Tag = "Kaime"
        Me.OzuLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel71
        '
        Me.KaimeLabel71.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel71.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel71.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel71.Location = New System.Drawing.Point(382, 225)
        Me.KaimeLabel71.Name = "KaimeLabel71"
        Me.KaimeLabel71.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel71.TabIndex = 211
        Me.KaimeLabel71.Tag = "Kaime"
        Me.KaimeLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.Yellow
        Me.Label213.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label213.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label213.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label213.Location = New System.Drawing.Point(347, 225)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(40, 18)
        Me.Label213.TabIndex = 210
        Me.Label213.Text = "71"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel70
        '
        Me.OzuLabel70.BackColor = System.Drawing.Color.White
        Me.OzuLabel70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel70.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel70.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel70.Location = New System.Drawing.Point(449, 207)
        Me.OzuLabel70.Name = "OzuLabel70"
        Me.OzuLabel70.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel70.TabIndex = 209
        Me.OzuLabel70.Tag = "Kaime"
        Me.OzuLabel70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel70
        '
        Me.KaimeLabel70.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel70.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel70.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel70.Location = New System.Drawing.Point(382, 207)
        Me.KaimeLabel70.Name = "KaimeLabel70"
        Me.KaimeLabel70.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel70.TabIndex = 208
        Me.KaimeLabel70.Tag = "Kaime"
        Me.KaimeLabel70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.Yellow
        Me.Label210.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label210.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label210.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.Location = New System.Drawing.Point(347, 207)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(40, 18)
        Me.Label210.TabIndex = 207
        Me.Label210.Text = "70"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel69
        '
        Me.OzuLabel69.BackColor = System.Drawing.Color.White
        Me.OzuLabel69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel69.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel69.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel69.Location = New System.Drawing.Point(449, 189)
        Me.OzuLabel69.Name = "OzuLabel69"
        Me.OzuLabel69.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel69.TabIndex = 206
        Me.OzuLabel69.Tag = "Kaime"
        Me.OzuLabel69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel69
        '
        Me.KaimeLabel69.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel69.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel69.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel69.Location = New System.Drawing.Point(382, 189)
        Me.KaimeLabel69.Name = "KaimeLabel69"
        Me.KaimeLabel69.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel69.TabIndex = 205
        Me.KaimeLabel69.Tag = "Kaime"
        Me.KaimeLabel69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Yellow
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label207.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label207.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(347, 189)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(40, 18)
        Me.Label207.TabIndex = 204
        Me.Label207.Text = "69"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel68
        '
        Me.OzuLabel68.BackColor = System.Drawing.Color.White
        Me.OzuLabel68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel68.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel68.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel68.Location = New System.Drawing.Point(449, 171)
        Me.OzuLabel68.Name = "OzuLabel68"
        Me.OzuLabel68.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel68.TabIndex = 203
        Me.OzuLabel68.Tag = "Kaime"
        Me.OzuLabel68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel68
        '
        Me.KaimeLabel68.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel68.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel68.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel68.Location = New System.Drawing.Point(382, 171)
        Me.KaimeLabel68.Name = "KaimeLabel68"
        Me.KaimeLabel68.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel68.TabIndex = 202
        Me.KaimeLabel68.Tag = "Kaime"
        Me.KaimeLabel68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Yellow
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label204.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label204.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(347, 171)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(40, 18)
        Me.Label204.TabIndex = 201
        Me.Label204.Text = "68"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel67
        '
        Me.OzuLabel67.BackColor = System.Drawing.Color.White
        Me.OzuLabel67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel67.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel67.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel67.Location = New System.Drawing.Point(449, 153)
        Me.OzuLabel67.Name = "OzuLabel67"
        Me.OzuLabel67.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel67.TabIndex = 200
        Me.OzuLabel67.Tag = "Kaime"
        Me.OzuLabel67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel67
        '
        Me.KaimeLabel67.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel67.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel67.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel67.Location = New System.Drawing.Point(382, 153)
        Me.KaimeLabel67.Name = "KaimeLabel67"
        Me.KaimeLabel67.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel67.TabIndex = 199
        Me.KaimeLabel67.Tag = "Kaime"
        Me.KaimeLabel67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Yellow
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label201.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label201.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(347, 153)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(40, 18)
        Me.Label201.TabIndex = 198
        Me.Label201.Text = "67"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel66
        '
        Me.OzuLabel66.BackColor = System.Drawing.Color.White
        Me.OzuLabel66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel66.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel66.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel66.Location = New System.Drawing.Point(449, 135)
        Me.OzuLabel66.Name = "OzuLabel66"
        Me.OzuLabel66.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel66.TabIndex = 197
        Me.OzuLabel66.Tag = "Kaime"
        Me.OzuLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel66
        '
        Me.KaimeLabel66.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel66.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel66.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel66.Location = New System.Drawing.Point(382, 135)
        Me.KaimeLabel66.Name = "KaimeLabel66"
        Me.KaimeLabel66.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel66.TabIndex = 196
        Me.KaimeLabel66.Tag = "Kaime"
        Me.KaimeLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Yellow
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label198.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label198.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label198.Location = New System.Drawing.Point(347, 135)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(40, 18)
        Me.Label198.TabIndex = 195
        Me.Label198.Text = "66"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel65
        '
        Me.OzuLabel65.BackColor = System.Drawing.Color.White
        Me.OzuLabel65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel65.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel65.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel65.Location = New System.Drawing.Point(449, 117)
        Me.OzuLabel65.Name = "OzuLabel65"
        Me.OzuLabel65.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel65.TabIndex = 194
        Me.OzuLabel65.Tag = "Kaime"
        Me.OzuLabel65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel65
        '
        Me.KaimeLabel65.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel65.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel65.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel65.Location = New System.Drawing.Point(382, 117)
        Me.KaimeLabel65.Name = "KaimeLabel65"
        Me.KaimeLabel65.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel65.TabIndex = 193
        Me.KaimeLabel65.Tag = "Kaime"
        Me.KaimeLabel65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Yellow
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label195.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label195.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label195.Location = New System.Drawing.Point(347, 117)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(40, 18)
        Me.Label195.TabIndex = 192
        Me.Label195.Text = "65"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel64
        '
        Me.OzuLabel64.BackColor = System.Drawing.Color.White
        Me.OzuLabel64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel64.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel64.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel64.Location = New System.Drawing.Point(449, 99)
        Me.OzuLabel64.Name = "OzuLabel64"
        Me.OzuLabel64.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel64.TabIndex = 191
        Me.OzuLabel64.Tag = "Kaime"
        Me.OzuLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel64
        '
        Me.KaimeLabel64.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel64.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel64.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel64.Location = New System.Drawing.Point(382, 99)
        Me.KaimeLabel64.Name = "KaimeLabel64"
        Me.KaimeLabel64.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel64.TabIndex = 190
        Me.KaimeLabel64.Tag = "Kaime"
        Me.KaimeLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Yellow
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label192.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label192.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label192.Location = New System.Drawing.Point(347, 99)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(40, 18)
        Me.Label192.TabIndex = 189
        Me.Label192.Text = "64"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel63
        '
        Me.OzuLabel63.BackColor = System.Drawing.Color.White
        Me.OzuLabel63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel63.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel63.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel63.Location = New System.Drawing.Point(449, 81)
        Me.OzuLabel63.Name = "OzuLabel63"
        Me.OzuLabel63.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel63.TabIndex = 188
        Me.OzuLabel63.Tag = "Kaime"
        Me.OzuLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel63
        '
        Me.KaimeLabel63.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel63.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel63.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel63.Location = New System.Drawing.Point(382, 81)
        Me.KaimeLabel63.Name = "KaimeLabel63"
        Me.KaimeLabel63.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel63.TabIndex = 187
        Me.KaimeLabel63.Tag = "Kaime"
        Me.KaimeLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Yellow
        Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label189.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label189.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label189.Location = New System.Drawing.Point(347, 81)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(40, 18)
        Me.Label189.TabIndex = 186
        Me.Label189.Text = "63"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel62
        '
        Me.OzuLabel62.BackColor = System.Drawing.Color.White
        Me.OzuLabel62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel62.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel62.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel62.Location = New System.Drawing.Point(449, 63)
        Me.OzuLabel62.Name = "OzuLabel62"
        Me.OzuLabel62.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel62.TabIndex = 185
        Me.OzuLabel62.Tag = "Kaime"
        Me.OzuLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel62
        '
        Me.KaimeLabel62.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel62.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel62.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel62.Location = New System.Drawing.Point(382, 63)
        Me.KaimeLabel62.Name = "KaimeLabel62"
        Me.KaimeLabel62.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel62.TabIndex = 184
        Me.KaimeLabel62.Tag = "Kaime"
        Me.KaimeLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.Yellow
        Me.Label186.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label186.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label186.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label186.Location = New System.Drawing.Point(347, 63)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(40, 18)
        Me.Label186.TabIndex = 183
        Me.Label186.Text = "62"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel61
        '
        Me.OzuLabel61.BackColor = System.Drawing.Color.White
        Me.OzuLabel61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel61.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel61.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel61.Location = New System.Drawing.Point(449, 45)
        Me.OzuLabel61.Name = "OzuLabel61"
        Me.OzuLabel61.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel61.TabIndex = 182
        Me.OzuLabel61.Tag = "Kaime"
        Me.OzuLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel61
        '
        Me.KaimeLabel61.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel61.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel61.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel61.Location = New System.Drawing.Point(382, 45)
        Me.KaimeLabel61.Name = "KaimeLabel61"
        Me.KaimeLabel61.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel61.TabIndex = 181
        Me.KaimeLabel61.Tag = "Kaime"
        Me.KaimeLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Yellow
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label183.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label183.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.Location = New System.Drawing.Point(347, 45)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(40, 18)
        Me.Label183.TabIndex = 180
        Me.Label183.Text = "61"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel60
        '
        Me.OzuLabel60.BackColor = System.Drawing.Color.White
        Me.OzuLabel60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel60.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel60.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel60.Location = New System.Drawing.Point(282, 567)
        Me.OzuLabel60.Name = "OzuLabel60"
        Me.OzuLabel60.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel60.TabIndex = 179
        Me.OzuLabel60.Tag = "Kaime"
        Me.OzuLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel60
        '
        Me.KaimeLabel60.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel60.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel60.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel60.Location = New System.Drawing.Point(215, 567)
        Me.KaimeLabel60.Name = "KaimeLabel60"
        Me.KaimeLabel60.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel60.TabIndex = 178
        Me.KaimeLabel60.Tag = "Kaime"
        Me.KaimeLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Yellow
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label180.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label180.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.Location = New System.Drawing.Point(180, 567)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(40, 18)
        Me.Label180.TabIndex = 177
        Me.Label180.Text = "60"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel59
        '
        Me.OzuLabel59.BackColor = System.Drawing.Color.White
        Me.OzuLabel59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel59.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel59.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel59.Location = New System.Drawing.Point(282, 549)
        Me.OzuLabel59.Name = "OzuLabel59"
        Me.OzuLabel59.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel59.TabIndex = 176
        Me.OzuLabel59.Tag = "Kaime"
        Me.OzuLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel59
        '
        Me.KaimeLabel59.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel59.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel59.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel59.Location = New System.Drawing.Point(215, 549)
        Me.KaimeLabel59.Name = "KaimeLabel59"
        Me.KaimeLabel59.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel59.TabIndex = 175
        Me.KaimeLabel59.Tag = "Kaime"
        Me.KaimeLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Yellow
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label177.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label177.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.Location = New System.Drawing.Point(180, 549)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(40, 18)
        Me.Label177.TabIndex = 174
        Me.Label177.Text = "59"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel58
        '
        Me.OzuLabel58.BackColor = System.Drawing.Color.White
        Me.OzuLabel58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel58.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel58.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel58.Location = New System.Drawing.Point(282, 531)
        Me.OzuLabel58.Name = "OzuLabel58"
        Me.OzuLabel58.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel58.TabIndex = 173
        Me.OzuLabel58.Tag = "Kaime"
        Me.OzuLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel58
        '
        Me.KaimeLabel58.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel58.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel58.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel58.Location = New System.Drawing.Point(215, 531)
        Me.KaimeLabel58.Name = "KaimeLabel58"
        Me.KaimeLabel58.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel58.TabIndex = 172
        Me.KaimeLabel58.Tag = "Kaime"
        Me.KaimeLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.Yellow
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label174.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label174.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.Location = New System.Drawing.Point(180, 531)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(40, 18)
        Me.Label174.TabIndex = 171
        Me.Label174.Text = "58"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel57
        '
        Me.OzuLabel57.BackColor = System.Drawing.Color.White
        Me.OzuLabel57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel57.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel57.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel57.Location = New System.Drawing.Point(282, 513)
        Me.OzuLabel57.Name = "OzuLabel57"
        Me.OzuLabel57.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel57.TabIndex = 170
        Me.OzuLabel57.Tag = "Kaime"
        Me.OzuLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel57
        '
        Me.KaimeLabel57.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel57.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel57.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel57.Location = New System.Drawing.Point(215, 513)
        Me.KaimeLabel57.Name = "KaimeLabel57"
        Me.KaimeLabel57.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel57.TabIndex = 169
        Me.KaimeLabel57.Tag = "Kaime"
        Me.KaimeLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Yellow
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label171.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label171.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.Location = New System.Drawing.Point(180, 513)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(40, 18)
        Me.Label171.TabIndex = 168
        Me.Label171.Text = "57"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel56
        '
        Me.OzuLabel56.BackColor = System.Drawing.Color.White
        Me.OzuLabel56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel56.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel56.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel56.Location = New System.Drawing.Point(282, 495)
        Me.OzuLabel56.Name = "OzuLabel56"
        Me.OzuLabel56.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel56.TabIndex = 167
        Me.OzuLabel56.Tag = "Kaime"
        Me.OzuLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel56
        '
        Me.KaimeLabel56.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel56.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel56.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel56.Location = New System.Drawing.Point(215, 495)
        Me.KaimeLabel56.Name = "KaimeLabel56"
        Me.KaimeLabel56.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel56.TabIndex = 166
        Me.KaimeLabel56.Tag = "Kaime"
        Me.KaimeLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Yellow
        Me.Label168.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label168.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label168.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.Location = New System.Drawing.Point(180, 495)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(40, 18)
        Me.Label168.TabIndex = 165
        Me.Label168.Text = "56"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel55
        '
        Me.OzuLabel55.BackColor = System.Drawing.Color.White
        Me.OzuLabel55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel55.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel55.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel55.Location = New System.Drawing.Point(282, 477)
        Me.OzuLabel55.Name = "OzuLabel55"
        Me.OzuLabel55.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel55.TabIndex = 164
        Me.OzuLabel55.Tag = "Kaime"
        Me.OzuLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel55
        '
        Me.KaimeLabel55.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel55.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel55.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel55.Location = New System.Drawing.Point(215, 477)
        Me.KaimeLabel55.Name = "KaimeLabel55"
        Me.KaimeLabel55.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel55.TabIndex = 163
        Me.KaimeLabel55.Tag = "Kaime"
        Me.KaimeLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.Yellow
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label165.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label165.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.Location = New System.Drawing.Point(180, 477)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(40, 18)
        Me.Label165.TabIndex = 162
        Me.Label165.Text = "55"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel54
        '
        Me.OzuLabel54.BackColor = System.Drawing.Color.White
        Me.OzuLabel54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel54.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel54.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel54.Location = New System.Drawing.Point(282, 459)
        Me.OzuLabel54.Name = "OzuLabel54"
        Me.OzuLabel54.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel54.TabIndex = 161
        Me.OzuLabel54.Tag = "Kaime"
        Me.OzuLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel54
        '
        Me.KaimeLabel54.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel54.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel54.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel54.Location = New System.Drawing.Point(215, 459)
        Me.KaimeLabel54.Name = "KaimeLabel54"
        Me.KaimeLabel54.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel54.TabIndex = 160
        Me.KaimeLabel54.Tag = "Kaime"
        Me.KaimeLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Yellow
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label162.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.Location = New System.Drawing.Point(180, 459)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(40, 18)
        Me.Label162.TabIndex = 159
        Me.Label162.Text = "54"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel53
        '
        Me.OzuLabel53.BackColor = System.Drawing.Color.White
        Me.OzuLabel53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel53.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel53.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel53.Location = New System.Drawing.Point(282, 441)
        Me.OzuLabel53.Name = "OzuLabel53"
        Me.OzuLabel53.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel53.TabIndex = 158
        Me.OzuLabel53.Tag = "Kaime"
        Me.OzuLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel53
        '
        Me.KaimeLabel53.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel53.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel53.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
