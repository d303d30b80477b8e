Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'PictureBox201
        '
        Me.PictureBox201.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox201.TabIndex = 9
        Me.PictureBox201.TabStop = False
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(32, 64)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(72, 20)
        Me.Label203.TabIndex = 0
        Me.Label203.Text = "【1.建築主】"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(40, 32)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(104, 20)
        Me.Label202.TabIndex = 0
        Me.Label202.Text = "建築主等の概要"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1201
        '
        Me.Label1201.AutoSize = True
        Me.Label1201.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1201.Location = New System.Drawing.Point(320, 8)
        Me.Label1201.Name = "Label1201"
        Me.Label1201.Size = New System.Drawing.Size(61, 18)
        Me.Label1201.TabIndex = 0
        Me.Label1201.Text = "(第二面)"
        '
        'Mask1
        '
        Me.Mask1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask1.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask1.Location = New System.Drawing.Point(208, 290)
        Me.Mask1.Name = "Mask1"
        Me.Mask1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask1.Size = New System.Drawing.Size(72, 20)
        Me.Mask1.TabIndex = 227
        Me.Mask1.Value = ""
        '
        'TextBox2042
        '
        Me.TextBox2042.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2042.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2042.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Address2"))
        Me.TextBox2042.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2042.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2042.Location = New System.Drawing.Point(304, 736)
        Me.TextBox2042.MaxLength = 50
        Me.TextBox2042.Name = "TextBox2042"
        Me.TextBox2042.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2042.TabIndex = 2042
        Me.TextBox2042.Text = ""
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(596, 676)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "号"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2038
        '
        Me.TextBox2038.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2038.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2038.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Num2"))
        Me.TextBox2038.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2038.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2038.Location = New System.Drawing.Point(512, 676)
        Me.TextBox2038.MaxLength = 10
        Me.TextBox2038.Name = "TextBox2038"
        Me.TextBox2038.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2038.TabIndex = 2038
        Me.TextBox2038.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(440, 676)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "知事登録第"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(268, 676)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "建築士事務所"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2035
        '
        Me.TextBox2035.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2035.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2035.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Name"))
        Me.TextBox2035.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2035.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2035.Location = New System.Drawing.Point(208, 656)
        Me.TextBox2035.MaxLength = 10
        Me.TextBox2035.Name = "TextBox2035"
        Me.TextBox2035.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2035.TabIndex = 2035
        Me.TextBox2035.Text = ""
        '
        'TextBox2034
        '
        Me.TextBox2034.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2034.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2034.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Num1"))
        Me.TextBox2034.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2034.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2034.Location = New System.Drawing.Point(512, 636)
        Me.TextBox2034.MaxLength = 10
        Me.TextBox2034.Name = "TextBox2034"
        Me.TextBox2034.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2034.TabIndex = 2034
        Me.TextBox2034.Text = ""
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(466, 636)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 20)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "登録第"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(268, 636)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "建築士"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(48, 612)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 20)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "(その他の設計者１) "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(32, 820)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox2.TabIndex = 245
        Me.PictureBox2.TabStop = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(56, 676)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "【ﾊ.建築士事務所名】"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(56, 756)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "【ﾍ.電話番号】"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(56, 736)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "【ﾎ.所在地】"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(56, 716)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "【ﾆ.郵便番号】"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(56, 656)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "【ﾛ.氏　　名】"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(56, 636)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "【ｲ.資　　格】"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2039
        '
        Me.TextBox2039.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2039.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2039.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2OfficeName"))
        Me.TextBox2039.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2039.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2039.Location = New System.Drawing.Point(208, 696)
        Me.TextBox2039.MaxLength = 30
        Me.TextBox2039.Name = "TextBox2039"
        Me.TextBox2039.Size = New System.Drawing.Size(408, 20)
        Me.TextBox2039.TabIndex = 2039
        Me.TextBox2039.Text = ""
        '
        'ComboBox2037
        '
        Me.ComboBox2037.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2037.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2037.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Regist2"))
        Me.ComboBox2037.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2037.Location = New System.Drawing.Point(360, 676)
        Me.ComboBox2037.MaxLength = 4
        Me.ComboBox2037.Name = "ComboBox2037"
        Me.ComboBox2037.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2037.TabIndex = 2037
        '
        'ComboBox2033
        '
        Me.ComboBox2033.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2033.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2033.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Regist1"))
        Me.ComboBox2033.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2033.Location = New System.Drawing.Point(360, 636)
        Me.ComboBox2033.MaxLength = 6
        Me.ComboBox2033.Name = "ComboBox2033"
        Me.ComboBox2033.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2033.TabIndex = 2033
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(596, 636)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "号"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2036
        '
        Me.ComboBox2036.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2036.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2036.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Office"))
        Me.ComboBox2036.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2036.Location = New System.Drawing.Point(208, 676)
        Me.ComboBox2036.MaxLength = 2
        Me.ComboBox2036.Name = "ComboBox2036"
        Me.ComboBox2036.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2036.TabIndex = 2036
        '
        'TextBox2044
        '
        Me.TextBox2044.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2044.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2044.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Books"))
        Me.TextBox2044.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2044.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2044.Location = New System.Drawing.Point(208, 776)
        Me.TextBox2044.MaxLength = 40
        Me.TextBox2044.Name = "TextBox2044"
        Me.TextBox2044.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2044.TabIndex = 2044
        Me.TextBox2044.Text = ""
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(56, 776)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "【ﾄ.作成または確認した"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2032
        '
        Me.ComboBox2032.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2032.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2032.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Quolification"))
        Me.ComboBox2032.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2032.Location = New System.Drawing.Point(208, 636)
        Me.ComboBox2032.MaxLength = 2
        Me.ComboBox2032.Name = "ComboBox2032"
        Me.ComboBox2032.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2032.TabIndex = 2032
        '
        'TextBox2043
        '
        Me.TextBox2043.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2043.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2043.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Tel"))
        Me.TextBox2043.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2043.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2043.Location = New System.Drawing.Point(208, 756)
        Me.TextBox2043.MaxLength = 15
        Me.TextBox2043.Name = "TextBox2043"
        Me.TextBox2043.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2043.TabIndex = 2043
        Me.TextBox2043.Text = ""
        '
        'ComboBox2041
        '
        Me.ComboBox2041.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2041.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2041.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer2Address1"))
        Me.ComboBox2041.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2041.Location = New System.Drawing.Point(208, 736)
        Me.ComboBox2041.MaxLength = 4
        Me.ComboBox2041.Name = "ComboBox2041"
        Me.ComboBox2041.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2041.TabIndex = 2041
        '
        'Mask2
        '
        Me.Mask2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2.Location = New System.Drawing.Point(208, 321)
        Me.Mask2.Name = "Mask2"
        Me.Mask2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2.Size = New System.Drawing.Size(72, 20)
        Me.Mask2.TabIndex = 227
        Me.Mask2.Value = ""
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(56, 326)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(88, 20)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "【ﾎ.電話番号】"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2093
        '
        Me.TextBox2093.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2093.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2093.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip1Num"))
        Me.TextBox2093.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2093.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2093.Location = New System.Drawing.Point(208, 1864)
        Me.TextBox2093.MaxLength = 20
        Me.TextBox2093.Name = "TextBox2093"
        Me.TextBox2093.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2093.TabIndex = 2093
        Me.TextBox2093.Text = ""
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(56, 326)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 20)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "【ﾎ.電話番号】"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Me.Label168.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.Location = New System.Drawing.Point(56, 1388)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(64, 20)
        Me.Label168.TabIndex = 0
        Me.Label168.Text = "【ｲ. 氏名】"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.Location = New System.Drawing.Point(56, 1408)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(240, 20)
        Me.Label169.TabIndex = 0
        Me.Label169.Text = "【ﾛ. 資格】　構造設計一級建築士交付第"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2073
        '
        Me.TextBox2073.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2073.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2073.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer6Name"))
        Me.TextBox2073.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2073.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2073.Location = New System.Drawing.Point(208, 1388)
        Me.TextBox2073.MaxLength = 32
        Me.TextBox2073.Name = "TextBox2073"
        Me.TextBox2073.Size = New System.Drawing.Size(320, 20)
        Me.TextBox2073.TabIndex = 2073
        Me.TextBox2073.Text = ""
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.Location = New System.Drawing.Point(368, 1408)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(16, 20)
        Me.Label170.TabIndex = 0
        Me.Label170.Text = "号"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.Location = New System.Drawing.Point(56, 1468)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(240, 20)
        Me.Label158.TabIndex = 0
        Me.Label158.Text = "【ﾛ. 資格】　設備設計一級建築士交付第"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2075
        '
        Me.TextBox2075.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2075.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2075.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer7Name1"))
        Me.TextBox2075.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2075.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2075.Location = New System.Drawing.Point(208, 1448)
        Me.TextBox2075.MaxLength = 32
        Me.TextBox2075.Name = "TextBox2075"
        Me.TextBox2075.Size = New System.Drawing.Size(320, 20)
        Me.TextBox2075.TabIndex = 2075
        Me.TextBox2075.Text = ""
        '
        'Label171
        '
        Me.Label171.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.Location = New System.Drawing.Point(368, 1468)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(16, 20)
        Me.Label171.TabIndex = 0
        Me.Label171.Text = "号"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel30
        '
        Me.Panel30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel30.AutoScroll = True
        Me.Panel30.AutoScrollMinSize = New System.Drawing.Size(0, 1530)
        Me.Panel30.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.TextBox3089)
        Me.Panel30.Controls.Add(Me.Button3004)
        Me.Panel30.Controls.Add(Me.Button3008)
        Me.Panel30.Controls.Add(Me.Button3007)
        Me.Panel30.Controls.Add(Me.Label5)
        Me.Panel30.Controls.Add(Me.Label4)
        Me.Panel30.Controls.Add(Me.Button3013)
        Me.Panel30.Controls.Add(Me.Button3011)
        Me.Panel30.Controls.Add(Me.Button3009)
        Me.Panel30.Controls.Add(Me.Label3)
        Me.Panel30.Controls.Add(Me.Label2)
        Me.Panel30.Controls.Add(Me.Label1)
        Me.Panel30.Controls.Add(Me.Number3080)
        Me.Panel30.Controls.Add(Me.Number3079)
        Me.Panel30.Controls.Add(Me.Number3078)
        Me.Panel30.Controls.Add(Me.Number3077)
        Me.Panel30.Controls.Add(Me.Number3076)
        Me.Panel30.Controls.Add(Me.Number3075)
        Me.Panel30.Controls.Add(Me.Number3074)
        Me.Panel30.Controls.Add(Me.Number3073)
        Me.Panel30.Controls.Add(Me.Number3072)
        Me.Panel30.Controls.Add(Me.Number3071)
        Me.Panel30.Controls.Add(Me.Number3070)
        Me.Panel30.Controls.Add(Me.Number3067)
        Me.Panel30.Controls.Add(Me.Number3064)
        Me.Panel30.Controls.Add(Me.Number3061)
        Me.Panel30.Controls.Add(Me.Number3058)
        Me.Panel30.Controls.Add(Me.Number3069)
        Me.Panel30.Controls.Add(Me.Number3068)
        Me.Panel30.Controls.Add(Me.Number3066)
        Me.Panel30.Controls.Add(Me.Number3065)
        Me.Panel30.Controls.Add(Me.Number3063)
        Me.Panel30.Controls.Add(Me.Number3062)
        Me.Panel30.Controls.Add(Me.Number3060)
        Me.Panel30.Controls.Add(Me.Number3059)
        Me.Panel30.Controls.Add(Me.Number3057)
        Me.Panel30.Controls.Add(Me.Number3056)
        Me.Panel30.Controls.Add(Me.Number3055)
        Me.Panel30.Controls.Add(Me.Number3054)
        Me.Panel30.Controls.Add(Me.Number3053)
        Me.Panel30.Controls.Add(Me.Number3052)
        Me.Panel30.Controls.Add(Me.Number3041)
        Me.Panel30.Controls.Add(Me.Number3040)
        Me.Panel30.Controls.Add(Me.Number3039)
        Me.Panel30.Controls.Add(Me.Number3038)
        Me.Panel30.Controls.Add(Me.Number3037)
        Me.Panel30.Controls.Add(Me.Number3036)
        Me.Panel30.Controls.Add(Me.Number3035)
        Me.Panel30.Controls.Add(Me.Number3034)
        Me.Panel30.Controls.Add(Me.Number3033)
        Me.Panel30.Controls.Add(Me.Number3032)
        Me.Panel30.Controls.Add(Me.Number3031)
        Me.Panel30.Controls.Add(Me.Number3030)
        Me.Panel30.Controls.Add(Me.Number3025)
        Me.Panel30.Controls.Add(Me.Number3024)
        Me.Panel30.Controls.Add(Me.Number3023)
        Me.Panel30.Controls.Add(Me.Number3022)
        Me.Panel30.Controls.Add(Me.Number3021)
        Me.Panel30.Controls.Add(Me.Number3020)
        Me.Panel30.Controls.Add(Me.Number3019)
        Me.Panel30.Controls.Add(Me.Number3018)
        Me.Panel30.Controls.Add(Me.Number3017)
        Me.Panel30.Controls.Add(Me.Number3016)
        Me.Panel30.Controls.Add(Me.MonthCalendar3301)
        Me.Panel30.Controls.Add(Me.TextBox3109)
        Me.Panel30.Controls.Add(Me.TextBox3108)
        Me.Panel30.Controls.Add(Me.TextBox3107)
        Me.Panel30.Controls.Add(Me.TextBox3104)
        Me.Panel30.Controls.Add(Me.TextBox3103)
        Me.Panel30.Controls.Add(Me.TextBox3102)
        Me.Panel30.Controls.Add(Me.TextBox3099)
        Me.Panel30.Controls.Add(Me.TextBox3098)
        Me.Panel30.Controls.Add(Me.TextBox3097)
        Me.Panel30.Controls.Add(Me.TextBox3095)
        Me.Panel30.Controls.Add(Me.TextBox3094)
        Me.Panel30.Controls.Add(Me.TextBox3093)
        Me.Panel30.Controls.Add(Me.TextBox3092)
        Me.Panel30.Controls.Add(Me.TextBox3091)
        Me.Panel30.Controls.Add(Me.TextBox3090)
        Me.Panel30.Controls.Add(Me.ListBox3201)
        Me.Panel30.Controls.Add(Me.Label3000fire4name)
        Me.Panel30.Controls.Add(Me.Label3000fire4)
        Me.Panel30.Controls.Add(Me.CheckBox3014)
        Me.Panel30.Controls.Add(Me.Button3003)
        Me.Panel30.Controls.Add(Me.ListBox3205)
        Me.Panel30.Controls.Add(Me.ListBox3203)
        Me.Panel30.Controls.Add(Me.ListBox3204)
        Me.Panel30.Controls.Add(Me.Label3085)
        Me.Panel30.Controls.Add(Me.Label3083)
        Me.Panel30.Controls.Add(Me.Label3045)
        Me.Panel30.Controls.Add(Me.Label3011)
        Me.Panel30.Controls.Add(Me.Label3005)
        Me.Panel30.Controls.Add(Me.CheckBox3005)
        Me.Panel30.Controls.Add(Me.ComboBox3082)
        Me.Panel30.Controls.Add(Me.ComboBox3106)
        Me.Panel30.Controls.Add(Me.ComboBox3101)
        Me.Panel30.Controls.Add(Me.ComboBox3096)
        Me.Panel30.Controls.Add(Me.ComboBox3029)
        Me.Panel30.Controls.Add(Me.ComboBox3028)
        Me.Panel30.Controls.Add(Me.ComboBox3027)
        Me.Panel30.Controls.Add(Me.ComboBox3026)
        Me.Panel30.Controls.Add(Me.Label594)
        Me.Panel30.Controls.Add(Me.Label593)
        Me.Panel30.Controls.Add(Me.Label592)
        Me.Panel30.Controls.Add(Me.Label591)
        Me.Panel30.Controls.Add(Me.Label588)
        Me.Panel30.Controls.Add(Me.Label590)
        Me.Panel30.Controls.Add(Me.Label589)
        Me.Panel30.Controls.Add(Me.Button3005)
        Me.Panel30.Controls.Add(Me.ComboBox3044)
        Me.Panel30.Controls.Add(Me.TextBox3043)
        Me.Panel30.Controls.Add(Me.ComboBox3003)
        Me.Panel30.Controls.Add(Me.ComboBox3001)
        Me.Panel30.Controls.Add(Me.Button3014)
        Me.Panel30.Controls.Add(Me.Button3012)
        Me.Panel30.Controls.Add(Me.Button3010)
        Me.Panel30.Controls.Add(Me.Button3006)
        Me.Panel30.Controls.Add(Me.ComboBox3081)
        Me.Panel30.Controls.Add(Me.PictureBox320)
        Me.Panel30.Controls.Add(Me.TextBox3112)
        Me.Panel30.Controls.Add(Me.Label428)
        Me.Panel30.Controls.Add(Me.PictureBox319)
        Me.Panel30.Controls.Add(Me.TextBox3111)
        Me.Panel30.Controls.Add(Me.Label427)
        Me.Panel30.Controls.Add(Me.PictureBox318)
        Me.Panel30.Controls.Add(Me.Label426)
        Me.Panel30.Controls.Add(Me.TextBox3110)
        Me.Panel30.Controls.Add(Me.Label422)
        Me.Panel30.Controls.Add(Me.Label425)
        Me.Panel30.Controls.Add(Me.Label424)
        Me.Panel30.Controls.Add(Me.Label423)
        Me.Panel30.Controls.Add(Me.Label421)
        Me.Panel30.Controls.Add(Me.Label420)
        Me.Panel30.Controls.Add(Me.TextBox3105)
        Me.Panel30.Controls.Add(Me.Label416)
        Me.Panel30.Controls.Add(Me.Label419)
        Me.Panel30.Controls.Add(Me.Label418)
        Me.Panel30.Controls.Add(Me.Label417)
        Me.Panel30.Controls.Add(Me.Label415)
        Me.Panel30.Controls.Add(Me.Label414)
        Me.Panel30.Controls.Add(Me.TextBox3100)
        Me.Panel30.Controls.Add(Me.Label410)
        Me.Panel30.Controls.Add(Me.Label413)
        Me.Panel30.Controls.Add(Me.Label412)
        Me.Panel30.Controls.Add(Me.Label411)
        Me.Panel30.Controls.Add(Me.Label409)
        Me.Panel30.Controls.Add(Me.Label408)
        Me.Panel30.Controls.Add(Me.PictureBox317)
        Me.Panel30.Controls.Add(Me.Label407)
        Me.Panel30.Controls.Add(Me.Label406)
        Me.Panel30.Controls.Add(Me.Label405)
        Me.Panel30.Controls.Add(Me.Label404)
        Me.Panel30.Controls.Add(Me.PictureBox316)
        Me.Panel30.Controls.Add(Me.Label403)
        Me.Panel30.Controls.Add(Me.Label402)
        Me.Panel30.Controls.Add(Me.Label401)
        Me.Panel30.Controls.Add(Me.Label400)
        Me.Panel30.Controls.Add(Me.PictureBox315)
        Me.Panel30.Controls.Add(Me.TextBox3088)
        Me.Panel30.Controls.Add(Me.Label399)
        Me.Panel30.Controls.Add(Me.PictureBox314)
        Me.Panel30.Controls.Add(Me.CheckBox3087)
        Me.Panel30.Controls.Add(Me.CheckBox3086)
        Me.Panel30.Controls.Add(Me.CheckBox3085)
        Me.Panel30.Controls.Add(Me.Label398)
        Me.Panel30.Controls.Add(Me.CheckBox3084)
        Me.Panel30.Controls.Add(Me.CheckBox3083)
        Me.Panel30.Controls.Add(Me.Label397)
        Me.Panel30.Controls.Add(Me.Label395)
        Me.Panel30.Controls.Add(Me.Label394)
        Me.Panel30.Controls.Add(Me.Label393)
        Me.Panel30.Controls.Add(Me.Label392)
        Me.Panel30.Controls.Add(Me.Label391)
        Me.Panel30.Controls.Add(Me.Label390)
        Me.Panel30.Controls.Add(Me.Label389)
        Me.Panel30.Controls.Add(Me.Label388)
        Me.Panel30.Controls.Add(Me.Label387)
        Me.Panel30.Controls.Add(Me.Label386)
        Me.Panel30.Controls.Add(Me.Label385)
        Me.Panel30.Controls.Add(Me.Label433)
        Me.Panel30.Controls.Add(Me.PictureBox313)
        Me.Panel30.Controls.Add(Me.Label383)
        Me.Panel30.Controls.Add(Me.Label381)
        Me.Panel30.Controls.Add(Me.Label432)
        Me.Panel30.Controls.Add(Me.PictureBox312)
        Me.Panel30.Controls.Add(Me.Label380)
        Me.Panel30.Controls.Add(Me.Label379)
        Me.Panel30.Controls.Add(Me.Label367)
        Me.Panel30.Controls.Add(Me.Label378)
        Me.Panel30.Controls.Add(Me.Label377)
        Me.Panel30.Controls.Add(Me.Label376)
        Me.Panel30.Controls.Add(Me.Label375)
        Me.Panel30.Controls.Add(Me.Label374)
    End Sub

#End Region

End Class
