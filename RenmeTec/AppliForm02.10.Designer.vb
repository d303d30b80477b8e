Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.ComboBox2011.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2011.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreOffice"))
        Me.ComboBox2011.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2011.Location = New System.Drawing.Point(208, 244)
        Me.ComboBox2011.MaxLength = 2
        Me.ComboBox2011.Name = "ComboBox2011"
        Me.ComboBox2011.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2011.TabIndex = 2011
        '
        'ComboBox2019
        '
        Me.ComboBox2019.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2019.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2019.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Quolification"))
        Me.ComboBox2019.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2019.Location = New System.Drawing.Point(208, 400)
        Me.ComboBox2019.MaxLength = 2
        Me.ComboBox2019.Name = "ComboBox2019"
        Me.ComboBox2019.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2019.TabIndex = 2019
        '
        'ComboBox2007
        '
        Me.ComboBox2007.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2007.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2007.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreQuolification"))
        Me.ComboBox2007.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2007.Location = New System.Drawing.Point(208, 204)
        Me.ComboBox2007.MaxLength = 2
        Me.ComboBox2007.Name = "ComboBox2007"
        Me.ComboBox2007.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2007.TabIndex = 2007
        '
        'ComboBox2076
        '
        Me.ComboBox2076.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2076.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2076.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ConstAddress1"))
        Me.ComboBox2076.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2076.Location = New System.Drawing.Point(208, 1264)
        Me.ComboBox2076.MaxLength = 4
        Me.ComboBox2076.Name = "ComboBox2076"
        Me.ComboBox2076.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2076.TabIndex = 2076
        '
        'ComboBox2028
        '
        Me.ComboBox2028.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2028.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2028.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Address1"))
        Me.ComboBox2028.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2028.Location = New System.Drawing.Point(208, 500)
        Me.ComboBox2028.MaxLength = 4
        Me.ComboBox2028.Name = "ComboBox2028"
        Me.ComboBox2028.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2028.TabIndex = 2028
        '
        'ComboBox2016
        '
        Me.ComboBox2016.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2016.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2016.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreAddress1"))
        Me.ComboBox2016.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2016.Location = New System.Drawing.Point(208, 304)
        Me.ComboBox2016.MaxLength = 4
        Me.ComboBox2016.Name = "ComboBox2016"
        Me.ComboBox2016.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2016.TabIndex = 2016
        '
        'ComboBox2004
        '
        Me.ComboBox2004.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2004.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "OwnerAddress1"))
        Me.ComboBox2004.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2004.Location = New System.Drawing.Point(208, 128)
        Me.ComboBox2004.MaxLength = 4
        Me.ComboBox2004.Name = "ComboBox2004"
        Me.ComboBox2004.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2004.TabIndex = 2004
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(440, 1204)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "第"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2077
        '
        Me.TextBox2077.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2077.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2077.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ConstAddress2"))
        Me.TextBox2077.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2077.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2077.Location = New System.Drawing.Point(304, 1264)
        Me.TextBox2077.MaxLength = 50
        Me.TextBox2077.Name = "TextBox2077"
        Me.TextBox2077.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2077.TabIndex = 2077
        Me.TextBox2077.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(552, 1204)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "号"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2073
        '
        Me.TextBox2073.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2073.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2073.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ConstNum"))
        Me.TextBox2073.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2073.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2073.Location = New System.Drawing.Point(464, 1204)
        Me.TextBox2073.MaxLength = 10
        Me.TextBox2073.Name = "TextBox2073"
        Me.TextBox2073.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2073.TabIndex = 2073
        Me.TextBox2073.Text = ""
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(224, 1204)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "建設業の許可"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2071
        '
        Me.TextBox2071.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2071.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2071.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ConstName"))
        Me.TextBox2071.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2071.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2071.Location = New System.Drawing.Point(208, 1184)
        Me.TextBox2071.MaxLength = 10
        Me.TextBox2071.Name = "TextBox2071"
        Me.TextBox2071.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2071.TabIndex = 2071
        Me.TextBox2071.Text = ""
        '
        'Button2307
        '
        Me.Button2307.BackColor = System.Drawing.Color.Silver
        Me.Button2307.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2307.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2307.Location = New System.Drawing.Point(208, 1160)
        Me.Button2307.Name = "Button2307"
        Me.Button2307.Size = New System.Drawing.Size(40, 20)
        Me.Button2307.TabIndex = 2307
        Me.Button2307.TabStop = False
        Me.Button2307.Text = "選択"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(32, 1308)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox2.TabIndex = 317
        Me.PictureBox2.TabStop = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(56, 1204)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 20)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "【ﾛ.営業所名】"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(56, 1284)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "【ﾍ.電話番号】"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(56, 1264)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 20)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "【ﾎ.所在地】"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(56, 1244)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "【ﾆ.郵便番号】"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(56, 1184)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "【ｲ.氏　　名】"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(32, 1160)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(111, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "【4.工事施工者】"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2029
        '
        Me.TextBox2029.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2029.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2029.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Address2"))
        Me.TextBox2029.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2029.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2029.Location = New System.Drawing.Point(296, 500)
        Me.TextBox2029.MaxLength = 50
        Me.TextBox2029.Name = "TextBox2029"
        Me.TextBox2029.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2029.TabIndex = 2029
        Me.TextBox2029.Text = ""
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(596, 440)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "号"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2025
        '
        Me.TextBox2025.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2025.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2025.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Num2"))
        Me.TextBox2025.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2025.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2025.Location = New System.Drawing.Point(512, 440)
        Me.TextBox2025.MaxLength = 10
        Me.TextBox2025.Name = "TextBox2025"
        Me.TextBox2025.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2025.TabIndex = 2025
        Me.TextBox2025.Text = ""
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(440, 440)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "知事登録第"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(268, 440)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "建築士事務所"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(596, 400)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "号"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2021
        '
        Me.TextBox2021.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2021.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2021.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Num1"))
        Me.TextBox2021.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2021.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2021.Location = New System.Drawing.Point(512, 400)
        Me.TextBox2021.MaxLength = 10
        Me.TextBox2021.Name = "TextBox2021"
        Me.TextBox2021.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2021.TabIndex = 2021
        Me.TextBox2021.Text = ""
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(466, 400)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "登録第"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(268, 400)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 20)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "建築士"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2303
        '
        Me.Button2303.BackColor = System.Drawing.Color.Silver
        Me.Button2303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2303.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2303.Location = New System.Drawing.Point(208, 376)
        Me.Button2303.Name = "Button2303"
        Me.Button2303.Size = New System.Drawing.Size(40, 20)
        Me.Button2303.TabIndex = 2303
        Me.Button2303.TabStop = False
        Me.Button2303.Text = "選択"
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Location = New System.Drawing.Point(32, 564)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox11.TabIndex = 245
        Me.PictureBox11.TabStop = False
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(56, 440)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(128, 20)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "【ﾊ.建築士事務所名】"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(56, 520)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(88, 20)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "【ﾍ.電話番号】"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(56, 500)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(72, 20)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "【ﾎ.所在地】"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(56, 480)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(88, 20)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "【ﾆ.郵便番号】"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(56, 420)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(80, 20)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "【ﾛ.氏　　名】"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(56, 400)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(80, 20)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "【ｲ.資　　格】"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(32, 356)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(72, 20)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "【3.設計者】"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2017
        '
        Me.TextBox2017.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2017.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2017.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreAddress2"))
        Me.TextBox2017.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2017.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2017.Location = New System.Drawing.Point(296, 304)
        Me.TextBox2017.MaxLength = 50
        Me.TextBox2017.Name = "TextBox2017"
        Me.TextBox2017.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2017.TabIndex = 2017
        Me.TextBox2017.Text = ""
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(596, 244)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 20)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "号"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2013
        '
        Me.TextBox2013.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2013.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2013.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreNum2"))
        Me.TextBox2013.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2013.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2013.Location = New System.Drawing.Point(512, 244)
        Me.TextBox2013.MaxLength = 10
        Me.TextBox2013.Name = "TextBox2013"
        Me.TextBox2013.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2013.TabIndex = 2013
        Me.TextBox2013.Text = ""
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(440, 244)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(72, 20)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "知事登録第"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(268, 244)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(92, 20)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "建築士事務所"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(596, 204)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(16, 20)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "号"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2009
        '
        Me.TextBox2009.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2009.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2009.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreNum1"))
        Me.TextBox2009.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2009.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2009.Location = New System.Drawing.Point(512, 204)
        Me.TextBox2009.MaxLength = 10
        Me.TextBox2009.Name = "TextBox2009"
        Me.TextBox2009.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2009.TabIndex = 2009
        Me.TextBox2009.Text = ""
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(466, 204)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(48, 20)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "登録第"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(268, 204)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(52, 20)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "建築士"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2302
        '
        Me.Button2302.BackColor = System.Drawing.Color.Silver
        Me.Button2302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2302.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2302.Location = New System.Drawing.Point(208, 180)
        Me.Button2302.Name = "Button2302"
        Me.Button2302.Size = New System.Drawing.Size(40, 20)
        Me.Button2302.TabIndex = 2302
        Me.Button2302.TabStop = False
        Me.Button2302.Text = "選択"
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Location = New System.Drawing.Point(32, 348)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox12.TabIndex = 215
        Me.PictureBox12.TabStop = False
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(56, 244)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(128, 20)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "【ﾊ.建築士事務所名】"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(56, 324)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(88, 20)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "【ﾍ.電話番号】"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(56, 304)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(72, 20)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "【ﾎ.所在地】"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(56, 284)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(88, 20)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "【ﾆ.郵便番号】"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(56, 224)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(80, 20)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "【ﾛ.氏　　名】"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(56, 204)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(80, 20)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "【ｲ.資　　格】"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(32, 180)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(72, 20)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "【2.代理者】"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Location = New System.Drawing.Point(32, 172)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox13.TabIndex = 206
        Me.PictureBox13.TabStop = False
        '
        'TextBox2005
        '
        Me.TextBox2005.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2005.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "OwnerAddress2"))
        Me.TextBox2005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2005.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2005.Location = New System.Drawing.Point(296, 128)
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
        Me.TextBox2002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "OwnerKana"))
        Me.TextBox2002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2002.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2002.Location = New System.Drawing.Point(208, 88)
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
        Me.Button2301.Location = New System.Drawing.Point(208, 44)
        Me.Button2301.Name = "Button2301"
        Me.Button2301.Size = New System.Drawing.Size(40, 20)
        Me.Button2301.TabIndex = 2301
        Me.Button2301.TabStop = False
        Me.Button2301.Text = "選択"
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(56, 148)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(88, 20)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "【ﾎ.電話番号】"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(56, 128)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(80, 20)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "【ﾆ.住　　所】"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(56, 108)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(88, 20)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "【ﾊ.郵便番号】"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(56, 68)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(80, 20)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "【ﾛ.氏　　名】"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(56, 88)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(112, 20)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "【ｲ.氏名のフリガナ】"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
