Partial Public Class AppliForm21
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ComboBox226
        '
        Me.ComboBox226.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox226.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox226.ItemHeight = 13
        Me.ComboBox226.Location = New System.Drawing.Point(208, 492)
        Me.ComboBox226.MaxLength = 4
        Me.ComboBox226.Name = "ComboBox226"
        Me.ComboBox226.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox226.TabIndex = 226
        '
        'Label432
        '
        Me.Label432.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label432.Location = New System.Drawing.Point(56, 472)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(88, 20)
        Me.Label432.TabIndex = 0
        Me.Label432.Text = "【ｲ.地名地番】"
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox224
        '
        Me.ComboBox224.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox224.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox224.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "Address0101"))
        Me.ComboBox224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox224.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox224.ItemHeight = 13
        Me.ComboBox224.Location = New System.Drawing.Point(208, 472)
        Me.ComboBox224.MaxLength = 4
        Me.ComboBox224.Name = "ComboBox224"
        Me.ComboBox224.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox224.TabIndex = 224
        '
        'Button201
        '
        Me.Button201.BackColor = System.Drawing.Color.Silver
        Me.Button201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button201.Location = New System.Drawing.Point(208, 40)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(40, 20)
        Me.Button201.TabIndex = 0
        Me.Button201.TabStop = False
        Me.Button201.Text = "選択"
        '
        'ComboBox223
        '
        Me.ComboBox223.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox223.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox223.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "BonderName"))
        Me.ComboBox223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox223.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox223.ItemHeight = 13
        Me.ComboBox223.Location = New System.Drawing.Point(224, 416)
        Me.ComboBox223.MaxLength = 6
        Me.ComboBox223.Name = "ComboBox223"
        Me.ComboBox223.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox223.TabIndex = 223
        '
        'Label445
        '
        Me.Label445.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label445.Location = New System.Drawing.Point(546, 648)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(16, 20)
        Me.Label445.TabIndex = 0
        Me.Label445.Text = "月"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label442
        '
        Me.Label442.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label442.Location = New System.Drawing.Point(290, 648)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(16, 20)
        Me.Label442.TabIndex = 0
        Me.Label442.Text = "月"
        Me.Label442.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label444
        '
        Me.Label444.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label444.Location = New System.Drawing.Point(494, 648)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(16, 20)
        Me.Label444.TabIndex = 0
        Me.Label444.Text = "年"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label441
        '
        Me.Label441.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label441.Location = New System.Drawing.Point(244, 648)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(16, 20)
        Me.Label441.TabIndex = 0
        Me.Label441.Text = "年"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label446
        '
        Me.Label446.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label446.Location = New System.Drawing.Point(592, 648)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(40, 20)
        Me.Label446.TabIndex = 0
        Me.Label446.Text = "日まで"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label443
        '
        Me.Label443.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label443.Location = New System.Drawing.Point(336, 648)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(48, 20)
        Me.Label443.TabIndex = 0
        Me.Label443.Text = "日　から"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label440
        '
        Me.Label440.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label440.Location = New System.Drawing.Point(184, 648)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(34, 20)
        Me.Label440.TabIndex = 0
        Me.Label440.Text = "平成"
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label439
        '
        Me.Label439.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label439.Location = New System.Drawing.Point(32, 648)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(96, 20)
        Me.Label439.TabIndex = 0
        Me.Label439.Text = "【7.仮使用期間】"
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox208
        '
        Me.ComboBox208.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox208.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox208.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreRegist1"))
        Me.ComboBox208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox208.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox208.ItemHeight = 13
        Me.ComboBox208.Location = New System.Drawing.Point(360, 200)
        Me.ComboBox208.MaxLength = 6
        Me.ComboBox208.Name = "ComboBox208"
        Me.ComboBox208.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox208.TabIndex = 208
        '
        'ComboBox212
        '
        Me.ComboBox212.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox212.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox212.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreRegist2"))
        Me.ComboBox212.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox212.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox212.ItemHeight = 13
        Me.ComboBox212.Location = New System.Drawing.Point(360, 240)
        Me.ComboBox212.MaxLength = 4
        Me.ComboBox212.Name = "ComboBox212"
        Me.ComboBox212.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox212.TabIndex = 212
        '
        'ComboBox211
        '
        Me.ComboBox211.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox211.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox211.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreOffice"))
        Me.ComboBox211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox211.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox211.ItemHeight = 13
        Me.ComboBox211.Location = New System.Drawing.Point(208, 240)
        Me.ComboBox211.MaxLength = 2
        Me.ComboBox211.Name = "ComboBox211"
        Me.ComboBox211.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox211.TabIndex = 211
        '
        'ComboBox207
        '
        Me.ComboBox207.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox207.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox207.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreQuolification"))
        Me.ComboBox207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox207.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox207.ItemHeight = 13
        Me.ComboBox207.Location = New System.Drawing.Point(208, 200)
        Me.ComboBox207.MaxLength = 2
        Me.ComboBox207.Name = "ComboBox207"
        Me.ComboBox207.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox207.TabIndex = 207
        '
        'Label438
        '
        Me.Label438.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label438.Location = New System.Drawing.Point(32, 616)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(112, 20)
        Me.Label438.TabIndex = 0
        Me.Label438.Text = "【6.仮使用の用途】"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label437
        '
        Me.Label437.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label437.Location = New System.Drawing.Point(56, 564)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(80, 20)
        Me.Label437.TabIndex = 0
        Me.Label437.Text = "【ﾊ.名　　称】"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label436
        '
        Me.Label436.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label436.Location = New System.Drawing.Point(56, 584)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(104, 20)
        Me.Label436.TabIndex = 0
        Me.Label436.Text = "【ﾛ.名称のフリガナ】"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label435
        '
        Me.Label435.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label435.Location = New System.Drawing.Point(56, 544)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(72, 20)
        Me.Label435.TabIndex = 0
        Me.Label435.Text = "【ｲ.所在地】"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label431
        '
        Me.Label431.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label431.Location = New System.Drawing.Point(32, 448)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(96, 20)
        Me.Label431.TabIndex = 0
        Me.Label431.Text = "【4.敷地の位置】"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label417
        '
        Me.Label417.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label417.Location = New System.Drawing.Point(596, 240)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(16, 20)
        Me.Label417.TabIndex = 0
        Me.Label417.Text = "号"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label416
        '
        Me.Label416.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label416.Location = New System.Drawing.Point(440, 240)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(72, 20)
        Me.Label416.TabIndex = 0
        Me.Label416.Text = "知事登録第"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label415
        '
        Me.Label415.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label415.Location = New System.Drawing.Point(268, 240)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(92, 20)
        Me.Label415.TabIndex = 0
        Me.Label415.Text = "建築士事務所"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label412
        '
        Me.Label412.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label412.Location = New System.Drawing.Point(596, 200)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(16, 20)
        Me.Label412.TabIndex = 0
        Me.Label412.Text = "号"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label411
        '
        Me.Label411.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label411.Location = New System.Drawing.Point(466, 200)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(48, 20)
        Me.Label411.TabIndex = 0
        Me.Label411.Text = "登録第"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label410
        '
        Me.Label410.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label410.Location = New System.Drawing.Point(268, 200)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(52, 20)
        Me.Label410.TabIndex = 0
        Me.Label410.Text = "建築士"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label420
        '
        Me.Label420.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label420.Location = New System.Drawing.Point(56, 320)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(88, 20)
        Me.Label420.TabIndex = 0
        Me.Label420.Text = "【ﾍ.電話番号】"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label419
        '
        Me.Label419.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label419.Location = New System.Drawing.Point(56, 300)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(72, 20)
        Me.Label419.TabIndex = 0
        Me.Label419.Text = "【ﾎ.所在地】"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label418
        '
        Me.Label418.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label418.Location = New System.Drawing.Point(56, 280)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(88, 20)
        Me.Label418.TabIndex = 0
        Me.Label418.Text = "【ﾆ.郵便番号】"
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label414
        '
        Me.Label414.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label414.Location = New System.Drawing.Point(56, 240)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(128, 20)
        Me.Label414.TabIndex = 0
        Me.Label414.Text = "【ﾊ.建築士事務所名】"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label413
        '
        Me.Label413.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label413.Location = New System.Drawing.Point(56, 220)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(80, 20)
        Me.Label413.TabIndex = 0
        Me.Label413.Text = "【ﾛ.氏　　名】"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label409
        '
        Me.Label409.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label409.Location = New System.Drawing.Point(56, 200)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(80, 20)
        Me.Label409.TabIndex = 0
        Me.Label409.Text = "【ｲ.資　　格】"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label408
        '
        Me.Label408.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label408.Location = New System.Drawing.Point(32, 176)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(72, 20)
        Me.Label408.TabIndex = 0
        Me.Label408.Text = "【2.代理者】"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label402
        '
        Me.Label402.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label402.Location = New System.Drawing.Point(32, 40)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(184, 20)
        Me.Label402.TabIndex = 0
        Me.Label402.Text = "【1.建築主、設置者又は築造主】"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label407
        '
        Me.Label407.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label407.Location = New System.Drawing.Point(56, 144)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(88, 20)
        Me.Label407.TabIndex = 0
        Me.Label407.Text = "【ﾎ.電話番号】"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label406
        '
        Me.Label406.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label406.Location = New System.Drawing.Point(56, 124)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(80, 20)
        Me.Label406.TabIndex = 0
        Me.Label406.Text = "【ﾆ.住　　所】"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label405
        '
        Me.Label405.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label405.Location = New System.Drawing.Point(56, 104)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(88, 20)
        Me.Label405.TabIndex = 0
        Me.Label405.Text = "【ﾊ.郵便番号】"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label404
        '
        Me.Label404.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label404.Location = New System.Drawing.Point(56, 64)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(80, 20)
        Me.Label404.TabIndex = 0
        Me.Label404.Text = "【ﾛ.氏　　名】"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label403
        '
        Me.Label403.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label403.Location = New System.Drawing.Point(56, 84)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(112, 20)
        Me.Label403.TabIndex = 0
        Me.Label403.Text = "【ｲ.氏名のフリガナ】"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200idx
        '
        Me.Label200idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "HousingID"))
        Me.Label200idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label200idx.Location = New System.Drawing.Point(32, 8)
        Me.Label200idx.Name = "Label200idx"
        Me.Label200idx.Size = New System.Drawing.Size(24, 13)
        Me.Label200idx.TabIndex = 0
        Me.Label200idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label401
        '
        Me.Label401.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label401.Location = New System.Drawing.Point(320, 8)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(61, 20)
        Me.Label401.TabIndex = 0
        Me.Label401.Text = "(第二面)"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label448
        '
        Me.Label448.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label448.Location = New System.Drawing.Point(32, 712)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(80, 20)
        Me.Label448.TabIndex = 0
        Me.Label448.Text = "【9.備　　考】"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox408
        '
        Me.PictureBox408.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox408.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox408.Location = New System.Drawing.Point(32, 672)
        Me.PictureBox408.Name = "PictureBox408"
        Me.PictureBox408.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox408.TabIndex = 535
        Me.PictureBox408.TabStop = False
        '
        'Label447
        '
        Me.Label447.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label447.Location = New System.Drawing.Point(32, 680)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(96, 20)
        Me.Label447.TabIndex = 0
        Me.Label447.Text = "【8.申請の理由】"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label424
        '
        Me.Label424.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label424.Location = New System.Drawing.Point(354, 376)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(16, 20)
        Me.Label424.TabIndex = 0
        Me.Label424.Text = "号"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label423
        '
        Me.Label423.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label423.Location = New System.Drawing.Point(224, 376)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(16, 20)
        Me.Label423.TabIndex = 0
        Me.Label423.Text = "第"
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label426
        '
        Me.Label426.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label426.Location = New System.Drawing.Point(266, 396)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(32, 20)
        Me.Label426.TabIndex = 0
        Me.Label426.Text = "平成"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label429
        '
        Me.Label429.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label429.Location = New System.Drawing.Point(430, 396)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(16, 20)
        Me.Label429.TabIndex = 0
        Me.Label429.Text = "日"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label428
        '
        Me.Label428.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label428.Location = New System.Drawing.Point(378, 396)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(16, 20)
        Me.Label428.TabIndex = 0
        Me.Label428.Text = "月"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label427
        '
        Me.Label427.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label427.Location = New System.Drawing.Point(326, 396)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(16, 20)
        Me.Label427.TabIndex = 0
        Me.Label427.Text = "年"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label425
        '
        Me.Label425.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label425.Location = New System.Drawing.Point(56, 396)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(152, 20)
        Me.Label425.TabIndex = 0
        Me.Label425.Text = "【ﾛ.確認済証交付年月日】"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label430
        '
        Me.Label430.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label430.Location = New System.Drawing.Point(56, 416)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(128, 20)
        Me.Label430.TabIndex = 0
        Me.Label430.Text = "【ﾊ.確認済証交付者】"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label422
        '
        Me.Label422.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label422.Location = New System.Drawing.Point(56, 376)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(112, 20)
        Me.Label422.TabIndex = 0
        Me.Label422.Text = "【ｲ.確認済証番号】"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label421
        '
        Me.Label421.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label421.Location = New System.Drawing.Point(32, 352)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(88, 20)
        Me.Label421.TabIndex = 0
        Me.Label421.Text = "【3.建築確認】"
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox228
        '
        Me.ComboBox228.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox228.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox228.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "InstallationAddress1"))
        Me.ComboBox228.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox228.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox228.ItemHeight = 13
        Me.ComboBox228.Location = New System.Drawing.Point(208, 544)
        Me.ComboBox228.MaxLength = 4
        Me.ComboBox228.Name = "ComboBox228"
        Me.ComboBox228.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox228.TabIndex = 228
        '
        'Button205
        '
        Me.Button205.BackColor = System.Drawing.Color.Silver
        Me.Button205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button205.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button205.Location = New System.Drawing.Point(168, 544)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(40, 20)
        Me.Button205.TabIndex = 0
        Me.Button205.TabStop = False
        Me.Button205.Text = "選択"
        '
        'ComboBox216
        '
        Me.ComboBox216.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox216.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox216.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreAddress1"))
        Me.ComboBox216.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox216.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox216.ItemHeight = 13
        Me.ComboBox216.Location = New System.Drawing.Point(208, 300)
        Me.ComboBox216.MaxLength = 4
        Me.ComboBox216.Name = "ComboBox216"
        Me.ComboBox216.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox216.TabIndex = 216
        '
        'ComboBox204
        '
        Me.ComboBox204.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox204.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox204.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "OwnerAddress1"))
        Me.ComboBox204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox204.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox204.ItemHeight = 13
        Me.ComboBox204.Location = New System.Drawing.Point(208, 124)
        Me.ComboBox204.MaxLength = 4
        Me.ComboBox204.Name = "ComboBox204"
        Me.ComboBox204.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox204.TabIndex = 204
        '
        'PictureBox409
        '
        Me.PictureBox409.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox409.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox409.Location = New System.Drawing.Point(32, 704)
        Me.PictureBox409.Name = "PictureBox409"
        Me.PictureBox409.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox409.TabIndex = 340
        Me.PictureBox409.TabStop = False
        '
        'PictureBox407
        '
        Me.PictureBox407.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox407.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox407.Location = New System.Drawing.Point(32, 640)
        Me.PictureBox407.Name = "PictureBox407"
        Me.PictureBox407.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox407.TabIndex = 317
        Me.PictureBox407.TabStop = False
        '
        'PictureBox406
        '
        Me.PictureBox406.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox406.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox406.Location = New System.Drawing.Point(32, 608)
        Me.PictureBox406.Name = "PictureBox406"
        Me.PictureBox406.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox406.TabIndex = 288
        Me.PictureBox406.TabStop = False
        '
        'PictureBox405
        '
        Me.PictureBox405.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox405.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox405.Location = New System.Drawing.Point(32, 516)
        Me.PictureBox405.Name = "PictureBox405"
        Me.PictureBox405.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox405.TabIndex = 278
        Me.PictureBox405.TabStop = False
        '
        'PictureBox404
        '
        Me.PictureBox404.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox404.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox404.Location = New System.Drawing.Point(32, 440)
        Me.PictureBox404.Name = "PictureBox404"
        Me.PictureBox404.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox404.TabIndex = 245
        Me.PictureBox404.TabStop = False
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.Color.Silver
        Me.Button202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button202.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button202.Location = New System.Drawing.Point(208, 176)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(40, 20)
        Me.Button202.TabIndex = 0
        Me.Button202.TabStop = False
        Me.Button202.Text = "選択"
        '
        'PictureBox403
        '
        Me.PictureBox403.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox403.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox403.Location = New System.Drawing.Point(32, 344)
        Me.PictureBox403.Name = "PictureBox403"
        Me.PictureBox403.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox403.TabIndex = 215
        Me.PictureBox403.TabStop = False
        '
        'PictureBox402
        '
        Me.PictureBox402.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

    End Sub

End Class
