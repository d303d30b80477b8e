Partial Class AppliForm17
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm17))
        Me.Button103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button103.Location = New System.Drawing.Point(232, 324)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(40, 20)
        Me.Button103.TabIndex = 0
        Me.Button103.TabStop = False
        Me.Button103.Text = "選択"
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(72, 368)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(168, 20)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "営業所名（建築士事務所名）"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(72, 428)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(64, 20)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "電話番号"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(72, 408)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(48, 20)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "所在地"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(72, 388)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(64, 20)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "郵便番号"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(72, 348)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(56, 20)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "氏　　名"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(40, 324)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(192, 20)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "工事施工者（設計者又は代理者）"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox102.Location = New System.Drawing.Point(40, 316)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox102.TabIndex = 218
        Me.PictureBox102.TabStop = False
        Me.ComboBox107.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox107.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "OwnerAddress1"))
        Me.ComboBox107.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox107.Location = New System.Drawing.Point(208, 272)
        Me.ComboBox107.MaxLength = 4
        Me.ComboBox107.Name = "ComboBox107"
        Me.ComboBox107.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox107.TabIndex = 107
        Me.TextBox108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "OwnerAddress2"))
        Me.TextBox108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox108.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox108.Location = New System.Drawing.Point(296, 272)
        Me.TextBox108.MaxLength = 50
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(304, 20)
        Me.TextBox108.TabIndex = 108
        Me.TextBox108.Text = ""
        Me.TextBox105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "OwnerName"))
        Me.TextBox105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox105.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox105.Location = New System.Drawing.Point(208, 232)
        Me.TextBox105.MaxLength = 32
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(320, 20)
        Me.TextBox105.TabIndex = 105
        Me.TextBox105.Text = ""
        Me.Button102.BackColor = System.Drawing.Color.Silver
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button102.Location = New System.Drawing.Point(208, 208)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(40, 20)
        Me.Button102.TabIndex = 0
        Me.Button102.TabStop = False
        Me.Button102.Text = "選択"
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(72, 292)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(64, 20)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "電話番号"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(72, 272)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(56, 20)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "住　　所"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(72, 252)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(64, 20)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "郵便番号"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(72, 232)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(56, 20)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "氏　　名"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(40, 208)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(48, 20)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "建築主"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(16, 8)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(200, 20)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "第四十号様式（第八条関係）（Ａ４）"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(582, 136)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 20)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "日"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(522, 136)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 20)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "月"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(462, 136)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 20)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "年"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "HousingID"))
        Me.Label100idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100idx.Location = New System.Drawing.Point(24, 40)
        Me.Label100idx.Name = "Label100idx"
        Me.Label100idx.Size = New System.Drawing.Size(24, 13)
        Me.Label100idx.TabIndex = 0
        Me.Label100idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(582, 232)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(16, 20)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "印"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "Director"))
        Me.TextBox104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox104.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox104.Location = New System.Drawing.Point(160, 168)
        Me.TextBox104.MaxLength = 10
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(104, 20)
        Me.TextBox104.TabIndex = 104
        Me.TextBox104.Text = ""
        Me.PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox101.Location = New System.Drawing.Point(32, 200)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox101.TabIndex = 2
        Me.PictureBox101.TabStop = False
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(390, 136)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(32, 20)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "平成"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(272, 168)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(56, 20)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "知事　様"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(232, 32)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(224, 20)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "建築基準法第１５条第１項の規定による"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(320, 96)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(61, 18)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "(第一面)"
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(288, 64)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(116, 24)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "建築工事届"
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.PrintDialog.Document = Me.PrintDocument1
        Me.Panel20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel20.AutoScroll = True
        Me.Panel20.AutoScrollMinSize = New System.Drawing.Size(0, 1140)
        Me.Panel20.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Number244)
        Me.Panel20.Controls.Add(Me.Number234)
        Me.Panel20.Controls.Add(Me.Number233)
        Me.Panel20.Controls.Add(Me.Number232)
        Me.Panel20.Controls.Add(Me.Number237)
        Me.Panel20.Controls.Add(Me.Number236)
        Me.Panel20.Controls.Add(Me.Number235)
        Me.Panel20.Controls.Add(Me.Number203)
        Me.Panel20.Controls.Add(Me.Button205)
        Me.Panel20.Controls.Add(Me.Button204)
        Me.Panel20.Controls.Add(Me.TextBox212)
        Me.Panel20.Controls.Add(Me.TextBox211)
        Me.Panel20.Controls.Add(Me.TextBox210)
        Me.Panel20.Controls.Add(Me.TextBox209)
        Me.Panel20.Controls.Add(Me.TextBox208)
        Me.Panel20.Controls.Add(Me.TextBox207)
        Me.Panel20.Controls.Add(Me.MonthCalendar2)
        Me.Panel20.Controls.Add(Me.ListBox2001)
        Me.Panel20.Controls.Add(Me.ListBox2002)
        Me.Panel20.Controls.Add(Me.Label231)
        Me.Panel20.Controls.Add(Me.Label230)
        Me.Panel20.Controls.Add(Me.Label229)
        Me.Panel20.Controls.Add(Me.Label228)
        Me.Panel20.Controls.Add(Me.Label227)
        Me.Panel20.Controls.Add(Me.Label226)
        Me.Panel20.Controls.Add(Me.Label219)
        Me.Panel20.Controls.Add(Me.Label218)
        Me.Panel20.Controls.Add(Me.Label217)
        Me.Panel20.Controls.Add(Me.Label216)
        Me.Panel20.Controls.Add(Me.Label215)
        Me.Panel20.Controls.Add(Me.Label206)
        Me.Panel20.Controls.Add(Me.Label202)
        Me.Panel20.Controls.Add(Me.Label201)
        Me.Panel20.Controls.Add(Me.Label289)
        Me.Panel20.Controls.Add(Me.Label286)
        Me.Panel20.Controls.Add(Me.Label287)
        Me.Panel20.Controls.Add(Me.TextBox243)
        Me.Panel20.Controls.Add(Me.Label284)
        Me.Panel20.Controls.Add(Me.Label285)
        Me.Panel20.Controls.Add(Me.TextBox242)
        Me.Panel20.Controls.Add(Me.Label282)
        Me.Panel20.Controls.Add(Me.Label283)
        Me.Panel20.Controls.Add(Me.TextBox241)
        Me.Panel20.Controls.Add(Me.Label281)
        Me.Panel20.Controls.Add(Me.Label279)
        Me.Panel20.Controls.Add(Me.Label280)
        Me.Panel20.Controls.Add(Me.TextBox240)
        Me.Panel20.Controls.Add(Me.Label277)
        Me.Panel20.Controls.Add(Me.Label278)
        Me.Panel20.Controls.Add(Me.TextBox239)
        Me.Panel20.Controls.Add(Me.Label275)
        Me.Panel20.Controls.Add(Me.Label276)
        Me.Panel20.Controls.Add(Me.TextBox238)
        Me.Panel20.Controls.Add(Me.Label274)
        Me.Panel20.Controls.Add(Me.Label272)
        Me.Panel20.Controls.Add(Me.Label273)
        Me.Panel20.Controls.Add(Me.Label270)
        Me.Panel20.Controls.Add(Me.Label271)
        Me.Panel20.Controls.Add(Me.Label268)
        Me.Panel20.Controls.Add(Me.Label269)
        Me.Panel20.Controls.Add(Me.Label267)
        Me.Panel20.Controls.Add(Me.Label266)
        Me.Panel20.Controls.Add(Me.Label265)
        Me.Panel20.Controls.Add(Me.Label264)
        Me.Panel20.Controls.Add(Me.Label263)
        Me.Panel20.Controls.Add(Me.Label262)
        Me.Panel20.Controls.Add(Me.Label261)
        Me.Panel20.Controls.Add(Me.Label260)
        Me.Panel20.Controls.Add(Me.CheckBox2216)
        Me.Panel20.Controls.Add(Me.CheckBox2215)
        Me.Panel20.Controls.Add(Me.CheckBox2214)
        Me.Panel20.Controls.Add(Me.CheckBox2213)
        Me.Panel20.Controls.Add(Me.CheckBox2212)
        Me.Panel20.Controls.Add(Me.CheckBox2211)
        Me.Panel20.Controls.Add(Me.CheckBox2206)
        Me.Panel20.Controls.Add(Me.CheckBox2205)
        Me.Panel20.Controls.Add(Me.CheckBox2204)
        Me.Panel20.Controls.Add(Me.CheckBox2203)
        Me.Panel20.Controls.Add(Me.CheckBox2202)
        Me.Panel20.Controls.Add(Me.CheckBox2201)
        Me.Panel20.Controls.Add(Me.CheckBox2196)
        Me.Panel20.Controls.Add(Me.CheckBox2195)
        Me.Panel20.Controls.Add(Me.CheckBox2194)
        Me.Panel20.Controls.Add(Me.CheckBox2193)
        Me.Panel20.Controls.Add(Me.CheckBox2192)
        Me.Panel20.Controls.Add(Me.Label259)
        Me.Panel20.Controls.Add(Me.CheckBox2191)
        Me.Panel20.Controls.Add(Me.CheckBox2187)
        Me.Panel20.Controls.Add(Me.CheckBox2186)
        Me.Panel20.Controls.Add(Me.CheckBox2185)
        Me.Panel20.Controls.Add(Me.CheckBox2184)
        Me.Panel20.Controls.Add(Me.CheckBox2183)
        Me.Panel20.Controls.Add(Me.CheckBox2182)
        Me.Panel20.Controls.Add(Me.CheckBox2181)
        Me.Panel20.Controls.Add(Me.CheckBox2177)
        Me.Panel20.Controls.Add(Me.CheckBox2176)
        Me.Panel20.Controls.Add(Me.CheckBox2175)
        Me.Panel20.Controls.Add(Me.CheckBox2174)
        Me.Panel20.Controls.Add(Me.CheckBox2173)
        Me.Panel20.Controls.Add(Me.CheckBox2172)
        Me.Panel20.Controls.Add(Me.CheckBox2171)
        Me.Panel20.Controls.Add(Me.ComboBox225)
        Me.Panel20.Controls.Add(Me.ComboBox224)
        Me.Panel20.Controls.Add(Me.CheckBox2167)
        Me.Panel20.Controls.Add(Me.CheckBox2166)
        Me.Panel20.Controls.Add(Me.CheckBox2165)
        Me.Panel20.Controls.Add(Me.CheckBox2164)
        Me.Panel20.Controls.Add(Me.CheckBox2163)
        Me.Panel20.Controls.Add(Me.CheckBox2162)
        Me.Panel20.Controls.Add(Me.CheckBox2161)
        Me.Panel20.Controls.Add(Me.ComboBox223)
        Me.Panel20.Controls.Add(Me.Label258)
        Me.Panel20.Controls.Add(Me.Label256)
        Me.Panel20.Controls.Add(Me.Label254)
        Me.Panel20.Controls.Add(Me.Label257)
        Me.Panel20.Controls.Add(Me.Label255)
        Me.Panel20.Controls.Add(Me.Label253)
        Me.Panel20.Controls.Add(Me.ComboBox222)
        Me.Panel20.Controls.Add(Me.ComboBox221)
        Me.Panel20.Controls.Add(Me.ComboBox220)
        Me.Panel20.Controls.Add(Me.Label251)
        Me.Panel20.Controls.Add(Me.Label249)
        Me.Panel20.Controls.Add(Me.Label247)
        Me.Panel20.Controls.Add(Me.Label250)
        Me.Panel20.Controls.Add(Me.Label248)
        Me.Panel20.Controls.Add(Me.Label246)
        Me.Panel20.Controls.Add(Me.Label240)
        Me.Panel20.Controls.Add(Me.Button203)
        Me.Panel20.Controls.Add(Me.Button202)
        Me.Panel20.Controls.Add(Me.TextBox2190)
        Me.Panel20.Controls.Add(Me.TextBox2180)
        Me.Panel20.Controls.Add(Me.TextBox219)
        Me.Panel20.Controls.Add(Me.Label243)
        Me.Panel20.Controls.Add(Me.Label242)
        Me.Panel20.Controls.Add(Me.TextBox218)
        Me.Panel20.Controls.Add(Me.Label241)
        Me.Panel20.Controls.Add(Me.ComboBox217)
        Me.Panel20.Controls.Add(Me.TextBox217)
        Me.Panel20.Controls.Add(Me.Label239)
        Me.Panel20.Controls.Add(Me.Label238)
        Me.Panel20.Controls.Add(Me.CheckBox2153)
        Me.Panel20.Controls.Add(Me.CheckBox2152)
        Me.Panel20.Controls.Add(Me.CheckBox2151)
        Me.Panel20.Controls.Add(Me.Label237)
        Me.Panel20.Controls.Add(Me.CheckBox2144)
        Me.Panel20.Controls.Add(Me.CheckBox2143)
        Me.Panel20.Controls.Add(Me.CheckBox2142)
        Me.Panel20.Controls.Add(Me.CheckBox2141)
        Me.Panel20.Controls.Add(Me.Label235)
        Me.Panel20.Controls.Add(Me.Label234)
        Me.Panel20.Controls.Add(Me.TextBox214)
        Me.Panel20.Controls.Add(Me.Label233)
        Me.Panel20.Controls.Add(Me.Label232)
        Me.Panel20.Controls.Add(Me.Label224)
        Me.Panel20.Controls.Add(Me.Label223)
        Me.Panel20.Controls.Add(Me.Label222)
        Me.Panel20.Controls.Add(Me.Label221)
        Me.Panel20.Controls.Add(Me.Label220)
        Me.Panel20.Controls.Add(Me.Label214)
        Me.Panel20.Controls.Add(Me.CheckBox2135)
        Me.Panel20.Controls.Add(Me.CheckBox2134)
        Me.Panel20.Controls.Add(Me.CheckBox2133)
        Me.Panel20.Controls.Add(Me.CheckBox2132)
        Me.Panel20.Controls.Add(Me.CheckBox2131)
        Me.Panel20.Controls.Add(Me.Label212)
        Me.Panel20.Controls.Add(Me.Label211)
        Me.Panel20.Controls.Add(Me.Label209)
        Me.Panel20.Controls.Add(Me.CheckBox2125)
        Me.Panel20.Controls.Add(Me.CheckBox2124)
        Me.Panel20.Controls.Add(Me.CheckBox2123)
        Me.Panel20.Controls.Add(Me.CheckBox2122)
        Me.Panel20.Controls.Add(Me.CheckBox2121)
        Me.Panel20.Controls.Add(Me.CheckBox2120)
        Me.Panel20.Controls.Add(Me.CheckBox2119)
        Me.Panel20.Controls.Add(Me.CheckBox2118)
        Me.Panel20.Controls.Add(Me.CheckBox2117)
        Me.Panel20.Controls.Add(Me.CheckBox2116)
        Me.Panel20.Controls.Add(Me.CheckBox2115)
        Me.Panel20.Controls.Add(Me.CheckBox2114)
        Me.Panel20.Controls.Add(Me.CheckBox2113)
        Me.Panel20.Controls.Add(Me.CheckBox2112)
        Me.Panel20.Controls.Add(Me.CheckBox2111)
        Me.Panel20.Controls.Add(Me.CheckBox2106)
        Me.Panel20.Controls.Add(Me.CheckBox2105)
        Me.Panel20.Controls.Add(Me.CheckBox2104)
        Me.Panel20.Controls.Add(Me.CheckBox2103)
        Me.Panel20.Controls.Add(Me.CheckBox2102)
        Me.Panel20.Controls.Add(Me.CheckBox2101)
        Me.Panel20.Controls.Add(Me.Label200idx)
        Me.Panel20.Controls.Add(Me.ComboBox204)
        Me.Panel20.Controls.Add(Me.PictureBox208)
        Me.Panel20.Controls.Add(Me.Label288)
        Me.Panel20.Controls.Add(Me.PictureBox207)
        Me.Panel20.Controls.Add(Me.Label252)
        Me.Panel20.Controls.Add(Me.Label245)
        Me.Panel20.Controls.Add(Me.Label244)
        Me.Panel20.Controls.Add(Me.PictureBox206)
        Me.Panel20.Controls.Add(Me.PictureBox205)
        Me.Panel20.Controls.Add(Me.TextBox213)
        Me.Panel20.Controls.Add(Me.Label236)
        Me.Panel20.Controls.Add(Me.TextBox205)
        Me.Panel20.Controls.Add(Me.Button201)
        Me.Panel20.Controls.Add(Me.PictureBox204)
        Me.Panel20.Controls.Add(Me.Label213)
        Me.Panel20.Controls.Add(Me.PictureBox203)
        Me.Panel20.Controls.Add(Me.Label210)
        Me.Panel20.Controls.Add(Me.PictureBox202)
        Me.Panel20.Controls.Add(Me.Label208)
        Me.Panel20.Controls.Add(Me.Label207)
        Me.Panel20.Controls.Add(Me.Label205)
        Me.Panel20.Controls.Add(Me.PictureBox201)
        Me.Panel20.Controls.Add(Me.Label204)
        Me.Panel20.Controls.Add(Me.Label203)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        Me.Number244.BackColor = System.Drawing.Color.LightCyan
        Me.Number244.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number244.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView27, "BuildingSiteArea"))
        Me.Number244.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number244.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number244.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number244.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number244.Location = New System.Drawing.Point(272, 1098)
        Me.Number244.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number244.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number244.Name = "Number244"
        Me.Number244.Size = New System.Drawing.Size(80, 20)
        Me.Number244.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number244.TabIndex = 244
        Me.Number244.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number244.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number244.Value = Nothing
        Me.DataView27.Table = Me.dsShinseikun.Table27
        Me.Number234.BackColor = System.Drawing.Color.LightCyan
        Me.Number234.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number234.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView27, "BuildingFloorArea3"))
        Me.Number234.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number234.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number234.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number234.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number234.Location = New System.Drawing.Point(464, 1006)
        Me.Number234.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number234.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number234.Name = "Number234"
        Me.Number234.Size = New System.Drawing.Size(80, 20)
        Me.Number234.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number234.TabIndex = 234
        Me.Number234.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number234.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number234.Value = Nothing
        Me.Number233.BackColor = System.Drawing.Color.LightCyan
        Me.Number233.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number233.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView27, "BuildingFloorArea2"))
        Me.Number233.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number233.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number233.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number233.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number233.Location = New System.Drawing.Point(336, 1006)
        Me.Number233.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number233.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number233.Name = "Number233"
        Me.Number233.Size = New System.Drawing.Size(80, 20)
        Me.Number233.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number233.TabIndex = 233
        Me.Number233.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number233.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number233.Value = Nothing
        Me.Number232.BackColor = System.Drawing.Color.LightCyan
        Me.Number232.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number232.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView27, "BuildingFloorArea1"))
        Me.Number232.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number232.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number232.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number232.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number232.Location = New System.Drawing.Point(208, 1006)
        Me.Number232.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number232.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number232.Name = "Number232"
        Me.Number232.Size = New System.Drawing.Size(80, 20)
        Me.Number232.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number232.TabIndex = 232
    End Sub

End Class
