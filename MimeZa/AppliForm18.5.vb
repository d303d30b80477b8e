Imports System.Data.OleDb
Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'TextBox2141
        '
        Me.TextBox2141.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2141.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2141.Location = New System.Drawing.Point(224, 1760)
        Me.TextBox2141.MaxLength = 40
        Me.TextBox2141.Name = "TextBox2141"
        Me.TextBox2141.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2141.TabIndex = 2141
        Me.TextBox2141.Text = ""
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(56, 1760)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(168, 20)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(48, 1596)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(144, 20)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "(その他の工事監理者２) "
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2137
        '
        Me.Mask2137.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2137.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2137.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Mail"))
        Me.Mask2137.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2137.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2137.Location = New System.Drawing.Point(208, 1700)
        Me.Mask2137.Name = "Mask2137"
        Me.Mask2137.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2137.Size = New System.Drawing.Size(72, 20)
        Me.Mask2137.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.Mask2137.TabIndex = 2137
        Me.Mask2137.Value = ""
        '
        'TextBox2140
        '
        Me.TextBox2140.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2140.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Tel"))
        Me.TextBox2140.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2140.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2140.Location = New System.Drawing.Point(208, 1740)
        Me.TextBox2140.MaxLength = 15
        Me.TextBox2140.Name = "TextBox2140"
        Me.TextBox2140.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2140.TabIndex = 2140
        Me.TextBox2140.Text = ""
        '
        'TextBox2136
        '
        Me.TextBox2136.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2136.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2136.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3OfficeName"))
        Me.TextBox2136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2136.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2136.Location = New System.Drawing.Point(208, 1680)
        Me.TextBox2136.MaxLength = 30
        Me.TextBox2136.Name = "TextBox2136"
        Me.TextBox2136.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2136.TabIndex = 2136
        Me.TextBox2136.Text = ""
        '
        'TextBox2132
        '
        Me.TextBox2132.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2132.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2132.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Name"))
        Me.TextBox2132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2132.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2132.Location = New System.Drawing.Point(208, 1640)
        Me.TextBox2132.MaxLength = 10
        Me.TextBox2132.Name = "TextBox2132"
        Me.TextBox2132.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2132.TabIndex = 2132
        Me.TextBox2132.Text = ""
        '
        'ComboBox2134
        '
        Me.ComboBox2134.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2134.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2134.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Regist2"))
        Me.ComboBox2134.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2134.Location = New System.Drawing.Point(360, 1660)
        Me.ComboBox2134.MaxLength = 4
        Me.ComboBox2134.Name = "ComboBox2134"
        Me.ComboBox2134.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2134.TabIndex = 2134
        '
        'ComboBox2130
        '
        Me.ComboBox2130.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2130.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2130.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Regist1"))
        Me.ComboBox2130.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2130.Location = New System.Drawing.Point(360, 1620)
        Me.ComboBox2130.MaxLength = 6
        Me.ComboBox2130.Name = "ComboBox2130"
        Me.ComboBox2130.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2130.TabIndex = 2130
        '
        'ComboBox2133
        '
        Me.ComboBox2133.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2133.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2133.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Office"))
        Me.ComboBox2133.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2133.Location = New System.Drawing.Point(208, 1660)
        Me.ComboBox2133.MaxLength = 2
        Me.ComboBox2133.Name = "ComboBox2133"
        Me.ComboBox2133.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2133.TabIndex = 2133
        '
        'ComboBox2129
        '
        Me.ComboBox2129.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2129.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2129.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Quolification"))
        Me.ComboBox2129.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2129.Location = New System.Drawing.Point(208, 1620)
        Me.ComboBox2129.MaxLength = 2
        Me.ComboBox2129.Name = "ComboBox2129"
        Me.ComboBox2129.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2129.TabIndex = 2129
        '
        'ComboBox2138
        '
        Me.ComboBox2138.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2138.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2138.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Address1"))
        Me.ComboBox2138.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2138.Location = New System.Drawing.Point(208, 1720)
        Me.ComboBox2138.MaxLength = 4
        Me.ComboBox2138.Name = "ComboBox2138"
        Me.ComboBox2138.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2138.TabIndex = 2138
        '
        'TextBox2139
        '
        Me.TextBox2139.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2139.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Address2"))
        Me.TextBox2139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2139.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2139.Location = New System.Drawing.Point(296, 1720)
        Me.TextBox2139.MaxLength = 50
        Me.TextBox2139.Name = "TextBox2139"
        Me.TextBox2139.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2139.TabIndex = 2139
        Me.TextBox2139.Text = ""
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(600, 1660)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 20)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "号"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2135
        '
        Me.TextBox2135.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2135.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2135.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Num2"))
        Me.TextBox2135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2135.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2135.Location = New System.Drawing.Point(512, 1660)
        Me.TextBox2135.MaxLength = 10
        Me.TextBox2135.Name = "TextBox2135"
        Me.TextBox2135.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2135.TabIndex = 2135
        Me.TextBox2135.Text = ""
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(440, 1660)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(72, 20)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "知事登録第"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(272, 1660)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(88, 20)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "建築士事務所"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(600, 1620)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 20)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "号"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2131
        '
        Me.TextBox2131.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2131.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2131.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Num1"))
        Me.TextBox2131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2131.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2131.Location = New System.Drawing.Point(512, 1620)
        Me.TextBox2131.MaxLength = 10
        Me.TextBox2131.Name = "TextBox2131"
        Me.TextBox2131.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2131.TabIndex = 2131
        Me.TextBox2131.Text = ""
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(464, 1620)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(48, 20)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "登録第"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(272, 1620)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(48, 20)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "建築士"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2313
        '
        Me.Button2313.BackColor = System.Drawing.Color.Silver
        Me.Button2313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2313.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2313.Location = New System.Drawing.Point(208, 1596)
        Me.Button2313.Name = "Button2313"
        Me.Button2313.Size = New System.Drawing.Size(40, 20)
        Me.Button2313.TabIndex = 2313
        Me.Button2313.TabStop = False
        Me.Button2313.Text = "選択"
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(32, 1784)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox9.TabIndex = 519
        Me.PictureBox9.TabStop = False
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(56, 1660)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(128, 20)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "【ﾊ.建築士事務所名】"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(56, 1740)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(88, 20)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "【ﾍ.電話番号】"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(56, 1720)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(72, 20)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "【ﾎ.所在地】"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(56, 1700)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(88, 20)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "【ﾆ.郵便番号】"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(56, 1640)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(80, 20)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "【ﾛ.氏　　名】"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(56, 1620)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(80, 20)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "【ｲ.資　　格】"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2128
        '
        Me.TextBox2128.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2128.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2128.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Books"))
        Me.TextBox2128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2128.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2128.Location = New System.Drawing.Point(220, 1564)
        Me.TextBox2128.MaxLength = 40
        Me.TextBox2128.Name = "TextBox2128"
        Me.TextBox2128.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2128.TabIndex = 2128
        Me.TextBox2128.Text = ""
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(56, 1564)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(168, 20)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(48, 1400)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(144, 20)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "(その他の工事監理者１) "
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2124
        '
        Me.Mask2124.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2124.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Mail"))
        Me.Mask2124.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2124.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2124.Location = New System.Drawing.Point(208, 1504)
        Me.Mask2124.Name = "Mask2124"
        Me.Mask2124.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2124.Size = New System.Drawing.Size(72, 20)
        Me.Mask2124.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.Mask2124.TabIndex = 2124
        Me.Mask2124.Value = ""
        '
        'TextBox2127
        '
        Me.TextBox2127.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2127.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2127.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Tel"))
        Me.TextBox2127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2127.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2127.Location = New System.Drawing.Point(208, 1544)
        Me.TextBox2127.MaxLength = 15
        Me.TextBox2127.Name = "TextBox2127"
        Me.TextBox2127.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2127.TabIndex = 2127
        Me.TextBox2127.Text = ""
        '
        'TextBox2123
        '
        Me.TextBox2123.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2123.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2123.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2OfficeName"))
        Me.TextBox2123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2123.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2123.Location = New System.Drawing.Point(208, 1484)
        Me.TextBox2123.MaxLength = 30
        Me.TextBox2123.Name = "TextBox2123"
        Me.TextBox2123.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2123.TabIndex = 2123
        Me.TextBox2123.Text = ""
        '
        'TextBox2119
        '
        Me.TextBox2119.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2119.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2119.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Name"))
        Me.TextBox2119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2119.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2119.Location = New System.Drawing.Point(208, 1444)
        Me.TextBox2119.MaxLength = 10
        Me.TextBox2119.Name = "TextBox2119"
        Me.TextBox2119.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2119.TabIndex = 2119
        Me.TextBox2119.Text = ""
        '
        'ComboBox2121
        '
        Me.ComboBox2121.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2121.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2121.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Regist2"))
        Me.ComboBox2121.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2121.Location = New System.Drawing.Point(360, 1464)
        Me.ComboBox2121.MaxLength = 4
        Me.ComboBox2121.Name = "ComboBox2121"
        Me.ComboBox2121.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2121.TabIndex = 2121
        '
        'ComboBox2117
        '
        Me.ComboBox2117.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2117.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2117.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Regist1"))
        Me.ComboBox2117.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2117.Location = New System.Drawing.Point(360, 1424)
        Me.ComboBox2117.MaxLength = 6
        Me.ComboBox2117.Name = "ComboBox2117"
        Me.ComboBox2117.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2117.TabIndex = 2117
        '
        'ComboBox2120
        '
        Me.ComboBox2120.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2120.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2120.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Office"))
        Me.ComboBox2120.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2120.Location = New System.Drawing.Point(208, 1464)
        Me.ComboBox2120.MaxLength = 2
        Me.ComboBox2120.Name = "ComboBox2120"
        Me.ComboBox2120.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2120.TabIndex = 2120
        '
        'ComboBox2116
        '
        Me.ComboBox2116.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2116.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2116.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Quolification"))
        Me.ComboBox2116.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2116.Location = New System.Drawing.Point(208, 1424)
        Me.ComboBox2116.MaxLength = 2
        Me.ComboBox2116.Name = "ComboBox2116"
        Me.ComboBox2116.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2116.TabIndex = 2116
        '
        'ComboBox2125
        '
        Me.ComboBox2125.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2125.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2125.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Address1"))
        Me.ComboBox2125.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2125.Location = New System.Drawing.Point(208, 1524)
        Me.ComboBox2125.MaxLength = 4
        Me.ComboBox2125.Name = "ComboBox2125"
        Me.ComboBox2125.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2125.TabIndex = 2125
        '
        'TextBox2126
        '
        Me.TextBox2126.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2126.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Address2"))
        Me.TextBox2126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2126.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2126.Location = New System.Drawing.Point(296, 1524)
        Me.TextBox2126.MaxLength = 50
        Me.TextBox2126.Name = "TextBox2126"
        Me.TextBox2126.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2126.TabIndex = 2126
        Me.TextBox2126.Text = ""
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(596, 1464)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 20)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "号"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2122
        '
        Me.TextBox2122.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2122.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2122.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Num2"))
        Me.TextBox2122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2122.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2122.Location = New System.Drawing.Point(512, 1464)
        Me.TextBox2122.MaxLength = 10
        Me.TextBox2122.Name = "TextBox2122"
        Me.TextBox2122.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2122.TabIndex = 2122
        Me.TextBox2122.Text = ""
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(440, 1464)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(72, 20)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "知事登録第"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(268, 1464)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(88, 20)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "建築士事務所"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(596, 1424)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 20)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "号"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2118
        '
        Me.TextBox2118.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2118.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2118.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super2Num1"))
        Me.TextBox2118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2118.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2118.Location = New System.Drawing.Point(512, 1424)
        Me.TextBox2118.MaxLength = 10
        Me.TextBox2118.Name = "TextBox2118"
        Me.TextBox2118.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2118.TabIndex = 2118
        Me.TextBox2118.Text = ""
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(466, 1424)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(48, 20)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "登録第"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(268, 1424)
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
        Me.Button2312.Location = New System.Drawing.Point(208, 1400)
        Me.Button2312.Name = "Button2312"
        Me.Button2312.Size = New System.Drawing.Size(40, 20)
        Me.Button2312.TabIndex = 2312
        Me.Button2312.TabStop = False
        Me.Button2312.Text = "選択"
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(32, 1588)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox8.TabIndex = 490
        Me.PictureBox8.TabStop = False
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(56, 1464)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(128, 20)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "【ﾊ.建築士事務所名】"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(56, 1544)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(88, 20)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "【ﾍ.電話番号】"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(56, 1524)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(72, 20)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "【ﾎ.所在地】"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(56, 1504)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(88, 20)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "【ﾆ.郵便番号】"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(56, 1444)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(80, 20)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "【ﾛ.氏　　名】"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(56, 1424)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(80, 20)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "【ｲ.資　　格】"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2115
        '
        Me.TextBox2115.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2115.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super1Books"))
        Me.TextBox2115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2115.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2115.Location = New System.Drawing.Point(220, 1368)
        Me.TextBox2115.MaxLength = 40
        Me.TextBox2115.Name = "TextBox2115"
        Me.TextBox2115.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2115.TabIndex = 2115
        Me.TextBox2115.Text = ""
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(56, 1368)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(168, 20)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(48, 1204)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(144, 20)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "(代表となる工事監理者) "
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2306
        '
        Me.Button2306.BackColor = System.Drawing.Color.Silver
        Me.Button2306.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2306.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2306.Location = New System.Drawing.Point(208, 984)
        Me.Button2306.Name = "Button2306"
        Me.Button2306.Size = New System.Drawing.Size(40, 20)
        Me.Button2306.TabIndex = 2306
        Me.Button2306.TabStop = False
        Me.Button2306.Text = "選択"
        '
        'Button2305
        '
        Me.Button2305.BackColor = System.Drawing.Color.Silver
        Me.Button2305.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

#End Region

End Class
