Partial Class OzuHyg
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.KaimeLabel106.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel106.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel106.Location = New System.Drawing.Point(549, 315)
        Me.KaimeLabel106.Name = "KaimeLabel106"
        Me.KaimeLabel106.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel106.TabIndex = 316
        Me.KaimeLabel106.Tag = "Kaime"
        Me.KaimeLabel106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.Yellow
        Me.Label318.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label318.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label318.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.Location = New System.Drawing.Point(514, 315)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(40, 18)
        Me.Label318.TabIndex = 315
        Me.Label318.Text = "106"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel105
        '
        Me.OzuLabel105.BackColor = System.Drawing.Color.White
        Me.OzuLabel105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel105.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel105.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel105.Location = New System.Drawing.Point(616, 297)
        Me.OzuLabel105.Name = "OzuLabel105"
        Me.OzuLabel105.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel105.TabIndex = 314
        Me.OzuLabel105.Tag = "Kaime"
        Me.OzuLabel105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel105
        '
        Me.KaimeLabel105.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel105.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel105.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel105.Location = New System.Drawing.Point(549, 297)
        Me.KaimeLabel105.Name = "KaimeLabel105"
        Me.KaimeLabel105.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel105.TabIndex = 313
        Me.KaimeLabel105.Tag = "Kaime"
        Me.KaimeLabel105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.Yellow
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label315.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label315.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label315.Location = New System.Drawing.Point(514, 297)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(40, 18)
        Me.Label315.TabIndex = 312
        Me.Label315.Text = "105"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel104
        '
        Me.OzuLabel104.BackColor = System.Drawing.Color.White
        Me.OzuLabel104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel104.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel104.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel104.Location = New System.Drawing.Point(616, 279)
        Me.OzuLabel104.Name = "OzuLabel104"
        Me.OzuLabel104.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel104.TabIndex = 311
        Me.OzuLabel104.Tag = "Kaime"
        Me.OzuLabel104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel104
        '
        Me.KaimeLabel104.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel104.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel104.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel104.Location = New System.Drawing.Point(549, 279)
        Me.KaimeLabel104.Name = "KaimeLabel104"
        Me.KaimeLabel104.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel104.TabIndex = 310
        Me.KaimeLabel104.Tag = "Kaime"
        Me.KaimeLabel104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.Yellow
        Me.Label312.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label312.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label312.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label312.Location = New System.Drawing.Point(514, 279)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(40, 18)
        Me.Label312.TabIndex = 309
        Me.Label312.Text = "104"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel103
        '
        Me.OzuLabel103.BackColor = System.Drawing.Color.White
        Me.OzuLabel103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel103.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel103.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel103.Location = New System.Drawing.Point(616, 261)
        Me.OzuLabel103.Name = "OzuLabel103"
        Me.OzuLabel103.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel103.TabIndex = 308
        Me.OzuLabel103.Tag = "Kaime"
        Me.OzuLabel103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel103
        '
        Me.KaimeLabel103.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel103.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel103.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel103.Location = New System.Drawing.Point(549, 261)
        Me.KaimeLabel103.Name = "KaimeLabel103"
        Me.KaimeLabel103.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel103.TabIndex = 307
        Me.KaimeLabel103.Tag = "Kaime"
        Me.KaimeLabel103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.Yellow
        Me.Label309.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label309.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label309.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label309.Location = New System.Drawing.Point(514, 261)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(40, 18)
        Me.Label309.TabIndex = 306
        Me.Label309.Text = "103"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel102
        '
        Me.OzuLabel102.BackColor = System.Drawing.Color.White
        Me.OzuLabel102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel102.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel102.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel102.Location = New System.Drawing.Point(616, 243)
        Me.OzuLabel102.Name = "OzuLabel102"
        Me.OzuLabel102.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel102.TabIndex = 305
        Me.OzuLabel102.Tag = "Kaime"
        Me.OzuLabel102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel102
        '
        Me.KaimeLabel102.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel102.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel102.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel102.Location = New System.Drawing.Point(549, 243)
        Me.KaimeLabel102.Name = "KaimeLabel102"
        Me.KaimeLabel102.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel102.TabIndex = 304
        Me.KaimeLabel102.Tag = "Kaime"
        Me.KaimeLabel102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label306
        '
        Me.Label306.BackColor = System.Drawing.Color.Yellow
        Me.Label306.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label306.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label306.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.Location = New System.Drawing.Point(514, 243)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(40, 18)
        Me.Label306.TabIndex = 303
        Me.Label306.Text = "102"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel101
        '
        Me.OzuLabel101.BackColor = System.Drawing.Color.White
        Me.OzuLabel101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel101.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel101.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel101.Location = New System.Drawing.Point(616, 225)
        Me.OzuLabel101.Name = "OzuLabel101"
        Me.OzuLabel101.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel101.TabIndex = 302
        Me.OzuLabel101.Tag = "Kaime"
        Me.OzuLabel101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel101
        '
        Me.KaimeLabel101.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel101.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel101.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel101.Location = New System.Drawing.Point(549, 225)
        Me.KaimeLabel101.Name = "KaimeLabel101"
        Me.KaimeLabel101.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel101.TabIndex = 301
        Me.KaimeLabel101.Tag = "Kaime"
        Me.KaimeLabel101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label303
        '
        Me.Label303.BackColor = System.Drawing.Color.Yellow
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label303.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label303.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.Location = New System.Drawing.Point(514, 225)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(40, 18)
        Me.Label303.TabIndex = 300
        Me.Label303.Text = "101"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel100
        '
        Me.OzuLabel100.BackColor = System.Drawing.Color.White
        Me.OzuLabel100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel100.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel100.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel100.Location = New System.Drawing.Point(616, 207)
        Me.OzuLabel100.Name = "OzuLabel100"
        Me.OzuLabel100.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel100.TabIndex = 299
        Me.OzuLabel100.Tag = "Kaime"
        Me.OzuLabel100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel100
        '
        Me.KaimeLabel100.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel100.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel100.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel100.Location = New System.Drawing.Point(549, 207)
        Me.KaimeLabel100.Name = "KaimeLabel100"
        Me.KaimeLabel100.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel100.TabIndex = 298
        Me.KaimeLabel100.Tag = "Kaime"
        Me.KaimeLabel100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.Yellow
        Me.Label300.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label300.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label300.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label300.Location = New System.Drawing.Point(514, 207)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(40, 18)
        Me.Label300.TabIndex = 297
        Me.Label300.Text = "100"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel99
        '
        Me.OzuLabel99.BackColor = System.Drawing.Color.White
        Me.OzuLabel99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel99.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel99.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel99.Location = New System.Drawing.Point(616, 189)
        Me.OzuLabel99.Name = "OzuLabel99"
        Me.OzuLabel99.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel99.TabIndex = 296
        Me.OzuLabel99.Tag = "Kaime"
        Me.OzuLabel99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel99
        '
        Me.KaimeLabel99.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel99.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel99.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel99.Location = New System.Drawing.Point(549, 189)
        Me.KaimeLabel99.Name = "KaimeLabel99"
        Me.KaimeLabel99.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel99.TabIndex = 295
        Me.KaimeLabel99.Tag = "Kaime"
        Me.KaimeLabel99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.Yellow
        Me.Label297.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label297.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label297.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label297.Location = New System.Drawing.Point(514, 189)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(40, 18)
        Me.Label297.TabIndex = 294
        Me.Label297.Text = "99"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel98
        '
        Me.OzuLabel98.BackColor = System.Drawing.Color.White
        Me.OzuLabel98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel98.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel98.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel98.Location = New System.Drawing.Point(616, 171)
        Me.OzuLabel98.Name = "OzuLabel98"
        Me.OzuLabel98.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel98.TabIndex = 293
        Me.OzuLabel98.Tag = "Kaime"
        Me.OzuLabel98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel98
        '
        Me.KaimeLabel98.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel98.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel98.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel98.Location = New System.Drawing.Point(549, 171)
        Me.KaimeLabel98.Name = "KaimeLabel98"
        Me.KaimeLabel98.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel98.TabIndex = 292
        Me.KaimeLabel98.Tag = "Kaime"
        Me.KaimeLabel98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Yellow
        Me.Label294.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label294.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label294.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label294.Location = New System.Drawing.Point(514, 171)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(40, 18)
        Me.Label294.TabIndex = 291
        Me.Label294.Text = "98"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel97
        '
        Me.OzuLabel97.BackColor = System.Drawing.Color.White
        Me.OzuLabel97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel97.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel97.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel97.Location = New System.Drawing.Point(616, 153)
        Me.OzuLabel97.Name = "OzuLabel97"
        Me.OzuLabel97.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel97.TabIndex = 290
        Me.OzuLabel97.Tag = "Kaime"
        Me.OzuLabel97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel97
        '
        Me.KaimeLabel97.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel97.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel97.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel97.Location = New System.Drawing.Point(549, 153)
        Me.KaimeLabel97.Name = "KaimeLabel97"
        Me.KaimeLabel97.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel97.TabIndex = 289
        Me.KaimeLabel97.Tag = "Kaime"
        Me.KaimeLabel97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.Yellow
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label291.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label291.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label291.Location = New System.Drawing.Point(514, 153)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(40, 18)
        Me.Label291.TabIndex = 288
        Me.Label291.Text = "97"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel96
        '
        Me.OzuLabel96.BackColor = System.Drawing.Color.White
        Me.OzuLabel96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel96.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel96.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel96.Location = New System.Drawing.Point(616, 135)
        Me.OzuLabel96.Name = "OzuLabel96"
        Me.OzuLabel96.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel96.TabIndex = 287
        Me.OzuLabel96.Tag = "Kaime"
        Me.OzuLabel96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel96
        '
        Me.KaimeLabel96.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel96.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel96.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel96.Location = New System.Drawing.Point(549, 135)
        Me.KaimeLabel96.Name = "KaimeLabel96"
        Me.KaimeLabel96.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel96.TabIndex = 286
        Me.KaimeLabel96.Tag = "Kaime"
        Me.KaimeLabel96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.Yellow
        Me.Label288.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label288.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label288.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label288.Location = New System.Drawing.Point(514, 135)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(40, 18)
        Me.Label288.TabIndex = 285
        Me.Label288.Text = "96"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel95
        '
        Me.OzuLabel95.BackColor = System.Drawing.Color.White
        Me.OzuLabel95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel95.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel95.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel95.Location = New System.Drawing.Point(616, 117)
        Me.OzuLabel95.Name = "OzuLabel95"
        Me.OzuLabel95.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel95.TabIndex = 284
        Me.OzuLabel95.Tag = "Kaime"
        Me.OzuLabel95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel95
        '
        Me.KaimeLabel95.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel95.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel95.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel95.Location = New System.Drawing.Point(549, 117)
        Me.KaimeLabel95.Name = "KaimeLabel95"
        Me.KaimeLabel95.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel95.TabIndex = 283
        Me.KaimeLabel95.Tag = "Kaime"
        Me.KaimeLabel95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.Yellow
        Me.Label285.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label285.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label285.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label285.Location = New System.Drawing.Point(514, 117)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(40, 18)
        Me.Label285.TabIndex = 282
        Me.Label285.Text = "95"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel94
        '
        Me.OzuLabel94.BackColor = System.Drawing.Color.White
        Me.OzuLabel94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel94.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel94.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel94.Location = New System.Drawing.Point(616, 99)
        Me.OzuLabel94.Name = "OzuLabel94"
        Me.OzuLabel94.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel94.TabIndex = 281
        Me.OzuLabel94.Tag = "Kaime"
        Me.OzuLabel94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel94
        '
        Me.KaimeLabel94.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel94.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel94.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel94.Location = New System.Drawing.Point(549, 99)
        Me.KaimeLabel94.Name = "KaimeLabel94"
        Me.KaimeLabel94.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel94.TabIndex = 280
        Me.KaimeLabel94.Tag = "Kaime"
        Me.KaimeLabel94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label282
        '
        Me.Label282.BackColor = System.Drawing.Color.Yellow
        Me.Label282.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label282.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label282.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label282.Location = New System.Drawing.Point(514, 99)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(40, 18)
        Me.Label282.TabIndex = 279
        Me.Label282.Text = "94"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel93
        '
        Me.OzuLabel93.BackColor = System.Drawing.Color.White
        Me.OzuLabel93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel93.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel93.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel93.Location = New System.Drawing.Point(616, 81)
        Me.OzuLabel93.Name = "OzuLabel93"
        Me.OzuLabel93.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel93.TabIndex = 278
        Me.OzuLabel93.Tag = "Kaime"
        Me.OzuLabel93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel93
        '
        Me.KaimeLabel93.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel93.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel93.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel93.Location = New System.Drawing.Point(549, 81)
        Me.KaimeLabel93.Name = "KaimeLabel93"
        Me.KaimeLabel93.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel93.TabIndex = 277
        Me.KaimeLabel93.Tag = "Kaime"
        Me.KaimeLabel93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.Yellow
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label279.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label279.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label279.Location = New System.Drawing.Point(514, 81)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(40, 18)
        Me.Label279.TabIndex = 276
        Me.Label279.Text = "93"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel92
        '
        Me.OzuLabel92.BackColor = System.Drawing.Color.White
        Me.OzuLabel92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel92.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel92.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel92.Location = New System.Drawing.Point(616, 63)
        Me.OzuLabel92.Name = "OzuLabel92"
        Me.OzuLabel92.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel92.TabIndex = 275
        Me.OzuLabel92.Tag = "Kaime"
        Me.OzuLabel92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel92
        '
        Me.KaimeLabel92.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel92.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel92.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel92.Location = New System.Drawing.Point(549, 63)
        Me.KaimeLabel92.Name = "KaimeLabel92"
        Me.KaimeLabel92.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel92.TabIndex = 274
        Me.KaimeLabel92.Tag = "Kaime"
        Me.KaimeLabel92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.Yellow
        Me.Label276.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label276.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label276.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label276.Location = New System.Drawing.Point(514, 63)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(40, 18)
        Me.Label276.TabIndex = 273
        Me.Label276.Text = "92"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel91
        '
        Me.OzuLabel91.BackColor = System.Drawing.Color.White
        Me.OzuLabel91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel91.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel91.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel91.Location = New System.Drawing.Point(616, 45)
        Me.OzuLabel91.Name = "OzuLabel91"
        Me.OzuLabel91.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel91.TabIndex = 272
        Me.OzuLabel91.Tag = "Kaime"
        Me.OzuLabel91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel91
        '
        Me.KaimeLabel91.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel91.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel91.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel91.Location = New System.Drawing.Point(549, 45)
        Me.KaimeLabel91.Name = "KaimeLabel91"
        Me.KaimeLabel91.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel91.TabIndex = 271
        Me.KaimeLabel91.Tag = "Kaime"
        Me.KaimeLabel91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.Yellow
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label273.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label273.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label273.Location = New System.Drawing.Point(514, 45)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(40, 18)
        Me.Label273.TabIndex = 270
        Me.Label273.Text = "91"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel90
        '
        Me.OzuLabel90.BackColor = System.Drawing.Color.White
        Me.OzuLabel90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel90.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel90.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel90.Location = New System.Drawing.Point(449, 567)
        Me.OzuLabel90.Name = "OzuLabel90"
        Me.OzuLabel90.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel90.TabIndex = 269
        Me.OzuLabel90.Tag = "Kaime"
        Me.OzuLabel90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel90
        '
        Me.KaimeLabel90.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel90.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel90.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel90.Location = New System.Drawing.Point(382, 567)
        Me.KaimeLabel90.Name = "KaimeLabel90"
        Me.KaimeLabel90.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel90.TabIndex = 268
        Me.KaimeLabel90.Tag = "Kaime"
        Me.KaimeLabel90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.Yellow
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label270.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label270.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label270.Location = New System.Drawing.Point(347, 567)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(40, 18)
        Me.Label270.TabIndex = 267
        Me.Label270.Text = "90"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel89
        '
        Me.OzuLabel89.BackColor = System.Drawing.Color.White
        Me.OzuLabel89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel89.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel89.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel89.Location = New System.Drawing.Point(449, 549)
        Me.OzuLabel89.Name = "OzuLabel89"
        Me.OzuLabel89.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel89.TabIndex = 266
        Me.OzuLabel89.Tag = "Kaime"
        Me.OzuLabel89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel89
        '
        Me.KaimeLabel89.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel89.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel89.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel89.Location = New System.Drawing.Point(382, 549)
        Me.KaimeLabel89.Name = "KaimeLabel89"
        Me.KaimeLabel89.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel89.TabIndex = 265
        Me.KaimeLabel89.Tag = "Kaime"
        Me.KaimeLabel89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.Yellow
        Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label267.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label267.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.Location = New System.Drawing.Point(347, 549)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(40, 18)
        Me.Label267.TabIndex = 264
        Me.Label267.Text = "89"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel88
        '
        Me.OzuLabel88.BackColor = System.Drawing.Color.White
        Me.OzuLabel88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel88.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel88.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel88.Location = New System.Drawing.Point(449, 531)
        Me.OzuLabel88.Name = "OzuLabel88"
        Me.OzuLabel88.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel88.TabIndex = 263
        Me.OzuLabel88.Tag = "Kaime"
        Me.OzuLabel88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel88
        '
        Me.KaimeLabel88.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel88.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel88.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel88.Location = New System.Drawing.Point(382, 531)
        Me.KaimeLabel88.Name = "KaimeLabel88"
        Me.KaimeLabel88.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel88.TabIndex = 262
        Me.KaimeLabel88.Tag = "Kaime"
        Me.KaimeLabel88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.Yellow
        Me.Label264.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label264.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label264.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(347, 531)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(40, 18)
        Me.Label264.TabIndex = 261
        Me.Label264.Text = "88"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel87
        '
        Me.OzuLabel87.BackColor = System.Drawing.Color.White
        Me.OzuLabel87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel87.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel87.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel87.Location = New System.Drawing.Point(449, 513)
        Me.OzuLabel87.Name = "OzuLabel87"
        Me.OzuLabel87.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel87.TabIndex = 260
        Me.OzuLabel87.Tag = "Kaime"
        Me.OzuLabel87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel87
        '
        Me.KaimeLabel87.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel87.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel87.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel87.Location = New System.Drawing.Point(382, 513)
        Me.KaimeLabel87.Name = "KaimeLabel87"
        Me.KaimeLabel87.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel87.TabIndex = 259
        Me.KaimeLabel87.Tag = "Kaime"
        Me.KaimeLabel87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.Yellow
        Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label261.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label261.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.Location = New System.Drawing.Point(347, 513)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(40, 18)
        Me.Label261.TabIndex = 258
        Me.Label261.Text = "87"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel86
        '
        Me.OzuLabel86.BackColor = System.Drawing.Color.White
        Me.OzuLabel86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel86.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel86.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel86.Location = New System.Drawing.Point(449, 495)
        Me.OzuLabel86.Name = "OzuLabel86"
        Me.OzuLabel86.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel86.TabIndex = 257
        Me.OzuLabel86.Tag = "Kaime"
        Me.OzuLabel86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel86
        '
        Me.KaimeLabel86.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel86.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel86.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel86.Location = New System.Drawing.Point(382, 495)
        Me.KaimeLabel86.Name = "KaimeLabel86"
        Me.KaimeLabel86.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel86.TabIndex = 256
        Me.KaimeLabel86.Tag = "Kaime"
        Me.KaimeLabel86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.Yellow
        Me.Label258.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label258.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label258.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.Location = New System.Drawing.Point(347, 495)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(40, 18)
        Me.Label258.TabIndex = 255
        Me.Label258.Text = "86"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel85
        '
        Me.OzuLabel85.BackColor = System.Drawing.Color.White
        Me.OzuLabel85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel85.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel85.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel85.Location = New System.Drawing.Point(449, 477)
        Me.OzuLabel85.Name = "OzuLabel85"
        Me.OzuLabel85.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel85.TabIndex = 254
        Me.OzuLabel85.Tag = "Kaime"
        Me.OzuLabel85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel85
        '
        Me.KaimeLabel85.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel85.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel85.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel85.Location = New System.Drawing.Point(382, 477)
        Me.KaimeLabel85.Name = "KaimeLabel85"
        Me.KaimeLabel85.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel85.TabIndex = 253
        Me.KaimeLabel85.Tag = "Kaime"
        Me.KaimeLabel85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.Yellow
        Me.Label255.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label255.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label255.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label255.Location = New System.Drawing.Point(347, 477)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(40, 18)
        Me.Label255.TabIndex = 252
        Me.Label255.Text = "85"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel84
        '
        Me.OzuLabel84.BackColor = System.Drawing.Color.White
        Me.OzuLabel84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel84.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel84.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel84.Location = New System.Drawing.Point(449, 459)
        Me.OzuLabel84.Name = "OzuLabel84"
        Me.OzuLabel84.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel84.TabIndex = 251
        Me.OzuLabel84.Tag = "Kaime"
        Me.OzuLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel84
        '
        Me.KaimeLabel84.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel84.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel84.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel84.Location = New System.Drawing.Point(382, 459)
        Me.KaimeLabel84.Name = "KaimeLabel84"
        Me.KaimeLabel84.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel84.TabIndex = 250
        Me.KaimeLabel84.Tag = "Kaime"
        Me.KaimeLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.Yellow
        Me.Label252.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label252.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label252.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.Location = New System.Drawing.Point(347, 459)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(40, 18)
        Me.Label252.TabIndex = 249
        Me.Label252.Text = "84"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel83
        '
        Me.OzuLabel83.BackColor = System.Drawing.Color.White
        Me.OzuLabel83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel83.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel83.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel83.Location = New System.Drawing.Point(449, 441)
        Me.OzuLabel83.Name = "OzuLabel83"
        Me.OzuLabel83.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel83.TabIndex = 248
        Me.OzuLabel83.Tag = "Kaime"
        Me.OzuLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel83
        '
        Me.KaimeLabel83.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel83.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel83.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel83.Location = New System.Drawing.Point(382, 441)
        Me.KaimeLabel83.Name = "KaimeLabel83"
        Me.KaimeLabel83.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel83.TabIndex = 247
        Me.KaimeLabel83.Tag = "Kaime"
        Me.KaimeLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.Yellow
        Me.Label249.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label249.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label249.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label249.Location = New System.Drawing.Point(347, 441)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(40, 18)
        Me.Label249.TabIndex = 246
        Me.Label249.Text = "83"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel82
        '
        Me.OzuLabel82.BackColor = System.Drawing.Color.White
        Me.OzuLabel82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel82.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel82.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel82.Location = New System.Drawing.Point(449, 423)
        Me.OzuLabel82.Name = "OzuLabel82"
        Me.OzuLabel82.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel82.TabIndex = 245
        Me.OzuLabel82.Tag = "Kaime"
        Me.OzuLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel82
        '
        Me.KaimeLabel82.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel82.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel82.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel82.Location = New System.Drawing.Point(382, 423)
        Me.KaimeLabel82.Name = "KaimeLabel82"
        Me.KaimeLabel82.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel82.TabIndex = 244
        Me.KaimeLabel82.Tag = "Kaime"
        Me.KaimeLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.Yellow
        Me.Label246.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label246.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label246.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.Location = New System.Drawing.Point(347, 423)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(40, 18)
        Me.Label246.TabIndex = 243
        Me.Label246.Text = "82"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel81
        '
        Me.OzuLabel81.BackColor = System.Drawing.Color.White
        Me.OzuLabel81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel81.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel81.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel81.Location = New System.Drawing.Point(449, 405)
        Me.OzuLabel81.Name = "OzuLabel81"
        Me.OzuLabel81.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel81.TabIndex = 242
        Me.OzuLabel81.Tag = "Kaime"
        Me.OzuLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel81
        '
        Me.KaimeLabel81.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel81.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel81.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel81.Location = New System.Drawing.Point(382, 405)
        Me.KaimeLabel81.Name = "KaimeLabel81"
        Me.KaimeLabel81.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel81.TabIndex = 241
        Me.KaimeLabel81.Tag = "Kaime"
        Me.KaimeLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.Yellow
        Me.Label243.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label243.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label243.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.Location = New System.Drawing.Point(347, 405)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(40, 18)
        Me.Label243.TabIndex = 240
        Me.Label243.Text = "81"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel80
        '
        Me.OzuLabel80.BackColor = System.Drawing.Color.White
        Me.OzuLabel80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel80.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel80.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel80.Location = New System.Drawing.Point(449, 387)
        Me.OzuLabel80.Name = "OzuLabel80"
        Me.OzuLabel80.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel80.TabIndex = 239
        Me.OzuLabel80.Tag = "Kaime"
        Me.OzuLabel80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel80
        '
        Me.KaimeLabel80.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel80.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel80.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel80.Location = New System.Drawing.Point(382, 387)
        Me.KaimeLabel80.Name = "KaimeLabel80"
        Me.KaimeLabel80.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel80.TabIndex = 238
        Me.KaimeLabel80.Tag = "Kaime"
        Me.KaimeLabel80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.Yellow
        Me.Label240.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label240.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label240.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.Location = New System.Drawing.Point(347, 387)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(40, 18)
        Me.Label240.TabIndex = 237
        Me.Label240.Text = "80"
    End Sub

End Class
