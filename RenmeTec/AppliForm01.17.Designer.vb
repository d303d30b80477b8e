Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        '
        'Edit2001
        '
        Me.Edit2001.BackColor = System.Drawing.Color.LightCyan
        Me.Edit2001.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit2001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "OwnerName"))
        Me.Edit2001.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit2001.Location = New System.Drawing.Point(208, 88)
        Me.Edit2001.MaxLength = 32
        Me.Edit2001.Name = "Edit2001"
        Me.Edit2001.Size = New System.Drawing.Size(320, 20)
        Me.Edit2001.TabIndex = 2001
        '
        'ListBox2231
        '
        Me.ListBox2231.ContextMenu = Me.ContextMenu2
        Me.ListBox2231.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2231.DataSource = Me.dsShinsei
        Me.ListBox2231.DisplayMember = "ShareTBL3.Name"
        Me.ListBox2231.Location = New System.Drawing.Point(640, 560)
        Me.ListBox2231.Name = "ListBox2231"
        Me.ListBox2231.Size = New System.Drawing.Size(136, 134)
        Me.ListBox2231.TabIndex = 0
        Me.ListBox2231.TabStop = False
        Me.ListBox2231.Visible = False
        '
        'ListBox2241
        '
        Me.ListBox2241.ContextMenu = Me.ContextMenu2
        Me.ListBox2241.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2241.DataSource = Me.dsShinsei
        Me.ListBox2241.DisplayMember = "ShareTBL4.Name"
        Me.ListBox2241.Location = New System.Drawing.Point(640, 864)
        Me.ListBox2241.Name = "ListBox2241"
        Me.ListBox2241.Size = New System.Drawing.Size(136, 134)
        Me.ListBox2241.TabIndex = 0
        Me.ListBox2241.TabStop = False
        Me.ListBox2241.Visible = False
        '
        'ListBox2211
        '
        Me.ListBox2211.ContextMenu = Me.ContextMenu2
        Me.ListBox2211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2211.DataSource = Me.dsShinsei
        Me.ListBox2211.DisplayMember = "ShareTBL2.Name"
        Me.ListBox2211.Location = New System.Drawing.Point(640, 368)
        Me.ListBox2211.Name = "ListBox2211"
        Me.ListBox2211.Size = New System.Drawing.Size(136, 134)
        Me.ListBox2211.TabIndex = 0
        Me.ListBox2211.TabStop = False
        Me.ListBox2211.Visible = False
        '
        'ListBox2201
        '
        Me.ListBox2201.ContextMenu = Me.ContextMenu2
        Me.ListBox2201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2201.DataSource = Me.dsShinsei
        Me.ListBox2201.DisplayMember = "ShareTBL1.Name"
        Me.ListBox2201.Location = New System.Drawing.Point(640, 56)
        Me.ListBox2201.Name = "ListBox2201"
        Me.ListBox2201.Size = New System.Drawing.Size(320, 134)
        Me.ListBox2201.TabIndex = 0
        Me.ListBox2201.TabStop = False
        Me.ListBox2201.Visible = False
        '
        'Button2316
        '
        Me.Button2316.BackColor = System.Drawing.Color.Silver
        Me.Button2316.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2316.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2316.Location = New System.Drawing.Point(248, 3252)
        Me.Button2316.Name = "Button2316"
        Me.Button2316.Size = New System.Drawing.Size(40, 20)
        Me.Button2316.TabIndex = 2316
        Me.Button2316.TabStop = False
        Me.Button2316.Text = "未定"
        '
        'TextBox2178
        '
        Me.TextBox2178.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2178.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2178.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_2, "ConstTel"))
        Me.TextBox2178.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2178.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2178.Location = New System.Drawing.Point(208, 3376)
        Me.TextBox2178.MaxLength = 15
        Me.TextBox2178.Name = "TextBox2178"
        Me.TextBox2178.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2178.TabIndex = 2178
        Me.TextBox2178.Text = ""
        '
        'TextBox2174
        '
        Me.TextBox2174.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2174.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2174.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_2, "ConstOfficeName"))
        Me.TextBox2174.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2174.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2174.Location = New System.Drawing.Point(208, 3316)
        Me.TextBox2174.MaxLength = 30
        Me.TextBox2174.Name = "TextBox2174"
        Me.TextBox2174.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2174.TabIndex = 2174
        Me.TextBox2174.Text = ""
        '
        'TextBox2130
        '
        Me.TextBox2130.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2130.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2130.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1Tel"))
        Me.TextBox2130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2130.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2130.Location = New System.Drawing.Point(208, 2612)
        Me.TextBox2130.MaxLength = 15
        Me.TextBox2130.Name = "TextBox2130"
        Me.TextBox2130.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2130.TabIndex = 2130
        Me.TextBox2130.Text = ""
        '
        'TextBox2126
        '
        Me.TextBox2126.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2126.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1OfficeName"))
        Me.TextBox2126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2126.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2126.Location = New System.Drawing.Point(208, 2552)
        Me.TextBox2126.MaxLength = 30
        Me.TextBox2126.Name = "TextBox2126"
        Me.TextBox2126.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2126.TabIndex = 2126
        Me.TextBox2126.Text = ""
        '
        'TextBox2122
        '
        Me.TextBox2122.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2122.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2122.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1Name"))
        Me.TextBox2122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2122.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2122.Location = New System.Drawing.Point(208, 2512)
        Me.TextBox2122.MaxLength = 10
        Me.TextBox2122.Name = "TextBox2122"
        Me.TextBox2122.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2122.TabIndex = 2122
        Me.TextBox2122.Text = ""
        '
        'TextBox2092
        '
        Me.TextBox2092.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2092.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2092.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip1Tel"))
        Me.TextBox2092.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2092.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2092.Location = New System.Drawing.Point(208, 1844)
        Me.TextBox2092.MaxLength = 15
        Me.TextBox2092.Name = "TextBox2092"
        Me.TextBox2092.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2092.TabIndex = 2092
        Me.TextBox2092.Text = ""
        '
        'TextBox2030
        '
        Me.TextBox2030.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2030.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2030.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1Tel"))
        Me.TextBox2030.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2030.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2030.Location = New System.Drawing.Point(208, 540)
        Me.TextBox2030.MaxLength = 15
        Me.TextBox2030.Name = "TextBox2030"
        Me.TextBox2030.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2030.TabIndex = 2030
        Me.TextBox2030.Text = ""
        '
        'TextBox2026
        '
        Me.TextBox2026.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2026.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2026.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1OfficeName"))
        Me.TextBox2026.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2026.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2026.Location = New System.Drawing.Point(208, 480)
        Me.TextBox2026.MaxLength = 30
        Me.TextBox2026.Name = "TextBox2026"
        Me.TextBox2026.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2026.TabIndex = 2026
        Me.TextBox2026.Text = ""
        '
        'TextBox2022
        '
        Me.TextBox2022.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2022.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2022.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1Name"))
        Me.TextBox2022.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2022.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2022.Location = New System.Drawing.Point(208, 440)
        Me.TextBox2022.MaxLength = 10
        Me.TextBox2022.Name = "TextBox2022"
        Me.TextBox2022.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2022.TabIndex = 2022
        Me.TextBox2022.Text = ""
        '
        'TextBox2018
        '
        Me.TextBox2018.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2018.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2018.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreTel"))
        Me.TextBox2018.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2018.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2018.Location = New System.Drawing.Point(208, 344)
        Me.TextBox2018.MaxLength = 15
        Me.TextBox2018.Name = "TextBox2018"
        Me.TextBox2018.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2018.TabIndex = 2018
        Me.TextBox2018.Text = ""
        '
        'TextBox2014
        '
        Me.TextBox2014.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2014.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2014.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreOfficeName"))
        Me.TextBox2014.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2014.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2014.Location = New System.Drawing.Point(208, 284)
        Me.TextBox2014.MaxLength = 30
        Me.TextBox2014.Name = "TextBox2014"
        Me.TextBox2014.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2014.TabIndex = 2014
        Me.TextBox2014.Text = ""
        '
        'TextBox2010
        '
        Me.TextBox2010.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2010.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2010.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreName"))
        Me.TextBox2010.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2010.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2010.Location = New System.Drawing.Point(208, 244)
        Me.TextBox2010.MaxLength = 10
        Me.TextBox2010.Name = "TextBox2010"
        Me.TextBox2010.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2010.TabIndex = 2010
        Me.TextBox2010.Text = ""
        '
        'TextBox2006
        '
        Me.TextBox2006.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2006.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2006.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "OwnerTel"))
        Me.TextBox2006.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2006.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2006.Location = New System.Drawing.Point(208, 168)
        Me.TextBox2006.MaxLength = 15
        Me.TextBox2006.Name = "TextBox2006"
        Me.TextBox2006.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2006.TabIndex = 2006
        Me.TextBox2006.Text = ""
        '
        'ComboBox2172
        '
        Me.ComboBox2172.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2172.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2172.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_2, "ConstRegist"))
        Me.ComboBox2172.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2172.Location = New System.Drawing.Point(312, 3296)
        Me.ComboBox2172.MaxLength = 6
        Me.ComboBox2172.Name = "ComboBox2172"
        Me.ComboBox2172.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2172.TabIndex = 2172
        '
        'ComboBox2124
        '
        Me.ComboBox2124.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2124.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2124.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1Regist2"))
        Me.ComboBox2124.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2124.Location = New System.Drawing.Point(360, 2532)
        Me.ComboBox2124.MaxLength = 4
        Me.ComboBox2124.Name = "ComboBox2124"
        Me.ComboBox2124.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2124.TabIndex = 2124
        '
        'ComboBox2024
        '
        Me.ComboBox2024.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2024.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2024.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1Regist2"))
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
        Me.ComboBox2012.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreRegist2"))
        Me.ComboBox2012.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2012.Location = New System.Drawing.Point(360, 264)
        Me.ComboBox2012.MaxLength = 4
        Me.ComboBox2012.Name = "ComboBox2012"
        Me.ComboBox2012.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2012.TabIndex = 2012
        '
        'ComboBox2120
        '
        Me.ComboBox2120.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2120.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2120.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1Regist1"))
        Me.ComboBox2120.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2120.Location = New System.Drawing.Point(360, 2492)
        Me.ComboBox2120.MaxLength = 6
        Me.ComboBox2120.Name = "ComboBox2120"
        Me.ComboBox2120.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2120.TabIndex = 2120
        '
        'ComboBox2020
        '
        Me.ComboBox2020.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2020.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2020.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1Regist1"))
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
        Me.ComboBox2008.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreRegist1"))
        Me.ComboBox2008.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2008.Location = New System.Drawing.Point(360, 224)
        Me.ComboBox2008.MaxLength = 6
        Me.ComboBox2008.Name = "ComboBox2008"
        Me.ComboBox2008.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2008.TabIndex = 2008
        '
        'ComboBox2123
        '
        Me.ComboBox2123.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2123.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2123.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1Office"))
        Me.ComboBox2123.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2123.Location = New System.Drawing.Point(208, 2532)
        Me.ComboBox2123.MaxLength = 2
        Me.ComboBox2123.Name = "ComboBox2123"
        Me.ComboBox2123.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2123.TabIndex = 2123
        '
        'ComboBox2023
        '
        Me.ComboBox2023.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2023.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2023.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1Office"))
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
        Me.ComboBox2011.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreOffice"))
        Me.ComboBox2011.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2011.Location = New System.Drawing.Point(208, 264)
        Me.ComboBox2011.MaxLength = 2
        Me.ComboBox2011.Name = "ComboBox2011"
        Me.ComboBox2011.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2011.TabIndex = 2011
        '
        'ComboBox2119
        '
        Me.ComboBox2119.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2119.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2119.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1Quolification"))
        Me.ComboBox2119.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2119.Location = New System.Drawing.Point(208, 2492)
        Me.ComboBox2119.MaxLength = 2
        Me.ComboBox2119.Name = "ComboBox2119"
        Me.ComboBox2119.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2119.TabIndex = 2119
        '
        'ComboBox2019
        '
        Me.ComboBox2019.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2019.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2019.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1Quolification"))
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
        Me.ComboBox2007.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreQuolification"))
        Me.ComboBox2007.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2007.Location = New System.Drawing.Point(208, 224)
        Me.ComboBox2007.MaxLength = 2
        Me.ComboBox2007.Name = "ComboBox2007"
        Me.ComboBox2007.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2007.TabIndex = 2007
        '
        'ComboBox2176
        '
        Me.ComboBox2176.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2176.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2176.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_2, "ConstAddress1"))
        Me.ComboBox2176.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2176.Location = New System.Drawing.Point(208, 3356)
        Me.ComboBox2176.MaxLength = 4
        Me.ComboBox2176.Name = "ComboBox2176"
        Me.ComboBox2176.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2176.TabIndex = 2176
        '
        'ComboBox2128
        '
        Me.ComboBox2128.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2128.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2128.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1Address1"))
        Me.ComboBox2128.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2128.Location = New System.Drawing.Point(208, 2592)
        Me.ComboBox2128.MaxLength = 4
        Me.ComboBox2128.Name = "ComboBox2128"
        Me.ComboBox2128.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2128.TabIndex = 2128
        '
        'ComboBox2090
        '
        Me.ComboBox2090.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2090.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2090.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Equip1Address1"))
        Me.ComboBox2090.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2090.Location = New System.Drawing.Point(208, 1824)
        Me.ComboBox2090.MaxLength = 4
        Me.ComboBox2090.Name = "ComboBox2090"
        Me.ComboBox2090.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2090.TabIndex = 2090
        '
        'ComboBox2028
        '
        Me.ComboBox2028.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2028.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2028.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "Designer1Address1"))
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
        Me.ComboBox2016.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "RepreAddress1"))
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
        Me.ComboBox2004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "OwnerAddress1"))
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
        Me.PictureBox208.Location = New System.Drawing.Point(32, 3432)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox208.TabIndex = 340
        Me.PictureBox208.TabStop = False
        '
        'TextBox2179
        '
        Me.TextBox2179.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2179.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2179.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_2, "Note"))
        Me.TextBox2179.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2179.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2179.Location = New System.Drawing.Point(208, 3408)
        Me.TextBox2179.MaxLength = 40
        Me.TextBox2179.Name = "TextBox2179"
        Me.TextBox2179.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2179.TabIndex = 2179
        Me.TextBox2179.Text = ""
        '
        'Label269
        '
        Me.Label269.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.Location = New System.Drawing.Point(32, 3408)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(80, 20)
        Me.Label269.TabIndex = 0
        Me.Label269.Text = "【7.備　　考】"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(424, 3296)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(16, 20)
        Me.Label264.TabIndex = 0
        Me.Label264.Text = "第"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2177
        '
        Me.TextBox2177.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2177.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2177.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_2, "ConstAddress2"))
        Me.TextBox2177.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2177.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2177.Location = New System.Drawing.Point(296, 3356)
        Me.TextBox2177.MaxLength = 50
        Me.TextBox2177.Name = "TextBox2177"
        Me.TextBox2177.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2177.TabIndex = 2177
        Me.TextBox2177.Text = ""
        '
        'Label265
        '
        Me.Label265.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.Location = New System.Drawing.Point(532, 3296)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(16, 20)
        Me.Label265.TabIndex = 0
        Me.Label265.Text = "号"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2173
        '
        Me.TextBox2173.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2173.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2173.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_2, "ConstNum"))
        Me.TextBox2173.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2173.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2173.Location = New System.Drawing.Point(448, 3296)
        Me.TextBox2173.MaxLength = 10
        Me.TextBox2173.Name = "TextBox2173"
        Me.TextBox2173.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2173.TabIndex = 2173
        Me.TextBox2173.Text = ""
        '
        'Label263
        '
        Me.Label263.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.Location = New System.Drawing.Point(208, 3296)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(88, 20)
        Me.Label263.TabIndex = 0
        Me.Label263.Text = "建設業の許可"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2171
        '
        Me.TextBox2171.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2171.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2171.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_2, "ConstName"))
        Me.TextBox2171.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2171.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2171.Location = New System.Drawing.Point(208, 3276)
        Me.TextBox2171.MaxLength = 10
        Me.TextBox2171.Name = "TextBox2171"
        Me.TextBox2171.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2171.TabIndex = 2171
        Me.TextBox2171.Text = ""
        '
        'Button2315
        '
        Me.Button2315.BackColor = System.Drawing.Color.Silver
        Me.Button2315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2315.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2315.Location = New System.Drawing.Point(208, 3252)
        Me.Button2315.Name = "Button2315"
        Me.Button2315.Size = New System.Drawing.Size(40, 20)
        Me.Button2315.TabIndex = 2315
        Me.Button2315.TabStop = False
        Me.Button2315.Text = "選択"
        '
        'PictureBox207
        '
        Me.PictureBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox207.Location = New System.Drawing.Point(33, 3400)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox207.TabIndex = 317
        Me.PictureBox207.TabStop = False
        '
        'Label262
        '
        Me.Label262.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.Location = New System.Drawing.Point(56, 3296)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(88, 20)
        Me.Label262.TabIndex = 0
        Me.Label262.Text = "【ﾛ.営業所名】"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label268
        '
        Me.Label268.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.Location = New System.Drawing.Point(57, 3376)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(87, 20)
        Me.Label268.TabIndex = 0
        Me.Label268.Text = "【ﾍ.電話番号】"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label267
        '
        Me.Label267.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.Location = New System.Drawing.Point(57, 3356)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(71, 20)
        Me.Label267.TabIndex = 0
        Me.Label267.Text = "【ﾎ.所在地】"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.Location = New System.Drawing.Point(57, 3336)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(87, 20)
        Me.Label266.TabIndex = 0
        Me.Label266.Text = "【ﾆ.郵便番号】"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label261
        '
        Me.Label261.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.Location = New System.Drawing.Point(57, 3276)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(79, 20)
        Me.Label261.TabIndex = 0
        Me.Label261.Text = "【ｲ.氏　　名】"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label260
        '
        Me.Label260.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.Location = New System.Drawing.Point(32, 3252)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(111, 20)
        Me.Label260.TabIndex = 0
        Me.Label260.Text = "【6.工事施工者】"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2129
        '
        Me.TextBox2129.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2129.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1Address2"))
        Me.TextBox2129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2129.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2129.Location = New System.Drawing.Point(296, 2592)
        Me.TextBox2129.MaxLength = 50
        Me.TextBox2129.Name = "TextBox2129"
        Me.TextBox2129.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2129.TabIndex = 2129
        Me.TextBox2129.Text = ""
        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label256.Location = New System.Drawing.Point(596, 2532)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(16, 20)
        Me.Label256.TabIndex = 0
        Me.Label256.Text = "号"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2125
        '
        Me.TextBox2125.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2125.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2125.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2_1, "Super1Num2"))
        Me.TextBox2125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2125.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2125.Location = New System.Drawing.Point(512, 2532)
        Me.TextBox2125.MaxLength = 10
        Me.TextBox2125.Name = "TextBox2125"
        Me.TextBox2125.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2125.TabIndex = 2125
        Me.TextBox2125.Text = ""
        '
        'Label254
        '
        Me.Label254.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label254.Location = New System.Drawing.Point(440, 2532)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(72, 20)
        Me.Label254.TabIndex = 0
        Me.Label254.Text = "知事登録第"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Me.Label253.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.Location = New System.Drawing.Point(268, 2532)
        Me.Label253.Name = "Label253"

    End Sub

#End Region

End Class
