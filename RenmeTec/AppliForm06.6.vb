Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()

        '
        'TextBox2155
        '
        Me.TextBox2155.MaxLength = 50
        Me.TextBox2155.Name = "TextBox2155"
        Me.TextBox2155.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2155.TabIndex = 2155
        Me.TextBox2155.Text = ""
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(600, 2924)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 20)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "号"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2151
        '
        Me.TextBox2151.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2151.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2151.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_2, "Super3Num2"))
        Me.TextBox2151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2151.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2151.Location = New System.Drawing.Point(512, 2924)
        Me.TextBox2151.MaxLength = 10
        Me.TextBox2151.Name = "TextBox2151"
        Me.TextBox2151.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2151.TabIndex = 2151
        Me.TextBox2151.Text = ""
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(440, 2924)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(72, 20)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "知事登録第"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(272, 2924)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(88, 20)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "建築士事務所"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(600, 2884)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 20)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "号"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2147
        '
        Me.TextBox2147.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2147.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2147.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_2, "Super3Num1"))
        Me.TextBox2147.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2147.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2147.Location = New System.Drawing.Point(512, 2884)
        Me.TextBox2147.MaxLength = 10
        Me.TextBox2147.Name = "TextBox2147"
        Me.TextBox2147.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2147.TabIndex = 2147
        Me.TextBox2147.Text = ""
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(464, 2884)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "登録第"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(272, 2884)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "建築士"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2313
        '
        Me.Button2313.BackColor = System.Drawing.Color.Silver
        Me.Button2313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2313.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2313.Location = New System.Drawing.Point(208, 2860)
        Me.Button2313.Name = "Button2313"
        Me.Button2313.Size = New System.Drawing.Size(40, 20)
        Me.Button2313.TabIndex = 2313
        Me.Button2313.TabStop = False
        Me.Button2313.Text = "選択"
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(32, 3048)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox9.TabIndex = 519
        Me.PictureBox9.TabStop = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(56, 2924)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 20)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "【ﾊ.建築士事務所名】"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(56, 3004)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 20)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "【ﾍ.電話番号】"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(56, 2984)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "【ﾎ.所在地】"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(56, 2964)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "【ﾆ.郵便番号】"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(56, 2904)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 20)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "【ﾛ.氏　　名】"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(56, 2884)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 20)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "【ｲ.資　　格】"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2144
        '
        Me.TextBox2144.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2144.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2144.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Books"))
        Me.TextBox2144.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2144.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2144.Location = New System.Drawing.Point(220, 2828)
        Me.TextBox2144.MaxLength = 40
        Me.TextBox2144.Name = "TextBox2144"
        Me.TextBox2144.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2144.TabIndex = 2144
        Me.TextBox2144.Text = ""
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(56, 2828)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(168, 20)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(48, 2664)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(144, 20)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "(その他の工事監理者１) "
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2140
        '
        Me.Mask2140.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2140.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Mail"))
        Me.Mask2140.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2140.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2140.Location = New System.Drawing.Point(208, 2768)
        Me.Mask2140.Name = "Mask2140"
        Me.Mask2140.PromptChar = CType(" ", Char)
        Me.Mask2140.Size = New System.Drawing.Size(72, 20)
        Me.Mask2140.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.Mask2140.TabIndex = 2140
        Me.Mask2140.Value = ""
        '
        'TextBox2143
        '
        Me.TextBox2143.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2143.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2143.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Tel"))
        Me.TextBox2143.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2143.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2143.Location = New System.Drawing.Point(208, 2808)
        Me.TextBox2143.MaxLength = 15
        Me.TextBox2143.Name = "TextBox2143"
        Me.TextBox2143.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2143.TabIndex = 2143
        Me.TextBox2143.Text = ""
        '
        'TextBox2139
        '
        Me.TextBox2139.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2139.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2OfficeName"))
        Me.TextBox2139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2139.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2139.Location = New System.Drawing.Point(208, 2748)
        Me.TextBox2139.MaxLength = 30
        Me.TextBox2139.Name = "TextBox2139"
        Me.TextBox2139.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2139.TabIndex = 2139
        Me.TextBox2139.Text = ""
        '
        'TextBox2135
        '
        Me.TextBox2135.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2135.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2135.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Name"))
        Me.TextBox2135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2135.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2135.Location = New System.Drawing.Point(208, 2708)
        Me.TextBox2135.MaxLength = 10
        Me.TextBox2135.Name = "TextBox2135"
        Me.TextBox2135.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2135.TabIndex = 2135
        Me.TextBox2135.Text = ""
        '
        'ComboBox2137
        '
        Me.ComboBox2137.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2137.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2137.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Regist2"))
        Me.ComboBox2137.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2137.Location = New System.Drawing.Point(360, 2728)
        Me.ComboBox2137.MaxLength = 4
        Me.ComboBox2137.Name = "ComboBox2137"
        Me.ComboBox2137.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2137.TabIndex = 2137
        '
        'ComboBox2133
        '
        Me.ComboBox2133.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2133.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2133.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Regist1"))
        Me.ComboBox2133.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2133.Location = New System.Drawing.Point(360, 2688)
        Me.ComboBox2133.MaxLength = 6
        Me.ComboBox2133.Name = "ComboBox2133"
        Me.ComboBox2133.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2133.TabIndex = 2133
        '
        'ComboBox2136
        '
        Me.ComboBox2136.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2136.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2136.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Office"))
        Me.ComboBox2136.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2136.Location = New System.Drawing.Point(208, 2728)
        Me.ComboBox2136.MaxLength = 2
        Me.ComboBox2136.Name = "ComboBox2136"
        Me.ComboBox2136.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2136.TabIndex = 2136
        '
        'ComboBox2132
        '
        Me.ComboBox2132.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2132.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2132.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Quolification"))
        Me.ComboBox2132.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2132.Location = New System.Drawing.Point(208, 2688)
        Me.ComboBox2132.MaxLength = 2
        Me.ComboBox2132.Name = "ComboBox2132"
        Me.ComboBox2132.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2132.TabIndex = 2132
        '
        'ComboBox2141
        '
        Me.ComboBox2141.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2141.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2141.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Address1"))
        Me.ComboBox2141.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2141.Location = New System.Drawing.Point(208, 2788)
        Me.ComboBox2141.MaxLength = 4
        Me.ComboBox2141.Name = "ComboBox2141"
        Me.ComboBox2141.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2141.TabIndex = 2141
        '
        'TextBox2142
        '
        Me.TextBox2142.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2142.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2142.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Address2"))
        Me.TextBox2142.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2142.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2142.Location = New System.Drawing.Point(296, 2788)
        Me.TextBox2142.MaxLength = 50
        Me.TextBox2142.Name = "TextBox2142"
        Me.TextBox2142.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2142.TabIndex = 2142
        Me.TextBox2142.Text = ""
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(596, 2728)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 20)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "号"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2138
        '
        Me.TextBox2138.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2138.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2138.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Num2"))
        Me.TextBox2138.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2138.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2138.Location = New System.Drawing.Point(512, 2728)
        Me.TextBox2138.MaxLength = 10
        Me.TextBox2138.Name = "TextBox2138"
        Me.TextBox2138.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2138.TabIndex = 2138
        Me.TextBox2138.Text = ""
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(440, 2728)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(72, 20)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "知事登録第"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(268, 2728)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(88, 20)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "建築士事務所"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(596, 2688)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 20)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "号"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2134
        '
        Me.TextBox2134.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2134.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2134.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super2Num1"))
        Me.TextBox2134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2134.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2134.Location = New System.Drawing.Point(512, 2688)
        Me.TextBox2134.MaxLength = 10
        Me.TextBox2134.Name = "TextBox2134"
        Me.TextBox2134.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2134.TabIndex = 2134
        Me.TextBox2134.Text = ""
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(466, 2688)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(48, 20)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "登録第"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(268, 2688)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(48, 20)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "建築士"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2312
        '
        Me.Button2312.BackColor = System.Drawing.Color.Silver
        Me.Button2312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2312.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2312.Location = New System.Drawing.Point(208, 2664)
        Me.Button2312.Name = "Button2312"
        Me.Button2312.Size = New System.Drawing.Size(40, 20)
        Me.Button2312.TabIndex = 2312
        Me.Button2312.TabStop = False
        Me.Button2312.Text = "選択"
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(32, 2852)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox8.TabIndex = 490
        Me.PictureBox8.TabStop = False
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(56, 2728)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(128, 20)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "【ﾊ.建築士事務所名】"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(56, 2808)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(88, 20)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "【ﾍ.電話番号】"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(56, 2788)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(72, 20)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "【ﾎ.所在地】"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(56, 2768)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(88, 20)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "【ﾆ.郵便番号】"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(56, 2708)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(80, 20)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "【ﾛ.氏　　名】"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(56, 2688)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(80, 20)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "【ｲ.資　　格】"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2131
        '
        Me.TextBox2131.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2131.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2131.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super1Books"))
        Me.TextBox2131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2131.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2131.Location = New System.Drawing.Point(220, 2632)
        Me.TextBox2131.MaxLength = 40
        Me.TextBox2131.Name = "TextBox2131"
        Me.TextBox2131.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2131.TabIndex = 2131
        Me.TextBox2131.Text = ""
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(56, 2632)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(168, 20)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(48, 2468)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(144, 20)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "(代表となる工事監理者) "
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2310
        '
        Me.Button2310.BackColor = System.Drawing.Color.Silver
        Me.Button2310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2310.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2310.Location = New System.Drawing.Point(328, 2268)
        Me.Button2310.Name = "Button2310"
        Me.Button2310.Size = New System.Drawing.Size(40, 20)
        Me.Button2310.TabIndex = 2310
        Me.Button2310.TabStop = False
        Me.Button2310.Text = "選択"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(48, 2268)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(288, 20)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "(その他の建築設備の設計に関し意見を聴いた者３) "
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2118
        '
        Me.TextBox2118.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2118.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2118.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Equip4Books"))
        Me.TextBox2118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2118.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2118.Location = New System.Drawing.Point(208, 2412)
        Me.TextBox2118.MaxLength = 40
        Me.TextBox2118.Name = "TextBox2118"
        Me.TextBox2118.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2118.TabIndex = 2118
        Me.TextBox2118.Text = ""
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(56, 2412)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(160, 20)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "【ﾄ.意見を聞いた設計図書】"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(56, 2392)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(88, 20)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "【ﾍ.登録番号】"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2113
        '
        Me.Mask2113.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2113.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Equip4Mail"))
        Me.Mask2113.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2113.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2113.Location = New System.Drawing.Point(208, 2332)
        Me.Mask2113.Name = "Mask2113"
        Me.Mask2113.PromptChar = CType(" ", Char)
        Me.Mask2113.Size = New System.Drawing.Size(72, 20)
        Me.Mask2113.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.Mask2113.TabIndex = 2113
        Me.Mask2113.Value = ""
        '
        'TextBox2116
        '
        Me.TextBox2116.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2116.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Equip4Tel"))
        Me.TextBox2116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2116.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2116.Location = New System.Drawing.Point(208, 2372)
        Me.TextBox2116.MaxLength = 15
        Me.TextBox2116.Name = "TextBox2116"
        Me.TextBox2116.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2116.TabIndex = 2116
        Me.TextBox2116.Text = ""
        '
        'ComboBox2114
        '
        Me.ComboBox2114.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2114.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2114.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Equip4Address1"))
        Me.ComboBox2114.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2114.Location = New System.Drawing.Point(208, 2352)
        Me.ComboBox2114.MaxLength = 4
        Me.ComboBox2114.Name = "ComboBox2114"
        Me.ComboBox2114.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2114.TabIndex = 2114
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(32, 2436)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox7.TabIndex = 457
        Me.PictureBox7.TabStop = False
        '
        'TextBox2115
        '
        Me.TextBox2115.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2115.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Equip4Address2"))
        Me.TextBox2115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2115.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2115.Location = New System.Drawing.Point(296, 2352)
        Me.TextBox2115.MaxLength = 50
        Me.TextBox2115.Name = "TextBox2115"
        Me.TextBox2115.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2115.TabIndex = 2115
        Me.TextBox2115.Text = ""
        '
        'TextBox2112
        '
        Me.TextBox2112.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Equip4OfficeName"))
        Me.TextBox2112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2112.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2112.Location = New System.Drawing.Point(208, 2312)
        Me.TextBox2112.MaxLength = 30
        Me.TextBox2112.Name = "TextBox2112"
        Me.TextBox2112.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2112.TabIndex = 2112
        Me.TextBox2112.Text = ""
        '
        'TextBox2111
        '
        Me.TextBox2111.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Equip4Name"))
        Me.TextBox2111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2111.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2111.Location = New System.Drawing.Point(208, 2292)
        Me.TextBox2111.MaxLength = 10
        Me.TextBox2111.Name = "TextBox2111"
        Me.TextBox2111.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2111.TabIndex = 2111
        Me.TextBox2111.Text = ""
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(56, 2372)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(88, 20)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "【ﾎ.電話番号】"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(56, 2352)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(80, 20)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "【ﾆ.住　　所】"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(56, 2332)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(88, 20)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "【ﾊ.郵便番号】"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub
#End Region

End Class
