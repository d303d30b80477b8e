Partial Class AppliForm08
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Label97
        '
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 20)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "号"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2103
        '
        Me.TextBox2103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super3Num2"))
        Me.TextBox2103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2103.Location = New System.Drawing.Point(512, 1656)
        Me.TextBox2103.MaxLength = 10
        Me.TextBox2103.Name = "TextBox2103"
        Me.TextBox2103.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2103.TabIndex = 2103
        Me.TextBox2103.Text = ""
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(440, 1656)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(72, 20)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "知事登録第"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(272, 1656)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(88, 20)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "建築士事務所"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(600, 1616)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 20)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "号"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2099
        '
        Me.TextBox2099.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2099.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2099.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super3Num1"))
        Me.TextBox2099.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2099.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2099.Location = New System.Drawing.Point(512, 1616)
        Me.TextBox2099.MaxLength = 10
        Me.TextBox2099.Name = "TextBox2099"
        Me.TextBox2099.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2099.TabIndex = 2099
        Me.TextBox2099.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(464, 1616)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "登録第"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(272, 1616)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "建築士"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2313
        '
        Me.Button2313.BackColor = System.Drawing.Color.Silver
        Me.Button2313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2313.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2313.Location = New System.Drawing.Point(208, 1592)
        Me.Button2313.Name = "Button2313"
        Me.Button2313.Size = New System.Drawing.Size(40, 20)
        Me.Button2313.TabIndex = 2313
        Me.Button2313.TabStop = False
        Me.Button2313.Text = "選択"
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(32, 1780)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox9.TabIndex = 519
        Me.PictureBox9.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(56, 1656)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "【ﾊ.建築士事務所名】"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(56, 1736)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(88, 20)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "【ﾍ.電話番号】"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(56, 1716)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(72, 20)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "【ﾎ.所在地】"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(56, 1696)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(88, 20)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "【ﾆ.郵便番号】"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(56, 1636)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(80, 20)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "【ﾛ.氏　　名】"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(56, 1616)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(80, 20)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "【ｲ.資　　格】"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2096
        '
        Me.TextBox2096.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2096.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2096.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Books"))
        Me.TextBox2096.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2096.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2096.Location = New System.Drawing.Point(220, 1560)
        Me.TextBox2096.MaxLength = 40
        Me.TextBox2096.Name = "TextBox2096"
        Me.TextBox2096.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2096.TabIndex = 2096
        Me.TextBox2096.Text = ""
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(56, 1560)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(168, 20)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(48, 1396)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(144, 20)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "(その他の工事監理者１) "
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2092
        '
        Me.Mask2092.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2092.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2092.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Mail"))
        Me.Mask2092.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2092.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2092.Location = New System.Drawing.Point(208, 1500)
        Me.Mask2092.Name = "Mask2092"
        Me.Mask2092.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2092.Size = New System.Drawing.Size(72, 20)
        Me.Mask2092.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2092.TabIndex = 2092
        Me.Mask2092.Value = ""
        '
        'TextBox2095
        '
        Me.TextBox2095.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2095.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2095.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Tel"))
        Me.TextBox2095.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2095.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2095.Location = New System.Drawing.Point(208, 1540)
        Me.TextBox2095.MaxLength = 15
        Me.TextBox2095.Name = "TextBox2095"
        Me.TextBox2095.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2095.TabIndex = 2095
        Me.TextBox2095.Text = ""
        '
        'TextBox2091
        '
        Me.TextBox2091.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2091.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2091.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2OfficeName"))
        Me.TextBox2091.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2091.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2091.Location = New System.Drawing.Point(208, 1480)
        Me.TextBox2091.MaxLength = 30
        Me.TextBox2091.Name = "TextBox2091"
        Me.TextBox2091.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2091.TabIndex = 2091
        Me.TextBox2091.Text = ""
        '
        'TextBox2087
        '
        Me.TextBox2087.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2087.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2087.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Name"))
        Me.TextBox2087.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2087.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2087.Location = New System.Drawing.Point(208, 1440)
        Me.TextBox2087.MaxLength = 10
        Me.TextBox2087.Name = "TextBox2087"
        Me.TextBox2087.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2087.TabIndex = 2087
        Me.TextBox2087.Text = ""
        '
        'ComboBox2089
        '
        Me.ComboBox2089.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2089.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2089.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Regist2"))
        Me.ComboBox2089.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2089.Location = New System.Drawing.Point(360, 1460)
        Me.ComboBox2089.MaxLength = 4
        Me.ComboBox2089.Name = "ComboBox2089"
        Me.ComboBox2089.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2089.TabIndex = 2089
        '
        'ComboBox2085
        '
        Me.ComboBox2085.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2085.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2085.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Regist1"))
        Me.ComboBox2085.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2085.Location = New System.Drawing.Point(360, 1420)
        Me.ComboBox2085.MaxLength = 6
        Me.ComboBox2085.Name = "ComboBox2085"
        Me.ComboBox2085.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2085.TabIndex = 2085
        '
        'ComboBox2088
        '
        Me.ComboBox2088.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2088.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2088.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Office"))
        Me.ComboBox2088.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2088.Location = New System.Drawing.Point(208, 1460)
        Me.ComboBox2088.MaxLength = 2
        Me.ComboBox2088.Name = "ComboBox2088"
        Me.ComboBox2088.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2088.TabIndex = 2088
        '
        'ComboBox2084
        '
        Me.ComboBox2084.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2084.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2084.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Quolification"))
        Me.ComboBox2084.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2084.Location = New System.Drawing.Point(208, 1420)
        Me.ComboBox2084.MaxLength = 2
        Me.ComboBox2084.Name = "ComboBox2084"
        Me.ComboBox2084.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2084.TabIndex = 2084
        '
        'ComboBox2093
        '
        Me.ComboBox2093.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2093.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2093.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Address1"))
        Me.ComboBox2093.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2093.Location = New System.Drawing.Point(208, 1520)
        Me.ComboBox2093.MaxLength = 4
        Me.ComboBox2093.Name = "ComboBox2093"
        Me.ComboBox2093.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2093.TabIndex = 2093
        '
        'TextBox2094
        '
        Me.TextBox2094.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2094.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2094.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Address2"))
        Me.TextBox2094.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2094.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2094.Location = New System.Drawing.Point(296, 1520)
        Me.TextBox2094.MaxLength = 50
        Me.TextBox2094.Name = "TextBox2094"
        Me.TextBox2094.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2094.TabIndex = 2094
        Me.TextBox2094.Text = ""
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(596, 1460)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 20)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "号"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2090
        '
        Me.TextBox2090.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2090.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2090.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Num2"))
        Me.TextBox2090.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2090.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2090.Location = New System.Drawing.Point(512, 1460)
        Me.TextBox2090.MaxLength = 10
        Me.TextBox2090.Name = "TextBox2090"
        Me.TextBox2090.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2090.TabIndex = 2090
        Me.TextBox2090.Text = ""
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(440, 1460)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(72, 20)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "知事登録第"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(268, 1460)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(88, 20)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "建築士事務所"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(596, 1420)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 20)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "号"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2086
        '
        Me.TextBox2086.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2086.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2086.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super2Num1"))
        Me.TextBox2086.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2086.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2086.Location = New System.Drawing.Point(512, 1420)
        Me.TextBox2086.MaxLength = 10
        Me.TextBox2086.Name = "TextBox2086"
        Me.TextBox2086.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2086.TabIndex = 2086
        Me.TextBox2086.Text = ""
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(466, 1420)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(48, 20)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "登録第"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(268, 1420)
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
        Me.Button2312.Location = New System.Drawing.Point(208, 1396)
        Me.Button2312.Name = "Button2312"
        Me.Button2312.Size = New System.Drawing.Size(40, 20)
        Me.Button2312.TabIndex = 2312
        Me.Button2312.TabStop = False
        Me.Button2312.Text = "選択"
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(32, 1584)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox8.TabIndex = 490
        Me.PictureBox8.TabStop = False
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(56, 1460)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(128, 20)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "【ﾊ.建築士事務所名】"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(56, 1540)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(88, 20)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "【ﾍ.電話番号】"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(56, 1520)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(72, 20)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "【ﾎ.所在地】"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(56, 1500)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(88, 20)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "【ﾆ.郵便番号】"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(56, 1440)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(80, 20)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "【ﾛ.氏　　名】"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(56, 1420)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(80, 20)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "【ｲ.資　　格】"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2083
        '
        Me.TextBox2083.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2083.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2083.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_1, "Super1Books"))
        Me.TextBox2083.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2083.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2083.Location = New System.Drawing.Point(220, 1364)
        Me.TextBox2083.MaxLength = 40
        Me.TextBox2083.Name = "TextBox2083"
        Me.TextBox2083.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2083.TabIndex = 2083
        Me.TextBox2083.Text = ""
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(56, 1364)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(168, 20)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(48, 1200)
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
        Me.Button2310.Location = New System.Drawing.Point(328, 2532)
        Me.Button2310.Name = "Button2310"
        Me.Button2310.Size = New System.Drawing.Size(40, 20)
        Me.Button2310.TabIndex = 2310
        Me.Button2310.TabStop = False
        Me.Button2310.Text = "選択"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(48, 2532)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(288, 20)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "(その他の建築設備の設計に関し意見を聴いた者３) "
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2154
        '
        Me.TextBox2154.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2154.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2154.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_2, "Equip4Books"))
        Me.TextBox2154.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2154.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2154.Location = New System.Drawing.Point(208, 2676)
        Me.TextBox2154.MaxLength = 40
        Me.TextBox2154.Name = "TextBox2154"
        Me.TextBox2154.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2154.TabIndex = 2154
        Me.TextBox2154.Text = ""
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(56, 2676)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(160, 20)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "【ﾄ.意見を聞いた設計図書】"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(56, 2656)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(88, 20)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "【ﾍ.登録番号】"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2149
        '
        Me.Mask2149.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2149.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2149.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_2, "Equip4Mail"))
        Me.Mask2149.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2149.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2149.Location = New System.Drawing.Point(208, 2596)
        Me.Mask2149.Name = "Mask2149"
        Me.Mask2149.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2149.Size = New System.Drawing.Size(72, 20)
        Me.Mask2149.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2149.TabIndex = 2149
        Me.Mask2149.Value = ""
        '
        'TextBox2152
        '
        Me.TextBox2152.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2152.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2152.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_2, "Equip4Tel"))
        Me.TextBox2152.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2152.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2152.Location = New System.Drawing.Point(208, 2636)
        Me.TextBox2152.MaxLength = 15
        Me.TextBox2152.Name = "TextBox2152"
        Me.TextBox2152.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2152.TabIndex = 2152
        Me.TextBox2152.Text = ""
        '
        'ComboBox2150
        '
        Me.ComboBox2150.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2150.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2150.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_2, "Equip4Address1"))
        Me.ComboBox2150.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2150.Location = New System.Drawing.Point(208, 2616)
        Me.ComboBox2150.MaxLength = 4
        Me.ComboBox2150.Name = "ComboBox2150"
        Me.ComboBox2150.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2150.TabIndex = 2150
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(32, 2700)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox7.TabIndex = 457
        Me.PictureBox7.TabStop = False
        '
        'TextBox2151
        '
        Me.TextBox2151.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2151.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2151.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_2, "Equip4Address2"))
        Me.TextBox2151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2151.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2151.Location = New System.Drawing.Point(296, 2616)
        Me.TextBox2151.MaxLength = 50
        Me.TextBox2151.Name = "TextBox2151"
        Me.TextBox2151.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2151.TabIndex = 2151
        Me.TextBox2151.Text = ""
        '
        'TextBox2148
        '
        Me.TextBox2148.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2148.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2148.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_2, "Equip4OfficeName"))
        Me.TextBox2148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2148.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2148.Location = New System.Drawing.Point(208, 2576)
        Me.TextBox2148.MaxLength = 30
        Me.TextBox2148.Name = "TextBox2148"
        Me.TextBox2148.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2148.TabIndex = 2148
        Me.TextBox2148.Text = ""
        '
        'TextBox2147
        '
        Me.TextBox2147.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2147.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2147.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView42_2, "Equip4Name"))
        Me.TextBox2147.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2147.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2147.Location = New System.Drawing.Point(208, 2556)
        Me.TextBox2147.MaxLength = 10
        Me.TextBox2147.Name = "TextBox2147"
        Me.TextBox2147.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2147.TabIndex = 2147
        Me.TextBox2147.Text = ""
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(56, 2636)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(88, 20)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "【ﾎ.電話番号】"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(56, 2616)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(80, 20)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "【ﾆ.住　　所】"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(56, 2596)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(88, 20)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "【ﾊ.郵便番号】"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(56, 2576)
        Me.Label77.Name = "Label77"
    End Sub

End Class
