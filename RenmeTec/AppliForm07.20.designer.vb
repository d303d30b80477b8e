Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.ComboBox2156.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "ConstRegist"))
        Me.ComboBox2156.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2156.Location = New System.Drawing.Point(312, 2752)
        Me.ComboBox2156.MaxLength = 6
        Me.ComboBox2156.Name = "ComboBox2156"
        Me.ComboBox2156.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2156.TabIndex = 2156
        '
        'ComboBox2076
        '
        Me.ComboBox2076.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2076.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2076.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super1Regist2"))
        Me.ComboBox2076.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2076.Location = New System.Drawing.Point(360, 1264)
        Me.ComboBox2076.MaxLength = 4
        Me.ComboBox2076.Name = "ComboBox2076"
        Me.ComboBox2076.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2076.TabIndex = 2076
        '
        'ComboBox2024
        '
        Me.ComboBox2024.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2024.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2024.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer1Regist2"))
        Me.ComboBox2024.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2024.Location = New System.Drawing.Point(360, 460)
        Me.ComboBox2024.MaxLength = 4
        Me.ComboBox2024.Name = "ComboBox2024"
        Me.ComboBox2024.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2024.TabIndex = 2024
        '
        'ComboBox2012
        '
        Me.ComboBox2012.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2012.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2012.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "RepreRegist2"))
        Me.ComboBox2012.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2012.Location = New System.Drawing.Point(360, 264)
        Me.ComboBox2012.MaxLength = 4
        Me.ComboBox2012.Name = "ComboBox2012"
        Me.ComboBox2012.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2012.TabIndex = 2012
        '
        'ComboBox2072
        '
        Me.ComboBox2072.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2072.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2072.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super1Regist1"))
        Me.ComboBox2072.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2072.Location = New System.Drawing.Point(360, 1224)
        Me.ComboBox2072.MaxLength = 6
        Me.ComboBox2072.Name = "ComboBox2072"
        Me.ComboBox2072.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2072.TabIndex = 2072
        '
        'ComboBox2020
        '
        Me.ComboBox2020.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2020.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2020.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer1Regist1"))
        Me.ComboBox2020.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2020.Location = New System.Drawing.Point(360, 420)
        Me.ComboBox2020.MaxLength = 6
        Me.ComboBox2020.Name = "ComboBox2020"
        Me.ComboBox2020.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2020.TabIndex = 2020
        '
        'ComboBox2008
        '
        Me.ComboBox2008.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2008.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2008.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "RepreRegist1"))
        Me.ComboBox2008.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2008.Location = New System.Drawing.Point(360, 224)
        Me.ComboBox2008.MaxLength = 6
        Me.ComboBox2008.Name = "ComboBox2008"
        Me.ComboBox2008.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2008.TabIndex = 2008
        '
        'ComboBox2075
        '
        Me.ComboBox2075.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2075.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2075.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super1Office"))
        Me.ComboBox2075.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2075.Location = New System.Drawing.Point(208, 1264)
        Me.ComboBox2075.MaxLength = 2
        Me.ComboBox2075.Name = "ComboBox2075"
        Me.ComboBox2075.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2075.TabIndex = 2075
        '
        'ComboBox2023
        '
        Me.ComboBox2023.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2023.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2023.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer1Office"))
        Me.ComboBox2023.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2023.Location = New System.Drawing.Point(208, 460)
        Me.ComboBox2023.MaxLength = 2
        Me.ComboBox2023.Name = "ComboBox2023"
        Me.ComboBox2023.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2023.TabIndex = 2023
        '
        'ComboBox2011
        '
        Me.ComboBox2011.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2011.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2011.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "RepreOffice"))
        Me.ComboBox2011.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2011.Location = New System.Drawing.Point(208, 264)
        Me.ComboBox2011.MaxLength = 2
        Me.ComboBox2011.Name = "ComboBox2011"
        Me.ComboBox2011.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2011.TabIndex = 2011
        '
        'ComboBox2071
        '
        Me.ComboBox2071.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2071.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2071.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super1Quolification"))
        Me.ComboBox2071.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2071.Location = New System.Drawing.Point(208, 1224)
        Me.ComboBox2071.MaxLength = 2
        Me.ComboBox2071.Name = "ComboBox2071"
        Me.ComboBox2071.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2071.TabIndex = 2071
        '
        'ComboBox2019
        '
        Me.ComboBox2019.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2019.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2019.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer1Quolification"))
        Me.ComboBox2019.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2019.Location = New System.Drawing.Point(208, 420)
        Me.ComboBox2019.MaxLength = 2
        Me.ComboBox2019.Name = "ComboBox2019"
        Me.ComboBox2019.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2019.TabIndex = 2019
        '
        'ComboBox2007
        '
        Me.ComboBox2007.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2007.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2007.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "RepreQuolification"))
        Me.ComboBox2007.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2007.Location = New System.Drawing.Point(208, 224)
        Me.ComboBox2007.MaxLength = 2
        Me.ComboBox2007.Name = "ComboBox2007"
        Me.ComboBox2007.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2007.TabIndex = 2007
        '
        'ComboBox2160
        '
        Me.ComboBox2160.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2160.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2160.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "ConstAddress1"))
        Me.ComboBox2160.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2160.Location = New System.Drawing.Point(208, 2812)
        Me.ComboBox2160.MaxLength = 4
        Me.ComboBox2160.Name = "ComboBox2160"
        Me.ComboBox2160.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2160.TabIndex = 2160
        '
        'ComboBox2080
        '
        Me.ComboBox2080.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2080.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2080.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super1Address1"))
        Me.ComboBox2080.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2080.Location = New System.Drawing.Point(208, 1324)
        Me.ComboBox2080.MaxLength = 4
        Me.ComboBox2080.Name = "ComboBox2080"
        Me.ComboBox2080.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2080.TabIndex = 2080
        '
        'ComboBox2126
        '
        Me.ComboBox2126.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2126.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2126.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Equip1Address1"))
        Me.ComboBox2126.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2126.Location = New System.Drawing.Point(208, 2088)
        Me.ComboBox2126.MaxLength = 4
        Me.ComboBox2126.Name = "ComboBox2126"
        Me.ComboBox2126.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2126.TabIndex = 2126
        '
        'ComboBox2028
        '
        Me.ComboBox2028.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2028.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2028.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer1Address1"))
        Me.ComboBox2028.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2028.Location = New System.Drawing.Point(208, 520)
        Me.ComboBox2028.MaxLength = 4
        Me.ComboBox2028.Name = "ComboBox2028"
        Me.ComboBox2028.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2028.TabIndex = 2028
        '
        'ComboBox2016
        '
        Me.ComboBox2016.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2016.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2016.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "RepreAddress1"))
        Me.ComboBox2016.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2016.Location = New System.Drawing.Point(208, 324)
        Me.ComboBox2016.MaxLength = 4
        Me.ComboBox2016.Name = "ComboBox2016"
        Me.ComboBox2016.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2016.TabIndex = 2016
        '
        'ComboBox2004
        '
        Me.ComboBox2004.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2004.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "OwnerAddress1"))
        Me.ComboBox2004.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2004.Location = New System.Drawing.Point(208, 148)
        Me.ComboBox2004.MaxLength = 4
        Me.ComboBox2004.Name = "ComboBox2004"
        Me.ComboBox2004.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2004.TabIndex = 2004
        '
        'PictureBox208
        '
        Me.PictureBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox208.Location = New System.Drawing.Point(32, 2890)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox208.TabIndex = 340
        Me.PictureBox208.TabStop = False
        '
        'TextBox2163
        '
        Me.TextBox2163.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2163.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2163.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Note"))
        Me.TextBox2163.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2163.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2163.Location = New System.Drawing.Point(208, 2864)
        Me.TextBox2163.MaxLength = 40
        Me.TextBox2163.Name = "TextBox2163"
        Me.TextBox2163.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2163.TabIndex = 2163
        Me.TextBox2163.Text = ""
        '
        'Label269
        '
        Me.Label269.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.Location = New System.Drawing.Point(32, 2864)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(80, 20)
        Me.Label269.TabIndex = 0
        Me.Label269.Text = "【7.備　　考】"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(424, 2752)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(16, 20)
        Me.Label264.TabIndex = 0
        Me.Label264.Text = "第"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2161
        '
        Me.TextBox2161.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2161.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2161.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "ConstAddress2"))
        Me.TextBox2161.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2161.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2161.Location = New System.Drawing.Point(296, 2812)
        Me.TextBox2161.MaxLength = 50
        Me.TextBox2161.Name = "TextBox2161"
        Me.TextBox2161.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2161.TabIndex = 2161
        Me.TextBox2161.Text = ""
        '
        'Label265
        '
        Me.Label265.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.Location = New System.Drawing.Point(532, 2752)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(16, 20)
        Me.Label265.TabIndex = 0
        Me.Label265.Text = "号"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2157
        '
        Me.TextBox2157.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2157.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2157.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "ConstNum"))
        Me.TextBox2157.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2157.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2157.Location = New System.Drawing.Point(448, 2752)
        Me.TextBox2157.MaxLength = 10
        Me.TextBox2157.Name = "TextBox2157"
        Me.TextBox2157.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2157.TabIndex = 2157
        Me.TextBox2157.Text = ""
        '
        'Label263
        '
        Me.Label263.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.Location = New System.Drawing.Point(208, 2752)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(88, 20)
        Me.Label263.TabIndex = 0
        Me.Label263.Text = "建設業の許可"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2155
        '
        Me.TextBox2155.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2155.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2155.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "ConstName"))
        Me.TextBox2155.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2155.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2155.Location = New System.Drawing.Point(208, 2732)
        Me.TextBox2155.MaxLength = 10
        Me.TextBox2155.Name = "TextBox2155"
        Me.TextBox2155.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2155.TabIndex = 2155
        Me.TextBox2155.Text = ""
        '
        'Button2315
        '
        Me.Button2315.BackColor = System.Drawing.Color.Silver
        Me.Button2315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2315.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2315.Location = New System.Drawing.Point(208, 2708)
        Me.Button2315.Name = "Button2315"
        Me.Button2315.Size = New System.Drawing.Size(40, 20)
        Me.Button2315.TabIndex = 2315
        Me.Button2315.TabStop = False
        Me.Button2315.Text = "選択"
        '
        'PictureBox207
        '
        Me.PictureBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox207.Location = New System.Drawing.Point(33, 2856)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox207.TabIndex = 317
        Me.PictureBox207.TabStop = False
        '
        'Label262
        '
        Me.Label262.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.Location = New System.Drawing.Point(56, 2752)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(88, 20)
        Me.Label262.TabIndex = 0
        Me.Label262.Text = "【ﾛ.営業所名】"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label268
        '
        Me.Label268.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.Location = New System.Drawing.Point(57, 2832)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(87, 20)
        Me.Label268.TabIndex = 0
        Me.Label268.Text = "【ﾍ.電話番号】"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label267
        '
        Me.Label267.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.Location = New System.Drawing.Point(57, 2812)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(71, 20)
        Me.Label267.TabIndex = 0
        Me.Label267.Text = "【ﾎ.所在地】"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.Location = New System.Drawing.Point(57, 2792)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(87, 20)
        Me.Label266.TabIndex = 0
        Me.Label266.Text = "【ﾆ.郵便番号】"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label261
        '
        Me.Label261.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.Location = New System.Drawing.Point(57, 2732)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(79, 20)
        Me.Label261.TabIndex = 0
        Me.Label261.Text = "【ｲ.氏　　名】"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label260
        '
        Me.Label260.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.Location = New System.Drawing.Point(32, 2708)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(111, 20)
        Me.Label260.TabIndex = 0
        Me.Label260.Text = "【6.工事施工者】"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2081
        '
        Me.TextBox2081.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2081.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2081.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super1Address2"))
        Me.TextBox2081.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2081.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2081.Location = New System.Drawing.Point(296, 1324)
        Me.TextBox2081.MaxLength = 50
        Me.TextBox2081.Name = "TextBox2081"
        Me.TextBox2081.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2081.TabIndex = 2081
        Me.TextBox2081.Text = ""
        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label256.Location = New System.Drawing.Point(596, 1264)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(16, 20)
        Me.Label256.TabIndex = 0
        Me.Label256.Text = "号"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2077
        '
        Me.TextBox2077.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2077.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2077.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super1Num2"))
        Me.TextBox2077.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2077.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2077.Location = New System.Drawing.Point(512, 1264)
        Me.TextBox2077.MaxLength = 10
        Me.TextBox2077.Name = "TextBox2077"
        Me.TextBox2077.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2077.TabIndex = 2077
        Me.TextBox2077.Text = ""
        '
        'Label254
        '
        Me.Label254.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label254.Location = New System.Drawing.Point(440, 1264)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(72, 20)
        Me.Label254.TabIndex = 0
        Me.Label254.Text = "知事登録第"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Me.Label253.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.Location = New System.Drawing.Point(268, 1264)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(88, 20)
        Me.Label253.TabIndex = 0
        Me.Label253.Text = "建築士事務所"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label250
        '
        Me.Label250.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.Location = New System.Drawing.Point(596, 1224)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(16, 20)
        Me.Label250.TabIndex = 0
        Me.Label250.Text = "号"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2073
        '
        Me.TextBox2073.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2073.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2073.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super1Num1"))
        Me.TextBox2073.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2073.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2073.Location = New System.Drawing.Point(512, 1224)
        Me.TextBox2073.MaxLength = 10
        Me.TextBox2073.Name = "TextBox2073"
        Me.TextBox2073.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2073.TabIndex = 2073
        Me.TextBox2073.Text = ""
        '
        'Label248
        '
        Me.Label248.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.Location = New System.Drawing.Point(466, 1224)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(48, 20)
        Me.Label248.TabIndex = 0
        Me.Label248.Text = "登録第"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label247
        '
        Me.Label247.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.Location = New System.Drawing.Point(268, 1224)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(48, 20)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "建築士"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2311
        '
        Me.Button2311.BackColor = System.Drawing.Color.Silver
        Me.Button2311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2311.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2311.Location = New System.Drawing.Point(208, 1200)
        Me.Button2311.Name = "Button2311"
        Me.Button2311.Size = New System.Drawing.Size(40, 20)
        Me.Button2311.TabIndex = 2311
        Me.Button2311.TabStop = False
        Me.Button2311.Text = "選択"
        '
        'PictureBox206
        '
        Me.PictureBox206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox206.Location = New System.Drawing.Point(32, 1388)
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox206.TabIndex = 288
        Me.PictureBox206.TabStop = False
        '
        'Label252
        '
        Me.Label252.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.Location = New System.Drawing.Point(56, 1264)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(128, 20)
        Me.Label252.TabIndex = 0
        Me.Label252.Text = "【ﾊ.建築士事務所名】"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label259
        '
        Me.Label259.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label259.Location = New System.Drawing.Point(56, 1344)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(88, 20)
        Me.Label259.TabIndex = 0
        Me.Label259.Text = "【ﾍ.電話番号】"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label258
        '
        Me.Label258.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.Location = New System.Drawing.Point(56, 1324)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(72, 20)
        Me.Label258.TabIndex = 0
        Me.Label258.Text = "【ﾎ.所在地】"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label257
        '
        Me.Label257.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.Location = New System.Drawing.Point(56, 1304)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(88, 20)
        Me.Label257.TabIndex = 0
        Me.Label257.Text = "【ﾆ.郵便番号】"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Me.Label251.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.Location = New System.Drawing.Point(56, 1244)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(80, 20)
        Me.Label251.TabIndex = 0
        Me.Label251.Text = "【ﾛ.氏　　名】"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.Location = New System.Drawing.Point(56, 1224)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(80, 20)
        Me.Label246.TabIndex = 0
        Me.Label246.Text = "【ｲ.資　　格】"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.Location = New System.Drawing.Point(32, 1180)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(112, 20)
        Me.Label245.TabIndex = 0
        Me.Label245.Text = "【4.工事監理者】"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox205
        '
        Me.PictureBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox205.Location = New System.Drawing.Point(32, 2172)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox205.TabIndex = 278
        Me.PictureBox205.TabStop = False
        '
        'TextBox2127
        '
        Me.TextBox2127.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2127.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2127.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Equip1Address2"))
        Me.TextBox2127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2127.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2127.Location = New System.Drawing.Point(296, 2088)
        Me.TextBox2127.MaxLength = 50
        Me.TextBox2127.Name = "TextBox2127"
        Me.TextBox2127.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2127.TabIndex = 2127
        Me.TextBox2127.Text = ""
        '
        'TextBox2124
        '
        Me.TextBox2124.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2124.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Equip1OfficeName"))
        Me.TextBox2124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2124.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2124.Location = New System.Drawing.Point(208, 2048)
        Me.TextBox2124.MaxLength = 30
        Me.TextBox2124.Name = "TextBox2124"
        Me.TextBox2124.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2124.TabIndex = 2124
        Me.TextBox2124.Text = ""
        '
        'TextBox2123
        '
        Me.TextBox2123.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2123.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2123.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Equip1Name"))
        Me.TextBox2123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2123.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2123.Location = New System.Drawing.Point(208, 2028)
        Me.TextBox2123.MaxLength = 10
        Me.TextBox2123.Name = "TextBox2123"
        Me.TextBox2123.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2123.TabIndex = 2123
        Me.TextBox2123.Text = ""
        '
        'Label244
        '
        Me.Label244.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label244.Location = New System.Drawing.Point(56, 2108)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(88, 20)
        Me.Label244.TabIndex = 0
        Me.Label244.Text = "【ﾎ.電話番号】"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.Location = New System.Drawing.Point(56, 2088)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(80, 20)
        Me.Label243.TabIndex = 0
        Me.Label243.Text = "【ﾆ.住　　所】"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Me.Label242.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.Location = New System.Drawing.Point(56, 2068)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(88, 20)
        Me.Label242.TabIndex = 0
        Me.Label242.Text = "【ﾊ.郵便番号】"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label241
        '
        Me.Label241.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label241.Location = New System.Drawing.Point(56, 2048)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(72, 20)
        Me.Label241.TabIndex = 0
        Me.Label241.Text = "【ﾛ.勤務先】"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.Location = New System.Drawing.Point(56, 2028)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(80, 20)
        Me.Label240.TabIndex = 0
        Me.Label240.Text = "【ｲ.氏　　名】"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label239.Location = New System.Drawing.Point(32, 1984)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(240, 20)
        Me.Label239.TabIndex = 0
        Me.Label239.Text = "【5.建築設備の設計に関し意見を聴いた者】"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2029
        '
        Me.TextBox2029.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2029.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2029.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer1Address2"))
        Me.TextBox2029.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2029.ImeMode = System.Windows.Forms.ImeMode.On

    End Sub

End Class
