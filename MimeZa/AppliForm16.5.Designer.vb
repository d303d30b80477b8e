Partial Public Class AppliForm16
    Inherits System.Windows.Forms.Form

    '次のプロシージャは Windows フォーム デザイナーで必要です。
    '変更するには、Windows フォーム デザイナーを使用してください。  
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'CheckBox2604
        '
        Me.CheckBox2604.Name = "CheckBox2604"
        Me.CheckBox2604.Size = New System.Drawing.Size(66, 20)
        Me.CheckBox2604.TabIndex = 2604
        Me.CheckBox2604.TabStop = False
        Me.CheckBox2604.Text = "その他 ("
        '
        'CheckBox2603
        '
        Me.CheckBox2603.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2603.Location = New System.Drawing.Point(320, 532)
        Me.CheckBox2603.Name = "CheckBox2603"
        Me.CheckBox2603.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox2603.TabIndex = 2603
        Me.CheckBox2603.TabStop = False
        Me.CheckBox2603.Text = "改築"
        '
        'CheckBox2602
        '
        Me.CheckBox2602.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2602.Location = New System.Drawing.Point(264, 532)
        Me.CheckBox2602.Name = "CheckBox2602"
        Me.CheckBox2602.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox2602.TabIndex = 2602
        Me.CheckBox2602.TabStop = False
        Me.CheckBox2602.Text = "増築"
        '
        'CheckBox2601
        '
        Me.CheckBox2601.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2601.Location = New System.Drawing.Point(208, 532)
        Me.CheckBox2601.Name = "CheckBox2601"
        Me.CheckBox2601.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox2601.TabIndex = 2601
        Me.CheckBox2601.TabStop = False
        Me.CheckBox2601.Text = "新築"
        '
        'Label833
        '
        Me.Label833.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label833.Location = New System.Drawing.Point(56, 532)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(88, 20)
        Me.Label833.TabIndex = 0
        Me.Label833.Text = "【ﾊ.工事種別】"
        Me.Label833.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label832
        '
        Me.Label832.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label832.Location = New System.Drawing.Point(278, 512)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(16, 20)
        Me.Label832.TabIndex = 0
        Me.Label832.Text = "ｍ"
        Me.Label832.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label831
        '
        Me.Label831.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label831.Location = New System.Drawing.Point(56, 512)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(80, 20)
        Me.Label831.TabIndex = 0
        Me.Label831.Text = "【ﾛ.高　　さ】"
        Me.Label831.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.White
        Me.TextBox225.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox225.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "StructureClass"))
        Me.TextBox225.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox225.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox225.Location = New System.Drawing.Point(208, 492)
        Me.TextBox225.MaxLength = 5
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.ReadOnly = True
        Me.TextBox225.Size = New System.Drawing.Size(64, 20)
        Me.TextBox225.TabIndex = 225
        Me.TextBox225.TabStop = False
        Me.TextBox225.Text = ""
        Me.TextBox225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label830
        '
        Me.Label830.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label830.Location = New System.Drawing.Point(280, 492)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(8, 20)
        Me.Label830.TabIndex = 0
        Me.Label830.Text = "）"
        Me.Label830.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox226
        '
        Me.ComboBox226.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox226.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox226.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "StructureName"))
        Me.ComboBox226.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox226.Location = New System.Drawing.Point(296, 492)
        Me.ComboBox226.MaxLength = 22
        Me.ComboBox226.Name = "ComboBox226"
        Me.ComboBox226.Size = New System.Drawing.Size(232, 21)
        Me.ComboBox226.TabIndex = 226
        '
        'Label829
        '
        Me.Label829.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label829.Location = New System.Drawing.Point(168, 492)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(40, 20)
        Me.Label829.TabIndex = 0
        Me.Label829.Text = "（区分"
        Me.Label829.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label827
        '
        Me.Label827.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label827.Location = New System.Drawing.Point(56, 492)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(80, 20)
        Me.Label827.TabIndex = 0
        Me.Label827.Text = "【ｲ.用　　途】"
        Me.Label827.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox236
        '
        Me.TextBox236.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox236.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox236.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "StructureOther"))
        Me.TextBox236.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox236.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox236.Location = New System.Drawing.Point(208, 612)
        Me.TextBox236.MaxLength = 30
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(280, 20)
        Me.TextBox236.TabIndex = 236
        Me.TextBox236.Text = ""
        '
        'Label846
        '
        Me.Label846.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label846.Location = New System.Drawing.Point(56, 612)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(136, 20)
        Me.Label846.TabIndex = 0
        Me.Label846.Text = "【ﾍ.その他必要な事項】"
        Me.Label846.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label826
        '
        Me.Label826.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label826.Location = New System.Drawing.Point(32, 468)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(112, 20)
        Me.Label826.TabIndex = 0
        Me.Label826.Text = "【4.工作物の概要】"
        Me.Label826.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox805
        '
        Me.PictureBox805.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox805.Location = New System.Drawing.Point(32, 636)
        Me.PictureBox805.Name = "PictureBox805"
        Me.PictureBox805.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox805.TabIndex = 1849
        Me.PictureBox805.TabStop = False
        '
        'TextBox224
        '
        Me.TextBox224.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox224.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox224.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "OtherAddress"))
        Me.TextBox224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox224.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox224.Location = New System.Drawing.Point(208, 436)
        Me.TextBox224.MaxLength = 20
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(232, 20)
        Me.TextBox224.TabIndex = 224
        Me.TextBox224.Text = ""
        '
        'Label825
        '
        Me.Label825.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label825.Location = New System.Drawing.Point(56, 436)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(152, 20)
        Me.Label825.TabIndex = 0
        Me.Label825.Text = "【※ﾆ.その他の区域、地区】"
        Me.Label825.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox223
        '
        Me.ComboBox223.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox223.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox223.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "SiteAreaUse"))
        Me.ComboBox223.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox223.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox223.Location = New System.Drawing.Point(208, 416)
        Me.ComboBox223.MaxLength = 6
        Me.ComboBox223.Name = "ComboBox223"
        Me.ComboBox223.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox223.TabIndex = 223
        '
        'Label824
        '
        Me.Label824.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label824.Location = New System.Drawing.Point(56, 416)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(88, 20)
        Me.Label824.TabIndex = 0
        Me.Label824.Text = "【ﾊ.用途地域】"
        Me.Label824.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox222.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox222.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "Address0202"))
        Me.TextBox222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox222.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox222.Location = New System.Drawing.Point(296, 396)
        Me.TextBox222.MaxLength = 50
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(304, 20)
        Me.TextBox222.TabIndex = 222
        Me.TextBox222.Text = ""
        '
        'Button204
        '
        Me.Button204.BackColor = System.Drawing.Color.Silver
        Me.Button204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button204.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button204.Location = New System.Drawing.Point(168, 396)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(40, 20)
        Me.Button204.TabIndex = 0
        Me.Button204.TabStop = False
        Me.Button204.Text = "選択"
        '
        'ComboBox221
        '
        Me.ComboBox221.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox221.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox221.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "Address0201"))
        Me.ComboBox221.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox221.Location = New System.Drawing.Point(208, 396)
        Me.ComboBox221.MaxLength = 4
        Me.ComboBox221.Name = "ComboBox221"
        Me.ComboBox221.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox221.TabIndex = 221
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox220.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox220.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "Address0102"))
        Me.TextBox220.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox220.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox220.Location = New System.Drawing.Point(296, 376)
        Me.TextBox220.MaxLength = 50
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(304, 20)
        Me.TextBox220.TabIndex = 220
        Me.TextBox220.Text = ""
        '
        'Button203
        '
        Me.Button203.BackColor = System.Drawing.Color.Silver
        Me.Button203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button203.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button203.Location = New System.Drawing.Point(168, 376)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(40, 20)
        Me.Button203.TabIndex = 0
        Me.Button203.TabStop = False
        Me.Button203.Text = "選択"
        '
        'ComboBox219
        '
        Me.ComboBox219.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox219.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox219.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "Address0101"))
        Me.ComboBox219.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox219.Location = New System.Drawing.Point(208, 376)
        Me.ComboBox219.MaxLength = 4
        Me.ComboBox219.Name = "ComboBox219"
        Me.ComboBox219.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox219.TabIndex = 219
        '
        'Label823
        '
        Me.Label823.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label823.Location = New System.Drawing.Point(56, 396)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(88, 20)
        Me.Label823.TabIndex = 0
        Me.Label823.Text = "【ﾛ.住居表示】"
        Me.Label823.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label822
        '
        Me.Label822.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label822.Location = New System.Drawing.Point(56, 376)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(88, 20)
        Me.Label822.TabIndex = 0
        Me.Label822.Text = "【ｲ.地名地番】"
        Me.Label822.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label821
        '
        Me.Label821.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label821.Location = New System.Drawing.Point(32, 352)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(96, 20)
        Me.Label821.TabIndex = 0
        Me.Label821.Text = "【3.敷地の位置】"
        Me.Label821.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox804
        '
        Me.PictureBox804.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox804.Location = New System.Drawing.Point(32, 460)
        Me.PictureBox804.Name = "PictureBox804"
        Me.PictureBox804.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox804.TabIndex = 852
        Me.PictureBox804.TabStop = False
        '
        'PictureBox803
        '
        Me.PictureBox803.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox803.Location = New System.Drawing.Point(32, 344)
        Me.PictureBox803.Name = "PictureBox803"
        Me.PictureBox803.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox803.TabIndex = 305
        Me.PictureBox803.TabStop = False
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox218.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox218.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerTel"))
        Me.TextBox218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox218.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox218.Location = New System.Drawing.Point(208, 320)
        Me.TextBox218.MaxLength = 15
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(120, 20)
        Me.TextBox218.TabIndex = 218
        Me.TextBox218.Text = ""
        '
        'TextBox214
        '
        Me.TextBox214.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox214.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox214.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerOfficeName"))
        Me.TextBox214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox214.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox214.Location = New System.Drawing.Point(208, 260)
        Me.TextBox214.MaxLength = 30
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(392, 20)
        Me.TextBox214.TabIndex = 214
        Me.TextBox214.Text = ""
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox210.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerName"))
        Me.TextBox210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox210.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox210.Location = New System.Drawing.Point(208, 220)
        Me.TextBox210.MaxLength = 10
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(104, 20)
        Me.TextBox210.TabIndex = 210
        Me.TextBox210.Text = ""
        '
        'ComboBox212
        '
        Me.ComboBox212.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox212.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox212.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerRegist2"))
        Me.ComboBox212.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox212.Location = New System.Drawing.Point(360, 240)
        Me.ComboBox212.MaxLength = 4
        Me.ComboBox212.Name = "ComboBox212"
        Me.ComboBox212.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox212.TabIndex = 212
        '
        'ComboBox208
        '
        Me.ComboBox208.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox208.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox208.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerRegist1"))
        Me.ComboBox208.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox208.Location = New System.Drawing.Point(360, 200)
        Me.ComboBox208.MaxLength = 6
        Me.ComboBox208.Name = "ComboBox208"
        Me.ComboBox208.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox208.TabIndex = 208
        '
        'ComboBox211
        '
        Me.ComboBox211.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox211.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox211.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerOffice"))
        Me.ComboBox211.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox211.Location = New System.Drawing.Point(208, 240)
        Me.ComboBox211.MaxLength = 2
        Me.ComboBox211.Name = "ComboBox211"
        Me.ComboBox211.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox211.TabIndex = 211
        '
        'ComboBox207
        '
        Me.ComboBox207.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox207.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox207.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerQuolification"))
        Me.ComboBox207.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox207.Location = New System.Drawing.Point(208, 200)
        Me.ComboBox207.MaxLength = 2
        Me.ComboBox207.Name = "ComboBox207"
        Me.ComboBox207.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox207.TabIndex = 207
        '
        'ComboBox216
        '
        Me.ComboBox216.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox216.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox216.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerAddress1"))
        Me.ComboBox216.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox216.Location = New System.Drawing.Point(208, 300)
        Me.ComboBox216.MaxLength = 4
        Me.ComboBox216.Name = "ComboBox216"
        Me.ComboBox216.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox216.TabIndex = 216
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox217.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox217.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerAddress2"))
        Me.TextBox217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox217.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox217.Location = New System.Drawing.Point(296, 300)
        Me.TextBox217.MaxLength = 50
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(304, 20)
        Me.TextBox217.TabIndex = 217
        Me.TextBox217.Text = ""
        '
        'Label817
        '
        Me.Label817.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label817.Location = New System.Drawing.Point(592, 240)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(16, 20)
        Me.Label817.TabIndex = 0
        Me.Label817.Text = "号"
        Me.Label817.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox213
        '
        Me.TextBox213.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox213.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox213.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerNum2"))
        Me.TextBox213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox213.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox213.Location = New System.Drawing.Point(512, 240)
        Me.TextBox213.MaxLength = 10
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(80, 20)
        Me.TextBox213.TabIndex = 213
        Me.TextBox213.Text = ""
        '
        'Label816
        '
        Me.Label816.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label816.Location = New System.Drawing.Point(440, 240)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(72, 20)
        Me.Label816.TabIndex = 0
        Me.Label816.Text = "知事登録第"
        Me.Label816.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label815
        '
        Me.Label815.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label815.Location = New System.Drawing.Point(272, 240)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(88, 20)
        Me.Label815.TabIndex = 0
        Me.Label815.Text = "建築士事務所"
        Me.Label815.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label812
        '
        Me.Label812.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label812.Location = New System.Drawing.Point(592, 200)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(16, 20)
        Me.Label812.TabIndex = 0
        Me.Label812.Text = "号"
        Me.Label812.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox209.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox209.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerNum1"))
        Me.TextBox209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox209.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox209.Location = New System.Drawing.Point(512, 200)
        Me.TextBox209.MaxLength = 10
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(80, 20)
        Me.TextBox209.TabIndex = 209
        Me.TextBox209.Text = ""
        '
        'Label811
        '
        Me.Label811.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label811.Location = New System.Drawing.Point(464, 200)
        Me.Label811.Name = "Label811"
        Me.Label811.Size = New System.Drawing.Size(48, 20)
        Me.Label811.TabIndex = 0
        Me.Label811.Text = "登録第"
        Me.Label811.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label810
        '
        Me.Label810.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label810.Location = New System.Drawing.Point(272, 200)
        Me.Label810.Name = "Label810"
        Me.Label810.Size = New System.Drawing.Size(48, 20)
        Me.Label810.TabIndex = 0
        Me.Label810.Text = "建築士"
        Me.Label810.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label814
        '
        Me.Label814.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label814.Location = New System.Drawing.Point(56, 240)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(128, 20)
        Me.Label814.TabIndex = 0
        Me.Label814.Text = "【ﾊ.建築士事務所名】"
        Me.Label814.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label820
        '
        Me.Label820.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label820.Location = New System.Drawing.Point(56, 320)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(88, 20)
        Me.Label820.TabIndex = 0
        Me.Label820.Text = "【ﾍ.電話番号】"
        Me.Label820.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label819
        '
        Me.Label819.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label819.Location = New System.Drawing.Point(56, 300)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(72, 20)
        Me.Label819.TabIndex = 0
        Me.Label819.Text = "【ﾎ.所在地】"
        Me.Label819.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label818
        '
        Me.Label818.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label818.Location = New System.Drawing.Point(56, 280)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(88, 20)
        Me.Label818.TabIndex = 0
        Me.Label818.Text = "【ﾆ.郵便番号】"
        Me.Label818.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label813
        '
        Me.Label813.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label813.Location = New System.Drawing.Point(56, 220)
        Me.Label813.Name = "Label813"
        Me.Label813.Size = New System.Drawing.Size(80, 20)
        Me.Label813.TabIndex = 0
        Me.Label813.Text = "【ﾛ.氏　　名】"
        Me.Label813.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label809
        '
        Me.Label809.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label809.Location = New System.Drawing.Point(56, 200)
        Me.Label809.Name = "Label809"
        Me.Label809.Size = New System.Drawing.Size(80, 20)
        Me.Label809.TabIndex = 0
        Me.Label809.Text = "【ｲ.資　　格】"
        Me.Label809.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label808
        '
        Me.Label808.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label808.Location = New System.Drawing.Point(32, 176)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(72, 20)
        Me.Label808.TabIndex = 0
        Me.Label808.Text = "【2.設計者】"
        Me.Label808.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox802
        '
        Me.PictureBox802.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox802.Location = New System.Drawing.Point(32, 168)
        Me.PictureBox802.Name = "PictureBox802"
        Me.PictureBox802.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox802.TabIndex = 278
        Me.PictureBox802.TabStop = False
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox206.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox206.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "ApplicantTel"))
        Me.TextBox206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox206.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox206.Location = New System.Drawing.Point(208, 144)
        Me.TextBox206.MaxLength = 15
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(120, 20)
        Me.TextBox206.TabIndex = 206
        Me.TextBox206.Text = ""
        '
        'ComboBox204
        '
        Me.ComboBox204.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox204.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox204.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "ApplicantAddress1"))
        Me.ComboBox204.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox204.Location = New System.Drawing.Point(208, 124)
        Me.ComboBox204.MaxLength = 4
        Me.ComboBox204.Name = "ComboBox204"
        Me.ComboBox204.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox204.TabIndex = 204
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox205.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox205.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "ApplicantAddress2"))
        Me.TextBox205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox205.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox205.Location = New System.Drawing.Point(296, 124)
        Me.TextBox205.MaxLength = 50
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(312, 20)
        Me.TextBox205.TabIndex = 205
        Me.TextBox205.Text = ""
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox202.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox202.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "ApplicantKana"))
        Me.TextBox202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox202.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox202.Location = New System.Drawing.Point(208, 84)
        Me.TextBox202.MaxLength = 32
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(320, 20)
        Me.TextBox202.TabIndex = 202
        Me.TextBox202.Text = ""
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
        'Label807
        '
        Me.Label807.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label807.Location = New System.Drawing.Point(56, 144)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(88, 20)
        Me.Label807.TabIndex = 0
        Me.Label807.Text = "【ﾎ.電話番号】"
        Me.Label807.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label806
        '
        Me.Label806.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label806.Location = New System.Drawing.Point(56, 124)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(80, 20)
    End Sub

End Class
