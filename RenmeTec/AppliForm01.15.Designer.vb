Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        Me.Mask2113.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip4Mail"))
        Me.Mask2113.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2113.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2113.Location = New System.Drawing.Point(208, 2332)
        Me.Mask2113.Name = "Mask2113"
        Me.Mask2113.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2113.Size = New System.Drawing.Size(72, 20)
        Me.Mask2113.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Mask2113.TabIndex = 2113
        Me.Mask2113.Value = ""
        '
        'TextBox2116
        '
        Me.TextBox2116.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2116.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip4Tel"))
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
        Me.ComboBox2114.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip4Address1"))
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
        Me.TextBox2115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip4Address2"))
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
        Me.TextBox2112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip4OfficeName"))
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
        Me.TextBox2111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip4Name"))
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
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(56, 2312)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(72, 20)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "【ﾛ.勤務先】"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(56, 2292)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(80, 20)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "【ｲ.氏　　名】"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2117
        '
        Me.TextBox2117.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2117.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2117.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip4Num"))
        Me.TextBox2117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2117.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2117.Location = New System.Drawing.Point(208, 2392)
        Me.TextBox2117.MaxLength = 20
        Me.TextBox2117.Name = "TextBox2117"
        Me.TextBox2117.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2117.TabIndex = 2117
        Me.TextBox2117.Text = ""
        '
        'Button2309
        '
        Me.Button2309.BackColor = System.Drawing.Color.Silver
        Me.Button2309.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2309.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2309.Location = New System.Drawing.Point(328, 2092)
        Me.Button2309.Name = "Button2309"
        Me.Button2309.Size = New System.Drawing.Size(40, 20)
        Me.Button2309.TabIndex = 2309
        Me.Button2309.TabStop = False
        Me.Button2309.Text = "選択"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(48, 2092)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(288, 20)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "(その他の建築設備の設計に関し意見を聴いた者２) "
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2110
        '
        Me.TextBox2110.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip3Books"))
        Me.TextBox2110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2110.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2110.Location = New System.Drawing.Point(208, 2236)
        Me.TextBox2110.MaxLength = 40
        Me.TextBox2110.Name = "TextBox2110"
        Me.TextBox2110.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2110.TabIndex = 2110
        Me.TextBox2110.Text = ""
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(56, 2236)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(160, 20)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "【ﾄ.意見を聞いた設計図書】"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(56, 2216)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(88, 20)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "【ﾍ.登録番号】"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2105
        '
        Me.Mask2105.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip3Mail"))
        Me.Mask2105.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2105.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2105.Location = New System.Drawing.Point(208, 2156)
        Me.Mask2105.Name = "Mask2105"
        Me.Mask2105.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2105.Size = New System.Drawing.Size(72, 20)
        Me.Mask2105.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Mask2105.TabIndex = 2105
        Me.Mask2105.Value = ""
        '
        'TextBox2108
        '
        Me.TextBox2108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip3Tel"))
        Me.TextBox2108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2108.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2108.Location = New System.Drawing.Point(208, 2196)
        Me.TextBox2108.MaxLength = 15
        Me.TextBox2108.Name = "TextBox2108"
        Me.TextBox2108.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2108.TabIndex = 2108
        Me.TextBox2108.Text = ""
        '
        'ComboBox2106
        '
        Me.ComboBox2106.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2106.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip3Address1"))
        Me.ComboBox2106.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2106.Location = New System.Drawing.Point(208, 2176)
        Me.ComboBox2106.MaxLength = 4
        Me.ComboBox2106.Name = "ComboBox2106"
        Me.ComboBox2106.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2106.TabIndex = 2106
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(32, 2260)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox6.TabIndex = 439
        Me.PictureBox6.TabStop = False
        '
        'TextBox2107
        '
        Me.TextBox2107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip3Address2"))
        Me.TextBox2107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2107.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2107.Location = New System.Drawing.Point(296, 2176)
        Me.TextBox2107.MaxLength = 50
        Me.TextBox2107.Name = "TextBox2107"
        Me.TextBox2107.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2107.TabIndex = 2107
        Me.TextBox2107.Text = ""
        '
        'TextBox2104
        '
        Me.TextBox2104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip3OfficeName"))
        Me.TextBox2104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2104.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2104.Location = New System.Drawing.Point(208, 2136)
        Me.TextBox2104.MaxLength = 30
        Me.TextBox2104.Name = "TextBox2104"
        Me.TextBox2104.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2104.TabIndex = 2104
        Me.TextBox2104.Text = ""
        '
        'TextBox2103
        '
        Me.TextBox2103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip3Name"))
        Me.TextBox2103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2103.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2103.Location = New System.Drawing.Point(208, 2116)
        Me.TextBox2103.MaxLength = 10
        Me.TextBox2103.Name = "TextBox2103"
        Me.TextBox2103.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2103.TabIndex = 2103
        Me.TextBox2103.Text = ""
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(56, 2196)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(88, 20)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "【ﾎ.電話番号】"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(56, 2176)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(80, 20)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "【ﾆ.住　　所】"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(56, 2156)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(88, 20)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "【ﾊ.郵便番号】"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(56, 2136)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(72, 20)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "【ﾛ.勤務先】"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(56, 2116)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(80, 20)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "【ｲ.氏　　名】"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2109
        '
        Me.TextBox2109.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip3Num"))
        Me.TextBox2109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2109.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2109.Location = New System.Drawing.Point(208, 2216)
        Me.TextBox2109.MaxLength = 20
        Me.TextBox2109.Name = "TextBox2109"
        Me.TextBox2109.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2109.TabIndex = 2109
        Me.TextBox2109.Text = ""
        '
        'Button2308
        '
        Me.Button2308.BackColor = System.Drawing.Color.Silver
        Me.Button2308.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2308.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2308.Location = New System.Drawing.Point(328, 1916)
        Me.Button2308.Name = "Button2308"
        Me.Button2308.Size = New System.Drawing.Size(40, 20)
        Me.Button2308.TabIndex = 2308
        Me.Button2308.TabStop = False
        Me.Button2308.Text = "選択"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(48, 1916)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(288, 20)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "(その他の建築設備の設計に関し意見を聴いた者１) "
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2102
        '
        Me.TextBox2102.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip2Books"))
        Me.TextBox2102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2102.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2102.Location = New System.Drawing.Point(208, 2060)
        Me.TextBox2102.MaxLength = 40
        Me.TextBox2102.Name = "TextBox2102"
        Me.TextBox2102.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2102.TabIndex = 2102
        Me.TextBox2102.Text = ""
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(56, 2060)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(160, 20)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "【ﾄ.意見を聞いた設計図書】"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(56, 2040)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(88, 20)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "【ﾍ.登録番号】"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2097
        '
        Me.Mask2097.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2097.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2097.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip2Mail"))
        Me.Mask2097.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2097.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2097.Location = New System.Drawing.Point(208, 1980)
        Me.Mask2097.Name = "Mask2097"
        Me.Mask2097.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2097.Size = New System.Drawing.Size(72, 20)
        Me.Mask2097.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Mask2097.TabIndex = 2097
        Me.Mask2097.Value = ""
        '
        'TextBox2100
        '
        Me.TextBox2100.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip2Tel"))
        Me.TextBox2100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2100.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2100.Location = New System.Drawing.Point(208, 2020)
        Me.TextBox2100.MaxLength = 15
        Me.TextBox2100.Name = "TextBox2100"
        Me.TextBox2100.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2100.TabIndex = 2100
        Me.TextBox2100.Text = ""
        '
        'ComboBox2098
        '
        Me.ComboBox2098.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2098.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2098.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip2Address1"))
        Me.ComboBox2098.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2098.Location = New System.Drawing.Point(208, 2000)
        Me.ComboBox2098.MaxLength = 4
        Me.ComboBox2098.Name = "ComboBox2098"
        Me.ComboBox2098.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2098.TabIndex = 2098
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(32, 2084)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox5.TabIndex = 421
        Me.PictureBox5.TabStop = False
        '
        'TextBox2099
        '
        Me.TextBox2099.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2099.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2099.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip2Address2"))
        Me.TextBox2099.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2099.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2099.Location = New System.Drawing.Point(296, 2000)
        Me.TextBox2099.MaxLength = 50
        Me.TextBox2099.Name = "TextBox2099"
        Me.TextBox2099.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2099.TabIndex = 2099
        Me.TextBox2099.Text = ""
        '
        'TextBox2096
        '
        Me.TextBox2096.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2096.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2096.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip2OfficeName"))
        Me.TextBox2096.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2096.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2096.Location = New System.Drawing.Point(208, 1960)
        Me.TextBox2096.MaxLength = 30
        Me.TextBox2096.Name = "TextBox2096"
        Me.TextBox2096.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2096.TabIndex = 2096
        Me.TextBox2096.Text = ""
        '
        'TextBox2095
        '
        Me.TextBox2095.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2095.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2095.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip2Name"))
        Me.TextBox2095.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2095.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2095.Location = New System.Drawing.Point(208, 1940)
        Me.TextBox2095.MaxLength = 10
        Me.TextBox2095.Name = "TextBox2095"
        Me.TextBox2095.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2095.TabIndex = 2095
        Me.TextBox2095.Text = ""
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(56, 2020)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(88, 20)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "【ﾎ.電話番号】"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(56, 2000)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 20)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "【ﾆ.住　　所】"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(56, 1980)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(88, 20)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "【ﾊ.郵便番号】"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(56, 1960)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(72, 20)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "【ﾛ.勤務先】"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(56, 1940)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(80, 20)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "【ｲ.氏　　名】"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2101
        '
        Me.TextBox2101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip2Num"))
        Me.TextBox2101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2101.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2101.Location = New System.Drawing.Point(208, 2040)
        Me.TextBox2101.MaxLength = 20
        Me.TextBox2101.Name = "TextBox2101"
        Me.TextBox2101.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2101.TabIndex = 2101
        Me.TextBox2101.Text = ""
        '
        'Button2307
        '
        Me.Button2307.BackColor = System.Drawing.Color.Silver
        Me.Button2307.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2307.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2307.Location = New System.Drawing.Point(328, 1740)
        Me.Button2307.Name = "Button2307"
        Me.Button2307.Size = New System.Drawing.Size(40, 20)
        Me.Button2307.TabIndex = 2307
        Me.Button2307.TabStop = False
        Me.Button2307.Text = "選択"
        '
        'Button2306
        '
        Me.Button2306.BackColor = System.Drawing.Color.Silver
        Me.Button2306.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2306.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2306.Location = New System.Drawing.Point(208, 1044)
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
        Me.Button2305.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2305.Location = New System.Drawing.Point(208, 828)
        Me.Button2305.Name = "Button2305"
        Me.Button2305.Size = New System.Drawing.Size(40, 20)
        Me.Button2305.TabIndex = 2305
        Me.Button2305.TabStop = False
        Me.Button2305.Text = "選択"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(48, 828)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 20)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "(その他の設計者２) "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(48, 1044)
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
        Me.Button2304.Location = New System.Drawing.Point(208, 612)
        Me.Button2304.Name = "Button2304"
        Me.Button2304.Size = New System.Drawing.Size(40, 20)
        Me.Button2304.TabIndex = 2304
        Me.Button2304.TabStop = False
        Me.Button2304.Text = "選択"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(48, 1740)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(288, 20)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "(代表となる建築設備の設計に関し意見を聴いた者) "
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2094
        '
        Me.TextBox2094.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2094.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2094.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip1Books"))
        Me.TextBox2094.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2094.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2094.Location = New System.Drawing.Point(208, 1884)
        Me.TextBox2094.MaxLength = 40
        Me.TextBox2094.Name = "TextBox2094"
        Me.TextBox2094.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2094.TabIndex = 2094
        Me.TextBox2094.Text = ""
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(56, 1884)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(160, 20)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "【ﾄ.意見を聞いた設計図書】"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(56, 1864)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(88, 20)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "【ﾍ.登録番号】"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2066
        '
        Me.Mask2066.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2066.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2066.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer4Mail"))
        Me.Mask2066.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2066.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2066.Location = New System.Drawing.Point(208, 1148)
        Me.Mask2066.Name = "Mask2066"
        Me.Mask2066.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2066.Size = New System.Drawing.Size(72, 20)
        Me.Mask2066.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Mask2066.TabIndex = 2066
        Me.Mask2066.Value = ""
        '
        'TextBox2068
        '
        Me.TextBox2068.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2068.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2068.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer4Address2"))
        Me.TextBox2068.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2068.ImeMode = System.Windows.Forms.ImeMode.On
    End Sub
End Class
