Partial Public Class AppliForm06 : Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        '
        'Label41
        '
        Label41.Location = New System.Drawing.Point(56, 1188)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(88, 20)
        Label41.TabIndex = 0
        Label41.Text = "【ﾍ.電話番号】"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label42.Location = New System.Drawing.Point(56, 1168)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(72, 20)
        Label42.TabIndex = 0
        Label42.Text = "【ﾎ.所在地】"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label43.Location = New System.Drawing.Point(56, 1148)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(88, 20)
        Label43.TabIndex = 0
        Label43.Text = "【ﾆ.郵便番号】"
        Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label44.Location = New System.Drawing.Point(56, 1088)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(80, 20)
        Label44.TabIndex = 0
        Label44.Text = "【ﾛ.氏　　名】"
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label45.Location = New System.Drawing.Point(56, 1068)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(80, 20)
        Label45.TabIndex = 0
        Label45.Text = "【ｲ.資　　格】"
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2065
        '
        TextBox2065.BackColor = System.Drawing.Color.LightCyan
        TextBox2065.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2065.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer4OfficeName"))
        TextBox2065.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2065.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox2065.Location = New System.Drawing.Point(208, 1128)
        TextBox2065.MaxLength = 30
        TextBox2065.Name = "TextBox2065"
        TextBox2065.Size = New System.Drawing.Size(408, 20)
        TextBox2065.TabIndex = 2065
        TextBox2065.Text = ""
        '
        'ComboBox2063
        '
        ComboBox2063.BackColor = System.Drawing.Color.PaleGreen
        ComboBox2063.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox2063.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer4Regist2"))
        ComboBox2063.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox2063.Location = New System.Drawing.Point(360, 1108)
        ComboBox2063.MaxLength = 4
        ComboBox2063.Name = "ComboBox2063"
        ComboBox2063.Size = New System.Drawing.Size(80, 21)
        ComboBox2063.TabIndex = 2063
        '
        'ComboBox2059
        '
        ComboBox2059.BackColor = System.Drawing.Color.PaleGreen
        ComboBox2059.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox2059.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer4Regist1"))
        ComboBox2059.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox2059.Location = New System.Drawing.Point(360, 1068)
        ComboBox2059.MaxLength = 6
        ComboBox2059.Name = "ComboBox2059"
        ComboBox2059.Size = New System.Drawing.Size(104, 21)
        ComboBox2059.TabIndex = 2059
        '
        'Label46
        '
        Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label46.Location = New System.Drawing.Point(596, 1068)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(16, 20)
        Label46.TabIndex = 0
        Label46.Text = "号"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2062
        '
        ComboBox2062.BackColor = System.Drawing.Color.PaleGreen
        ComboBox2062.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox2062.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer4Office"))
        ComboBox2062.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox2062.Location = New System.Drawing.Point(208, 1108)
        ComboBox2062.MaxLength = 2
        ComboBox2062.Name = "ComboBox2062"
        ComboBox2062.Size = New System.Drawing.Size(56, 21)
        ComboBox2062.TabIndex = 2062
        '
        'TextBox2070
        '
        TextBox2070.BackColor = System.Drawing.Color.LightCyan
        TextBox2070.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2070.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer4Books"))
        TextBox2070.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2070.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox2070.Location = New System.Drawing.Point(208, 1208)
        TextBox2070.MaxLength = 40
        TextBox2070.Name = "TextBox2070"
        TextBox2070.Size = New System.Drawing.Size(376, 20)
        TextBox2070.TabIndex = 2070
        TextBox2070.Text = ""
        '
        'Label47
        '
        Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label47.Location = New System.Drawing.Point(56, 1208)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(128, 20)
        Label47.TabIndex = 0
        Label47.Text = "【ﾄ.作成または確認した"
        Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2058
        '
        ComboBox2058.BackColor = System.Drawing.Color.PaleGreen
        ComboBox2058.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox2058.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer4Quolification"))
        ComboBox2058.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox2058.Location = New System.Drawing.Point(208, 1068)
        ComboBox2058.MaxLength = 2
        ComboBox2058.Name = "ComboBox2058"
        ComboBox2058.Size = New System.Drawing.Size(56, 21)
        ComboBox2058.TabIndex = 2058
        '
        'TextBox2069
        '
        TextBox2069.BackColor = System.Drawing.Color.LightCyan
        TextBox2069.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2069.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer4Tel"))
        TextBox2069.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2069.ImeMode = System.Windows.Forms.ImeMode.Off
        TextBox2069.Location = New System.Drawing.Point(208, 1188)
        TextBox2069.MaxLength = 15
        TextBox2069.Name = "TextBox2069"
        TextBox2069.Size = New System.Drawing.Size(120, 20)
        TextBox2069.TabIndex = 2069
        TextBox2069.Text = ""
        '
        'ComboBox2067
        '
        ComboBox2067.BackColor = System.Drawing.Color.PaleGreen
        ComboBox2067.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox2067.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer4Address1"))
        ComboBox2067.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox2067.Location = New System.Drawing.Point(208, 1168)
        ComboBox2067.MaxLength = 4
        ComboBox2067.Name = "ComboBox2067"
        ComboBox2067.Size = New System.Drawing.Size(80, 21)
        ComboBox2067.TabIndex = 2067
        '
        'Mask2053
        '
        Mask2053.BackColor = System.Drawing.Color.LightCyan
        Mask2053.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask2053.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Mail"))
        Mask2053.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Mask2053.ImeMode = System.Windows.Forms.ImeMode.Off
        Mask2053.Location = New System.Drawing.Point(208, 932)
        Mask2053.Name = "Mask2053"
        Mask2053.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Mask2053.Size = New System.Drawing.Size(72, 20)
        Mask2053.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothVertical, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Mask2053.TabIndex = 2053
        Mask2053.Value = ""
        '
        'TextBox2055
        '
        TextBox2055.BackColor = System.Drawing.Color.LightCyan
        TextBox2055.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2055.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Address2"))
        TextBox2055.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2055.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox2055.Location = New System.Drawing.Point(304, 952)
        TextBox2055.MaxLength = 50
        TextBox2055.Name = "TextBox2055"
        TextBox2055.Size = New System.Drawing.Size(312, 20)
        TextBox2055.TabIndex = 2055
        TextBox2055.Text = ""
        '
        'Label28
        '
        Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label28.Location = New System.Drawing.Point(596, 892)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(16, 20)
        Label28.TabIndex = 0
        Label28.Text = "号"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2051
        '
        TextBox2051.BackColor = System.Drawing.Color.LightCyan
        TextBox2051.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2051.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Num2"))
        TextBox2051.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2051.ImeMode = System.Windows.Forms.ImeMode.Off
        TextBox2051.Location = New System.Drawing.Point(512, 892)
        TextBox2051.MaxLength = 10
        TextBox2051.Name = "TextBox2051"
        TextBox2051.Size = New System.Drawing.Size(80, 20)
        TextBox2051.TabIndex = 2051
        TextBox2051.Text = ""
        '
        'Label29
        '
        Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label29.Location = New System.Drawing.Point(440, 892)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(72, 20)
        Label29.TabIndex = 0
        Label29.Text = "知事登録第"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label30.Location = New System.Drawing.Point(268, 892)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(88, 20)
        Label30.TabIndex = 0
        Label30.Text = "建築士事務所"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2048
        '
        TextBox2048.BackColor = System.Drawing.Color.LightCyan
        TextBox2048.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2048.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Name"))
        TextBox2048.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2048.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox2048.Location = New System.Drawing.Point(208, 872)
        TextBox2048.MaxLength = 10
        TextBox2048.Name = "TextBox2048"
        TextBox2048.Size = New System.Drawing.Size(104, 20)
        TextBox2048.TabIndex = 2048
        TextBox2048.Text = ""
        '
        'TextBox2047
        '
        TextBox2047.BackColor = System.Drawing.Color.LightCyan
        TextBox2047.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2047.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Num1"))
        TextBox2047.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2047.ImeMode = System.Windows.Forms.ImeMode.Off
        TextBox2047.Location = New System.Drawing.Point(512, 852)
        TextBox2047.MaxLength = 10
        TextBox2047.Name = "TextBox2047"
        TextBox2047.Size = New System.Drawing.Size(80, 20)
        TextBox2047.TabIndex = 2047
        TextBox2047.Text = ""
        '
        'Label31
        '
        Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label31.Location = New System.Drawing.Point(466, 852)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(48, 20)
        Label31.TabIndex = 0
        Label31.Text = "登録第"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label32.Location = New System.Drawing.Point(268, 852)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(48, 20)
        Label32.TabIndex = 0
        Label32.Text = "建築士"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox3.Location = New System.Drawing.Point(32, 1036)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(588, 1)
        PictureBox3.TabIndex = 368
        PictureBox3.TabStop = False
        '
        'Label33
        '
        Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label33.Location = New System.Drawing.Point(56, 892)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(128, 20)
        Label33.TabIndex = 0
        Label33.Text = "【ﾊ.建築士事務所名】"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label34.Location = New System.Drawing.Point(56, 972)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(88, 20)
        Label34.TabIndex = 0
        Label34.Text = "【ﾍ.電話番号】"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label48.Location = New System.Drawing.Point(56, 952)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(72, 20)
        Label48.TabIndex = 0
        Label48.Text = "【ﾎ.所在地】"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label49.Location = New System.Drawing.Point(56, 932)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(88, 20)
        Label49.TabIndex = 0
        Label49.Text = "【ﾆ.郵便番号】"
        Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label110.Location = New System.Drawing.Point(56, 872)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(80, 20)
        Label110.TabIndex = 0
        Label110.Text = "【ﾛ.氏　　名】"
        Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Label166.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label166.Location = New System.Drawing.Point(56, 852)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(80, 20)
        Label166.TabIndex = 0
        Label166.Text = "【ｲ.資　　格】"
        Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2052
        '
        TextBox2052.BackColor = System.Drawing.Color.LightCyan
        TextBox2052.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2052.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3OfficeName"))
        TextBox2052.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2052.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox2052.Location = New System.Drawing.Point(208, 912)
        TextBox2052.MaxLength = 30
        TextBox2052.Name = "TextBox2052"
        TextBox2052.Size = New System.Drawing.Size(408, 20)
        TextBox2052.TabIndex = 2052
        TextBox2052.Text = ""
        '
        'ComboBox2050
        '
        ComboBox2050.BackColor = System.Drawing.Color.PaleGreen
        ComboBox2050.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox2050.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Regist2"))
        ComboBox2050.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox2050.Location = New System.Drawing.Point(360, 892)
        ComboBox2050.MaxLength = 4
        ComboBox2050.Name = "ComboBox2050"
        ComboBox2050.Size = New System.Drawing.Size(80, 21)
        ComboBox2050.TabIndex = 2050
        '
        'ComboBox2046
        '
        ComboBox2046.BackColor = System.Drawing.Color.PaleGreen
        ComboBox2046.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox2046.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Regist1"))
        ComboBox2046.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox2046.Location = New System.Drawing.Point(360, 852)
        ComboBox2046.MaxLength = 6
        ComboBox2046.Name = "ComboBox2046"
        ComboBox2046.Size = New System.Drawing.Size(104, 21)
        ComboBox2046.TabIndex = 2046
        '
        'Label167
        '
        Label167.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label167.Location = New System.Drawing.Point(596, 852)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(16, 20)
        Label167.TabIndex = 0
        Label167.Text = "号"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2049
        '
        ComboBox2049.BackColor = System.Drawing.Color.PaleGreen
        ComboBox2049.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox2049.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Office"))
        ComboBox2049.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox2049.Location = New System.Drawing.Point(208, 892)
        ComboBox2049.MaxLength = 2
        ComboBox2049.Name = "ComboBox2049"
        ComboBox2049.Size = New System.Drawing.Size(56, 21)
        ComboBox2049.TabIndex = 2049
        '
        'TextBox2057
        '
        TextBox2057.BackColor = System.Drawing.Color.LightCyan
        TextBox2057.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2057.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Books"))
        TextBox2057.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2057.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox2057.Location = New System.Drawing.Point(208, 992)
        TextBox2057.MaxLength = 40
        TextBox2057.Name = "TextBox2057"
        TextBox2057.Size = New System.Drawing.Size(376, 20)
        TextBox2057.TabIndex = 2057
        TextBox2057.Text = ""
        '
        'Label168
        '
        Label168.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label168.Location = New System.Drawing.Point(56, 992)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(128, 20)
        Label168.TabIndex = 0
        Label168.Text = "【ﾄ.作成または確認した"
        Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2045
        '
        ComboBox2045.BackColor = System.Drawing.Color.PaleGreen
        ComboBox2045.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox2045.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Quolification"))
        ComboBox2045.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox2045.Location = New System.Drawing.Point(208, 852)
        ComboBox2045.MaxLength = 2
        ComboBox2045.Name = "ComboBox2045"
        ComboBox2045.Size = New System.Drawing.Size(56, 21)
        ComboBox2045.TabIndex = 2045
        '
        'TextBox2056
        '
        TextBox2056.BackColor = System.Drawing.Color.LightCyan
        TextBox2056.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2056.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Tel"))
        TextBox2056.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2056.ImeMode = System.Windows.Forms.ImeMode.Off
        TextBox2056.Location = New System.Drawing.Point(208, 972)
        TextBox2056.MaxLength = 15
        TextBox2056.Name = "TextBox2056"
        TextBox2056.Size = New System.Drawing.Size(120, 20)
        TextBox2056.TabIndex = 2056
        TextBox2056.Text = ""
        '
        'ComboBox2054
        '
        ComboBox2054.BackColor = System.Drawing.Color.PaleGreen
        ComboBox2054.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox2054.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer3Address1"))
        ComboBox2054.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox2054.Location = New System.Drawing.Point(208, 952)
        ComboBox2054.MaxLength = 4
        ComboBox2054.Name = "ComboBox2054"
        ComboBox2054.Size = New System.Drawing.Size(80, 21)
        ComboBox2054.TabIndex = 2054
        '
        'Mask2040
        '
        Mask2040.BackColor = System.Drawing.Color.LightCyan
        Mask2040.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask2040.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2Mail"))
        Mask2040.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Mask2040.ImeMode = System.Windows.Forms.ImeMode.Off
        Mask2040.Location = New System.Drawing.Point(208, 716)
        Mask2040.Name = "Mask2040"
        Mask2040.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Mask2040.Size = New System.Drawing.Size(72, 20)
        Mask2040.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothVertical, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Mask2040.TabIndex = 2040
        Mask2040.Value = ""
        '
        'TextBox2031
        '
        TextBox2031.BackColor = System.Drawing.Color.LightCyan
        TextBox2031.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2031.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer1Books"))
        TextBox2031.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2031.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox2031.Location = New System.Drawing.Point(208, 560)
        TextBox2031.MaxLength = 40
        TextBox2031.Name = "TextBox2031"
        TextBox2031.Size = New System.Drawing.Size(376, 20)
        TextBox2031.TabIndex = 2031
        TextBox2031.Text = ""
        '
        'Label169
        '
        Label169.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label169.Location = New System.Drawing.Point(56, 560)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(128, 20)
        Label169.TabIndex = 0
        Label169.Text = "【ﾄ.作成または確認した"
        Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Label170.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label170.Location = New System.Drawing.Point(48, 396)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(112, 20)
        Label170.TabIndex = 0
        Label170.Text = "(代表となる設計者) "
        Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2175
        '
        Mask2175.BackColor = System.Drawing.Color.LightCyan
        Mask2175.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask2175.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_2, "ConstMail"))
        Mask2175.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Mask2175.ImeMode = System.Windows.Forms.ImeMode.Off
        Mask2175.Location = New System.Drawing.Point(208, 3336)
        Mask2175.Name = "Mask2175"
        Mask2175.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Mask2175.Size = New System.Drawing.Size(72, 20)
        Mask2175.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothVertical, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Mask2175.TabIndex = 2175
        Mask2175.Value = ""
        '
        'Mask2127
        '
        Mask2127.BackColor = System.Drawing.Color.LightCyan
        Mask2127.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask2127.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Super1Mail"))
        Mask2127.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Mask2127.ImeMode = System.Windows.Forms.ImeMode.Off
        Mask2127.Location = New System.Drawing.Point(208, 2572)
        Mask2127.Name = "Mask2127"
        Mask2127.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Mask2127.Size = New System.Drawing.Size(72, 20)
        Mask2127.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothVertical, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Mask2127.TabIndex = 2127
        Mask2127.Value = ""
        '
        'Mask2089
        '
        Mask2089.BackColor = System.Drawing.Color.LightCyan
        Mask2089.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask2089.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Equip1Mail"))
        Mask2089.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Mask2089.ImeMode = System.Windows.Forms.ImeMode.Off
        Mask2089.Location = New System.Drawing.Point(208, 1804)
        Mask2089.Name = "Mask2089"
        Mask2089.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Mask2089.Size = New System.Drawing.Size(72, 20)
        Mask2089.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothVertical, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Mask2089.TabIndex = 2089
        Mask2089.Value = ""
        '
        'Mask2027
        '
        Mask2027.BackColor = System.Drawing.Color.LightCyan
        Mask2027.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask2027.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer1Mail"))
        Mask2027.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Mask2027.ImeMode = System.Windows.Forms.ImeMode.Off
        Mask2027.Location = New System.Drawing.Point(208, 500)
        Mask2027.Name = "Mask2027"
        Mask2027.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Mask2027.Size = New System.Drawing.Size(72, 20)
        Mask2027.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothVertical, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Mask2027.TabIndex = 2027
        Mask2027.Value = ""
        '
        'Mask2015
        '
        Mask2015.BackColor = System.Drawing.Color.LightCyan
        Mask2015.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask2015.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "RepreMail"))
        Mask2015.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Mask2015.ImeMode = System.Windows.Forms.ImeMode.Off
        Mask2015.Location = New System.Drawing.Point(208, 304)
        Mask2015.Name = "Mask2015"
        Mask2015.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Mask2015.Size = New System.Drawing.Size(72, 20)
        Mask2015.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothVertical, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Mask2015.TabIndex = 2015
        Mask2015.Value = ""
        '
        'Mask2003
        '
        Mask2003.BackColor = System.Drawing.Color.LightCyan
        Mask2003.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask2003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "OwnerMail"))
        Mask2003.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Mask2003.ImeMode = System.Windows.Forms.ImeMode.Off
        Mask2003.Location = New System.Drawing.Point(208, 148)
        Mask2003.Name = "Mask2003"
        Mask2003.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Mask2003.Size = New System.Drawing.Size(72, 20)
        Mask2003.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothVertical, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Mask2003.TabIndex = 2003
        Mask2003.Value = ""
        '
        'Edit2001
        '
        Edit2001.BackColor = System.Drawing.Color.LightCyan
        Edit2001.Cursor = System.Windows.Forms.Cursors.IBeam
        Edit2001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "OwnerName"))
        Edit2001.ImeMode = System.Windows.Forms.ImeMode.On
        Edit2001.Location = New System.Drawing.Point(208, 108)
        Edit2001.MaxLength = 32
        Edit2001.Name = "Edit2001"
        Edit2001.Size = New System.Drawing.Size(320, 20)
        Edit2001.TabIndex = 2001
        '
        'ListBox2231
        '
        ListBox2231.ContextMenu = ContextMenu2
        ListBox2231.Cursor = System.Windows.Forms.Cursors.Hand
        ListBox2231.DataSource = Me.dsShinsei
        ListBox2231.DisplayMember = "ShareTBL3.Name"
        ListBox2231.Location = New System.Drawing.Point(640, 560)
        ListBox2231.Name = "ListBox2231"
        ListBox2231.Size = New System.Drawing.Size(136, 134)
        ListBox2231.TabIndex = 0
        ListBox2231.TabStop = False
        ListBox2231.Visible = False
        '
        'ListBox2241
        '
        ListBox2241.ContextMenu = ContextMenu2
        ListBox2241.Cursor = System.Windows.Forms.Cursors.Hand
        ListBox2241.DataSource = Me.dsShinsei
        ListBox2241.DisplayMember = "ShareTBL4.Name"
        ListBox2241.Location = New System.Drawing.Point(640, 864)
        ListBox2241.Name = "ListBox2241"
        ListBox2241.Size = New System.Drawing.Size(136, 134)
        ListBox2241.TabIndex = 0
        ListBox2241.TabStop = False
        ListBox2241.Visible = False
        '
        'ListBox2211
        '
        ListBox2211.ContextMenu = ContextMenu2
        ListBox2211.Cursor = System.Windows.Forms.Cursors.Hand
        ListBox2211.DataSource = Me.dsShinsei
        ListBox2211.DisplayMember = "ShareTBL2.Name"
        ListBox2211.Location = New System.Drawing.Point(640, 368)
        ListBox2211.Name = "ListBox2211"
        ListBox2211.Size = New System.Drawing.Size(136, 134)
        ListBox2211.TabIndex = 0
        ListBox2211.TabStop = False
        ListBox2211.Visible = False
        '
        'ListBox2201
        '
        ListBox2201.ContextMenu = ContextMenu2
        ListBox2201.Cursor = System.Windows.Forms.Cursors.Hand
        ListBox2201.DataSource = Me.dsShinsei
        ListBox2201.DisplayMember = "ShareTBL1.Name"
        ListBox2201.Location = New System.Drawing.Point(640, 56)
        ListBox2201.Name = "ListBox2201"
        ListBox2201.Size = New System.Drawing.Size(320, 134)
        ListBox2201.TabIndex = 0
        ListBox2201.TabStop = False
        ListBox2201.Visible = False
        '
        'Button2316
        '
        Button2316.BackColor = System.Drawing.Color.Silver
        Button2316.Cursor = System.Windows.Forms.Cursors.Hand
        Button2316.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button2316.Location = New System.Drawing.Point(248, 3252)
        Button2316.Name = "Button2316"
        Button2316.Size = New System.Drawing.Size(40, 20)
        Button2316.TabIndex = 2316
        Button2316.TabStop = False
        Button2316.Text = "未定"
        '
        'TextBox2178
        '
        TextBox2178.BackColor = System.Drawing.Color.LightCyan
        TextBox2178.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2178.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_2, "ConstTel"))
        TextBox2178.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox2178.ImeMode = System.Windows.Forms.ImeMode.Off
        TextBox2178.Location = New System.Drawing.Point(208, 3376)
        TextBox2178.MaxLength = 15
        TextBox2178.Name = "TextBox2178"
        TextBox2178.Size = New System.Drawing.Size(120, 20)
        TextBox2178.TabIndex = 2178
        TextBox2178.Text = ""
        '
        'TextBox2174
        '
        TextBox2174.BackColor = System.Drawing.Color.LightCyan
        TextBox2174.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox2174.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_2, "ConstOfficeName"))
        TextBox2174.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

#End Region

End Class
