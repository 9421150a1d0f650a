Partial Public Class HaibunH
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Label137.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label138
        '
        Label138.BackColor = System.Drawing.Color.White
        Label138.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label138.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label138.ForeColor = System.Drawing.Color.Black
        Label138.Location = New System.Drawing.Point(415, 345)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(60, 19)
        Label138.TabIndex = 140
        Label138.Tag = "Kaime"
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Label139.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label139.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label139.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label139.ForeColor = System.Drawing.Color.White
        Label139.Location = New System.Drawing.Point(390, 345)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(29, 19)
        Label139.TabIndex = 139
        Label139.Tag = ""
        Label139.Text = "35"
        Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Label132.BackColor = System.Drawing.Color.White
        Label132.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label132.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label132.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label132.ForeColor = System.Drawing.Color.Black
        Label132.Location = New System.Drawing.Point(529, 326)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(60, 19)
        Label132.TabIndex = 138
        Label132.Tag = "MisuH"
        Label132.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label133
        '
        Label133.BackColor = System.Drawing.Color.White
        Label133.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label133.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label133.ForeColor = System.Drawing.Color.Black
        Label133.Location = New System.Drawing.Point(472, 326)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(60, 19)
        Label133.TabIndex = 137
        Label133.Tag = "OzuH"
        Label133.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label134
        '
        Label134.BackColor = System.Drawing.Color.White
        Label134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label134.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label134.ForeColor = System.Drawing.Color.Black
        Label134.Location = New System.Drawing.Point(415, 326)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(60, 19)
        Label134.TabIndex = 136
        Label134.Tag = "Kaime"
        Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label135.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label135.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label135.ForeColor = System.Drawing.Color.White
        Label135.Location = New System.Drawing.Point(390, 326)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(29, 19)
        Label135.TabIndex = 135
        Label135.Tag = ""
        Label135.Text = "34"
        Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Label128.BackColor = System.Drawing.Color.White
        Label128.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label128.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label128.ForeColor = System.Drawing.Color.Black
        Label128.Location = New System.Drawing.Point(529, 307)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(60, 19)
        Label128.TabIndex = 134
        Label128.Tag = "MisuH"
        Label128.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label129
        '
        Label129.BackColor = System.Drawing.Color.White
        Label129.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label129.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label129.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label129.ForeColor = System.Drawing.Color.Black
        Label129.Location = New System.Drawing.Point(472, 307)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(60, 19)
        Label129.TabIndex = 133
        Label129.Tag = "OzuH"
        Label129.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label130
        '
        Label130.BackColor = System.Drawing.Color.White
        Label130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label130.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label130.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label130.ForeColor = System.Drawing.Color.Black
        Label130.Location = New System.Drawing.Point(415, 307)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(60, 19)
        Label130.TabIndex = 132
        Label130.Tag = "Kaime"
        Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Label131.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label131.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label131.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label131.ForeColor = System.Drawing.Color.White
        Label131.Location = New System.Drawing.Point(390, 307)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(29, 19)
        Label131.TabIndex = 131
        Label131.Tag = ""
        Label131.Text = "33"
        Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Label124.BackColor = System.Drawing.Color.White
        Label124.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label124.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label124.ForeColor = System.Drawing.Color.Black
        Label124.Location = New System.Drawing.Point(529, 288)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(60, 19)
        Label124.TabIndex = 130
        Label124.Tag = "MisuH"
        Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label125
        '
        Label125.BackColor = System.Drawing.Color.White
        Label125.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label125.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label125.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label125.ForeColor = System.Drawing.Color.Black
        Label125.Location = New System.Drawing.Point(472, 288)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(60, 19)
        Label125.TabIndex = 129
        Label125.Tag = "OzuH"
        Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label126
        '
        Label126.BackColor = System.Drawing.Color.White
        Label126.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label126.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label126.ForeColor = System.Drawing.Color.Black
        Label126.Location = New System.Drawing.Point(415, 288)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(60, 19)
        Label126.TabIndex = 128
        Label126.Tag = "Kaime"
        Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label127.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label127.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label127.ForeColor = System.Drawing.Color.White
        Label127.Location = New System.Drawing.Point(390, 288)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(29, 19)
        Label127.TabIndex = 127
        Label127.Tag = ""
        Label127.Text = "32"
        Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Label120.BackColor = System.Drawing.Color.White
        Label120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label120.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label120.ForeColor = System.Drawing.Color.Black
        Label120.Location = New System.Drawing.Point(529, 269)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(60, 19)
        Label120.TabIndex = 126
        Label120.Tag = "MisuH"
        Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label121
        '
        Label121.BackColor = System.Drawing.Color.White
        Label121.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label121.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label121.ForeColor = System.Drawing.Color.Black
        Label121.Location = New System.Drawing.Point(472, 269)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(60, 19)
        Label121.TabIndex = 125
        Label121.Tag = "OzuH"
        Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label122
        '
        Label122.BackColor = System.Drawing.Color.White
        Label122.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label122.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label122.ForeColor = System.Drawing.Color.Black
        Label122.Location = New System.Drawing.Point(415, 269)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(60, 19)
        Label122.TabIndex = 124
        Label122.Tag = "Kaime"
        Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Label123.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label123.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label123.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label123.ForeColor = System.Drawing.Color.White
        Label123.Location = New System.Drawing.Point(390, 269)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(29, 19)
        Label123.TabIndex = 123
        Label123.Tag = ""
        Label123.Text = "31"
        Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Label116.BackColor = System.Drawing.Color.White
        Label116.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label116.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label116.ForeColor = System.Drawing.Color.Black
        Label116.Location = New System.Drawing.Point(529, 250)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(60, 19)
        Label116.TabIndex = 122
        Label116.Tag = "MisuH"
        Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label117
        '
        Label117.BackColor = System.Drawing.Color.White
        Label117.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label117.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label117.ForeColor = System.Drawing.Color.Black
        Label117.Location = New System.Drawing.Point(472, 250)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(60, 19)
        Label117.TabIndex = 121
        Label117.Tag = "OzuH"
        Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label118
        '
        Label118.BackColor = System.Drawing.Color.White
        Label118.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label118.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label118.ForeColor = System.Drawing.Color.Black
        Label118.Location = New System.Drawing.Point(415, 250)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(60, 19)
        Label118.TabIndex = 120
        Label118.Tag = "Kaime"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Label119.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label119.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label119.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label119.ForeColor = System.Drawing.Color.White
        Label119.Location = New System.Drawing.Point(390, 250)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(29, 19)
        Label119.TabIndex = 119
        Label119.Tag = ""
        Label119.Text = "30"
        Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Label112.BackColor = System.Drawing.Color.White
        Label112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label112.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label112.ForeColor = System.Drawing.Color.Black
        Label112.Location = New System.Drawing.Point(529, 231)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(60, 19)
        Label112.TabIndex = 118
        Label112.Tag = "MisuH"
        Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label113
        '
        Label113.BackColor = System.Drawing.Color.White
        Label113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label113.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label113.ForeColor = System.Drawing.Color.Black
        Label113.Location = New System.Drawing.Point(472, 231)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(60, 19)
        Label113.TabIndex = 117
        Label113.Tag = "OzuH"
        Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label114
        '
        Label114.BackColor = System.Drawing.Color.White
        Label114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label114.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label114.ForeColor = System.Drawing.Color.Black
        Label114.Location = New System.Drawing.Point(415, 231)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(60, 19)
        Label114.TabIndex = 116
        Label114.Tag = "Kaime"
        Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Label115.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label115.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label115.ForeColor = System.Drawing.Color.White
        Label115.Location = New System.Drawing.Point(390, 231)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(29, 19)
        Label115.TabIndex = 115
        Label115.Tag = ""
        Label115.Text = "29"
        Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Label108.BackColor = System.Drawing.Color.White
        Label108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label108.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label108.ForeColor = System.Drawing.Color.Black
        Label108.Location = New System.Drawing.Point(529, 212)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(60, 19)
        Label108.TabIndex = 114
        Label108.Tag = "MisuH"
        Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Label109.BackColor = System.Drawing.Color.White
        Label109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label109.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label109.ForeColor = System.Drawing.Color.Black
        Label109.Location = New System.Drawing.Point(472, 212)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(60, 19)
        Label109.TabIndex = 113
        Label109.Tag = "OzuH"
        Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Label110.BackColor = System.Drawing.Color.White
        Label110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label110.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label110.ForeColor = System.Drawing.Color.Black
        Label110.Location = New System.Drawing.Point(415, 212)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(60, 19)
        Label110.TabIndex = 112
        Label110.Tag = "Kaime"
        Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label111.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label111.ForeColor = System.Drawing.Color.White
        Label111.Location = New System.Drawing.Point(390, 212)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(29, 19)
        Label111.TabIndex = 111
        Label111.Tag = ""
        Label111.Text = "28"
        Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Label104.BackColor = System.Drawing.Color.White
        Label104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label104.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label104.ForeColor = System.Drawing.Color.Black
        Label104.Location = New System.Drawing.Point(529, 193)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(60, 19)
        Label104.TabIndex = 110
        Label104.Tag = "MisuH"
        Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label105
        '
        Label105.BackColor = System.Drawing.Color.White
        Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label105.ForeColor = System.Drawing.Color.Black
        Label105.Location = New System.Drawing.Point(472, 193)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(60, 19)
        Label105.TabIndex = 109
        Label105.Tag = "OzuH"
        Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Label106.BackColor = System.Drawing.Color.White
        Label106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label106.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label106.ForeColor = System.Drawing.Color.Black
        Label106.Location = New System.Drawing.Point(415, 193)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(60, 19)
        Label106.TabIndex = 108
        Label106.Tag = "Kaime"
        Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label107.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label107.ForeColor = System.Drawing.Color.White
        Label107.Location = New System.Drawing.Point(390, 193)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(29, 19)
        Label107.TabIndex = 107
        Label107.Tag = ""
        Label107.Text = "27"
        Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Label100.BackColor = System.Drawing.Color.White
        Label100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label100.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label100.ForeColor = System.Drawing.Color.Black
        Label100.Location = New System.Drawing.Point(529, 174)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(60, 19)
        Label100.TabIndex = 106
        Label100.Tag = "MisuH"
        Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label101
        '
        Label101.BackColor = System.Drawing.Color.White
        Label101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label101.ForeColor = System.Drawing.Color.Black
        Label101.Location = New System.Drawing.Point(472, 174)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(60, 19)
        Label101.TabIndex = 105
        Label101.Tag = "OzuH"
        Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label102
        '
        Label102.BackColor = System.Drawing.Color.White
        Label102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label102.ForeColor = System.Drawing.Color.Black
        Label102.Location = New System.Drawing.Point(415, 174)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(60, 19)
        Label102.TabIndex = 104
        Label102.Tag = "Kaime"
        Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label103.ForeColor = System.Drawing.Color.White
        Label103.Location = New System.Drawing.Point(390, 174)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(29, 19)
        Label103.TabIndex = 103
        Label103.Tag = ""
        Label103.Text = "26"
        Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Label96.BackColor = System.Drawing.Color.White
        Label96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label96.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label96.ForeColor = System.Drawing.Color.Black
        Label96.Location = New System.Drawing.Point(529, 155)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(60, 19)
        Label96.TabIndex = 102
        Label96.Tag = "MisuH"
        Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label97
        '
        Label97.BackColor = System.Drawing.Color.White
        Label97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label97.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label97.ForeColor = System.Drawing.Color.Black
        Label97.Location = New System.Drawing.Point(472, 155)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(60, 19)
        Label97.TabIndex = 101
        Label97.Tag = "OzuH"
        Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label98
        '
        Label98.BackColor = System.Drawing.Color.White
        Label98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label98.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label98.ForeColor = System.Drawing.Color.Black
        Label98.Location = New System.Drawing.Point(415, 155)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(60, 19)
        Label98.TabIndex = 100
        Label98.Tag = "Kaime"
        Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label99.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label99.ForeColor = System.Drawing.Color.White
        Label99.Location = New System.Drawing.Point(390, 155)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(29, 19)
        Label99.TabIndex = 99
        Label99.Tag = ""
        Label99.Text = "25"
        Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Label92.BackColor = System.Drawing.Color.White
        Label92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label92.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label92.ForeColor = System.Drawing.Color.Black
        Label92.Location = New System.Drawing.Point(529, 136)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(60, 19)
        Label92.TabIndex = 98
        Label92.Tag = "MisuH"
        Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label93
        '
        Label93.BackColor = System.Drawing.Color.White
        Label93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label93.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label93.ForeColor = System.Drawing.Color.Black
        Label93.Location = New System.Drawing.Point(472, 136)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(60, 19)
        Label93.TabIndex = 97
        Label93.Tag = "OzuH"
        Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label94
        '
        Label94.BackColor = System.Drawing.Color.White
        Label94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label94.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label94.ForeColor = System.Drawing.Color.Black
        Label94.Location = New System.Drawing.Point(415, 136)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(60, 19)
        Label94.TabIndex = 96
        Label94.Tag = "Kaime"
        Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label95.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label95.ForeColor = System.Drawing.Color.White
        Label95.Location = New System.Drawing.Point(390, 136)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(29, 19)
        Label95.TabIndex = 95
        Label95.Tag = ""
        Label95.Text = "24"
        Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Label88.BackColor = System.Drawing.Color.White
        Label88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label88.ForeColor = System.Drawing.Color.Black
        Label88.Location = New System.Drawing.Point(529, 117)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(60, 19)
        Label88.TabIndex = 94
        Label88.Tag = "MisuH"
        Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label89
        '
        Label89.BackColor = System.Drawing.Color.White
        Label89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label89.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label89.ForeColor = System.Drawing.Color.Black
        Label89.Location = New System.Drawing.Point(472, 117)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(60, 19)
        Label89.TabIndex = 93
        Label89.Tag = "OzuH"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Label90.BackColor = System.Drawing.Color.White
        Label90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label90.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label90.ForeColor = System.Drawing.Color.Black
        Label90.Location = New System.Drawing.Point(415, 117)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(60, 19)
        Label90.TabIndex = 92
        Label90.Tag = "Kaime"
        Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label91.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label91.ForeColor = System.Drawing.Color.White
        Label91.Location = New System.Drawing.Point(390, 117)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(29, 19)
        Label91.TabIndex = 91
        Label91.Tag = ""
        Label91.Text = "23"
        Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Label84.BackColor = System.Drawing.Color.White
        Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label84.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label84.ForeColor = System.Drawing.Color.Black
        Label84.Location = New System.Drawing.Point(529, 98)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(60, 19)
        Label84.TabIndex = 90
        Label84.Tag = "MisuH"
        Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label85
        '
        Label85.BackColor = System.Drawing.Color.White
        Label85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label85.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label85.ForeColor = System.Drawing.Color.Black
        Label85.Location = New System.Drawing.Point(472, 98)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(60, 19)
        Label85.TabIndex = 89
        Label85.Tag = "OzuH"
        Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label86
        '
        Label86.BackColor = System.Drawing.Color.White
        Label86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label86.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label86.ForeColor = System.Drawing.Color.Black
        Label86.Location = New System.Drawing.Point(415, 98)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(60, 19)
        Label86.TabIndex = 88
        Label86.Tag = "Kaime"
        Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label87.ForeColor = System.Drawing.Color.White
        Label87.Location = New System.Drawing.Point(390, 98)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(29, 19)
        Label87.TabIndex = 87
        Label87.Tag = ""
        Label87.Text = "22"
        Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Label80.BackColor = System.Drawing.Color.White
        Label80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label80.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label80.ForeColor = System.Drawing.Color.Black
        Label80.Location = New System.Drawing.Point(529, 79)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(60, 19)
        Label80.TabIndex = 86
        Label80.Tag = "MisuH"
        Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Label81.BackColor = System.Drawing.Color.White
        Label81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label81.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label81.ForeColor = System.Drawing.Color.Black
        Label81.Location = New System.Drawing.Point(472, 79)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(60, 19)
        Label81.TabIndex = 85
        Label81.Tag = "OzuH"
        Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Label82.BackColor = System.Drawing.Color.White
        Label82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label82.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label82.ForeColor = System.Drawing.Color.Black
        Label82.Location = New System.Drawing.Point(415, 79)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(60, 19)
        Label82.TabIndex = 84
        Label82.Tag = "Kaime"
        Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label83.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label83.ForeColor = System.Drawing.Color.White
        Label83.Location = New System.Drawing.Point(390, 79)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(29, 19)
        Label83.TabIndex = 83
        Label83.Tag = ""
        Label83.Text = "21"
        Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Label76.BackColor = System.Drawing.Color.White
        Label76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label76.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label76.ForeColor = System.Drawing.Color.Black
        Label76.Location = New System.Drawing.Point(155, 440)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(60, 19)
        Label76.TabIndex = 82
        Label76.Tag = "MisuH"
        Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Label77.BackColor = System.Drawing.Color.White
        Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label77.ForeColor = System.Drawing.Color.Black
        Label77.Location = New System.Drawing.Point(98, 440)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(60, 19)
        Label77.TabIndex = 81
        Label77.Tag = "OzuH"
        Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Label78.BackColor = System.Drawing.Color.White
        Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label78.ForeColor = System.Drawing.Color.Black
        Label78.Location = New System.Drawing.Point(44, 440)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(60, 19)
        Label78.TabIndex = 80
        Label78.Tag = "Kaime"
        Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label79.ForeColor = System.Drawing.Color.White
        Label79.Location = New System.Drawing.Point(19, 440)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(29, 19)
        Label79.TabIndex = 79
        Label79.Tag = ""
        Label79.Text = "20"
        Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Label72.BackColor = System.Drawing.Color.White
        Label72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label72.ForeColor = System.Drawing.Color.Black
        Label72.Location = New System.Drawing.Point(155, 421)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(60, 19)
        Label72.TabIndex = 78
        Label72.Tag = "MisuH"
        Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Label73.BackColor = System.Drawing.Color.White
        Label73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label73.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label73.ForeColor = System.Drawing.Color.Black
        Label73.Location = New System.Drawing.Point(98, 421)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(60, 19)
        Label73.TabIndex = 77
        Label73.Tag = "OzuH"
        Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Label74.BackColor = System.Drawing.Color.White
        Label74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label74.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label74.ForeColor = System.Drawing.Color.Black
        Label74.Location = New System.Drawing.Point(44, 421)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(60, 19)
        Label74.TabIndex = 76
        Label74.Tag = "Kaime"
        Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label75.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label75.ForeColor = System.Drawing.Color.White
        Label75.Location = New System.Drawing.Point(19, 421)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(29, 19)
        Label75.TabIndex = 75
        Label75.Tag = ""
        Label75.Text = "19"
        Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Label68.BackColor = System.Drawing.Color.White
        Label68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label68.ForeColor = System.Drawing.Color.Black
        Label68.Location = New System.Drawing.Point(155, 402)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(60, 19)
        Label68.TabIndex = 74
        Label68.Tag = "MisuH"
        Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Label69.BackColor = System.Drawing.Color.White
        Label69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label69.ForeColor = System.Drawing.Color.Black
        Label69.Location = New System.Drawing.Point(98, 402)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(60, 19)
        Label69.TabIndex = 73
        Label69.Tag = "OzuH"
        Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Label70.BackColor = System.Drawing.Color.White
        Label70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label70.ForeColor = System.Drawing.Color.Black
        Label70.Location = New System.Drawing.Point(44, 402)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(60, 19)
        Label70.TabIndex = 72
        Label70.Tag = "Kaime"
        Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label71.ForeColor = System.Drawing.Color.White
        Label71.Location = New System.Drawing.Point(19, 402)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(29, 19)
        Label71.TabIndex = 71
        Label71.Tag = ""
        Label71.Text = "18"
        Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Label64.BackColor = System.Drawing.Color.White
        Label64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label64.ForeColor = System.Drawing.Color.Black
        Label64.Location = New System.Drawing.Point(155, 383)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(60, 19)
        Label64.TabIndex = 70
        Label64.Tag = "MisuH"
        Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Label65.BackColor = System.Drawing.Color.White
        Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label65.ForeColor = System.Drawing.Color.Black
        Label65.Location = New System.Drawing.Point(98, 383)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(60, 19)
        Label65.TabIndex = 69
        Label65.Tag = "OzuH"
        Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Label66.BackColor = System.Drawing.Color.White
        Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label66.ForeColor = System.Drawing.Color.Black
        Label66.Location = New System.Drawing.Point(44, 383)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(60, 19)
        Label66.TabIndex = 68
        Label66.Tag = "Kaime"
        Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label67.ForeColor = System.Drawing.Color.White
        Label67.Location = New System.Drawing.Point(19, 383)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(29, 19)
        Label67.TabIndex = 67
        Label67.Tag = ""
        Label67.Text = "17"
        Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Label60.BackColor = System.Drawing.Color.White
        Label60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label60.ForeColor = System.Drawing.Color.Black
        Label60.Location = New System.Drawing.Point(155, 364)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(60, 19)
        Label60.TabIndex = 66
        Label60.Tag = "MisuH"
        Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Label61.BackColor = System.Drawing.Color.White
        Label61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label61.ForeColor = System.Drawing.Color.Black
        Label61.Location = New System.Drawing.Point(98, 364)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(60, 19)
        Label61.TabIndex = 65
        Label61.Tag = "OzuH"
        Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Label62.BackColor = System.Drawing.Color.White
        Label62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label62.ForeColor = System.Drawing.Color.Black
        Label62.Location = New System.Drawing.Point(44, 364)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(60, 19)
        Label62.TabIndex = 64
        Label62.Tag = "Kaime"
        Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label63.ForeColor = System.Drawing.Color.White
        Label63.Location = New System.Drawing.Point(19, 364)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(29, 19)
        Label63.TabIndex = 63
        Label63.Tag = ""
        Label63.Text = "16"
        Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Label56.BackColor = System.Drawing.Color.White
        Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label56.ForeColor = System.Drawing.Color.Black
        Label56.Location = New System.Drawing.Point(155, 345)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(60, 19)
        Label56.TabIndex = 62
        Label56.Tag = "MisuH"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Label57.BackColor = System.Drawing.Color.White
        Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label57.ForeColor = System.Drawing.Color.Black
        Label57.Location = New System.Drawing.Point(98, 345)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(60, 19)
        Label57.TabIndex = 61
        Label57.Tag = "OzuH"
        Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Label58.BackColor = System.Drawing.Color.White
        Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label58.ForeColor = System.Drawing.Color.Black
        Label58.Location = New System.Drawing.Point(44, 345)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(60, 19)
        Label58.TabIndex = 60
        Label58.Tag = "Kaime"
        Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label59.ForeColor = System.Drawing.Color.White
        Label59.Location = New System.Drawing.Point(19, 345)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(29, 19)
        Label59.TabIndex = 59
        Label59.Tag = ""
        Label59.Text = "15"
        Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Label52.BackColor = System.Drawing.Color.White
        Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label52.ForeColor = System.Drawing.Color.Black
        Label52.Location = New System.Drawing.Point(155, 326)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(60, 19)
        Label52.TabIndex = 58
        Label52.Tag = "MisuH"
        Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Label53.BackColor = System.Drawing.Color.White
        Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label53.ForeColor = System.Drawing.Color.Black

    End Sub
End Class
