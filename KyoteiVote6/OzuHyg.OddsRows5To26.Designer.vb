Partial Class OzuHyg
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'OzuLabel26
        '
        Me.OzuLabel26.Location = New System.Drawing.Point(115, 495)
        Me.OzuLabel26.Name = "OzuLabel26"
        Me.OzuLabel26.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel26.TabIndex = 77
        Me.OzuLabel26.Tag = "Kaime"
        Me.OzuLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel26
        '
        Me.KaimeLabel26.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel26.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel26.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel26.Location = New System.Drawing.Point(48, 495)
        Me.KaimeLabel26.Name = "KaimeLabel26"
        Me.KaimeLabel26.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel26.TabIndex = 76
        Me.KaimeLabel26.Tag = "Kaime"
        Me.KaimeLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Yellow
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label78.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(13, 495)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(40, 18)
        Me.Label78.TabIndex = 75
        Me.Label78.Text = "26"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel25
        '
        Me.OzuLabel25.BackColor = System.Drawing.Color.White
        Me.OzuLabel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel25.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel25.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel25.Location = New System.Drawing.Point(115, 477)
        Me.OzuLabel25.Name = "OzuLabel25"
        Me.OzuLabel25.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel25.TabIndex = 74
        Me.OzuLabel25.Tag = "Kaime"
        Me.OzuLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel25
        '
        Me.KaimeLabel25.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel25.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel25.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel25.Location = New System.Drawing.Point(48, 477)
        Me.KaimeLabel25.Name = "KaimeLabel25"
        Me.KaimeLabel25.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel25.TabIndex = 73
        Me.KaimeLabel25.Tag = "Kaime"
        Me.KaimeLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Yellow
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(13, 477)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 18)
        Me.Label75.TabIndex = 72
        Me.Label75.Text = "25"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel24
        '
        Me.OzuLabel24.BackColor = System.Drawing.Color.White
        Me.OzuLabel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel24.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel24.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel24.Location = New System.Drawing.Point(115, 459)
        Me.OzuLabel24.Name = "OzuLabel24"
        Me.OzuLabel24.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel24.TabIndex = 71
        Me.OzuLabel24.Tag = "Kaime"
        Me.OzuLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel24
        '
        Me.KaimeLabel24.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel24.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel24.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel24.Location = New System.Drawing.Point(48, 459)
        Me.KaimeLabel24.Name = "KaimeLabel24"
        Me.KaimeLabel24.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel24.TabIndex = 70
        Me.KaimeLabel24.Tag = "Kaime"
        Me.KaimeLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Yellow
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label72.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(13, 459)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(40, 18)
        Me.Label72.TabIndex = 69
        Me.Label72.Text = "24"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel23
        '
        Me.OzuLabel23.BackColor = System.Drawing.Color.White
        Me.OzuLabel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel23.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel23.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel23.Location = New System.Drawing.Point(115, 441)
        Me.OzuLabel23.Name = "OzuLabel23"
        Me.OzuLabel23.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel23.TabIndex = 68
        Me.OzuLabel23.Tag = "Kaime"
        Me.OzuLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel23
        '
        Me.KaimeLabel23.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel23.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel23.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel23.Location = New System.Drawing.Point(48, 441)
        Me.KaimeLabel23.Name = "KaimeLabel23"
        Me.KaimeLabel23.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel23.TabIndex = 67
        Me.KaimeLabel23.Tag = "Kaime"
        Me.KaimeLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Yellow
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(13, 441)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(40, 18)
        Me.Label69.TabIndex = 66
        Me.Label69.Text = "23"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel22
        '
        Me.OzuLabel22.BackColor = System.Drawing.Color.White
        Me.OzuLabel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel22.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel22.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel22.Location = New System.Drawing.Point(115, 423)
        Me.OzuLabel22.Name = "OzuLabel22"
        Me.OzuLabel22.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel22.TabIndex = 65
        Me.OzuLabel22.Tag = "Kaime"
        Me.OzuLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel22
        '
        Me.KaimeLabel22.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel22.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel22.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel22.Location = New System.Drawing.Point(48, 423)
        Me.KaimeLabel22.Name = "KaimeLabel22"
        Me.KaimeLabel22.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel22.TabIndex = 64
        Me.KaimeLabel22.Tag = "Kaime"
        Me.KaimeLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Yellow
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(13, 423)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(40, 18)
        Me.Label66.TabIndex = 63
        Me.Label66.Text = "22"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel21
        '
        Me.OzuLabel21.BackColor = System.Drawing.Color.White
        Me.OzuLabel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel21.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel21.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel21.Location = New System.Drawing.Point(115, 405)
        Me.OzuLabel21.Name = "OzuLabel21"
        Me.OzuLabel21.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel21.TabIndex = 62
        Me.OzuLabel21.Tag = "Kaime"
        Me.OzuLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel21
        '
        Me.KaimeLabel21.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel21.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel21.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel21.Location = New System.Drawing.Point(48, 405)
        Me.KaimeLabel21.Name = "KaimeLabel21"
        Me.KaimeLabel21.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel21.TabIndex = 61
        Me.KaimeLabel21.Tag = "Kaime"
        Me.KaimeLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Yellow
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(13, 405)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(40, 18)
        Me.Label63.TabIndex = 60
        Me.Label63.Text = "21"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel20
        '
        Me.OzuLabel20.BackColor = System.Drawing.Color.White
        Me.OzuLabel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel20.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel20.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel20.Location = New System.Drawing.Point(115, 387)
        Me.OzuLabel20.Name = "OzuLabel20"
        Me.OzuLabel20.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel20.TabIndex = 59
        Me.OzuLabel20.Tag = "Kaime"
        Me.OzuLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel20
        '
        Me.KaimeLabel20.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel20.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel20.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel20.Location = New System.Drawing.Point(48, 387)
        Me.KaimeLabel20.Name = "KaimeLabel20"
        Me.KaimeLabel20.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel20.TabIndex = 58
        Me.KaimeLabel20.Tag = "Kaime"
        Me.KaimeLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Yellow
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label60.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(13, 387)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(40, 18)
        Me.Label60.TabIndex = 57
        Me.Label60.Text = "20"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel19
        '
        Me.OzuLabel19.BackColor = System.Drawing.Color.White
        Me.OzuLabel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel19.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel19.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel19.Location = New System.Drawing.Point(115, 369)
        Me.OzuLabel19.Name = "OzuLabel19"
        Me.OzuLabel19.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel19.TabIndex = 56
        Me.OzuLabel19.Tag = "Kaime"
        Me.OzuLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel19
        '
        Me.KaimeLabel19.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel19.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel19.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel19.Location = New System.Drawing.Point(48, 369)
        Me.KaimeLabel19.Name = "KaimeLabel19"
        Me.KaimeLabel19.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel19.TabIndex = 55
        Me.KaimeLabel19.Tag = "Kaime"
        Me.KaimeLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Yellow
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label57.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(13, 369)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 18)
        Me.Label57.TabIndex = 54
        Me.Label57.Text = "19"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel18
        '
        Me.OzuLabel18.BackColor = System.Drawing.Color.White
        Me.OzuLabel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel18.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel18.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel18.Location = New System.Drawing.Point(115, 351)
        Me.OzuLabel18.Name = "OzuLabel18"
        Me.OzuLabel18.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel18.TabIndex = 53
        Me.OzuLabel18.Tag = "Kaime"
        Me.OzuLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel18
        '
        Me.KaimeLabel18.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel18.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel18.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel18.Location = New System.Drawing.Point(48, 351)
        Me.KaimeLabel18.Name = "KaimeLabel18"
        Me.KaimeLabel18.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel18.TabIndex = 52
        Me.KaimeLabel18.Tag = "Kaime"
        Me.KaimeLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Yellow
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(13, 351)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(40, 18)
        Me.Label54.TabIndex = 51
        Me.Label54.Text = "18"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel17
        '
        Me.OzuLabel17.BackColor = System.Drawing.Color.White
        Me.OzuLabel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel17.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel17.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel17.Location = New System.Drawing.Point(115, 333)
        Me.OzuLabel17.Name = "OzuLabel17"
        Me.OzuLabel17.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel17.TabIndex = 50
        Me.OzuLabel17.Tag = "Kaime"
        Me.OzuLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel17
        '
        Me.KaimeLabel17.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel17.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel17.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel17.Location = New System.Drawing.Point(48, 333)
        Me.KaimeLabel17.Name = "KaimeLabel17"
        Me.KaimeLabel17.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel17.TabIndex = 49
        Me.KaimeLabel17.Tag = "Kaime"
        Me.KaimeLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Yellow
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(13, 333)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 18)
        Me.Label51.TabIndex = 48
        Me.Label51.Text = "17"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel16
        '
        Me.OzuLabel16.BackColor = System.Drawing.Color.White
        Me.OzuLabel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel16.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel16.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel16.Location = New System.Drawing.Point(115, 315)
        Me.OzuLabel16.Name = "OzuLabel16"
        Me.OzuLabel16.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel16.TabIndex = 47
        Me.OzuLabel16.Tag = "Kaime"
        Me.OzuLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel16
        '
        Me.KaimeLabel16.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel16.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel16.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel16.Location = New System.Drawing.Point(48, 315)
        Me.KaimeLabel16.Name = "KaimeLabel16"
        Me.KaimeLabel16.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel16.TabIndex = 46
        Me.KaimeLabel16.Tag = "Kaime"
        Me.KaimeLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Yellow
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(13, 315)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(40, 18)
        Me.Label48.TabIndex = 45
        Me.Label48.Text = "16"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel15
        '
        Me.OzuLabel15.BackColor = System.Drawing.Color.White
        Me.OzuLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel15.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel15.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel15.Location = New System.Drawing.Point(115, 297)
        Me.OzuLabel15.Name = "OzuLabel15"
        Me.OzuLabel15.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel15.TabIndex = 44
        Me.OzuLabel15.Tag = "Kaime"
        Me.OzuLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel15
        '
        Me.KaimeLabel15.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel15.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel15.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel15.Location = New System.Drawing.Point(48, 297)
        Me.KaimeLabel15.Name = "KaimeLabel15"
        Me.KaimeLabel15.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel15.TabIndex = 43
        Me.KaimeLabel15.Tag = "Kaime"
        Me.KaimeLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Yellow
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(13, 297)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 18)
        Me.Label45.TabIndex = 42
        Me.Label45.Text = "15"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel14
        '
        Me.OzuLabel14.BackColor = System.Drawing.Color.White
        Me.OzuLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel14.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel14.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel14.Location = New System.Drawing.Point(115, 279)
        Me.OzuLabel14.Name = "OzuLabel14"
        Me.OzuLabel14.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel14.TabIndex = 41
        Me.OzuLabel14.Tag = "Kaime"
        Me.OzuLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel14
        '
        Me.KaimeLabel14.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel14.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel14.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel14.Location = New System.Drawing.Point(48, 279)
        Me.KaimeLabel14.Name = "KaimeLabel14"
        Me.KaimeLabel14.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel14.TabIndex = 40
        Me.KaimeLabel14.Tag = "Kaime"
        Me.KaimeLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Yellow
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(13, 279)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 18)
        Me.Label42.TabIndex = 39
        Me.Label42.Text = "14"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel13
        '
        Me.OzuLabel13.BackColor = System.Drawing.Color.White
        Me.OzuLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel13.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel13.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel13.Location = New System.Drawing.Point(115, 261)
        Me.OzuLabel13.Name = "OzuLabel13"
        Me.OzuLabel13.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel13.TabIndex = 38
        Me.OzuLabel13.Tag = "Kaime"
        Me.OzuLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel13
        '
        Me.KaimeLabel13.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel13.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel13.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel13.Location = New System.Drawing.Point(48, 261)
        Me.KaimeLabel13.Name = "KaimeLabel13"
        Me.KaimeLabel13.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel13.TabIndex = 37
        Me.KaimeLabel13.Tag = "Kaime"
        Me.KaimeLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Yellow
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(13, 261)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 18)
        Me.Label39.TabIndex = 36
        Me.Label39.Text = "13"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel12
        '
        Me.OzuLabel12.BackColor = System.Drawing.Color.White
        Me.OzuLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel12.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel12.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel12.Location = New System.Drawing.Point(115, 243)
        Me.OzuLabel12.Name = "OzuLabel12"
        Me.OzuLabel12.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel12.TabIndex = 35
        Me.OzuLabel12.Tag = "Kaime"
        Me.OzuLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel12
        '
        Me.KaimeLabel12.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel12.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel12.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel12.Location = New System.Drawing.Point(48, 243)
        Me.KaimeLabel12.Name = "KaimeLabel12"
        Me.KaimeLabel12.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel12.TabIndex = 34
        Me.KaimeLabel12.Tag = "Kaime"
        Me.KaimeLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Yellow
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(13, 243)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 18)
        Me.Label36.TabIndex = 33
        Me.Label36.Text = "12"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel11
        '
        Me.OzuLabel11.BackColor = System.Drawing.Color.White
        Me.OzuLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel11.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel11.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel11.Location = New System.Drawing.Point(115, 225)
        Me.OzuLabel11.Name = "OzuLabel11"
        Me.OzuLabel11.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel11.TabIndex = 32
        Me.OzuLabel11.Tag = "Kaime"
        Me.OzuLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel11
        '
        Me.KaimeLabel11.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel11.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel11.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel11.Location = New System.Drawing.Point(48, 225)
        Me.KaimeLabel11.Name = "KaimeLabel11"
        Me.KaimeLabel11.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel11.TabIndex = 31
        Me.KaimeLabel11.Tag = "Kaime"
        Me.KaimeLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Yellow
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(13, 225)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 18)
        Me.Label33.TabIndex = 30
        Me.Label33.Text = "11"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel10
        '
        Me.OzuLabel10.BackColor = System.Drawing.Color.White
        Me.OzuLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel10.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel10.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel10.Location = New System.Drawing.Point(115, 207)
        Me.OzuLabel10.Name = "OzuLabel10"
        Me.OzuLabel10.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel10.TabIndex = 29
        Me.OzuLabel10.Tag = "Kaime"
        Me.OzuLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel10
        '
        Me.KaimeLabel10.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel10.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel10.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel10.Location = New System.Drawing.Point(48, 207)
        Me.KaimeLabel10.Name = "KaimeLabel10"
        Me.KaimeLabel10.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel10.TabIndex = 28
        Me.KaimeLabel10.Tag = "Kaime"
        Me.KaimeLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Yellow
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(13, 207)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 18)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "10"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel9
        '
        Me.OzuLabel9.BackColor = System.Drawing.Color.White
        Me.OzuLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel9.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel9.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel9.Location = New System.Drawing.Point(115, 189)
        Me.OzuLabel9.Name = "OzuLabel9"
        Me.OzuLabel9.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel9.TabIndex = 26
        Me.OzuLabel9.Tag = "Kaime"
        Me.OzuLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel9
        '
        Me.KaimeLabel9.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel9.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel9.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel9.Location = New System.Drawing.Point(48, 189)
        Me.KaimeLabel9.Name = "KaimeLabel9"
        Me.KaimeLabel9.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel9.TabIndex = 25
        Me.KaimeLabel9.Tag = "Kaime"
        Me.KaimeLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Yellow
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(13, 189)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 18)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "9"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel8
        '
        Me.OzuLabel8.BackColor = System.Drawing.Color.White
        Me.OzuLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel8.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel8.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel8.Location = New System.Drawing.Point(115, 171)
        Me.OzuLabel8.Name = "OzuLabel8"
        Me.OzuLabel8.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel8.TabIndex = 23
        Me.OzuLabel8.Tag = "Kaime"
        Me.OzuLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel8
        '
        Me.KaimeLabel8.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel8.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel8.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel8.Location = New System.Drawing.Point(48, 171)
        Me.KaimeLabel8.Name = "KaimeLabel8"
        Me.KaimeLabel8.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel8.TabIndex = 22
        Me.KaimeLabel8.Tag = "Kaime"
        Me.KaimeLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Yellow
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(13, 171)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 18)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "8"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel7
        '
        Me.OzuLabel7.BackColor = System.Drawing.Color.White
        Me.OzuLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel7.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel7.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel7.Location = New System.Drawing.Point(115, 153)
        Me.OzuLabel7.Name = "OzuLabel7"
        Me.OzuLabel7.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel7.TabIndex = 20
        Me.OzuLabel7.Tag = "Kaime"
        Me.OzuLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel7
        '
        Me.KaimeLabel7.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel7.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel7.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel7.Location = New System.Drawing.Point(48, 153)
        Me.KaimeLabel7.Name = "KaimeLabel7"
        Me.KaimeLabel7.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel7.TabIndex = 19
        Me.KaimeLabel7.Tag = "Kaime"
        Me.KaimeLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Yellow
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 153)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 18)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "7"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel6
        '
        Me.OzuLabel6.BackColor = System.Drawing.Color.White
        Me.OzuLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel6.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel6.Location = New System.Drawing.Point(115, 135)
        Me.OzuLabel6.Name = "OzuLabel6"
        Me.OzuLabel6.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel6.TabIndex = 17
        Me.OzuLabel6.Tag = "Kaime"
        Me.OzuLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel6
        '
        Me.KaimeLabel6.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel6.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel6.Location = New System.Drawing.Point(48, 135)
        Me.KaimeLabel6.Name = "KaimeLabel6"
        Me.KaimeLabel6.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel6.TabIndex = 16
        Me.KaimeLabel6.Tag = "Kaime"
        Me.KaimeLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Yellow
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(13, 135)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 18)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "6"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OzuLabel5
        '
        Me.OzuLabel5.BackColor = System.Drawing.Color.White
        Me.OzuLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OzuLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OzuLabel5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OzuLabel5.ForeColor = System.Drawing.Color.Black
        Me.OzuLabel5.Location = New System.Drawing.Point(115, 117)
        Me.OzuLabel5.Name = "OzuLabel5"
        Me.OzuLabel5.Size = New System.Drawing.Size(59, 18)
        Me.OzuLabel5.TabIndex = 14
        Me.OzuLabel5.Tag = "Kaime"
        Me.OzuLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KaimeLabel5
        '
        Me.KaimeLabel5.BackColor = System.Drawing.Color.Silver
        Me.KaimeLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KaimeLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaimeLabel5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KaimeLabel5.ForeColor = System.Drawing.Color.Black
        Me.KaimeLabel5.Location = New System.Drawing.Point(48, 117)
        Me.KaimeLabel5.Name = "KaimeLabel5"
        Me.KaimeLabel5.Size = New System.Drawing.Size(71, 18)
        Me.KaimeLabel5.TabIndex = 13
        Me.KaimeLabel5.Tag = "Kaime"
        Me.KaimeLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Yellow
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 117)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 18)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "5"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

    End Sub
End Class
