Partial Public Class AppliForm05
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(48, 768)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 20)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "(その他の設計者２) "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(48, 964)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(112, 20)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "(その他の設計者３) "
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2304
        '
        Me.Button2304.BackColor = System.Drawing.Color.Silver
        Me.Button2304.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2304.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2304.Location = New System.Drawing.Point(208, 572)
        Me.Button2304.Name = "Button2304"
        Me.Button2304.Size = New System.Drawing.Size(40, 20)
        Me.Button2304.TabIndex = 2304
        Me.Button2304.TabStop = False
        Me.Button2304.Text = "選択"
        '
        'Mask2066
        '
        Me.Mask2066.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2066.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2066.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Mail"))
        Me.Mask2066.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2066.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2066.Location = New System.Drawing.Point(208, 1068)
        Me.Mask2066.Name = "Mask2066"
        Me.Mask2066.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2066.Size = New System.Drawing.Size(72, 20)
        Me.Mask2066.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2066.TabIndex = 2066
        Me.Mask2066.Value = ""
        '
        'TextBox2068
        '
        Me.TextBox2068.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2068.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2068.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Address2"))
        Me.TextBox2068.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2068.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2068.Location = New System.Drawing.Point(304, 1088)
        Me.TextBox2068.MaxLength = 50
        Me.TextBox2068.Name = "TextBox2068"
        Me.TextBox2068.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2068.TabIndex = 2068
        Me.TextBox2068.Text = ""
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(596, 1028)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 20)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "号"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2064
        '
        Me.TextBox2064.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2064.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2064.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Num2"))
        Me.TextBox2064.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2064.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2064.Location = New System.Drawing.Point(512, 1028)
        Me.TextBox2064.MaxLength = 10
        Me.TextBox2064.Name = "TextBox2064"
        Me.TextBox2064.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2064.TabIndex = 2064
        Me.TextBox2064.Text = ""
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(440, 1028)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 20)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "知事登録第"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(268, 1028)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(88, 20)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "建築士事務所"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2061
        '
        Me.TextBox2061.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2061.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2061.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Name"))
        Me.TextBox2061.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2061.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2061.Location = New System.Drawing.Point(208, 1008)
        Me.TextBox2061.MaxLength = 10
        Me.TextBox2061.Name = "TextBox2061"
        Me.TextBox2061.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2061.TabIndex = 2061
        Me.TextBox2061.Text = ""
        '
        'TextBox2060
        '
        Me.TextBox2060.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2060.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2060.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Num1"))
        Me.TextBox2060.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2060.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2060.Location = New System.Drawing.Point(512, 988)
        Me.TextBox2060.MaxLength = 10
        Me.TextBox2060.Name = "TextBox2060"
        Me.TextBox2060.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2060.TabIndex = 2060
        Me.TextBox2060.Text = ""
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(466, 988)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 20)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "登録第"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(268, 988)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 20)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "建築士"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(32, 1152)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox4.TabIndex = 395
        Me.PictureBox4.TabStop = False
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(56, 1028)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(128, 20)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "【ﾊ.建築士事務所名】"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(56, 1108)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(88, 20)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "【ﾍ.電話番号】"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(56, 1088)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 20)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "【ﾎ.所在地】"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(56, 1068)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(88, 20)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "【ﾆ.郵便番号】"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(56, 1008)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 20)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "【ﾛ.氏　　名】"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(56, 988)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 20)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "【ｲ.資　　格】"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2065
        '
        Me.TextBox2065.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2065.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2065.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4OfficeName"))
        Me.TextBox2065.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2065.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2065.Location = New System.Drawing.Point(208, 1048)
        Me.TextBox2065.MaxLength = 30
        Me.TextBox2065.Name = "TextBox2065"
        Me.TextBox2065.Size = New System.Drawing.Size(408, 20)
        Me.TextBox2065.TabIndex = 2065
        Me.TextBox2065.Text = ""
        '
        'ComboBox2063
        '
        Me.ComboBox2063.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2063.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2063.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Regist2"))
        Me.ComboBox2063.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2063.Location = New System.Drawing.Point(360, 1028)
        Me.ComboBox2063.MaxLength = 4
        Me.ComboBox2063.Name = "ComboBox2063"
        Me.ComboBox2063.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2063.TabIndex = 2063
        '
        'ComboBox2059
        '
        Me.ComboBox2059.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2059.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2059.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Regist1"))
        Me.ComboBox2059.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2059.Location = New System.Drawing.Point(360, 988)
        Me.ComboBox2059.MaxLength = 6
        Me.ComboBox2059.Name = "ComboBox2059"
        Me.ComboBox2059.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2059.TabIndex = 2059
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(596, 988)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 20)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "号"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2062
        '
        Me.ComboBox2062.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2062.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2062.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Office"))
        Me.ComboBox2062.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2062.Location = New System.Drawing.Point(208, 1028)
        Me.ComboBox2062.MaxLength = 2
        Me.ComboBox2062.Name = "ComboBox2062"
        Me.ComboBox2062.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2062.TabIndex = 2062
        '
        'TextBox2070
        '
        Me.TextBox2070.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2070.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2070.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Books"))
        Me.TextBox2070.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2070.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2070.Location = New System.Drawing.Point(208, 1128)
        Me.TextBox2070.MaxLength = 40
        Me.TextBox2070.Name = "TextBox2070"
        Me.TextBox2070.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2070.TabIndex = 2070
        Me.TextBox2070.Text = ""
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(56, 1128)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(128, 20)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "【ﾄ.作成した設計図書】"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2058
        '
        Me.ComboBox2058.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2058.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2058.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Quolification"))
        Me.ComboBox2058.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2058.Location = New System.Drawing.Point(208, 988)
        Me.ComboBox2058.MaxLength = 2
        Me.ComboBox2058.Name = "ComboBox2058"
        Me.ComboBox2058.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2058.TabIndex = 2058
        '
        'TextBox2069
        '
        Me.TextBox2069.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2069.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2069.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Tel"))
        Me.TextBox2069.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2069.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2069.Location = New System.Drawing.Point(208, 1108)
        Me.TextBox2069.MaxLength = 15
        Me.TextBox2069.Name = "TextBox2069"
        Me.TextBox2069.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2069.TabIndex = 2069
        Me.TextBox2069.Text = ""
        '
        'ComboBox2067
        '
        Me.ComboBox2067.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2067.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2067.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer4Address1"))
        Me.ComboBox2067.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2067.Location = New System.Drawing.Point(208, 1088)
        Me.ComboBox2067.MaxLength = 4
        Me.ComboBox2067.Name = "ComboBox2067"
        Me.ComboBox2067.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2067.TabIndex = 2067
        '
        'Mask2053
        '
        Me.Mask2053.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2053.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2053.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Mail"))
        Me.Mask2053.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2053.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2053.Location = New System.Drawing.Point(208, 872)
        Me.Mask2053.Name = "Mask2053"
        Me.Mask2053.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2053.Size = New System.Drawing.Size(72, 20)
        Me.Mask2053.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2053.TabIndex = 2053
        Me.Mask2053.Value = ""
        '
        'TextBox2055
        '
        Me.TextBox2055.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2055.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2055.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Address2"))
        Me.TextBox2055.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2055.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2055.Location = New System.Drawing.Point(304, 892)
        Me.TextBox2055.MaxLength = 50
        Me.TextBox2055.Name = "TextBox2055"
        Me.TextBox2055.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2055.TabIndex = 2055
        Me.TextBox2055.Text = ""
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(596, 832)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 20)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "号"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2051
        '
        Me.TextBox2051.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2051.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2051.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Num2"))
        Me.TextBox2051.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2051.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2051.Location = New System.Drawing.Point(512, 832)
        Me.TextBox2051.MaxLength = 10
        Me.TextBox2051.Name = "TextBox2051"
        Me.TextBox2051.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2051.TabIndex = 2051
        Me.TextBox2051.Text = ""
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(440, 832)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 20)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "知事登録第"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(268, 832)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "建築士事務所"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2048
        '
        Me.TextBox2048.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2048.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2048.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Name"))
        Me.TextBox2048.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2048.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2048.Location = New System.Drawing.Point(208, 812)
        Me.TextBox2048.MaxLength = 10
        Me.TextBox2048.Name = "TextBox2048"
        Me.TextBox2048.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2048.TabIndex = 2048
        Me.TextBox2048.Text = ""
        '
        'TextBox2047
        '
        Me.TextBox2047.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2047.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2047.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Num1"))
        Me.TextBox2047.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2047.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2047.Location = New System.Drawing.Point(512, 792)
        Me.TextBox2047.MaxLength = 10
        Me.TextBox2047.Name = "TextBox2047"
        Me.TextBox2047.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2047.TabIndex = 2047
        Me.TextBox2047.Text = ""
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(466, 792)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "登録第"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(268, 792)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 20)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "建築士"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(32, 956)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox3.TabIndex = 368
        Me.PictureBox3.TabStop = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(56, 832)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(128, 20)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "【ﾊ.建築士事務所名】"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(56, 912)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 20)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "【ﾍ.電話番号】"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(56, 892)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 20)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "【ﾎ.所在地】"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(56, 872)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 20)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "【ﾆ.郵便番号】"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(56, 812)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 20)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "【ﾛ.氏　　名】"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(56, 792)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 20)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "【ｲ.資　　格】"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2052
        '
        Me.TextBox2052.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2052.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2052.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3OfficeName"))
        Me.TextBox2052.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2052.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2052.Location = New System.Drawing.Point(208, 852)
        Me.TextBox2052.MaxLength = 30
        Me.TextBox2052.Name = "TextBox2052"
        Me.TextBox2052.Size = New System.Drawing.Size(408, 20)
        Me.TextBox2052.TabIndex = 2052
        Me.TextBox2052.Text = ""
        '
        'ComboBox2050
        '
        Me.ComboBox2050.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2050.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2050.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Regist2"))
        Me.ComboBox2050.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2050.Location = New System.Drawing.Point(360, 832)
        Me.ComboBox2050.MaxLength = 4
        Me.ComboBox2050.Name = "ComboBox2050"
        Me.ComboBox2050.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2050.TabIndex = 2050
        '
        'ComboBox2046
        '
        Me.ComboBox2046.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2046.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2046.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Regist1"))
        Me.ComboBox2046.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2046.Location = New System.Drawing.Point(360, 792)
        Me.ComboBox2046.MaxLength = 6
        Me.ComboBox2046.Name = "ComboBox2046"
        Me.ComboBox2046.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2046.TabIndex = 2046
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(596, 792)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 20)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "号"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2049
        '
        Me.ComboBox2049.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2049.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2049.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Office"))
        Me.ComboBox2049.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2049.Location = New System.Drawing.Point(208, 832)
        Me.ComboBox2049.MaxLength = 2
        Me.ComboBox2049.Name = "ComboBox2049"
        Me.ComboBox2049.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2049.TabIndex = 2049
        '
        'TextBox2057
        '
        Me.TextBox2057.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2057.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2057.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Books"))
        Me.TextBox2057.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2057.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2057.Location = New System.Drawing.Point(208, 932)
        Me.TextBox2057.MaxLength = 40
        Me.TextBox2057.Name = "TextBox2057"
        Me.TextBox2057.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2057.TabIndex = 2057
        Me.TextBox2057.Text = ""
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(56, 932)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(128, 20)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "【ﾄ.作成した設計図書】"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2045
        '
        Me.ComboBox2045.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2045.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2045.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Quolification"))
        Me.ComboBox2045.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2045.Location = New System.Drawing.Point(208, 792)
        Me.ComboBox2045.MaxLength = 2
        Me.ComboBox2045.Name = "ComboBox2045"
        Me.ComboBox2045.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2045.TabIndex = 2045
        '
        'TextBox2056
        '
        Me.TextBox2056.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2056.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2056.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Tel"))
        Me.TextBox2056.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2056.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2056.Location = New System.Drawing.Point(208, 912)
        Me.TextBox2056.MaxLength = 15
        Me.TextBox2056.Name = "TextBox2056"
        Me.TextBox2056.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2056.TabIndex = 2056
        Me.TextBox2056.Text = ""
        '
        'ComboBox2054
        '
        Me.ComboBox2054.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2054.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2054.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer3Address1"))
        Me.ComboBox2054.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2054.Location = New System.Drawing.Point(208, 892)
        Me.ComboBox2054.MaxLength = 4
        Me.ComboBox2054.Name = "ComboBox2054"
        Me.ComboBox2054.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2054.TabIndex = 2054
        '
        'Mask2040
        '
        Me.Mask2040.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2040.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2040.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer2Mail"))
        Me.Mask2040.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2040.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2040.Location = New System.Drawing.Point(208, 676)
        Me.Mask2040.Name = "Mask2040"
        Me.Mask2040.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2040.Size = New System.Drawing.Size(72, 20)
        Me.Mask2040.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2040.TabIndex = 2040
        Me.Mask2040.Value = ""
        '
        'TextBox2031
        '
        Me.TextBox2031.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2031.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2031.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "Designer1Books"))
        Me.TextBox2031.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2031.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2031.Location = New System.Drawing.Point(208, 540)
        Me.TextBox2031.MaxLength = 40
        Me.TextBox2031.Name = "TextBox2031"
        Me.TextBox2031.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2031.TabIndex = 2031
        Me.TextBox2031.Text = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(56, 540)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "【ﾄ.作成した設計図書】"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 376)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "(代表となる設計者) "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2075
        '
        Me.Mask2075.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2075.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2075.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "ConstMail"))
        Me.Mask2075.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2075.ImeMode = System.Windows.Forms.ImeMode.Off
    End Sub

End Class
