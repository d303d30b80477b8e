Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
        '
        'TextBox2038
        '
        Me.TextBox2038.Location = New System.Drawing.Point(512, 656)
        Me.TextBox2038.MaxLength = 10
        Me.TextBox2038.Name = "TextBox2038"
        Me.TextBox2038.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2038.TabIndex = 2038
        Me.TextBox2038.Text = ""
        '
        'Label179
        '
        Me.Label179.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.Location = New System.Drawing.Point(440, 656)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(72, 20)
        Me.Label179.TabIndex = 0
        Me.Label179.Text = "知事登録第"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.Location = New System.Drawing.Point(268, 656)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(88, 20)
        Me.Label180.TabIndex = 0
        Me.Label180.Text = "建築士事務所"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2035
        '
        Me.TextBox2035.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2035.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2035.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Name"))
        Me.TextBox2035.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2035.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2035.Location = New System.Drawing.Point(208, 636)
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
        Me.TextBox2034.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Num1"))
        Me.TextBox2034.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2034.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2034.Location = New System.Drawing.Point(512, 616)
        Me.TextBox2034.MaxLength = 10
        Me.TextBox2034.Name = "TextBox2034"
        Me.TextBox2034.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2034.TabIndex = 2034
        Me.TextBox2034.Text = ""
        '
        'Label181
        '
        Me.Label181.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.Location = New System.Drawing.Point(466, 616)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(48, 20)
        Me.Label181.TabIndex = 0
        Me.Label181.Text = "登録第"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Me.Label182.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label182.Location = New System.Drawing.Point(268, 616)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(48, 20)
        Me.Label182.TabIndex = 0
        Me.Label182.Text = "建築士"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Me.Label183.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.Location = New System.Drawing.Point(48, 592)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(112, 20)
        Me.Label183.TabIndex = 0
        Me.Label183.Text = "(その他の設計者１) "
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(32, 780)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox18.TabIndex = 245
        Me.PictureBox18.TabStop = False
        '
        'Label184
        '
        Me.Label184.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label184.Location = New System.Drawing.Point(56, 656)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(128, 20)
        Me.Label184.TabIndex = 0
        Me.Label184.Text = "【ﾊ.建築士事務所名】"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label185
        '
        Me.Label185.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label185.Location = New System.Drawing.Point(56, 736)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(88, 20)
        Me.Label185.TabIndex = 0
        Me.Label185.Text = "【ﾍ.電話番号】"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Me.Label186.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label186.Location = New System.Drawing.Point(56, 716)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(72, 20)
        Me.Label186.TabIndex = 0
        Me.Label186.Text = "【ﾎ.所在地】"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label187
        '
        Me.Label187.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label187.Location = New System.Drawing.Point(56, 696)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(88, 20)
        Me.Label187.TabIndex = 0
        Me.Label187.Text = "【ﾆ.郵便番号】"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label188.Location = New System.Drawing.Point(56, 636)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(80, 20)
        Me.Label188.TabIndex = 0
        Me.Label188.Text = "【ﾛ.氏　　名】"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label189.Location = New System.Drawing.Point(56, 616)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(80, 20)
        Me.Label189.TabIndex = 0
        Me.Label189.Text = "【ｲ.資　　格】"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2039
        '
        Me.TextBox2039.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2039.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2039.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2OfficeName"))
        Me.TextBox2039.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2039.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2039.Location = New System.Drawing.Point(208, 676)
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
        Me.ComboBox2037.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Regist2"))
        Me.ComboBox2037.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2037.Location = New System.Drawing.Point(360, 656)
        Me.ComboBox2037.MaxLength = 4
        Me.ComboBox2037.Name = "ComboBox2037"
        Me.ComboBox2037.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2037.TabIndex = 2037
        '
        'ComboBox2033
        '
        Me.ComboBox2033.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2033.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2033.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Regist1"))
        Me.ComboBox2033.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2033.Location = New System.Drawing.Point(360, 616)
        Me.ComboBox2033.MaxLength = 6
        Me.ComboBox2033.Name = "ComboBox2033"
        Me.ComboBox2033.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2033.TabIndex = 2033
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label190.Location = New System.Drawing.Point(596, 616)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(16, 20)
        Me.Label190.TabIndex = 0
        Me.Label190.Text = "号"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2036
        '
        Me.ComboBox2036.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2036.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2036.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Office"))
        Me.ComboBox2036.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2036.Location = New System.Drawing.Point(208, 656)
        Me.ComboBox2036.MaxLength = 2
        Me.ComboBox2036.Name = "ComboBox2036"
        Me.ComboBox2036.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2036.TabIndex = 2036
        '
        'TextBox2044
        '
        Me.TextBox2044.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2044.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2044.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Books"))
        Me.TextBox2044.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2044.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2044.Location = New System.Drawing.Point(208, 756)
        Me.TextBox2044.MaxLength = 40
        Me.TextBox2044.Name = "TextBox2044"
        Me.TextBox2044.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2044.TabIndex = 2044
        Me.TextBox2044.Text = ""
        '
        'Label191
        '
        Me.Label191.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label191.Location = New System.Drawing.Point(56, 756)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(128, 20)
        Me.Label191.TabIndex = 0
        Me.Label191.Text = "【ﾄ.作成した設計図書】"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2032
        '
        Me.ComboBox2032.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2032.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2032.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Quolification"))
        Me.ComboBox2032.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2032.Location = New System.Drawing.Point(208, 616)
        Me.ComboBox2032.MaxLength = 2
        Me.ComboBox2032.Name = "ComboBox2032"
        Me.ComboBox2032.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2032.TabIndex = 2032
        '
        'TextBox2043
        '
        Me.TextBox2043.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2043.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2043.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Tel"))
        Me.TextBox2043.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2043.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2043.Location = New System.Drawing.Point(208, 736)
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
        Me.ComboBox2041.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Address1"))
        Me.ComboBox2041.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2041.Location = New System.Drawing.Point(208, 716)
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
        'Label192
        '
        Me.Label192.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label192.Location = New System.Drawing.Point(56, 326)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(88, 20)
        Me.Label192.TabIndex = 0
        Me.Label192.Text = "【ﾎ.電話番号】"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label193.Location = New System.Drawing.Point(56, 326)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(88, 20)
        Me.Label193.TabIndex = 0
        Me.Label193.Text = "【ﾎ.電話番号】"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel30
        '
        Me.Panel30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel30.AutoScroll = True
        Me.Panel30.AutoScrollMinSize = New System.Drawing.Size(0, 672)
        Me.Panel30.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Number3011)
        Me.Panel30.Controls.Add(Me.Number3010)
        Me.Panel30.Controls.Add(Me.ComboBox3009)
        Me.Panel30.Controls.Add(Me.ComboBox3008)
        Me.Panel30.Controls.Add(Me.ComboBox3007)
        Me.Panel30.Controls.Add(Me.MonthCalendar3201)
        Me.Panel30.Controls.Add(Me.ListBox3101)
        Me.Panel30.Controls.Add(Me.ListBox3104)
        Me.Panel30.Controls.Add(Me.TextBox3025)
        Me.Panel30.Controls.Add(Me.TextBox3024)
        Me.Panel30.Controls.Add(Me.Label383)
        Me.Panel30.Controls.Add(Me.Label384)
        Me.Panel30.Controls.Add(Me.Label382)
        Me.Panel30.Controls.Add(Me.ComboBox3017)
        Me.Panel30.Controls.Add(Me.Label430)
        Me.Panel30.Controls.Add(Me.Button3204)
        Me.Panel30.Controls.Add(Me.TextBox3016)
        Me.Panel30.Controls.Add(Me.TextBox3015)
        Me.Panel30.Controls.Add(Me.TextBox3014)
        Me.Panel30.Controls.Add(Me.Label426)
        Me.Panel30.Controls.Add(Me.Label429)
        Me.Panel30.Controls.Add(Me.Label428)
        Me.Panel30.Controls.Add(Me.Label427)
        Me.Panel30.Controls.Add(Me.Label425)
        Me.Panel30.Controls.Add(Me.TextBox3013)
        Me.Panel30.Controls.Add(Me.Label424)
        Me.Panel30.Controls.Add(Me.Label423)
        Me.Panel30.Controls.Add(Me.Label422)
        Me.Panel30.Controls.Add(Me.Number3012)
        Me.Panel30.Controls.Add(Me.Label620)
        Me.Panel30.Controls.Add(Me.Label612)
        Me.Panel30.Controls.Add(Me.Label391)
        Me.Panel30.Controls.Add(Me.Label388)
        Me.Panel30.Controls.Add(Me.Button3203)
        Me.Panel30.Controls.Add(Me.Label517)
        Me.Panel30.Controls.Add(Me.Label516)
        Me.Panel30.Controls.Add(Me.Label61)
        Me.Panel30.Controls.Add(Me.ComboBox3006)
        Me.Panel30.Controls.Add(Me.Label57)
        Me.Panel30.Controls.Add(Me.Label58)
        Me.Panel30.Controls.Add(Me.Label59)
        Me.Panel30.Controls.Add(Me.PictureBox5)
        Me.Panel30.Controls.Add(Me.ComboBox3005)
        Me.Panel30.Controls.Add(Me.Label846)
        Me.Panel30.Controls.Add(Me.TextBox3004)
        Me.Panel30.Controls.Add(Me.TextBox3002)
        Me.Panel30.Controls.Add(Me.Button3202)
        Me.Panel30.Controls.Add(Me.Button3201)
        Me.Panel30.Controls.Add(Me.Label433)
        Me.Panel30.Controls.Add(Me.ComboBox3003)
        Me.Panel30.Controls.Add(Me.Label432)
        Me.Panel30.Controls.Add(Me.ComboBox3001)
        Me.Panel30.Controls.Add(Me.Label431)
        Me.Panel30.Controls.Add(Me.Label50)
        Me.Panel30.Controls.Add(Me.Button3206)
        Me.Panel30.Controls.Add(Me.Button3205)
        Me.Panel30.Controls.Add(Me.Label2)
        Me.Panel30.Controls.Add(Me.Label1)
        Me.Panel30.Controls.Add(Me.TextBox3023)
        Me.Panel30.Controls.Add(Me.TextBox3022)
        Me.Panel30.Controls.Add(Me.TextBox3021)
        Me.Panel30.Controls.Add(Me.TextBox3020)
        Me.Panel30.Controls.Add(Me.TextBox3019)
        Me.Panel30.Controls.Add(Me.TextBox3018)
        Me.Panel30.Controls.Add(Me.TextBox3026)
        Me.Panel30.Controls.Add(Me.Label247)
        Me.Panel30.Controls.Add(Me.Label246)
        Me.Panel30.Controls.Add(Me.Label245)
        Me.Panel30.Controls.Add(Me.Label243)
        Me.Panel30.Controls.Add(Me.Label242)
        Me.Panel30.Controls.Add(Me.Label241)
        Me.Panel30.Controls.Add(Me.Label244)
        Me.Panel30.Controls.Add(Me.Label240)
        Me.Panel30.Controls.Add(Me.Label3000idx)
        Me.Panel30.Controls.Add(Me.Label201)
        Me.Panel30.Controls.Add(Me.Label275)
        Me.Panel30.Controls.Add(Me.PictureBox209)
        Me.Panel30.Controls.Add(Me.PictureBox208)
        Me.Panel30.Controls.Add(Me.PictureBox210)
        Me.Panel30.Controls.Add(Me.PictureBox207)
        Me.Panel30.Controls.Add(Me.PictureBox206)
        Me.Panel30.Controls.Add(Me.PictureBox205)
        Me.Panel30.Controls.Add(Me.PictureBox204)
        Me.Panel30.Controls.Add(Me.PictureBox203)
        Me.Panel30.Controls.Add(Me.PictureBox202)
        Me.Panel30.Controls.Add(Me.PictureBox201)
        Me.Panel30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel30.Location = New System.Drawing.Point(0, 60)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(672, 492)
        Me.Panel30.TabIndex = 30000
        '
        'Number3011
        '
        Me.Number3011.BackColor = System.Drawing.Color.LightCyan
        Me.Number3011.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3011.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView83, "BuildingLayer2"))
        Me.Number3011.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number3011.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3011.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number3011.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3011.Location = New System.Drawing.Point(384, 236)
        Me.Number3011.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number3011.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3011.Name = "Number3011"
        Me.Number3011.Size = New System.Drawing.Size(80, 20)
        Me.Number3011.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3011.TabIndex = 3011
        Me.Number3011.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3011.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3011.Value = Nothing
        '
        'DataView83
        '
        Me.DataView83.Table = Me.dsShinseikun.Table83
        '
        'Number3010
        '
        Me.Number3010.BackColor = System.Drawing.Color.LightCyan
        Me.Number3010.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3010.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView83, "BuildingLayer1"))
        Me.Number3010.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number3010.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3010.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number3010.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3010.Location = New System.Drawing.Point(208, 236)
        Me.Number3010.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number3010.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3010.Name = "Number3010"
        Me.Number3010.Size = New System.Drawing.Size(80, 20)
        Me.Number3010.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3010.TabIndex = 3010
        Me.Number3010.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3010.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3010.Value = Nothing
        '
        'ComboBox3009
        '
        Me.ComboBox3009.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3009.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3009.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "BuildingStructure2"))
        Me.ComboBox3009.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3009.Location = New System.Drawing.Point(384, 216)
        Me.ComboBox3009.MaxLength = 13
        Me.ComboBox3009.Name = "ComboBox3009"
        Me.ComboBox3009.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox3009.TabIndex = 3009
        '
        'ComboBox3008
        '
        Me.ComboBox3008.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3008.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3008.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "BuildingStructure1"))
        Me.ComboBox3008.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3008.Location = New System.Drawing.Point(168, 216)
        Me.ComboBox3008.MaxLength = 13
        Me.ComboBox3008.Name = "ComboBox3008"
        Me.ComboBox3008.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox3008.TabIndex = 3008
        '
        'ComboBox3007
        '
        Me.ComboBox3007.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3007.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3007.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "BuildingUse"))
        Me.ComboBox3007.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3007.Location = New System.Drawing.Point(208, 196)
        Me.ComboBox3007.MaxLength = 30
        Me.ComboBox3007.Name = "ComboBox3007"
        Me.ComboBox3007.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox3007.TabIndex = 3007
        '
        'MonthCalendar3201
        '
        Me.MonthCalendar3201.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar3201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar3201.Location = New System.Drawing.Point(-128, 192)
        Me.MonthCalendar3201.Name = "MonthCalendar3201"
        Me.MonthCalendar3201.ScrollChange = 1
        Me.MonthCalendar3201.TabIndex = 0
        Me.MonthCalendar3201.TabStop = False
        Me.MonthCalendar3201.Visible = False
        '
        'ListBox3101
        '
        Me.ListBox3101.ContextMenu = Me.ContextMenu2
        Me.ListBox3101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox3101.Location = New System.Drawing.Point(640, 56)
        Me.ListBox3101.Name = "ListBox3101"
        Me.ListBox3101.Size = New System.Drawing.Size(200, 134)
        Me.ListBox3101.TabIndex = 0
        Me.ListBox3101.TabStop = False
        Me.ListBox3101.Visible = False
        '
        'ListBox3104
        '
        Me.ListBox3104.ContextMenu = Me.ContextMenu2
        Me.ListBox3104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox3104.DataSource = Me.dsShinsei
        Me.ListBox3104.DisplayMember = "ShareTBL10.Structure"
        Me.ListBox3104.Location = New System.Drawing.Point(640, 208)
        Me.ListBox3104.Name = "ListBox3104"
        Me.ListBox3104.Size = New System.Drawing.Size(200, 134)
        Me.ListBox3104.TabIndex = 0
        Me.ListBox3104.TabStop = False
        Me.ListBox3104.Visible = False
        '
        'TextBox3025
        '
        Me.TextBox3025.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3025.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3025.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "ChangeOutline"))
        Me.TextBox3025.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3025.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3025.Location = New System.Drawing.Point(208, 492)
        Me.TextBox3025.MaxLength = 40
        Me.TextBox3025.Name = "TextBox3025"
        Me.TextBox3025.Size = New System.Drawing.Size(376, 20)
        Me.TextBox3025.TabIndex = 3025
        Me.TextBox3025.Text = ""
        '
        'TextBox3024
        '
        Me.TextBox3024.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3024.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3024.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "ChangeKind"))
        Me.TextBox3024.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3024.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3024.Location = New System.Drawing.Point(248, 472)
        Me.TextBox3024.MaxLength = 15
        Me.TextBox3024.Name = "TextBox3024"
        Me.TextBox3024.Size = New System.Drawing.Size(200, 20)
        Me.TextBox3024.TabIndex = 3024
        Me.TextBox3024.Text = ""
        '
        'Label383
        '
        Me.Label383.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label383.Location = New System.Drawing.Point(56, 472)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(184, 20)
        Me.Label383.TabIndex = 0
        Me.Label383.Text = "【ｲ.変更された設計図書の種類】"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label384
        '
        Me.Label384.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label384.Location = New System.Drawing.Point(56, 492)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(96, 20)
        Me.Label384.TabIndex = 0
        Me.Label384.Text = "【ﾛ.変更の概要】"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label382
        '
        Me.Label382.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label382.Location = New System.Drawing.Point(32, 448)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(208, 20)
        Me.Label382.TabIndex = 0
        Me.Label382.Text = "【9.確認以降の軽微な変更の概要】"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox3017
        '
        Me.ComboBox3017.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3017.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3017.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "BonderName"))
        Me.ComboBox3017.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3017.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox3017.ItemHeight = 13
        Me.ComboBox3017.Location = New System.Drawing.Point(208, 352)
        Me.ComboBox3017.MaxLength = 6
        Me.ComboBox3017.Name = "ComboBox3017"
        Me.ComboBox3017.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox3017.TabIndex = 3017
        '
        'Label430
        '
        Me.Label430.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label430.Location = New System.Drawing.Point(32, 352)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(128, 20)
        Me.Label430.TabIndex = 0
        Me.Label430.Text = "【6.確認済証交付者】"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3204
        '
        Me.Button3204.BackColor = System.Drawing.Color.Silver
        Me.Button3204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3204.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3204.Location = New System.Drawing.Point(184, 320)
        Me.Button3204.Name = "Button3204"
        Me.Button3204.Size = New System.Drawing.Size(37, 20)
        Me.Button3204.TabIndex = 0
        Me.Button3204.TabStop = False
        Me.Button3204.Text = "選択"
        '
        'TextBox3016
        '
        Me.TextBox3016.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3016.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3016.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "BondDateDay"))
        Me.TextBox3016.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3016.Location = New System.Drawing.Point(364, 320)
        Me.TextBox3016.Name = "TextBox3016"
        Me.TextBox3016.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3016.TabIndex = 3016
        Me.TextBox3016.Text = ""
        Me.TextBox3016.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3015
        '
        Me.TextBox3015.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3015.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3015.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "BondDateMonth"))
        Me.TextBox3015.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3015.Location = New System.Drawing.Point(312, 320)
        Me.TextBox3015.Name = "TextBox3015"
        Me.TextBox3015.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3015.TabIndex = 3015
        Me.TextBox3015.Text = ""
        Me.TextBox3015.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3014
        '
        Me.TextBox3014.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3014.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3014.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView83, "BondDateYear"))
        Me.TextBox3014.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3014.Location = New System.Drawing.Point(260, 320)
        Me.TextBox3014.Name = "TextBox3014"
        Me.TextBox3014.Size = New System.Drawing.Size(24, 20)
        Me.TextBox3014.TabIndex = 3014
        Me.TextBox3014.Text = ""
        Me.TextBox3014.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label426
        '
        Me.Label426.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label426.Location = New System.Drawing.Point(226, 320)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(32, 20)
        Me.Label426.TabIndex = 0
        Me.Label426.Text = "平成"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label429
        '
        Me.Label429.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label429.Location = New System.Drawing.Point(390, 320)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(16, 20)
        Me.Label429.TabIndex = 0
        Me.Label429.Text = "日"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label428
        '
        Me.Label428.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
