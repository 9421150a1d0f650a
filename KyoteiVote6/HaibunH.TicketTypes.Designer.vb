Partial Public Class HaibunH
    Inherits System.Windows.Forms.Form

    'メモ: プロシージャを変更するには、Windows フォーム デザイナを使用します。  
    'Windows フォーム デザイナを使って変更してください。  
    'コードエディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label186.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label186.Location = New System.Drawing.Point(297, 193)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(84, 19)
        Me.Label186.TabIndex = 232
        Me.Label186.Tag = "YsoMi"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.White
        Me.Label185.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label185.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label185.Location = New System.Drawing.Point(297, 174)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(84, 19)
        Me.Label185.TabIndex = 231
        Me.Label185.Tag = "YsoMi"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.White
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label184.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label184.Location = New System.Drawing.Point(297, 155)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(84, 19)
        Me.Label184.TabIndex = 230
        Me.Label184.Tag = "YsoMi"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.White
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label183.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.Location = New System.Drawing.Point(297, 136)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(84, 19)
        Me.Label183.TabIndex = 229
        Me.Label183.Tag = "YsoMi"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.White
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label182.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label182.Location = New System.Drawing.Point(297, 117)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(84, 19)
        Me.Label182.TabIndex = 228
        Me.Label182.Tag = "YsoMi"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.White
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label181.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.Location = New System.Drawing.Point(297, 98)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(84, 19)
        Me.Label181.TabIndex = 227
        Me.Label181.Tag = "YsoMi"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.White
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label180.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.Location = New System.Drawing.Point(297, 79)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(84, 19)
        Me.Label180.TabIndex = 226
        Me.Label180.Tag = "YsoMi"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label179.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label179.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Location = New System.Drawing.Point(670, 60)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(84, 19)
        Me.Label179.TabIndex = 225
        Me.Label179.Tag = ""
        Me.Label179.Text = "予想利益"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label178.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label178.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Location = New System.Drawing.Point(297, 60)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(84, 19)
        Me.Label178.TabIndex = 224
        Me.Label178.Tag = ""
        Me.Label178.Text = "予想利益"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken40
        '
        Me.Fnken40.BackColor = System.Drawing.Color.White
        Me.Fnken40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken40.Location = New System.Drawing.Point(588, 440)
        Me.Fnken40.Name = "Fnken40"
        Me.Fnken40.Size = New System.Drawing.Size(84, 19)
        Me.Fnken40.TabIndex = 223
        Me.Fnken40.Tag = "Fnken"
        Me.Fnken40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken39
        '
        Me.Fnken39.BackColor = System.Drawing.Color.White
        Me.Fnken39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken39.Location = New System.Drawing.Point(588, 421)
        Me.Fnken39.Name = "Fnken39"
        Me.Fnken39.Size = New System.Drawing.Size(84, 19)
        Me.Fnken39.TabIndex = 222
        Me.Fnken39.Tag = "Fnken"
        Me.Fnken39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken38
        '
        Me.Fnken38.BackColor = System.Drawing.Color.White
        Me.Fnken38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken38.Location = New System.Drawing.Point(588, 402)
        Me.Fnken38.Name = "Fnken38"
        Me.Fnken38.Size = New System.Drawing.Size(84, 19)
        Me.Fnken38.TabIndex = 221
        Me.Fnken38.Tag = "Fnken"
        Me.Fnken38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken37
        '
        Me.Fnken37.BackColor = System.Drawing.Color.White
        Me.Fnken37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken37.Location = New System.Drawing.Point(588, 383)
        Me.Fnken37.Name = "Fnken37"
        Me.Fnken37.Size = New System.Drawing.Size(84, 19)
        Me.Fnken37.TabIndex = 220
        Me.Fnken37.Tag = "Fnken"
        Me.Fnken37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken36
        '
        Me.Fnken36.BackColor = System.Drawing.Color.White
        Me.Fnken36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken36.Location = New System.Drawing.Point(588, 364)
        Me.Fnken36.Name = "Fnken36"
        Me.Fnken36.Size = New System.Drawing.Size(84, 19)
        Me.Fnken36.TabIndex = 219
        Me.Fnken36.Tag = "Fnken"
        Me.Fnken36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken35
        '
        Me.Fnken35.BackColor = System.Drawing.Color.White
        Me.Fnken35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken35.Location = New System.Drawing.Point(588, 345)
        Me.Fnken35.Name = "Fnken35"
        Me.Fnken35.Size = New System.Drawing.Size(84, 19)
        Me.Fnken35.TabIndex = 218
        Me.Fnken35.Tag = "Fnken"
        Me.Fnken35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken34
        '
        Me.Fnken34.BackColor = System.Drawing.Color.White
        Me.Fnken34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken34.Location = New System.Drawing.Point(588, 326)
        Me.Fnken34.Name = "Fnken34"
        Me.Fnken34.Size = New System.Drawing.Size(84, 19)
        Me.Fnken34.TabIndex = 217
        Me.Fnken34.Tag = "Fnken"
        Me.Fnken34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken33
        '
        Me.Fnken33.BackColor = System.Drawing.Color.White
        Me.Fnken33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken33.Location = New System.Drawing.Point(588, 307)
        Me.Fnken33.Name = "Fnken33"
        Me.Fnken33.Size = New System.Drawing.Size(84, 19)
        Me.Fnken33.TabIndex = 216
        Me.Fnken33.Tag = "Fnken"
        Me.Fnken33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken32
        '
        Me.Fnken32.BackColor = System.Drawing.Color.White
        Me.Fnken32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken32.Location = New System.Drawing.Point(588, 288)
        Me.Fnken32.Name = "Fnken32"
        Me.Fnken32.Size = New System.Drawing.Size(84, 19)
        Me.Fnken32.TabIndex = 215
        Me.Fnken32.Tag = "Fnken"
        Me.Fnken32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken31
        '
        Me.Fnken31.BackColor = System.Drawing.Color.White
        Me.Fnken31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken31.Location = New System.Drawing.Point(588, 269)
        Me.Fnken31.Name = "Fnken31"
        Me.Fnken31.Size = New System.Drawing.Size(84, 19)
        Me.Fnken31.TabIndex = 214
        Me.Fnken31.Tag = "Fnken"
        Me.Fnken31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken30
        '
        Me.Fnken30.BackColor = System.Drawing.Color.White
        Me.Fnken30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken30.Location = New System.Drawing.Point(588, 250)
        Me.Fnken30.Name = "Fnken30"
        Me.Fnken30.Size = New System.Drawing.Size(84, 19)
        Me.Fnken30.TabIndex = 213
        Me.Fnken30.Tag = "Fnken"
        Me.Fnken30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken29
        '
        Me.Fnken29.BackColor = System.Drawing.Color.White
        Me.Fnken29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken29.Location = New System.Drawing.Point(588, 231)
        Me.Fnken29.Name = "Fnken29"
        Me.Fnken29.Size = New System.Drawing.Size(84, 19)
        Me.Fnken29.TabIndex = 212
        Me.Fnken29.Tag = "Fnken"
        Me.Fnken29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken28
        '
        Me.Fnken28.BackColor = System.Drawing.Color.White
        Me.Fnken28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken28.Location = New System.Drawing.Point(588, 212)
        Me.Fnken28.Name = "Fnken28"
        Me.Fnken28.Size = New System.Drawing.Size(84, 19)
        Me.Fnken28.TabIndex = 211
        Me.Fnken28.Tag = "Fnken"
        Me.Fnken28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken27
        '
        Me.Fnken27.BackColor = System.Drawing.Color.White
        Me.Fnken27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken27.Location = New System.Drawing.Point(588, 193)
        Me.Fnken27.Name = "Fnken27"
        Me.Fnken27.Size = New System.Drawing.Size(84, 19)
        Me.Fnken27.TabIndex = 210
        Me.Fnken27.Tag = "Fnken"
        Me.Fnken27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken26
        '
        Me.Fnken26.BackColor = System.Drawing.Color.White
        Me.Fnken26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken26.Location = New System.Drawing.Point(588, 174)
        Me.Fnken26.Name = "Fnken26"
        Me.Fnken26.Size = New System.Drawing.Size(84, 19)
        Me.Fnken26.TabIndex = 209
        Me.Fnken26.Tag = "Fnken"
        Me.Fnken26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken25
        '
        Me.Fnken25.BackColor = System.Drawing.Color.White
        Me.Fnken25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken25.Location = New System.Drawing.Point(588, 155)
        Me.Fnken25.Name = "Fnken25"
        Me.Fnken25.Size = New System.Drawing.Size(84, 19)
        Me.Fnken25.TabIndex = 208
        Me.Fnken25.Tag = "Fnken"
        Me.Fnken25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken24
        '
        Me.Fnken24.BackColor = System.Drawing.Color.White
        Me.Fnken24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken24.Location = New System.Drawing.Point(588, 136)
        Me.Fnken24.Name = "Fnken24"
        Me.Fnken24.Size = New System.Drawing.Size(84, 19)
        Me.Fnken24.TabIndex = 207
        Me.Fnken24.Tag = "Fnken"
        Me.Fnken24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken23
        '
        Me.Fnken23.BackColor = System.Drawing.Color.White
        Me.Fnken23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken23.Location = New System.Drawing.Point(588, 117)
        Me.Fnken23.Name = "Fnken23"
        Me.Fnken23.Size = New System.Drawing.Size(84, 19)
        Me.Fnken23.TabIndex = 206
        Me.Fnken23.Tag = "Fnken"
        Me.Fnken23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken22
        '
        Me.Fnken22.BackColor = System.Drawing.Color.White
        Me.Fnken22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken22.Location = New System.Drawing.Point(588, 98)
        Me.Fnken22.Name = "Fnken22"
        Me.Fnken22.Size = New System.Drawing.Size(84, 19)
        Me.Fnken22.TabIndex = 205
        Me.Fnken22.Tag = "Fnken"
        Me.Fnken22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken21
        '
        Me.Fnken21.BackColor = System.Drawing.Color.White
        Me.Fnken21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken21.Location = New System.Drawing.Point(588, 79)
        Me.Fnken21.Name = "Fnken21"
        Me.Fnken21.Size = New System.Drawing.Size(84, 19)
        Me.Fnken21.TabIndex = 204
        Me.Fnken21.Tag = "Fnken"
        Me.Fnken21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken20
        '
        Me.Fnken20.BackColor = System.Drawing.Color.White
        Me.Fnken20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken20.Location = New System.Drawing.Point(214, 440)
        Me.Fnken20.Name = "Fnken20"
        Me.Fnken20.Size = New System.Drawing.Size(84, 19)
        Me.Fnken20.TabIndex = 203
        Me.Fnken20.Tag = "Fnken"
        Me.Fnken20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken19
        '
        Me.Fnken19.BackColor = System.Drawing.Color.White
        Me.Fnken19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken19.Location = New System.Drawing.Point(214, 421)
        Me.Fnken19.Name = "Fnken19"
        Me.Fnken19.Size = New System.Drawing.Size(84, 19)
        Me.Fnken19.TabIndex = 202
        Me.Fnken19.Tag = "Fnken"
        Me.Fnken19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken18
        '
        Me.Fnken18.BackColor = System.Drawing.Color.White
        Me.Fnken18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken18.Location = New System.Drawing.Point(214, 402)
        Me.Fnken18.Name = "Fnken18"
        Me.Fnken18.Size = New System.Drawing.Size(84, 19)
        Me.Fnken18.TabIndex = 201
        Me.Fnken18.Tag = "Fnken"
        Me.Fnken18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken17
        '
        Me.Fnken17.BackColor = System.Drawing.Color.White
        Me.Fnken17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken17.Location = New System.Drawing.Point(214, 383)
        Me.Fnken17.Name = "Fnken17"
        Me.Fnken17.Size = New System.Drawing.Size(84, 19)
        Me.Fnken17.TabIndex = 200
        Me.Fnken17.Tag = "Fnken"
        Me.Fnken17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken16
        '
        Me.Fnken16.BackColor = System.Drawing.Color.White
        Me.Fnken16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken16.Location = New System.Drawing.Point(214, 364)
        Me.Fnken16.Name = "Fnken16"
        Me.Fnken16.Size = New System.Drawing.Size(84, 19)
        Me.Fnken16.TabIndex = 199
        Me.Fnken16.Tag = "Fnken"
        Me.Fnken16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken15
        '
        Me.Fnken15.BackColor = System.Drawing.Color.White
        Me.Fnken15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken15.Location = New System.Drawing.Point(214, 345)
        Me.Fnken15.Name = "Fnken15"
        Me.Fnken15.Size = New System.Drawing.Size(84, 19)
        Me.Fnken15.TabIndex = 198
        Me.Fnken15.Tag = "Fnken"
        Me.Fnken15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken14
        '
        Me.Fnken14.BackColor = System.Drawing.Color.White
        Me.Fnken14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken14.Location = New System.Drawing.Point(214, 326)
        Me.Fnken14.Name = "Fnken14"
        Me.Fnken14.Size = New System.Drawing.Size(84, 19)
        Me.Fnken14.TabIndex = 197
        Me.Fnken14.Tag = "Fnken"
        Me.Fnken14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken13
        '
        Me.Fnken13.BackColor = System.Drawing.Color.White
        Me.Fnken13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken13.Location = New System.Drawing.Point(214, 307)
        Me.Fnken13.Name = "Fnken13"
        Me.Fnken13.Size = New System.Drawing.Size(84, 19)
        Me.Fnken13.TabIndex = 196
        Me.Fnken13.Tag = "Fnken"
        Me.Fnken13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken12
        '
        Me.Fnken12.BackColor = System.Drawing.Color.White
        Me.Fnken12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken12.Location = New System.Drawing.Point(214, 288)
        Me.Fnken12.Name = "Fnken12"
        Me.Fnken12.Size = New System.Drawing.Size(84, 19)
        Me.Fnken12.TabIndex = 195
        Me.Fnken12.Tag = "Fnken"
        Me.Fnken12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken11
        '
        Me.Fnken11.BackColor = System.Drawing.Color.White
        Me.Fnken11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken11.Location = New System.Drawing.Point(214, 269)
        Me.Fnken11.Name = "Fnken11"
        Me.Fnken11.Size = New System.Drawing.Size(84, 19)
        Me.Fnken11.TabIndex = 194
        Me.Fnken11.Tag = "Fnken"
        Me.Fnken11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken10
        '
        Me.Fnken10.BackColor = System.Drawing.Color.White
        Me.Fnken10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken10.Location = New System.Drawing.Point(214, 250)
        Me.Fnken10.Name = "Fnken10"
        Me.Fnken10.Size = New System.Drawing.Size(84, 19)
        Me.Fnken10.TabIndex = 193
        Me.Fnken10.Tag = "Fnken"
        Me.Fnken10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken9
        '
        Me.Fnken9.BackColor = System.Drawing.Color.White
        Me.Fnken9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken9.Location = New System.Drawing.Point(214, 231)
        Me.Fnken9.Name = "Fnken9"
        Me.Fnken9.Size = New System.Drawing.Size(84, 19)
        Me.Fnken9.TabIndex = 192
        Me.Fnken9.Tag = "Fnken"
        Me.Fnken9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken8
        '
        Me.Fnken8.BackColor = System.Drawing.Color.White
        Me.Fnken8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken8.Location = New System.Drawing.Point(214, 212)
        Me.Fnken8.Name = "Fnken8"
        Me.Fnken8.Size = New System.Drawing.Size(84, 19)
        Me.Fnken8.TabIndex = 191
        Me.Fnken8.Tag = "Fnken"
        Me.Fnken8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken7
        '
        Me.Fnken7.BackColor = System.Drawing.Color.White
        Me.Fnken7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken7.Location = New System.Drawing.Point(214, 193)
        Me.Fnken7.Name = "Fnken7"
        Me.Fnken7.Size = New System.Drawing.Size(84, 19)
        Me.Fnken7.TabIndex = 190
        Me.Fnken7.Tag = "Fnken"
        Me.Fnken7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken6
        '
        Me.Fnken6.BackColor = System.Drawing.Color.White
        Me.Fnken6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken6.Location = New System.Drawing.Point(214, 174)
        Me.Fnken6.Name = "Fnken6"
        Me.Fnken6.Size = New System.Drawing.Size(84, 19)
        Me.Fnken6.TabIndex = 189
        Me.Fnken6.Tag = "Fnken"
        Me.Fnken6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken5
        '
        Me.Fnken5.BackColor = System.Drawing.Color.White
        Me.Fnken5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken5.Location = New System.Drawing.Point(214, 155)
        Me.Fnken5.Name = "Fnken5"
        Me.Fnken5.Size = New System.Drawing.Size(84, 19)
        Me.Fnken5.TabIndex = 188
        Me.Fnken5.Tag = "Fnken"
        Me.Fnken5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken4
        '
        Me.Fnken4.BackColor = System.Drawing.Color.White
        Me.Fnken4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken4.Location = New System.Drawing.Point(214, 136)
        Me.Fnken4.Name = "Fnken4"
        Me.Fnken4.Size = New System.Drawing.Size(84, 19)
        Me.Fnken4.TabIndex = 187
        Me.Fnken4.Tag = "Fnken"
        Me.Fnken4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken3
        '
        Me.Fnken3.BackColor = System.Drawing.Color.White
        Me.Fnken3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken3.Location = New System.Drawing.Point(214, 117)
        Me.Fnken3.Name = "Fnken3"
        Me.Fnken3.Size = New System.Drawing.Size(84, 19)
        Me.Fnken3.TabIndex = 186
        Me.Fnken3.Tag = "Fnken"
        Me.Fnken3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken2
        '
        Me.Fnken2.BackColor = System.Drawing.Color.White
        Me.Fnken2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken2.Location = New System.Drawing.Point(214, 98)
        Me.Fnken2.Name = "Fnken2"
        Me.Fnken2.Size = New System.Drawing.Size(84, 19)
        Me.Fnken2.TabIndex = 185
        Me.Fnken2.Tag = "Fnken"
        Me.Fnken2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fnken1
        '
        Me.Fnken1.BackColor = System.Drawing.Color.White
        Me.Fnken1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fnken1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fnken1.Location = New System.Drawing.Point(214, 79)
        Me.Fnken1.Name = "Fnken1"
        Me.Fnken1.Size = New System.Drawing.Size(84, 19)
        Me.Fnken1.TabIndex = 184
        Me.Fnken1.Tag = "Fnken"
        Me.Fnken1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label177.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label177.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Location = New System.Drawing.Point(588, 60)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(84, 19)
        Me.Label177.TabIndex = 183
        Me.Label177.Tag = ""
        Me.Label177.Text = "舟　券"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label176.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label176.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Location = New System.Drawing.Point(214, 60)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(84, 19)
        Me.Label176.TabIndex = 182
        Me.Label176.Tag = ""
        Me.Label176.Text = "舟　券"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label175.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label175.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label175.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Location = New System.Drawing.Point(297, 15)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(82, 19)
        Me.Label175.TabIndex = 181
        Me.Label175.Tag = ""
        Me.Label175.Text = "グループ"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label174.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label174.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.White
        Me.Label174.Location = New System.Drawing.Point(216, 15)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(82, 19)
        Me.Label174.TabIndex = 180
        Me.Label174.Tag = ""
        Me.Label174.Text = "時間"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label173.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label173.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Location = New System.Drawing.Point(157, 15)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(60, 19)
        Me.Label173.TabIndex = 179
        Me.Label173.Tag = ""
        Me.Label173.Text = "レース"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label172.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label172.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.White
        Me.Label172.Location = New System.Drawing.Point(44, 15)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(114, 19)
        Me.Label172.TabIndex = 178
        Me.Label172.Tag = ""
        Me.Label172.Text = "競艇場"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.White
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label169.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label169.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(228, 496)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(70, 19)
        Me.Label169.TabIndex = 177
        Me.Label169.Tag = ""
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label170.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label170.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Location = New System.Drawing.Point(157, 496)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(73, 19)
        Me.Label170.TabIndex = 176
        Me.Label170.Tag = ""
        Me.Label170.Text = "回収指数"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.White
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label167.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label167.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(228, 478)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(70, 19)
        Me.Label167.TabIndex = 175
        Me.Label167.Tag = ""
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label168.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label168.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label168.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Location = New System.Drawing.Point(157, 478)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(73, 19)
        Me.Label168.TabIndex = 174
        Me.Label168.Tag = ""
        Me.Label168.Text = "振分金額"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.White
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label165.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label165.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(88, 496)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(70, 19)
        Me.Label165.TabIndex = 173
        Me.Label165.Tag = ""
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label166.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label166.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Location = New System.Drawing.Point(19, 496)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(73, 19)
        Me.Label166.TabIndex = 172
        Me.Label166.Tag = ""
        Me.Label166.Text = "追上損金"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.White
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label163.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label163.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(88, 478)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(70, 19)
        Me.Label163.TabIndex = 171
        Me.Label163.Tag = ""
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label164.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(19, 478)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(73, 19)
        Me.Label164.TabIndex = 170
        Me.Label164.Tag = ""
        Me.Label164.Text = "利益目標"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(367, 496)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 19)
        Me.Label14.TabIndex = 169
        Me.Label14.Tag = ""
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(297, 496)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 19)
        Me.Label18.TabIndex = 168
        Me.Label18.Tag = ""
        Me.Label18.Text = "回収率"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(367, 478)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 19)
        Me.Label10.TabIndex = 167
        Me.Label10.Tag = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(297, 478)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 19)
        Me.Label6.TabIndex = 166
        Me.Label6.Tag = ""
        Me.Label6.Text = "合計枚数"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label160.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Location = New System.Drawing.Point(529, 60)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(60, 19)
        Me.Label160.TabIndex = 165
        Me.Label160.Tag = ""
        Me.Label160.Text = "枚　数"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label161.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label161.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.Location = New System.Drawing.Point(472, 60)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(60, 19)
        Me.Label161.TabIndex = 164
        Me.Label161.Tag = ""
        Me.Label161.Text = "オッズ"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label162.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Location = New System.Drawing.Point(415, 60)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(60, 19)
        Me.Label162.TabIndex = 163
        Me.Label162.Tag = ""
        Me.Label162.Text = "買い目"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.White
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label156.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(529, 440)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(60, 19)
        Me.Label156.TabIndex = 162
        Me.Label156.Tag = "MisuH"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.White
        Me.Label157.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label157.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Location = New System.Drawing.Point(472, 440)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(60, 19)
        Me.Label157.TabIndex = 161
        Me.Label157.Tag = "OzuH"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.White
        Me.Label158.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label158.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Location = New System.Drawing.Point(415, 440)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(60, 19)
        Me.Label158.TabIndex = 160
        Me.Label158.Tag = "Kaime"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label159.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.White
        Me.Label159.Location = New System.Drawing.Point(390, 440)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(29, 19)
        Me.Label159.TabIndex = 159
        Me.Label159.Tag = ""
        Me.Label159.Text = "40"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.White
        Me.Label152.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label152.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(529, 421)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(60, 19)
        Me.Label152.TabIndex = 158
        Me.Label152.Tag = "MisuH"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.White
        Me.Label153.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label153.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(472, 421)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(60, 19)
        Me.Label153.TabIndex = 157
        Me.Label153.Tag = "OzuH"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.White
        Me.Label154.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label154.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Location = New System.Drawing.Point(415, 421)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(60, 19)
        Me.Label154.TabIndex = 156
        Me.Label154.Tag = "Kaime"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label155.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(390, 421)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(29, 19)
        Me.Label155.TabIndex = 155
        Me.Label155.Tag = ""
        Me.Label155.Text = "39"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.White
        Me.Label148.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label148.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(529, 402)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(60, 19)
        Me.Label148.TabIndex = 154
        Me.Label148.Tag = "MisuH"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.White
        Me.Label149.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label149.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label149.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(472, 402)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(60, 19)
        Me.Label149.TabIndex = 153
        Me.Label149.Tag = "OzuH"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.White
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label150.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(415, 402)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(60, 19)
        Me.Label150.TabIndex = 152
        Me.Label150.Tag = "Kaime"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label151.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.White
        Me.Label151.Location = New System.Drawing.Point(390, 402)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(29, 19)
        Me.Label151.TabIndex = 151
        Me.Label151.Tag = ""
        Me.Label151.Text = "38"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.White
        Me.Label144.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label144.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Location = New System.Drawing.Point(529, 383)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(60, 19)
        Me.Label144.TabIndex = 150
        Me.Label144.Tag = "MisuH"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.White
        Me.Label145.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label145.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label145.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(472, 383)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(60, 19)
        Me.Label145.TabIndex = 149
        Me.Label145.Tag = "OzuH"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.White
        Me.Label146.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label146.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label146.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Location = New System.Drawing.Point(415, 383)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(60, 19)
        Me.Label146.TabIndex = 148
        Me.Label146.Tag = "Kaime"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label147.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label147.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label147.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Location = New System.Drawing.Point(390, 383)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(29, 19)
        Me.Label147.TabIndex = 147
        Me.Label147.Tag = ""
        Me.Label147.Text = "37"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.White
        Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Location = New System.Drawing.Point(529, 364)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(60, 19)
        Me.Label140.TabIndex = 146
        Me.Label140.Tag = "MisuH"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.White
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label141.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(472, 364)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(60, 19)
        Me.Label141.TabIndex = 145
        Me.Label141.Tag = "OzuH"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.White
        Me.Label142.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label142.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Location = New System.Drawing.Point(415, 364)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(60, 19)
        Me.Label142.TabIndex = 144
        Me.Label142.Tag = "Kaime"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label143.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Location = New System.Drawing.Point(390, 364)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(29, 19)
        Me.Label143.TabIndex = 143
        Me.Label143.Tag = ""
        Me.Label143.Text = "36"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.White
        Me.Label136.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label136.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(529, 345)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(60, 19)
        Me.Label136.TabIndex = 142
        Me.Label136.Tag = "MisuH"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.White
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label137.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(472, 345)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(60, 19)
        Me.Label137.TabIndex = 141
        Me.Label137.Tag = "OzuH"
    End Sub

End Class
