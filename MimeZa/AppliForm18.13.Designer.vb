Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'TextBox2109
        '
        Me.TextBox2109.Location = New System.Drawing.Point(512, 1268)
        Me.TextBox2109.MaxLength = 10
        Me.TextBox2109.Name = "TextBox2109"
        Me.TextBox2109.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2109.TabIndex = 2109
        Me.TextBox2109.Text = ""
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(440, 1268)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "知事登録第"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(268, 1268)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "建築士事務所"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(596, 1228)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "号"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2105
        '
        Me.TextBox2105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super1Num1"))
        Me.TextBox2105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2105.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2105.Location = New System.Drawing.Point(512, 1228)
        Me.TextBox2105.MaxLength = 10
        Me.TextBox2105.Name = "TextBox2105"
        Me.TextBox2105.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2105.TabIndex = 2105
        Me.TextBox2105.Text = ""
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(466, 1228)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "登録第"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(268, 1228)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 20)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "建築士"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2311
        '
        Me.Button2311.BackColor = System.Drawing.Color.Silver
        Me.Button2311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2311.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2311.Location = New System.Drawing.Point(208, 1204)
        Me.Button2311.Name = "Button2311"
        Me.Button2311.Size = New System.Drawing.Size(40, 20)
        Me.Button2311.TabIndex = 2311
        Me.Button2311.TabStop = False
        Me.Button2311.Text = "選択"
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Location = New System.Drawing.Point(32, 1392)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox12.TabIndex = 288
        Me.PictureBox12.TabStop = False
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(56, 1268)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(128, 20)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "【ﾊ.建築士事務所名】"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(56, 1348)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(88, 20)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "【ﾍ.電話番号】"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(56, 1328)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(72, 20)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "【ﾎ.所在地】"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(56, 1308)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(88, 20)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "【ﾆ.郵便番号】"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(56, 1248)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(80, 20)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "【ﾛ.氏　　名】"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(56, 1228)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(80, 20)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "【ｲ.資　　格】"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(32, 1180)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(112, 20)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "【5.工事監理者】"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2029
        '
        Me.TextBox2029.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2029.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2029.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer1Address2"))
        Me.TextBox2029.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2029.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2029.Location = New System.Drawing.Point(296, 520)
        Me.TextBox2029.MaxLength = 50
        Me.TextBox2029.Name = "TextBox2029"
        Me.TextBox2029.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2029.TabIndex = 2029
        Me.TextBox2029.Text = ""
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.Location = New System.Drawing.Point(596, 460)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(16, 20)
        Me.Label146.TabIndex = 0
        Me.Label146.Text = "号"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2025
        '
        Me.TextBox2025.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2025.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2025.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer1Num2"))
        Me.TextBox2025.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2025.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2025.Location = New System.Drawing.Point(512, 460)
        Me.TextBox2025.MaxLength = 10
        Me.TextBox2025.Name = "TextBox2025"
        Me.TextBox2025.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2025.TabIndex = 2025
        Me.TextBox2025.Text = ""
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(440, 460)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(72, 20)
        Me.Label147.TabIndex = 0
        Me.Label147.Text = "知事登録第"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(268, 460)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(88, 20)
        Me.Label148.TabIndex = 0
        Me.Label148.Text = "建築士事務所"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.Location = New System.Drawing.Point(596, 420)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(16, 20)
        Me.Label229.TabIndex = 0
        Me.Label229.Text = "号"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2021
        '
        Me.TextBox2021.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2021.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2021.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer1Num1"))
        Me.TextBox2021.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2021.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2021.Location = New System.Drawing.Point(512, 420)
        Me.TextBox2021.MaxLength = 10
        Me.TextBox2021.Name = "TextBox2021"
        Me.TextBox2021.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2021.TabIndex = 2021
        Me.TextBox2021.Text = ""
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.Location = New System.Drawing.Point(466, 420)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(48, 20)
        Me.Label149.TabIndex = 0
        Me.Label149.Text = "登録第"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.Location = New System.Drawing.Point(268, 420)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(48, 20)
        Me.Label150.TabIndex = 0
        Me.Label150.Text = "建築士"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2303
        '
        Me.Button2303.BackColor = System.Drawing.Color.Silver
        Me.Button2303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2303.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2303.Location = New System.Drawing.Point(208, 396)
        Me.Button2303.Name = "Button2303"
        Me.Button2303.Size = New System.Drawing.Size(40, 20)
        Me.Button2303.TabIndex = 2303
        Me.Button2303.TabStop = False
        Me.Button2303.Text = "選択"
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Location = New System.Drawing.Point(32, 584)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox14.TabIndex = 245
        Me.PictureBox14.TabStop = False
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.Location = New System.Drawing.Point(56, 460)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(128, 20)
        Me.Label151.TabIndex = 0
        Me.Label151.Text = "【ﾊ.建築士事務所名】"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.Location = New System.Drawing.Point(56, 540)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(88, 20)
        Me.Label152.TabIndex = 0
        Me.Label152.Text = "【ﾍ.電話番号】"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.Location = New System.Drawing.Point(56, 520)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(72, 20)
        Me.Label153.TabIndex = 0
        Me.Label153.Text = "【ﾎ.所在地】"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.Location = New System.Drawing.Point(56, 500)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(88, 20)
        Me.Label154.TabIndex = 0
        Me.Label154.Text = "【ﾆ.郵便番号】"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.Location = New System.Drawing.Point(56, 440)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(80, 20)
        Me.Label155.TabIndex = 0
        Me.Label155.Text = "【ﾛ.氏　　名】"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(56, 420)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(80, 20)
        Me.Label156.TabIndex = 0
        Me.Label156.Text = "【ｲ.資　　格】"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.Location = New System.Drawing.Point(32, 376)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(72, 20)
        Me.Label157.TabIndex = 0
        Me.Label157.Text = "【3.設計者】"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2017
        '
        Me.TextBox2017.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2017.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2017.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "RepreAddress2"))
        Me.TextBox2017.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2017.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2017.Location = New System.Drawing.Point(296, 324)
        Me.TextBox2017.MaxLength = 50
        Me.TextBox2017.Name = "TextBox2017"
        Me.TextBox2017.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2017.TabIndex = 2017
        Me.TextBox2017.Text = ""
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.Location = New System.Drawing.Point(596, 264)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(16, 20)
        Me.Label158.TabIndex = 0
        Me.Label158.Text = "号"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2013
        '
        Me.TextBox2013.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2013.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2013.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "RepreNum2"))
        Me.TextBox2013.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2013.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2013.Location = New System.Drawing.Point(512, 264)
        Me.TextBox2013.MaxLength = 10
        Me.TextBox2013.Name = "TextBox2013"
        Me.TextBox2013.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2013.TabIndex = 2013
        Me.TextBox2013.Text = ""
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.Location = New System.Drawing.Point(440, 264)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(72, 20)
        Me.Label159.TabIndex = 0
        Me.Label159.Text = "知事登録第"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.Location = New System.Drawing.Point(268, 264)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(92, 20)
        Me.Label160.TabIndex = 0
        Me.Label160.Text = "建築士事務所"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.Location = New System.Drawing.Point(596, 224)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(16, 20)
        Me.Label161.TabIndex = 0
        Me.Label161.Text = "号"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2009
        '
        Me.TextBox2009.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2009.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2009.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "RepreNum1"))
        Me.TextBox2009.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2009.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2009.Location = New System.Drawing.Point(512, 224)
        Me.TextBox2009.MaxLength = 10
        Me.TextBox2009.Name = "TextBox2009"
        Me.TextBox2009.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2009.TabIndex = 2009
        Me.TextBox2009.Text = ""
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.Location = New System.Drawing.Point(466, 224)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(48, 20)
        Me.Label162.TabIndex = 0
        Me.Label162.Text = "登録第"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.Location = New System.Drawing.Point(268, 224)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(52, 20)
        Me.Label163.TabIndex = 0
        Me.Label163.Text = "建築士"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2302
        '
        Me.Button2302.BackColor = System.Drawing.Color.Silver
        Me.Button2302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2302.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2302.Location = New System.Drawing.Point(208, 200)
        Me.Button2302.Name = "Button2302"
        Me.Button2302.Size = New System.Drawing.Size(40, 20)
        Me.Button2302.TabIndex = 2302
        Me.Button2302.TabStop = False
        Me.Button2302.Text = "選択"
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Location = New System.Drawing.Point(32, 368)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox15.TabIndex = 215
        Me.PictureBox15.TabStop = False
        '
        'Label164
        '
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.Location = New System.Drawing.Point(56, 264)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(128, 20)
        Me.Label164.TabIndex = 0
        Me.Label164.Text = "【ﾊ.建築士事務所名】"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Me.Label165.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.Location = New System.Drawing.Point(56, 344)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(88, 20)
        Me.Label165.TabIndex = 0
        Me.Label165.Text = "【ﾍ.電話番号】"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Me.Label166.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.Location = New System.Drawing.Point(56, 324)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(72, 20)
        Me.Label166.TabIndex = 0
        Me.Label166.Text = "【ﾎ.所在地】"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.Location = New System.Drawing.Point(56, 304)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(88, 20)
        Me.Label167.TabIndex = 0
        Me.Label167.Text = "【ﾆ.郵便番号】"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Me.Label168.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.Location = New System.Drawing.Point(56, 244)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(80, 20)
        Me.Label168.TabIndex = 0
        Me.Label168.Text = "【ﾛ.氏　　名】"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.Location = New System.Drawing.Point(56, 224)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(80, 20)
        Me.Label169.TabIndex = 0
        Me.Label169.Text = "【ｲ.資　　格】"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.Location = New System.Drawing.Point(32, 200)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(72, 20)
        Me.Label170.TabIndex = 0
        Me.Label170.Text = "【2.代理者】"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Location = New System.Drawing.Point(32, 192)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox16.TabIndex = 206
        Me.PictureBox16.TabStop = False
        '
        'TextBox2005
        '
        Me.TextBox2005.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2005.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "OwnerAddress2"))
        Me.TextBox2005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2005.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2005.Location = New System.Drawing.Point(296, 148)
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
        Me.TextBox2002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "OwnerKana"))
        Me.TextBox2002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2002.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2002.Location = New System.Drawing.Point(208, 108)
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
        Me.Button2301.Location = New System.Drawing.Point(208, 64)
        Me.Button2301.Name = "Button2301"
        Me.Button2301.Size = New System.Drawing.Size(40, 20)
        Me.Button2301.TabIndex = 2301
        Me.Button2301.TabStop = False
        Me.Button2301.Text = "選択"
        '
        'Label171
        '
        Me.Label171.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.Location = New System.Drawing.Point(56, 168)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(88, 20)
        Me.Label171.TabIndex = 0
        Me.Label171.Text = "【ﾎ.電話番号】"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label172
        '
        Me.Label172.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.Location = New System.Drawing.Point(56, 148)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(80, 20)
        Me.Label172.TabIndex = 0
        Me.Label172.Text = "【ﾆ.住　　所】"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Me.Label173.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.Location = New System.Drawing.Point(56, 128)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(88, 20)
        Me.Label173.TabIndex = 0
        Me.Label173.Text = "【ﾊ.郵便番号】"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Me.Label174.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.Location = New System.Drawing.Point(56, 88)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(80, 20)
        Me.Label174.TabIndex = 0
        Me.Label174.Text = "【ﾛ.氏　　名】"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Me.Label175.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label175.Location = New System.Drawing.Point(56, 108)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(112, 20)
        Me.Label175.TabIndex = 0
        Me.Label175.Text = "【ｲ.氏名のフリガナ】"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox17
        '
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox17.TabIndex = 9
        Me.PictureBox17.TabStop = False
        '
        'Label176
        '
        Me.Label176.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label176.Location = New System.Drawing.Point(32, 64)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(72, 20)
        Me.Label176.TabIndex = 0
        Me.Label176.Text = "【1.建築主】"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Me.Label177.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.Location = New System.Drawing.Point(40, 32)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(104, 20)
        Me.Label177.TabIndex = 0
        Me.Label177.Text = "建築主の概要"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.TextBox2042.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Address2"))
        Me.TextBox2042.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2042.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2042.Location = New System.Drawing.Point(304, 716)
        Me.TextBox2042.MaxLength = 50
        Me.TextBox2042.Name = "TextBox2042"
        Me.TextBox2042.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2042.TabIndex = 2042
        Me.TextBox2042.Text = ""
        '
        'Label178
        '
        Me.Label178.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label178.Location = New System.Drawing.Point(596, 656)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(16, 20)
        Me.Label178.TabIndex = 0
        Me.Label178.Text = "号"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2038
        '
        Me.TextBox2038.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2038.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2038.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "Designer2Num2"))
        Me.TextBox2038.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2038.ImeMode = System.Windows.Forms.ImeMode.Off
    End Sub

End Class
