Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'Label253
        '
        Me.Label253.Size = New System.Drawing.Size(88, 20)
        Me.Label253.TabIndex = 0
        Me.Label253.Text = "建築士事務所"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label250
        '
        Me.Label250.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.Location = New System.Drawing.Point(596, 2492)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(16, 20)
        Me.Label250.TabIndex = 0
        Me.Label250.Text = "号"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2121
        '
        Me.TextBox2121.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2121.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2121.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1Num1"))
        Me.TextBox2121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2121.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2121.Location = New System.Drawing.Point(512, 2492)
        Me.TextBox2121.MaxLength = 10
        Me.TextBox2121.Name = "TextBox2121"
        Me.TextBox2121.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2121.TabIndex = 2121
        Me.TextBox2121.Text = ""
        '
        'Label248
        '
        Me.Label248.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.Location = New System.Drawing.Point(466, 2492)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(48, 20)
        Me.Label248.TabIndex = 0
        Me.Label248.Text = "登録第"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label247
        '
        Me.Label247.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.Location = New System.Drawing.Point(268, 2492)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(48, 20)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "建築士"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2311
        '
        Me.Button2311.BackColor = System.Drawing.Color.Silver
        Me.Button2311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2311.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2311.Location = New System.Drawing.Point(208, 2468)
        Me.Button2311.Name = "Button2311"
        Me.Button2311.Size = New System.Drawing.Size(40, 20)
        Me.Button2311.TabIndex = 2311
        Me.Button2311.TabStop = False
        Me.Button2311.Text = "選択"
        '
        'PictureBox206
        '
        Me.PictureBox206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox206.Location = New System.Drawing.Point(32, 2656)
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox206.TabIndex = 288
        Me.PictureBox206.TabStop = False
        '
        'Label252
        '
        Me.Label252.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.Location = New System.Drawing.Point(56, 2532)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(128, 20)
        Me.Label252.TabIndex = 0
        Me.Label252.Text = "【ﾊ.建築士事務所名】"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label259
        '
        Me.Label259.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label259.Location = New System.Drawing.Point(56, 2612)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(88, 20)
        Me.Label259.TabIndex = 0
        Me.Label259.Text = "【ﾍ.電話番号】"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label258
        '
        Me.Label258.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.Location = New System.Drawing.Point(56, 2592)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(72, 20)
        Me.Label258.TabIndex = 0
        Me.Label258.Text = "【ﾎ.所在地】"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label257
        '
        Me.Label257.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.Location = New System.Drawing.Point(56, 2572)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(88, 20)
        Me.Label257.TabIndex = 0
        Me.Label257.Text = "【ﾆ.郵便番号】"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Me.Label251.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.Location = New System.Drawing.Point(56, 2512)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(80, 20)
        Me.Label251.TabIndex = 0
        Me.Label251.Text = "【ﾛ.氏　　名】"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.Location = New System.Drawing.Point(56, 2492)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(80, 20)
        Me.Label246.TabIndex = 0
        Me.Label246.Text = "【ｲ.資　　格】"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.Location = New System.Drawing.Point(32, 2444)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(112, 20)
        Me.Label245.TabIndex = 0
        Me.Label245.Text = "【5.工事監理者】"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox205
        '
        Me.PictureBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox205.Location = New System.Drawing.Point(32, 1908)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox205.TabIndex = 278
        Me.PictureBox205.TabStop = False
        '
        'TextBox2091
        '
        Me.TextBox2091.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2091.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2091.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip1Address2"))
        Me.TextBox2091.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2091.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2091.Location = New System.Drawing.Point(296, 1824)
        Me.TextBox2091.MaxLength = 50
        Me.TextBox2091.Name = "TextBox2091"
        Me.TextBox2091.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2091.TabIndex = 2091
        Me.TextBox2091.Text = ""
        '
        'TextBox2088
        '
        Me.TextBox2088.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2088.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2088.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip1OfficeName"))
        Me.TextBox2088.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2088.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2088.Location = New System.Drawing.Point(208, 1784)
        Me.TextBox2088.MaxLength = 30
        Me.TextBox2088.Name = "TextBox2088"
        Me.TextBox2088.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2088.TabIndex = 2088
        Me.TextBox2088.Text = ""
        '
        'TextBox2087
        '
        Me.TextBox2087.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2087.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2087.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip1Name"))
        Me.TextBox2087.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2087.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2087.Location = New System.Drawing.Point(208, 1764)
        Me.TextBox2087.MaxLength = 10
        Me.TextBox2087.Name = "TextBox2087"
        Me.TextBox2087.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2087.TabIndex = 2087
        Me.TextBox2087.Text = ""
        '
        'Label244
        '
        Me.Label244.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label244.Location = New System.Drawing.Point(56, 1844)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(88, 20)
        Me.Label244.TabIndex = 0
        Me.Label244.Text = "【ﾎ.電話番号】"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.Location = New System.Drawing.Point(56, 1824)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(80, 20)
        Me.Label243.TabIndex = 0
        Me.Label243.Text = "【ﾆ.住　　所】"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Me.Label242.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.Location = New System.Drawing.Point(56, 1804)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(88, 20)
        Me.Label242.TabIndex = 0
        Me.Label242.Text = "【ﾊ.郵便番号】"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label241
        '
        Me.Label241.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label241.Location = New System.Drawing.Point(56, 1784)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(72, 20)
        Me.Label241.TabIndex = 0
        Me.Label241.Text = "【ﾛ.勤務先】"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.Location = New System.Drawing.Point(56, 1764)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(80, 20)
        Me.Label240.TabIndex = 0
        Me.Label240.Text = "【ｲ.氏　　名】"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label239.Location = New System.Drawing.Point(32, 1720)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(240, 20)
        Me.Label239.TabIndex = 0
        Me.Label239.Text = "【4.建築設備の設計に関し意見を聴いた者】"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2029
        '
        Me.TextBox2029.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2029.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2029.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1Address2"))
        Me.TextBox2029.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2029.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2029.Location = New System.Drawing.Point(296, 520)
        Me.TextBox2029.MaxLength = 50
        Me.TextBox2029.Name = "TextBox2029"
        Me.TextBox2029.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2029.TabIndex = 2029
        Me.TextBox2029.Text = ""
        '
        'Label235
        '
        Me.Label235.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.Location = New System.Drawing.Point(596, 460)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(16, 20)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "号"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2025
        '
        Me.TextBox2025.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2025.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2025.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1Num2"))
        Me.TextBox2025.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2025.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2025.Location = New System.Drawing.Point(512, 460)
        Me.TextBox2025.MaxLength = 10
        Me.TextBox2025.Name = "TextBox2025"
        Me.TextBox2025.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2025.TabIndex = 2025
        Me.TextBox2025.Text = ""
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label233.Location = New System.Drawing.Point(440, 460)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(72, 20)
        Me.Label233.TabIndex = 0
        Me.Label233.Text = "知事登録第"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label232
        '
        Me.Label232.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label232.Location = New System.Drawing.Point(268, 460)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(88, 20)
        Me.Label232.TabIndex = 0
        Me.Label232.Text = "建築士事務所"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.Location = New System.Drawing.Point(596, 420)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(16, 20)
        Me.Label229.TabIndex = 0
        Me.Label229.Text = "号"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2021
        '
        Me.TextBox2021.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2021.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2021.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1Num1"))
        Me.TextBox2021.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2021.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2021.Location = New System.Drawing.Point(512, 420)
        Me.TextBox2021.MaxLength = 10
        Me.TextBox2021.Name = "TextBox2021"
        Me.TextBox2021.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2021.TabIndex = 2021
        Me.TextBox2021.Text = ""
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.Location = New System.Drawing.Point(466, 420)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(48, 20)
        Me.Label227.TabIndex = 0
        Me.Label227.Text = "登録第"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.Location = New System.Drawing.Point(268, 420)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(48, 20)
        Me.Label226.TabIndex = 0
        Me.Label226.Text = "建築士"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2303
        '
        Me.Button2303.BackColor = System.Drawing.Color.Silver
        Me.Button2303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2303.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2303.Location = New System.Drawing.Point(208, 396)
        Me.Button2303.Name = "Button2303"
        Me.Button2303.Size = New System.Drawing.Size(40, 20)
        Me.Button2303.TabIndex = 2303
        Me.Button2303.TabStop = False
        Me.Button2303.Text = "選択"
        '
        'PictureBox204
        '
        Me.PictureBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox204.Location = New System.Drawing.Point(32, 604)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox204.TabIndex = 245
        Me.PictureBox204.TabStop = False
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.Location = New System.Drawing.Point(56, 460)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(128, 20)
        Me.Label231.TabIndex = 0
        Me.Label231.Text = "【ﾊ.建築士事務所名】"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.Location = New System.Drawing.Point(56, 540)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(88, 20)
        Me.Label238.TabIndex = 0
        Me.Label238.Text = "【ﾍ.電話番号】"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label237
        '
        Me.Label237.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.Location = New System.Drawing.Point(56, 520)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(72, 20)
        Me.Label237.TabIndex = 0
        Me.Label237.Text = "【ﾎ.所在地】"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label236
        '
        Me.Label236.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.Location = New System.Drawing.Point(56, 500)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(88, 20)
        Me.Label236.TabIndex = 0
        Me.Label236.Text = "【ﾆ.郵便番号】"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label230.Location = New System.Drawing.Point(56, 440)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(80, 20)
        Me.Label230.TabIndex = 0
        Me.Label230.Text = "【ﾛ.氏　　名】"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.Location = New System.Drawing.Point(56, 420)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(80, 20)
        Me.Label225.TabIndex = 0
        Me.Label225.Text = "【ｲ.資　　格】"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.Location = New System.Drawing.Point(32, 376)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(72, 20)
        Me.Label224.TabIndex = 0
        Me.Label224.Text = "【3.設計者】"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2017
        '
        Me.TextBox2017.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2017.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2017.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreAddress2"))
        Me.TextBox2017.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2017.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2017.Location = New System.Drawing.Point(296, 324)
        Me.TextBox2017.MaxLength = 50
        Me.TextBox2017.Name = "TextBox2017"
        Me.TextBox2017.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2017.TabIndex = 2017
        Me.TextBox2017.Text = ""
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.Location = New System.Drawing.Point(596, 264)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(16, 20)
        Me.Label220.TabIndex = 0
        Me.Label220.Text = "号"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2013
        '
        Me.TextBox2013.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2013.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2013.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreNum2"))
        Me.TextBox2013.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2013.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2013.Location = New System.Drawing.Point(512, 264)
        Me.TextBox2013.MaxLength = 10
        Me.TextBox2013.Name = "TextBox2013"
        Me.TextBox2013.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2013.TabIndex = 2013
        Me.TextBox2013.Text = ""
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.Location = New System.Drawing.Point(440, 264)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(72, 20)
        Me.Label218.TabIndex = 0
        Me.Label218.Text = "知事登録第"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.Location = New System.Drawing.Point(268, 264)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(92, 20)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "建築士事務所"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label214
        '
        Me.Label214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label214.Location = New System.Drawing.Point(596, 224)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(16, 20)
        Me.Label214.TabIndex = 0
        Me.Label214.Text = "号"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2009
        '
        Me.TextBox2009.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2009.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2009.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreNum1"))
        Me.TextBox2009.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2009.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2009.Location = New System.Drawing.Point(512, 224)
        Me.TextBox2009.MaxLength = 10
        Me.TextBox2009.Name = "TextBox2009"
        Me.TextBox2009.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2009.TabIndex = 2009
        Me.TextBox2009.Text = ""
        '
        'Label212
        '
        Me.Label212.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label212.Location = New System.Drawing.Point(466, 224)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(48, 20)
        Me.Label212.TabIndex = 0
        Me.Label212.Text = "登録第"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label211
        '
        Me.Label211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label211.Location = New System.Drawing.Point(268, 224)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(52, 20)
        Me.Label211.TabIndex = 0
        Me.Label211.Text = "建築士"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2302
        '
        Me.Button2302.BackColor = System.Drawing.Color.Silver
        Me.Button2302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2302.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2302.Location = New System.Drawing.Point(208, 200)
        Me.Button2302.Name = "Button2302"
        Me.Button2302.Size = New System.Drawing.Size(40, 20)
        Me.Button2302.TabIndex = 2302
        Me.Button2302.TabStop = False
        Me.Button2302.Text = "選択"
        '
        'PictureBox203
        '
        Me.PictureBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox203.Location = New System.Drawing.Point(32, 368)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox203.TabIndex = 215
        Me.PictureBox203.TabStop = False
        '
        'Label216
        '
        Me.Label216.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label216.Location = New System.Drawing.Point(56, 264)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(128, 20)
        Me.Label216.TabIndex = 0
        Me.Label216.Text = "【ﾊ.建築士事務所名】"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.Location = New System.Drawing.Point(56, 344)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(88, 20)
        Me.Label223.TabIndex = 0
        Me.Label223.Text = "【ﾍ.電話番号】"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label222
        '
        Me.Label222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.Location = New System.Drawing.Point(56, 324)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(72, 20)
        Me.Label222.TabIndex = 0
        Me.Label222.Text = "【ﾎ.所在地】"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.Location = New System.Drawing.Point(56, 304)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(88, 20)
        Me.Label221.TabIndex = 0
        Me.Label221.Text = "【ﾆ.郵便番号】"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label215.Location = New System.Drawing.Point(56, 244)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(80, 20)
        Me.Label215.TabIndex = 0
        Me.Label215.Text = "【ﾛ.氏　　名】"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.Location = New System.Drawing.Point(56, 224)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(80, 20)
        Me.Label210.TabIndex = 0
        Me.Label210.Text = "【ｲ.資　　格】"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.Location = New System.Drawing.Point(32, 200)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(72, 20)
        Me.Label209.TabIndex = 0
        Me.Label209.Text = "【2.代理者】"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox202
        '
        Me.PictureBox202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox202.Location = New System.Drawing.Point(32, 192)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox202.TabIndex = 206
        Me.PictureBox202.TabStop = False
        '
        'TextBox2005
        '
        Me.TextBox2005.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2005.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "OwnerAddress2"))
        Me.TextBox2005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2005.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2005.Location = New System.Drawing.Point(296, 148)
        Me.TextBox2005.MaxLength = 50
        Me.TextBox2005.Name = "TextBox2005"
        Me.TextBox2005.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2005.TabIndex = 2005
        Me.TextBox2005.Text = ""
        '
        'TextBox2002
        '
        Me.TextBox2002.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2002.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "OwnerKana"))
        Me.TextBox2002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2002.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2002.Location = New System.Drawing.Point(208, 108)
        Me.TextBox2002.MaxLength = 32
        Me.TextBox2002.Name = "TextBox2002"
        Me.TextBox2002.Size = New System.Drawing.Size(320, 20)
        Me.TextBox2002.TabIndex = 2002
        Me.TextBox2002.Text = ""
        '
        'Button2301
        '
        Me.Button2301.BackColor = System.Drawing.Color.Silver
        Me.Button2301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2301.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2301.Location = New System.Drawing.Point(208, 64)
        Me.Button2301.Name = "Button2301"
        Me.Button2301.Size = New System.Drawing.Size(40, 20)
        Me.Button2301.TabIndex = 2301
        Me.Button2301.TabStop = False
        Me.Button2301.Text = "選択"
        '
        'Label208
        '
        Me.Label208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.Location = New System.Drawing.Point(56, 168)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(88, 20)
        Me.Label208.TabIndex = 0
        Me.Label208.Text = "【ﾎ.電話番号】"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(56, 148)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(80, 20)
        Me.Label207.TabIndex = 0
        Me.Label207.Text = "【ﾆ.住　　所】"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(56, 128)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(88, 20)
        Me.Label206.TabIndex = 0
        Me.Label206.Text = "【ﾊ.郵便番号】"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(56, 88)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(80, 20)
        Me.Label205.TabIndex = 0
        Me.Label205.Text = "【ﾛ.氏　　名】"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label204
        '
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(56, 108)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(112, 20)
        Me.Label204.TabIndex = 0
        Me.Label204.Text = "【ｲ.氏名のフリガナ】"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox201
        '
        Me.PictureBox201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox201.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox201.Name = "PictureBox201"
    End Sub
End Class
