Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Panel20.Controls.Add(Me.Label86)
        Me.Panel20.Controls.Add(Me.TextBox2118)
        Me.Panel20.Controls.Add(Me.Label87)
        Me.Panel20.Controls.Add(Me.Label88)
        Me.Panel20.Controls.Add(Me.Button2312)
        Me.Panel20.Controls.Add(Me.PictureBox8)
        Me.Panel20.Controls.Add(Me.Label89)
        Me.Panel20.Controls.Add(Me.Label90)
        Me.Panel20.Controls.Add(Me.Label91)
        Me.Panel20.Controls.Add(Me.Label92)
        Me.Panel20.Controls.Add(Me.Label93)
        Me.Panel20.Controls.Add(Me.Label94)
        Me.Panel20.Controls.Add(Me.TextBox2115)
        Me.Panel20.Controls.Add(Me.Label80)
        Me.Panel20.Controls.Add(Me.Label79)
        Me.Panel20.Controls.Add(Me.Button2306)
        Me.Panel20.Controls.Add(Me.Button2305)
        Me.Panel20.Controls.Add(Me.Label54)
        Me.Panel20.Controls.Add(Me.Label53)
        Me.Panel20.Controls.Add(Me.Button2304)
        Me.Panel20.Controls.Add(Me.Mask2066)
        Me.Panel20.Controls.Add(Me.TextBox2068)
        Me.Panel20.Controls.Add(Me.Label35)
        Me.Panel20.Controls.Add(Me.TextBox2064)
        Me.Panel20.Controls.Add(Me.Label36)
        Me.Panel20.Controls.Add(Me.Label37)
        Me.Panel20.Controls.Add(Me.TextBox2061)
        Me.Panel20.Controls.Add(Me.TextBox2060)
        Me.Panel20.Controls.Add(Me.Label38)
        Me.Panel20.Controls.Add(Me.Label39)
        Me.Panel20.Controls.Add(Me.PictureBox4)
        Me.Panel20.Controls.Add(Me.Label40)
        Me.Panel20.Controls.Add(Me.Label41)
        Me.Panel20.Controls.Add(Me.Label42)
        Me.Panel20.Controls.Add(Me.Label43)
        Me.Panel20.Controls.Add(Me.Label44)
        Me.Panel20.Controls.Add(Me.Label45)
        Me.Panel20.Controls.Add(Me.TextBox2065)
        Me.Panel20.Controls.Add(Me.ComboBox2063)
        Me.Panel20.Controls.Add(Me.ComboBox2059)
        Me.Panel20.Controls.Add(Me.Label46)
        Me.Panel20.Controls.Add(Me.ComboBox2062)
        Me.Panel20.Controls.Add(Me.TextBox2070)
        Me.Panel20.Controls.Add(Me.Label47)
        Me.Panel20.Controls.Add(Me.ComboBox2058)
        Me.Panel20.Controls.Add(Me.TextBox2069)
        Me.Panel20.Controls.Add(Me.ComboBox2067)
        Me.Panel20.Controls.Add(Me.Mask2053)
        Me.Panel20.Controls.Add(Me.TextBox2055)
        Me.Panel20.Controls.Add(Me.Label22)
        Me.Panel20.Controls.Add(Me.TextBox2051)
        Me.Panel20.Controls.Add(Me.Label23)
        Me.Panel20.Controls.Add(Me.Label24)
        Me.Panel20.Controls.Add(Me.TextBox2048)
        Me.Panel20.Controls.Add(Me.TextBox2047)
        Me.Panel20.Controls.Add(Me.Label25)
        Me.Panel20.Controls.Add(Me.Label26)
        Me.Panel20.Controls.Add(Me.PictureBox3)
        Me.Panel20.Controls.Add(Me.Label27)
        Me.Panel20.Controls.Add(Me.Label28)
        Me.Panel20.Controls.Add(Me.Label29)
        Me.Panel20.Controls.Add(Me.Label30)
        Me.Panel20.Controls.Add(Me.Label31)
        Me.Panel20.Controls.Add(Me.Label32)
        Me.Panel20.Controls.Add(Me.TextBox2052)
        Me.Panel20.Controls.Add(Me.ComboBox2050)
        Me.Panel20.Controls.Add(Me.ComboBox2046)
        Me.Panel20.Controls.Add(Me.Label33)
        Me.Panel20.Controls.Add(Me.ComboBox2049)
        Me.Panel20.Controls.Add(Me.TextBox2057)
        Me.Panel20.Controls.Add(Me.Label34)
        Me.Panel20.Controls.Add(Me.ComboBox2045)
        Me.Panel20.Controls.Add(Me.TextBox2056)
        Me.Panel20.Controls.Add(Me.ComboBox2054)
        Me.Panel20.Controls.Add(Me.Mask2040)
        Me.Panel20.Controls.Add(Me.TextBox2031)
        Me.Panel20.Controls.Add(Me.Label7)
        Me.Panel20.Controls.Add(Me.Label6)
        Me.Panel20.Controls.Add(Me.Mask2159)
        Me.Panel20.Controls.Add(Me.Mask2111)
        Me.Panel20.Controls.Add(Me.Mask2027)
        Me.Panel20.Controls.Add(Me.Mask2015)
        Me.Panel20.Controls.Add(Me.Mask2003)
        Me.Panel20.Controls.Add(Me.Edit2001)
        Me.Panel20.Controls.Add(Me.Button2316)
        Me.Panel20.Controls.Add(Me.TextBox2162)
        Me.Panel20.Controls.Add(Me.TextBox2158)
        Me.Panel20.Controls.Add(Me.TextBox2114)
        Me.Panel20.Controls.Add(Me.TextBox2110)
        Me.Panel20.Controls.Add(Me.TextBox2106)
        Me.Panel20.Controls.Add(Me.TextBox2030)
        Me.Panel20.Controls.Add(Me.TextBox2026)
        Me.Panel20.Controls.Add(Me.TextBox2022)
        Me.Panel20.Controls.Add(Me.TextBox2018)
        Me.Panel20.Controls.Add(Me.TextBox2014)
        Me.Panel20.Controls.Add(Me.TextBox2010)
        Me.Panel20.Controls.Add(Me.TextBox2006)
        Me.Panel20.Controls.Add(Me.ComboBox2156)
        Me.Panel20.Controls.Add(Me.ComboBox2108)
        Me.Panel20.Controls.Add(Me.ComboBox2024)
        Me.Panel20.Controls.Add(Me.ComboBox2012)
        Me.Panel20.Controls.Add(Me.ComboBox2104)
        Me.Panel20.Controls.Add(Me.ComboBox2020)
        Me.Panel20.Controls.Add(Me.ComboBox2008)
        Me.Panel20.Controls.Add(Me.ComboBox2107)
        Me.Panel20.Controls.Add(Me.ComboBox2023)
        Me.Panel20.Controls.Add(Me.ComboBox2011)
        Me.Panel20.Controls.Add(Me.ComboBox2103)
        Me.Panel20.Controls.Add(Me.ComboBox2019)
        Me.Panel20.Controls.Add(Me.ComboBox2007)
        Me.Panel20.Controls.Add(Me.ComboBox2160)
        Me.Panel20.Controls.Add(Me.ComboBox2112)
        Me.Panel20.Controls.Add(Me.ComboBox2028)
        Me.Panel20.Controls.Add(Me.ComboBox2016)
        Me.Panel20.Controls.Add(Me.ComboBox2004)
        Me.Panel20.Controls.Add(Me.PictureBox2)
        Me.Panel20.Controls.Add(Me.TextBox2163)
        Me.Panel20.Controls.Add(Me.Label5)
        Me.Panel20.Controls.Add(Me.Label8)
        Me.Panel20.Controls.Add(Me.TextBox2161)
        Me.Panel20.Controls.Add(Me.Label9)
        Me.Panel20.Controls.Add(Me.TextBox2157)
        Me.Panel20.Controls.Add(Me.Label10)
        Me.Panel20.Controls.Add(Me.TextBox2155)
        Me.Panel20.Controls.Add(Me.Button2315)
        Me.Panel20.Controls.Add(Me.PictureBox11)
        Me.Panel20.Controls.Add(Me.Label11)
        Me.Panel20.Controls.Add(Me.Label12)
        Me.Panel20.Controls.Add(Me.Label13)
        Me.Panel20.Controls.Add(Me.Label14)
        Me.Panel20.Controls.Add(Me.Label15)
        Me.Panel20.Controls.Add(Me.Label16)
        Me.Panel20.Controls.Add(Me.TextBox2113)
        Me.Panel20.Controls.Add(Me.Label17)
        Me.Panel20.Controls.Add(Me.TextBox2109)
        Me.Panel20.Controls.Add(Me.Label18)
        Me.Panel20.Controls.Add(Me.Label19)
        Me.Panel20.Controls.Add(Me.Label20)
        Me.Panel20.Controls.Add(Me.TextBox2105)
        Me.Panel20.Controls.Add(Me.Label21)
        Me.Panel20.Controls.Add(Me.Label48)
        Me.Panel20.Controls.Add(Me.Button2311)
        Me.Panel20.Controls.Add(Me.PictureBox12)
        Me.Panel20.Controls.Add(Me.Label49)
        Me.Panel20.Controls.Add(Me.Label101)
        Me.Panel20.Controls.Add(Me.Label113)
        Me.Panel20.Controls.Add(Me.Label114)
        Me.Panel20.Controls.Add(Me.Label137)
        Me.Panel20.Controls.Add(Me.Label138)
        Me.Panel20.Controls.Add(Me.Label139)
        Me.Panel20.Controls.Add(Me.TextBox2029)
        Me.Panel20.Controls.Add(Me.Label146)
        Me.Panel20.Controls.Add(Me.TextBox2025)
        Me.Panel20.Controls.Add(Me.Label147)
        Me.Panel20.Controls.Add(Me.Label148)
        Me.Panel20.Controls.Add(Me.Label229)
        Me.Panel20.Controls.Add(Me.TextBox2021)
        Me.Panel20.Controls.Add(Me.Label149)
        Me.Panel20.Controls.Add(Me.Label150)
        Me.Panel20.Controls.Add(Me.Button2303)
        Me.Panel20.Controls.Add(Me.PictureBox14)
        Me.Panel20.Controls.Add(Me.Label151)
        Me.Panel20.Controls.Add(Me.Label152)
        Me.Panel20.Controls.Add(Me.Label153)
        Me.Panel20.Controls.Add(Me.Label154)
        Me.Panel20.Controls.Add(Me.Label155)
        Me.Panel20.Controls.Add(Me.Label156)
        Me.Panel20.Controls.Add(Me.Label157)
        Me.Panel20.Controls.Add(Me.TextBox2017)
        Me.Panel20.Controls.Add(Me.Label158)
        Me.Panel20.Controls.Add(Me.TextBox2013)
        Me.Panel20.Controls.Add(Me.Label159)
        Me.Panel20.Controls.Add(Me.Label160)
        Me.Panel20.Controls.Add(Me.Label161)
        Me.Panel20.Controls.Add(Me.TextBox2009)
        Me.Panel20.Controls.Add(Me.Label162)
        Me.Panel20.Controls.Add(Me.Label163)
        Me.Panel20.Controls.Add(Me.Button2302)
        Me.Panel20.Controls.Add(Me.PictureBox15)
        Me.Panel20.Controls.Add(Me.Label164)
        Me.Panel20.Controls.Add(Me.Label165)
        Me.Panel20.Controls.Add(Me.Label166)
        Me.Panel20.Controls.Add(Me.Label167)
        Me.Panel20.Controls.Add(Me.Label168)
        Me.Panel20.Controls.Add(Me.Label169)
        Me.Panel20.Controls.Add(Me.Label170)
        Me.Panel20.Controls.Add(Me.PictureBox16)
        Me.Panel20.Controls.Add(Me.TextBox2005)
        Me.Panel20.Controls.Add(Me.TextBox2002)
        Me.Panel20.Controls.Add(Me.Button2301)
        Me.Panel20.Controls.Add(Me.Label171)
        Me.Panel20.Controls.Add(Me.Label172)
        Me.Panel20.Controls.Add(Me.Label173)
        Me.Panel20.Controls.Add(Me.Label174)
        Me.Panel20.Controls.Add(Me.Label175)
        Me.Panel20.Controls.Add(Me.PictureBox17)
        Me.Panel20.Controls.Add(Me.Label176)
        Me.Panel20.Controls.Add(Me.Label177)
        Me.Panel20.Controls.Add(Me.Label1201)
        Me.Panel20.Controls.Add(Me.Mask1)
        Me.Panel20.Controls.Add(Me.TextBox2042)
        Me.Panel20.Controls.Add(Me.Label178)
        Me.Panel20.Controls.Add(Me.TextBox2038)
        Me.Panel20.Controls.Add(Me.Label179)
        Me.Panel20.Controls.Add(Me.Label180)
        Me.Panel20.Controls.Add(Me.TextBox2035)
        Me.Panel20.Controls.Add(Me.TextBox2034)
        Me.Panel20.Controls.Add(Me.Label181)
        Me.Panel20.Controls.Add(Me.Label182)
        Me.Panel20.Controls.Add(Me.Label183)
        Me.Panel20.Controls.Add(Me.PictureBox18)
        Me.Panel20.Controls.Add(Me.Label184)
        Me.Panel20.Controls.Add(Me.Label185)
        Me.Panel20.Controls.Add(Me.Label186)
        Me.Panel20.Controls.Add(Me.Label187)
        Me.Panel20.Controls.Add(Me.Label188)
        Me.Panel20.Controls.Add(Me.Label189)
        Me.Panel20.Controls.Add(Me.TextBox2039)
        Me.Panel20.Controls.Add(Me.ComboBox2037)
        Me.Panel20.Controls.Add(Me.ComboBox2033)
        Me.Panel20.Controls.Add(Me.Label190)
        Me.Panel20.Controls.Add(Me.ComboBox2036)
        Me.Panel20.Controls.Add(Me.TextBox2044)
        Me.Panel20.Controls.Add(Me.Label191)
        Me.Panel20.Controls.Add(Me.ComboBox2032)
        Me.Panel20.Controls.Add(Me.TextBox2043)
        Me.Panel20.Controls.Add(Me.ComboBox2041)
        Me.Panel20.Controls.Add(Me.Mask2)
        Me.Panel20.Controls.Add(Me.Label192)
        Me.Panel20.Controls.Add(Me.Label193)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        '
        'ListBox2241
        '
        Me.ListBox2241.ContextMenu = Me.ContextMenu2
        Me.ListBox2241.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2241.DataSource = Me.dsShinsei
        Me.ListBox2241.DisplayMember = "ShareTBL4.Name"
        Me.ListBox2241.Location = New System.Drawing.Point(640, 1992)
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
        Me.ListBox2211.Location = New System.Drawing.Point(640, 208)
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
        'Label2000_1idx
        '
        Me.Label2000_1idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "HousingID"))
        Me.Label2000_1idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2000_1idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label2000_1idx.Location = New System.Drawing.Point(56, 8)
        Me.Label2000_1idx.Name = "Label2000_1idx"
        Me.Label2000_1idx.Size = New System.Drawing.Size(24, 13)
        Me.Label2000_1idx.TabIndex = 0
        Me.Label2000_1idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DataView82_1.Table = Me.dsShinseikun._Table82_1
        '
        'Label2000idx
        '
        Me.Label2000idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82, "HousingID"))
        Me.Label2000idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2000idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label2000idx.Location = New System.Drawing.Point(24, 8)
        Me.Label2000idx.Name = "Label2000idx"
        Me.Label2000idx.Size = New System.Drawing.Size(24, 13)
        Me.Label2000idx.TabIndex = 0
        Me.Label2000idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DataView82.Table = Me.dsShinseikun.Table82
        '
        'TextBox2154
        '
        Me.TextBox2154.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2154.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2154.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Books"))
        Me.TextBox2154.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2154.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox2154.Location = New System.Drawing.Point(224, 1956)
        Me.TextBox2154.MaxLength = 40
        Me.TextBox2154.Name = "TextBox2154"
        Me.TextBox2154.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2154.TabIndex = 2154
        Me.TextBox2154.Text = ""
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(56, 1956)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(168, 20)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(48, 1792)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(144, 20)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "(その他の工事監理者３) "
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2150
        '
        Me.Mask2150.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2150.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2150.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Mail"))
        Me.Mask2150.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2150.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2150.Location = New System.Drawing.Point(208, 1896)
        Me.Mask2150.Name = "Mask2150"
        Me.Mask2150.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2150.Size = New System.Drawing.Size(72, 20)
        Me.Mask2150.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2150.TabIndex = 2150
        Me.Mask2150.Value = ""
        '
        'TextBox2153
        '
        Me.TextBox2153.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2153.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2153.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Tel"))
        Me.TextBox2153.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2153.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2153.Location = New System.Drawing.Point(208, 1936)
        Me.TextBox2153.MaxLength = 15
        Me.TextBox2153.Name = "TextBox2153"
        Me.TextBox2153.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2153.TabIndex = 2153
        Me.TextBox2153.Text = ""
        '
        'TextBox2149
        '
        Me.TextBox2149.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2149.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2149.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4OfficeName"))
        Me.TextBox2149.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2149.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox2149.Location = New System.Drawing.Point(208, 1876)
        Me.TextBox2149.MaxLength = 30
        Me.TextBox2149.Name = "TextBox2149"
        Me.TextBox2149.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2149.TabIndex = 2149
        Me.TextBox2149.Text = ""
        '
        'TextBox2145
        '
        Me.TextBox2145.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2145.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2145.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Name"))
        Me.TextBox2145.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2145.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox2145.Location = New System.Drawing.Point(208, 1836)
        Me.TextBox2145.MaxLength = 10
        Me.TextBox2145.Name = "TextBox2145"
        Me.TextBox2145.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2145.TabIndex = 2145
        Me.TextBox2145.Text = ""
        '
        'ComboBox2147
        '
        Me.ComboBox2147.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2147.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2147.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Regist2"))
        Me.ComboBox2147.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2147.Location = New System.Drawing.Point(360, 1856)
        Me.ComboBox2147.MaxLength = 4
        Me.ComboBox2147.Name = "ComboBox2147"
        Me.ComboBox2147.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2147.TabIndex = 2147
        '
        'ComboBox2143
        '
        Me.ComboBox2143.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2143.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2143.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Regist1"))
        Me.ComboBox2143.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2143.Location = New System.Drawing.Point(360, 1816)
        Me.ComboBox2143.MaxLength = 6
        Me.ComboBox2143.Name = "ComboBox2143"
        Me.ComboBox2143.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2143.TabIndex = 2143
        '
        'ComboBox2146
        '
        Me.ComboBox2146.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2146.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2146.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Office"))
        Me.ComboBox2146.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2146.Location = New System.Drawing.Point(208, 1856)
        Me.ComboBox2146.MaxLength = 2
        Me.ComboBox2146.Name = "ComboBox2146"
        Me.ComboBox2146.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2146.TabIndex = 2146
        '
        'ComboBox2142
        '
        Me.ComboBox2142.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2142.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2142.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Quolification"))
        Me.ComboBox2142.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2142.Location = New System.Drawing.Point(208, 1816)
        Me.ComboBox2142.MaxLength = 2
        Me.ComboBox2142.Name = "ComboBox2142"
        Me.ComboBox2142.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2142.TabIndex = 2142
        '
        'ComboBox2151
        '
        Me.ComboBox2151.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2151.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2151.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Address1"))
        Me.ComboBox2151.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2151.Location = New System.Drawing.Point(208, 1916)
        Me.ComboBox2151.MaxLength = 4
        Me.ComboBox2151.Name = "ComboBox2151"
        Me.ComboBox2151.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2151.TabIndex = 2151
        '
        'TextBox2152
        '
        Me.TextBox2152.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2152.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2152.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Address2"))
        Me.TextBox2152.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2152.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox2152.Location = New System.Drawing.Point(296, 1916)
        Me.TextBox2152.MaxLength = 50
        Me.TextBox2152.Name = "TextBox2152"
        Me.TextBox2152.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2152.TabIndex = 2152
        Me.TextBox2152.Text = ""
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(600, 1856)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(16, 20)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "号"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2148
        '
        Me.TextBox2148.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2148.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2148.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Num2"))
        Me.TextBox2148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2148.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2148.Location = New System.Drawing.Point(512, 1856)
        Me.TextBox2148.MaxLength = 10
        Me.TextBox2148.Name = "TextBox2148"
        Me.TextBox2148.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2148.TabIndex = 2148
        Me.TextBox2148.Text = ""
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(440, 1856)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(72, 20)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "知事登録第"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(272, 1856)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(88, 20)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "建築士事務所"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(600, 1816)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(16, 20)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "号"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2144
        '
        Me.TextBox2144.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2144.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2144.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super4Num1"))
        Me.TextBox2144.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2144.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2144.Location = New System.Drawing.Point(512, 1816)
        Me.TextBox2144.MaxLength = 10
        Me.TextBox2144.Name = "TextBox2144"
        Me.TextBox2144.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2144.TabIndex = 2144
        Me.TextBox2144.Text = ""
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(464, 1816)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(48, 20)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "登録第"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(272, 1816)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(48, 20)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "建築士"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2314
        '
        Me.Button2314.BackColor = System.Drawing.Color.Silver
        Me.Button2314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2314.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2314.Location = New System.Drawing.Point(208, 1792)
        Me.Button2314.Name = "Button2314"
        Me.Button2314.Size = New System.Drawing.Size(40, 20)
        Me.Button2314.TabIndex = 2314
        Me.Button2314.TabStop = False
        Me.Button2314.Text = "選択"
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(32, 1980)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox10.TabIndex = 548
        Me.PictureBox10.TabStop = False
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(56, 1856)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(128, 20)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "【ﾊ.建築士事務所名】"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(56, 1936)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(88, 20)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "【ﾍ.電話番号】"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(56, 1916)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(72, 20)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "【ﾎ.所在地】"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(56, 1896)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(88, 20)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "【ﾆ.郵便番号】"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(56, 1836)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(80, 20)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "【ﾛ.氏　　名】"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(56, 1816)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(80, 20)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "【ｲ.資　　格】"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2141
        '
        Me.TextBox2141.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2141.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2141.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView82_1, "Super3Books"))
    End Sub
End Class
