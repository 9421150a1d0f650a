Partial Class OzuHyg
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'Label61
        '
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label61.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(743, 261)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(67, 18)
        Me.Label61.TabIndex = 401
        Me.Label61.Tag = "Kaime2"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(743, 207)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(67, 18)
        Me.Label59.TabIndex = 400
        Me.Label59.Tag = "Kaime2"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label56.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(549, 18)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(71, 18)
        Me.Label56.TabIndex = 399
        Me.Label56.Tag = "Kaime"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Yellow
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(514, 18)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(40, 18)
        Me.Label58.TabIndex = 398
        Me.Label58.Text = "展示"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"単勝", "複勝", "拡連複", "2連複", "2連単", "3連複", "3連単"})
        Me.ComboBox3.Location = New System.Drawing.Point(356, 18)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(97, 21)
        Me.ComboBox3.TabIndex = 397
        Me.ComboBox3.Text = "舟券"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"01R", "02R", "03R", "04R", "05R", "06R", "07R", "08R", "09R", "10R", "11R", "12R"})
        Me.ComboBox2.Location = New System.Drawing.Point(283, 18)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(67, 21)
        Me.ComboBox2.TabIndex = 396
        Me.ComboBox2.Text = "レース"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(180, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(97, 21)
        Me.ComboBox1.TabIndex = 395
        Me.ComboBox1.Text = "競艇場"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.Black
        Me.DateTimePicker1.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(13, 18)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(161, 22)
        Me.DateTimePicker1.TabIndex = 394
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(743, 549)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(67, 18)
        Me.Label52.TabIndex = 393
        Me.Label52.Tag = "Kaime2"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(743, 486)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(67, 18)
        Me.Label50.TabIndex = 392
        Me.Label50.Tag = "Kaime2"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(743, 423)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(67, 18)
        Me.Label49.TabIndex = 391
        Me.Label49.Tag = "Kaime2"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(743, 360)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(67, 18)
        Me.Label47.TabIndex = 390
        Me.Label47.Tag = "Kaime2"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label46.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(743, 297)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(67, 18)
        Me.Label46.TabIndex = 389
        Me.Label46.Tag = "Kaime2"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(743, 243)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(67, 18)
        Me.Label44.TabIndex = 388
        Me.Label44.Tag = "Kaime2"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label43.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(743, 189)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(67, 18)
        Me.Label43.TabIndex = 387
        Me.Label43.Tag = "Kaime2"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(743, 144)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(67, 18)
        Me.Label41.TabIndex = 386
        Me.Label41.Tag = "Kaime2"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label40.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(743, 108)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(67, 18)
        Me.Label40.TabIndex = 385
        Me.Label40.Tag = "Kaime2"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(743, 63)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(67, 18)
        Me.Label38.TabIndex = 384
        Me.Label38.Tag = "Kaime2"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(743, 531)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(67, 18)
        Me.Label35.TabIndex = 383
        Me.Label35.Tag = "Kaime2"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(743, 468)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(67, 18)
        Me.Label34.TabIndex = 382
        Me.Label34.Tag = "Kaime2"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(743, 405)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(67, 18)
        Me.Label32.TabIndex = 381
        Me.Label32.Tag = "Kaime2"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(743, 342)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(67, 18)
        Me.Label31.TabIndex = 380
        Me.Label31.Tag = "Kaime2"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(743, 279)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(67, 18)
        Me.Label29.TabIndex = 379
        Me.Label29.Tag = "Kaime2"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(743, 225)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(67, 18)
        Me.Label28.TabIndex = 378
        Me.Label28.Tag = "Kaime2"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(743, 171)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 18)
        Me.Label26.TabIndex = 377
        Me.Label26.Tag = "Kaime2"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(743, 126)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 18)
        Me.Label25.TabIndex = 376
        Me.Label25.Tag = "Kaime2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(743, 90)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 18)
        Me.Label23.TabIndex = 375
        Me.Label23.Tag = "Kaime2"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(743, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 18)
        Me.Label22.TabIndex = 374
        Me.Label22.Tag = "Kaime2"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(681, 531)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 18)
        Me.Label20.TabIndex = 373
        Me.Label20.Text = "3連単"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(681, 468)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 18)
        Me.Label19.TabIndex = 372
        Me.Label19.Text = "3連複"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(681, 405)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 18)
        Me.Label17.TabIndex = 371
        Me.Label17.Text = "2連単"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(681, 342)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 18)
        Me.Label16.TabIndex = 370
        Me.Label16.Text = "2連複"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(681, 279)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 18)
        Me.Label14.TabIndex = 369
        Me.Label14.Text = "拡連複"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Black
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(681, 225)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 18)
        Me.Label13.TabIndex = 368
        Me.Label13.Text = "拡連複"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(681, 171)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 18)
        Me.Label11.TabIndex = 367
        Me.Label11.Text = "拡連複"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(681, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 18)
        Me.Label10.TabIndex = 366
        Me.Label10.Text = "複勝"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(681, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 18)
        Me.Label8.TabIndex = 365
        Me.Label8.Text = "複勝"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(681, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 18)
        Me.Label7.TabIndex = 364
        Me.Label7.Text = "単勝"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel120
        '
        Me.OzuLabel120.BackColor = System.Drawing.Color.White
        Me.OzuLabel120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel120.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel120.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel120.Location = New System.Drawing.Point(616, 567)
        Me.OzuLabel120.Name = "OzuLabel120"
        Me.OzuLabel120.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel120.TabIndex = 359
        Me.OzuLabel120.Tag = "Kaime"
        Me.OzuLabel120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel120
        '
        Me.KaimeLabel120.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel120.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel120.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel120.Location = New System.Drawing.Point(549, 567)
        Me.KaimeLabel120.Name = "KaimeLabel120"
        Me.KaimeLabel120.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel120.TabIndex = 358
        Me.KaimeLabel120.Tag = "Kaime"
        Me.KaimeLabel120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label360
        '
        Me.Label360.BackColor = System.Drawing.Color.Yellow
        Me.Label360.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label360.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label360.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label360.Location = New System.Drawing.Point(514, 567)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(40, 18)
        Me.Label360.TabIndex = 357
        Me.Label360.Text = "120"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel119
        '
        Me.OzuLabel119.BackColor = System.Drawing.Color.White
        Me.OzuLabel119.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel119.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel119.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel119.Location = New System.Drawing.Point(616, 549)
        Me.OzuLabel119.Name = "OzuLabel119"
        Me.OzuLabel119.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel119.TabIndex = 356
        Me.OzuLabel119.Tag = "Kaime"
        Me.OzuLabel119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel119
        '
        Me.KaimeLabel119.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel119.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel119.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel119.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel119.Location = New System.Drawing.Point(549, 549)
        Me.KaimeLabel119.Name = "KaimeLabel119"
        Me.KaimeLabel119.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel119.TabIndex = 355
        Me.KaimeLabel119.Tag = "Kaime"
        Me.KaimeLabel119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label357
        '
        Me.Label357.BackColor = System.Drawing.Color.Yellow
        Me.Label357.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label357.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label357.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label357.Location = New System.Drawing.Point(514, 549)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(40, 18)
        Me.Label357.TabIndex = 354
        Me.Label357.Text = "119"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel118
        '
        Me.OzuLabel118.BackColor = System.Drawing.Color.White
        Me.OzuLabel118.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel118.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel118.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel118.Location = New System.Drawing.Point(616, 531)
        Me.OzuLabel118.Name = "OzuLabel118"
        Me.OzuLabel118.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel118.TabIndex = 353
        Me.OzuLabel118.Tag = "Kaime"
        Me.OzuLabel118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel118
        '
        Me.KaimeLabel118.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel118.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel118.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel118.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel118.Location = New System.Drawing.Point(549, 531)
        Me.KaimeLabel118.Name = "KaimeLabel118"
        Me.KaimeLabel118.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel118.TabIndex = 352
        Me.KaimeLabel118.Tag = "Kaime"
        Me.KaimeLabel118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label354
        '
        Me.Label354.BackColor = System.Drawing.Color.Yellow
        Me.Label354.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label354.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label354.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label354.Location = New System.Drawing.Point(514, 531)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(40, 18)
        Me.Label354.TabIndex = 351
        Me.Label354.Text = "118"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel117
        '
        Me.OzuLabel117.BackColor = System.Drawing.Color.White
        Me.OzuLabel117.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel117.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel117.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel117.Location = New System.Drawing.Point(616, 513)
        Me.OzuLabel117.Name = "OzuLabel117"
        Me.OzuLabel117.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel117.TabIndex = 350
        Me.OzuLabel117.Tag = "Kaime"
        Me.OzuLabel117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel117
        '
        Me.KaimeLabel117.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel117.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel117.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel117.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel117.Location = New System.Drawing.Point(549, 513)
        Me.KaimeLabel117.Name = "KaimeLabel117"
        Me.KaimeLabel117.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel117.TabIndex = 349
        Me.KaimeLabel117.Tag = "Kaime"
        Me.KaimeLabel117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label351
        '
        Me.Label351.BackColor = System.Drawing.Color.Yellow
        Me.Label351.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label351.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label351.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label351.Location = New System.Drawing.Point(514, 513)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(40, 18)
        Me.Label351.TabIndex = 348
        Me.Label351.Text = "117"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel116
        '
        Me.OzuLabel116.BackColor = System.Drawing.Color.White
        Me.OzuLabel116.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel116.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel116.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel116.Location = New System.Drawing.Point(616, 495)
        Me.OzuLabel116.Name = "OzuLabel116"
        Me.OzuLabel116.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel116.TabIndex = 347
        Me.OzuLabel116.Tag = "Kaime"
        Me.OzuLabel116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel116
        '
        Me.KaimeLabel116.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel116.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel116.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel116.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel116.Location = New System.Drawing.Point(549, 495)
        Me.KaimeLabel116.Name = "KaimeLabel116"
        Me.KaimeLabel116.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel116.TabIndex = 346
        Me.KaimeLabel116.Tag = "Kaime"
        Me.KaimeLabel116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label348
        '
        Me.Label348.BackColor = System.Drawing.Color.Yellow
        Me.Label348.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label348.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label348.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label348.Location = New System.Drawing.Point(514, 495)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(40, 18)
        Me.Label348.TabIndex = 345
        Me.Label348.Text = "116"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel115
        '
        Me.OzuLabel115.BackColor = System.Drawing.Color.White
        Me.OzuLabel115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel115.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel115.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel115.Location = New System.Drawing.Point(616, 477)
        Me.OzuLabel115.Name = "OzuLabel115"
        Me.OzuLabel115.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel115.TabIndex = 344
        Me.OzuLabel115.Tag = "Kaime"
        Me.OzuLabel115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel115
        '
        Me.KaimeLabel115.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel115.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel115.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel115.Location = New System.Drawing.Point(549, 477)
        Me.KaimeLabel115.Name = "KaimeLabel115"
        Me.KaimeLabel115.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel115.TabIndex = 343
        Me.KaimeLabel115.Tag = "Kaime"
        Me.KaimeLabel115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.Color.Yellow
        Me.Label345.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label345.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label345.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label345.Location = New System.Drawing.Point(514, 477)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(40, 18)
        Me.Label345.TabIndex = 342
        Me.Label345.Text = "115"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel114
        '
        Me.OzuLabel114.BackColor = System.Drawing.Color.White
        Me.OzuLabel114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel114.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel114.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel114.Location = New System.Drawing.Point(616, 459)
        Me.OzuLabel114.Name = "OzuLabel114"
        Me.OzuLabel114.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel114.TabIndex = 341
        Me.OzuLabel114.Tag = "Kaime"
        Me.OzuLabel114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel114
        '
        Me.KaimeLabel114.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel114.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel114.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel114.Location = New System.Drawing.Point(549, 459)
        Me.KaimeLabel114.Name = "KaimeLabel114"
        Me.KaimeLabel114.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel114.TabIndex = 340
        Me.KaimeLabel114.Tag = "Kaime"
        Me.KaimeLabel114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label342
        '
        Me.Label342.BackColor = System.Drawing.Color.Yellow
        Me.Label342.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label342.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label342.Location = New System.Drawing.Point(514, 459)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(40, 18)
        Me.Label342.TabIndex = 339
        Me.Label342.Text = "114"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel113
        '
        Me.OzuLabel113.BackColor = System.Drawing.Color.White
        Me.OzuLabel113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel113.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel113.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel113.Location = New System.Drawing.Point(616, 441)
        Me.OzuLabel113.Name = "OzuLabel113"
        Me.OzuLabel113.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel113.TabIndex = 338
        Me.OzuLabel113.Tag = "Kaime"
        Me.OzuLabel113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel113
        '
        Me.KaimeLabel113.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel113.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel113.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel113.Location = New System.Drawing.Point(549, 441)
        Me.KaimeLabel113.Name = "KaimeLabel113"
        Me.KaimeLabel113.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel113.TabIndex = 337
        Me.KaimeLabel113.Tag = "Kaime"
        Me.KaimeLabel113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label339
        '
        Me.Label339.BackColor = System.Drawing.Color.Yellow
        Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label339.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label339.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label339.Location = New System.Drawing.Point(514, 441)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(40, 18)
        Me.Label339.TabIndex = 336
        Me.Label339.Text = "113"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel112
        '
        Me.OzuLabel112.BackColor = System.Drawing.Color.White
        Me.OzuLabel112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel112.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel112.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel112.Location = New System.Drawing.Point(616, 423)
        Me.OzuLabel112.Name = "OzuLabel112"
        Me.OzuLabel112.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel112.TabIndex = 335
        Me.OzuLabel112.Tag = "Kaime"
        Me.OzuLabel112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel112
        '
        Me.KaimeLabel112.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel112.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel112.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel112.Location = New System.Drawing.Point(549, 423)
        Me.KaimeLabel112.Name = "KaimeLabel112"
        Me.KaimeLabel112.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel112.TabIndex = 334
        Me.KaimeLabel112.Tag = "Kaime"
        Me.KaimeLabel112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.Yellow
        Me.Label336.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label336.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label336.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label336.Location = New System.Drawing.Point(514, 423)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(40, 18)
        Me.Label336.TabIndex = 333
        Me.Label336.Text = "112"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel111
        '
        Me.OzuLabel111.BackColor = System.Drawing.Color.White
        Me.OzuLabel111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel111.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel111.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel111.Location = New System.Drawing.Point(616, 405)
        Me.OzuLabel111.Name = "OzuLabel111"
        Me.OzuLabel111.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel111.TabIndex = 332
        Me.OzuLabel111.Tag = "Kaime"
        Me.OzuLabel111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel111
        '
        Me.KaimeLabel111.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel111.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel111.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel111.Location = New System.Drawing.Point(549, 405)
        Me.KaimeLabel111.Name = "KaimeLabel111"
        Me.KaimeLabel111.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel111.TabIndex = 331
        Me.KaimeLabel111.Tag = "Kaime"
        Me.KaimeLabel111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.Yellow
        Me.Label333.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label333.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label333.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label333.Location = New System.Drawing.Point(514, 405)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(40, 18)
        Me.Label333.TabIndex = 330
        Me.Label333.Text = "111"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel110
        '
        Me.OzuLabel110.BackColor = System.Drawing.Color.White
        Me.OzuLabel110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel110.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel110.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel110.Location = New System.Drawing.Point(616, 387)
        Me.OzuLabel110.Name = "OzuLabel110"
        Me.OzuLabel110.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel110.TabIndex = 329
        Me.OzuLabel110.Tag = "Kaime"
        Me.OzuLabel110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel110
        '
        Me.KaimeLabel110.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel110.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel110.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel110.Location = New System.Drawing.Point(549, 387)
        Me.KaimeLabel110.Name = "KaimeLabel110"
        Me.KaimeLabel110.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel110.TabIndex = 328
        Me.KaimeLabel110.Tag = "Kaime"
        Me.KaimeLabel110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label330
        '
        Me.Label330.BackColor = System.Drawing.Color.Yellow
        Me.Label330.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label330.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label330.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label330.Location = New System.Drawing.Point(514, 387)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(40, 18)
        Me.Label330.TabIndex = 327
        Me.Label330.Text = "110"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel109
        '
        Me.OzuLabel109.BackColor = System.Drawing.Color.White
        Me.OzuLabel109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel109.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel109.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel109.Location = New System.Drawing.Point(616, 369)
        Me.OzuLabel109.Name = "OzuLabel109"
        Me.OzuLabel109.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel109.TabIndex = 326
        Me.OzuLabel109.Tag = "Kaime"
        Me.OzuLabel109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel109
        '
        Me.KaimeLabel109.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel109.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel109.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel109.Location = New System.Drawing.Point(549, 369)
        Me.KaimeLabel109.Name = "KaimeLabel109"
        Me.KaimeLabel109.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel109.TabIndex = 325
        Me.KaimeLabel109.Tag = "Kaime"
        Me.KaimeLabel109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.Color.Yellow
        Me.Label327.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label327.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label327.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label327.Location = New System.Drawing.Point(514, 369)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(40, 18)
        Me.Label327.TabIndex = 324
        Me.Label327.Text = "109"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel108
        '
        Me.OzuLabel108.BackColor = System.Drawing.Color.White
        Me.OzuLabel108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel108.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel108.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel108.Location = New System.Drawing.Point(616, 351)
        Me.OzuLabel108.Name = "OzuLabel108"
        Me.OzuLabel108.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel108.TabIndex = 323
        Me.OzuLabel108.Tag = "Kaime"
        Me.OzuLabel108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel108
        '
        Me.KaimeLabel108.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel108.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel108.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel108.Location = New System.Drawing.Point(549, 351)
        Me.KaimeLabel108.Name = "KaimeLabel108"
        Me.KaimeLabel108.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel108.TabIndex = 322
        Me.KaimeLabel108.Tag = "Kaime"
        Me.KaimeLabel108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label324
        '
        Me.Label324.BackColor = System.Drawing.Color.Yellow
        Me.Label324.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label324.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label324.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label324.Location = New System.Drawing.Point(514, 351)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(40, 18)
        Me.Label324.TabIndex = 321
        Me.Label324.Text = "108"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel107
        '
        Me.OzuLabel107.BackColor = System.Drawing.Color.White
        Me.OzuLabel107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel107.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel107.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel107.Location = New System.Drawing.Point(616, 333)
        Me.OzuLabel107.Name = "OzuLabel107"
        Me.OzuLabel107.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel107.TabIndex = 320
        Me.OzuLabel107.Tag = "Kaime"
        Me.OzuLabel107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel107
        '
        Me.KaimeLabel107.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel107.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel107.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel107.Location = New System.Drawing.Point(549, 333)
        Me.KaimeLabel107.Name = "KaimeLabel107"
        Me.KaimeLabel107.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel107.TabIndex = 319
        Me.KaimeLabel107.Tag = "Kaime"
        Me.KaimeLabel107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label321
        '
        Me.Label321.BackColor = System.Drawing.Color.Yellow
        Me.Label321.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label321.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label321.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label321.Location = New System.Drawing.Point(514, 333)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(40, 18)
        Me.Label321.TabIndex = 318
        Me.Label321.Text = "107"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel106
        '
        Me.OzuLabel106.BackColor = System.Drawing.Color.White
        Me.OzuLabel106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel106.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel106.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel106.Location = New System.Drawing.Point(616, 315)
        Me.OzuLabel106.Name = "OzuLabel106"
        Me.OzuLabel106.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel106.TabIndex = 317
        Me.OzuLabel106.Tag = "Kaime"
        Me.OzuLabel106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel106
        '
        Me.KaimeLabel106.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
