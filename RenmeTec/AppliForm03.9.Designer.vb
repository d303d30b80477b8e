Partial Public Class AppliForm03
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Label15
        '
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
        Me.TextBox2029.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "Designer1Address2"))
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
        Me.TextBox2025.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "Designer1Num2"))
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
        Me.TextBox2021.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "Designer1Num1"))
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
        Me.TextBox2017.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "RepreAddress2"))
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
        Me.TextBox2013.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "RepreNum2"))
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
        Me.TextBox2009.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "RepreNum1"))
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
        Me.TextBox2005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "OwnerAddress2"))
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
        Me.TextBox2002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "OwnerKana"))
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
        Me.PictureBox14.Location = New System.Drawing.Point(32, 36)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox14.TabIndex = 9
        Me.PictureBox14.TabStop = False
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(32, 44)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(72, 20)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "【1.設置者】"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'TextBox2042
        '
        Me.TextBox2042.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2042.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2042.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "Designer2Address2"))
        Me.TextBox2042.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2042.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2042.Location = New System.Drawing.Point(304, 696)
        Me.TextBox2042.MaxLength = 50
        Me.TextBox2042.Name = "TextBox2042"
        Me.TextBox2042.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2042.TabIndex = 2042
        Me.TextBox2042.Text = ""
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(596, 636)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(16, 20)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "号"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2038
        '
        Me.TextBox2038.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2038.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2038.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "Designer2Num2"))
        Me.TextBox2038.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2038.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2038.Location = New System.Drawing.Point(512, 636)
        Me.TextBox2038.MaxLength = 10
        Me.TextBox2038.Name = "TextBox2038"
        Me.TextBox2038.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2038.TabIndex = 2038
        Me.TextBox2038.Text = ""
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(440, 636)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(72, 20)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "知事登録第"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(268, 636)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(88, 20)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "建築士事務所"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2035
        '
        Me.TextBox2035.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2035.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2035.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "Designer2Name"))
        Me.TextBox2035.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2035.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2035.Location = New System.Drawing.Point(208, 616)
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
        Me.TextBox2034.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "Designer2Num1"))
        Me.TextBox2034.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2034.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2034.Location = New System.Drawing.Point(512, 596)
        Me.TextBox2034.MaxLength = 10
        Me.TextBox2034.Name = "TextBox2034"
        Me.TextBox2034.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2034.TabIndex = 2034
        Me.TextBox2034.Text = ""
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(466, 596)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(48, 20)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "登録第"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(268, 596)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(48, 20)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "建築士"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(48, 572)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(112, 20)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "(その他の設計者１) "
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Location = New System.Drawing.Point(32, 760)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox15.TabIndex = 245
        Me.PictureBox15.TabStop = False
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(56, 636)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(128, 20)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "【ﾊ.建築士事務所名】"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(56, 716)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(88, 20)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "【ﾍ.電話番号】"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(56, 696)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(72, 20)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "【ﾎ.所在地】"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(56, 676)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(88, 20)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "【ﾆ.郵便番号】"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(56, 616)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(80, 20)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "【ﾛ.氏　　名】"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(56, 596)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(80, 20)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "【ｲ.資　　格】"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2039
        '
        Me.TextBox2039.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2039.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2039.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67, "Designer2OfficeName"))
        Me.TextBox2039.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2039.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2039.Location = New System.Drawing.Point(208, 656)
        Me.TextBox2039.MaxLength = 30
        Me.TextBox2039.Name = "TextBox2039"

    End Sub

End Class
