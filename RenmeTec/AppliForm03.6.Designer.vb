Partial Public Class AppliForm03
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Panel20.Controls.Add(Me.PictureBox15)
        Me.Panel20.Controls.Add(Me.Label130)
        Me.Panel20.Controls.Add(Me.Label131)
        Me.Panel20.Controls.Add(Me.Label132)
        Me.Panel20.Controls.Add(Me.Label133)
        Me.Panel20.Controls.Add(Me.Label134)
        Me.Panel20.Controls.Add(Me.Label135)
        Me.Panel20.Controls.Add(Me.TextBox2039)
        Me.Panel20.Controls.Add(Me.ComboBox2037)
        Me.Panel20.Controls.Add(Me.ComboBox2033)
        Me.Panel20.Controls.Add(Me.Label136)
        Me.Panel20.Controls.Add(Me.ComboBox2036)
        Me.Panel20.Controls.Add(Me.TextBox2044)
        Me.Panel20.Controls.Add(Me.Label137)
        Me.Panel20.Controls.Add(Me.ComboBox2032)
        Me.Panel20.Controls.Add(Me.TextBox2043)
        Me.Panel20.Controls.Add(Me.ComboBox2041)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        '
        'TextBox2101
        '
        Me.TextBox2101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "Note"))
        Me.TextBox2101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2101.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2101.Location = New System.Drawing.Point(208, 1628)
        Me.TextBox2101.MaxLength = 40
        Me.TextBox2101.Name = "TextBox2101"
        Me.TextBox2101.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2101.TabIndex = 2101
        Me.TextBox2101.Text = ""
        '
        'DataView67_1
        '
        Me.DataView67_1.Table = Me.dsShinseikun._Table67_1
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(32, 1628)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(88, 20)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "【10.備　　考】"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2084
        '
        Me.TextBox2084.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2084.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2084.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "EquipmentNote"))
        Me.TextBox2084.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2084.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2084.Location = New System.Drawing.Point(208, 1456)
        Me.TextBox2084.MaxLength = 40
        Me.TextBox2084.Name = "TextBox2084"
        Me.TextBox2084.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2084.TabIndex = 2084
        Me.TextBox2084.Text = ""
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(32, 1432)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(120, 20)
        Me.Label143.TabIndex = 0
        Me.Label143.Text = "【6.建築設備の概要】"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Edit2081
        '
        Me.Edit2081.BackColor = System.Drawing.Color.LightCyan
        Me.Edit2081.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "InstallationName"))
        Me.Edit2081.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit2081.Location = New System.Drawing.Point(208, 1360)
        Me.Edit2081.MaxLength = 30
        Me.Edit2081.Name = "Edit2081"
        Me.Edit2081.Size = New System.Drawing.Size(280, 20)
        Me.Edit2081.TabIndex = 2081
        Me.Edit2081.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit2081.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'TextBox2083
        '
        Me.TextBox2083.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2083.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2083.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "InstallationUse"))
        Me.TextBox2083.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2083.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2083.Location = New System.Drawing.Point(208, 1400)
        Me.TextBox2083.MaxLength = 30
        Me.TextBox2083.Name = "TextBox2083"
        Me.TextBox2083.Size = New System.Drawing.Size(280, 20)
        Me.TextBox2083.TabIndex = 2083
        Me.TextBox2083.Text = ""
        '
        'TextBox2082
        '
        Me.TextBox2082.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2082.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2082.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "InstallationKana"))
        Me.TextBox2082.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2082.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2082.Location = New System.Drawing.Point(208, 1380)
        Me.TextBox2082.MaxLength = 40
        Me.TextBox2082.Name = "TextBox2082"
        Me.TextBox2082.Size = New System.Drawing.Size(280, 20)
        Me.TextBox2082.TabIndex = 2082
        Me.TextBox2082.Text = ""
        '
        'TextBox2080
        '
        Me.TextBox2080.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2080.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2080.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "InstallationAddress2"))
        Me.TextBox2080.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2080.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2080.Location = New System.Drawing.Point(304, 1340)
        Me.TextBox2080.MaxLength = 50
        Me.TextBox2080.Name = "TextBox2080"
        Me.TextBox2080.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2080.TabIndex = 2080
        Me.TextBox2080.Text = ""
        '
        'Button2309
        '
        Me.Button2309.BackColor = System.Drawing.Color.Silver
        Me.Button2309.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2309.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2309.Location = New System.Drawing.Point(168, 1340)
        Me.Button2309.Name = "Button2309"
        Me.Button2309.Size = New System.Drawing.Size(40, 20)
        Me.Button2309.TabIndex = 2309
        Me.Button2309.TabStop = False
        Me.Button2309.Text = "選択"
        '
        'ComboBox2079
        '
        Me.ComboBox2079.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2079.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2079.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "InstallationAddress1"))
        Me.ComboBox2079.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2079.Location = New System.Drawing.Point(208, 1340)
        Me.ComboBox2079.MaxLength = 4
        Me.ComboBox2079.Name = "ComboBox2079"
        Me.ComboBox2079.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2079.TabIndex = 2079
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(56, 1380)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(104, 20)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "【ﾛ.名称のフリガナ】"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(56, 1400)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(80, 20)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "【ﾆ.用　　途】"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(56, 1360)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(80, 20)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "【ﾊ.名　　称】"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(56, 1340)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(72, 20)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "【ｲ.所在地】"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(32, 1316)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(120, 20)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "【5.設置する建築物】"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonthCalendar2001
        '
        Me.MonthCalendar2001.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2001.Location = New System.Drawing.Point(-120, 1448)
        Me.MonthCalendar2001.Name = "MonthCalendar2001"
        Me.MonthCalendar2001.ScrollChange = 1
        Me.MonthCalendar2001.TabIndex = 0
        Me.MonthCalendar2001.TabStop = False
        Me.MonthCalendar2001.Visible = False
        '
        'ListBox2261
        '
        Me.ListBox2261.ContextMenu = Me.ContextMenu2
        Me.ListBox2261.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2261.Location = New System.Drawing.Point(640, 1316)
        Me.ListBox2261.Name = "ListBox2261"
        Me.ListBox2261.Size = New System.Drawing.Size(264, 121)
        Me.ListBox2261.TabIndex = 0
        Me.ListBox2261.TabStop = False
        Me.ListBox2261.Visible = False
        '
        'ListBox2271
        '
        Me.ListBox2271.ContextMenu = Me.ContextMenu2
        Me.ListBox2271.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2271.DataSource = Me.dsShinsei
        Me.ListBox2271.DisplayMember = "ShareTBL9.Process"
        Me.ListBox2271.Location = New System.Drawing.Point(640, 1552)
        Me.ListBox2271.Name = "ListBox2271"
        Me.ListBox2271.Size = New System.Drawing.Size(264, 121)
        Me.ListBox2271.TabIndex = 0
        Me.ListBox2271.TabStop = False
        Me.ListBox2271.Visible = False
        '
        'Button2314
        '
        Me.Button2314.BackColor = System.Drawing.Color.Silver
        Me.Button2314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2314.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2314.Location = New System.Drawing.Point(148, 1596)
        Me.Button2314.Name = "Button2314"
        Me.Button2314.Size = New System.Drawing.Size(37, 20)
        Me.Button2314.TabIndex = 2314
        Me.Button2314.TabStop = False
        Me.Button2314.Text = "選択"
        '
        'Button2312
        '
        Me.Button2312.BackColor = System.Drawing.Color.Silver
        Me.Button2312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2312.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2312.Location = New System.Drawing.Point(148, 1576)
        Me.Button2312.Name = "Button2312"
        Me.Button2312.Size = New System.Drawing.Size(37, 20)
        Me.Button2312.TabIndex = 2312
        Me.Button2312.TabStop = False
        Me.Button2312.Text = "選択"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(188, 1596)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(32, 20)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "平成"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(188, 1576)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(32, 20)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "平成"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2311
        '
        Me.Button2311.BackColor = System.Drawing.Color.Silver
        Me.Button2311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2311.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2311.Location = New System.Drawing.Point(208, 1520)
        Me.Button2311.Name = "Button2311"
        Me.Button2311.Size = New System.Drawing.Size(37, 20)
        Me.Button2311.TabIndex = 2311
        Me.Button2311.TabStop = False
        Me.Button2311.Text = "選択"
        '
        'Button2310
        '
        Me.Button2310.BackColor = System.Drawing.Color.Silver
        Me.Button2310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2310.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2310.Location = New System.Drawing.Point(208, 1488)
        Me.Button2310.Name = "Button2310"
        Me.Button2310.Size = New System.Drawing.Size(37, 20)
        Me.Button2310.TabIndex = 2310
        Me.Button2310.TabStop = False
        Me.Button2310.Text = "選択"
        '
        'TextBox2099
        '
        Me.TextBox2099.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2099.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2099.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "SpecDate02Day"))
        Me.TextBox2099.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2099.Location = New System.Drawing.Point(314, 1596)
        Me.TextBox2099.Name = "TextBox2099"
        Me.TextBox2099.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2099.TabIndex = 2099
        Me.TextBox2099.Text = ""
        Me.TextBox2099.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2098
        '
        Me.TextBox2098.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2098.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2098.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "SpecDate02Month"))
        Me.TextBox2098.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2098.Location = New System.Drawing.Point(268, 1596)
        Me.TextBox2098.Name = "TextBox2098"
        Me.TextBox2098.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2098.TabIndex = 2098
        Me.TextBox2098.Text = ""
        Me.TextBox2098.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2097
        '
        Me.TextBox2097.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2097.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2097.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "SpecDate02Year"))
        Me.TextBox2097.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2097.Location = New System.Drawing.Point(222, 1596)
        Me.TextBox2097.Name = "TextBox2097"
        Me.TextBox2097.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2097.TabIndex = 2097
        Me.TextBox2097.Text = ""
        Me.TextBox2097.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2094
        '
        Me.TextBox2094.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2094.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2094.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "SpecDate01Day"))
        Me.TextBox2094.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2094.Location = New System.Drawing.Point(314, 1576)
        Me.TextBox2094.Name = "TextBox2094"
        Me.TextBox2094.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2094.TabIndex = 2094
        Me.TextBox2094.Text = ""
        Me.TextBox2094.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2093
        '
        Me.TextBox2093.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2093.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2093.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "SpecDate01Month"))
        Me.TextBox2093.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2093.Location = New System.Drawing.Point(268, 1576)
        Me.TextBox2093.Name = "TextBox2093"
        Me.TextBox2093.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2093.TabIndex = 2093
        Me.TextBox2093.Text = ""
        Me.TextBox2093.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2092
        '
        Me.TextBox2092.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2092.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2092.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "SpecDate01Year"))
        Me.TextBox2092.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2092.Location = New System.Drawing.Point(222, 1576)
        Me.TextBox2092.Name = "TextBox2092"
        Me.TextBox2092.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2092.TabIndex = 2092
        Me.TextBox2092.Text = ""
        Me.TextBox2092.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2090
        '
        Me.TextBox2090.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2090.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2090.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "CompletDateDay"))
        Me.TextBox2090.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2090.Location = New System.Drawing.Point(374, 1520)
        Me.TextBox2090.Name = "TextBox2090"
        Me.TextBox2090.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2090.TabIndex = 2090
        Me.TextBox2090.Text = ""
        Me.TextBox2090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2089
        '
        Me.TextBox2089.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2089.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2089.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "CompletDateMonth"))
        Me.TextBox2089.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2089.Location = New System.Drawing.Point(328, 1520)
        Me.TextBox2089.Name = "TextBox2089"
        Me.TextBox2089.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2089.TabIndex = 2089
        Me.TextBox2089.Text = ""
        Me.TextBox2089.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2088
        '
        Me.TextBox2088.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2088.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2088.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "CompletDateYear"))
        Me.TextBox2088.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2088.Location = New System.Drawing.Point(282, 1520)
        Me.TextBox2088.Name = "TextBox2088"
        Me.TextBox2088.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2088.TabIndex = 2088
        Me.TextBox2088.Text = ""
        Me.TextBox2088.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2087
        '
        Me.TextBox2087.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2087.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2087.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "StartDateDay"))
        Me.TextBox2087.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2087.Location = New System.Drawing.Point(374, 1488)
        Me.TextBox2087.Name = "TextBox2087"
        Me.TextBox2087.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2087.TabIndex = 2087
        Me.TextBox2087.Text = ""
        Me.TextBox2087.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2086
        '
        Me.TextBox2086.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2086.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2086.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "StartDateMonth"))
        Me.TextBox2086.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2086.Location = New System.Drawing.Point(328, 1488)
        Me.TextBox2086.Name = "TextBox2086"
        Me.TextBox2086.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2086.TabIndex = 2086
        Me.TextBox2086.Text = ""
        Me.TextBox2086.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2085
        '
        Me.TextBox2085.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2085.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2085.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "StartDateYear"))
        Me.TextBox2085.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2085.Location = New System.Drawing.Point(282, 1488)
        Me.TextBox2085.Name = "TextBox2085"
        Me.TextBox2085.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2085.TabIndex = 2085
        Me.TextBox2085.Text = ""
        Me.TextBox2085.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2100
        '
        Me.TextBox2100.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "SpecDate02Name"))
        Me.TextBox2100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2100.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2100.Location = New System.Drawing.Point(370, 1596)
        Me.TextBox2100.MaxLength = 20
        Me.TextBox2100.Name = "TextBox2100"
        Me.TextBox2100.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2100.TabIndex = 2100
        Me.TextBox2100.Text = ""
        '
        'TextBox2095
        '
        Me.TextBox2095.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2095.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2095.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "SpecDate01Name"))
        Me.TextBox2095.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2095.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2095.Location = New System.Drawing.Point(370, 1576)
        Me.TextBox2095.MaxLength = 20
        Me.TextBox2095.Name = "TextBox2095"
        Me.TextBox2095.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2095.TabIndex = 2095
        Me.TextBox2095.Text = ""
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(432, 1552)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(72, 20)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "（特定工程）"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(248, 1520)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(32, 20)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "平成"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(248, 1488)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(32, 20)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "平成"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(32, 1620)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox6.TabIndex = 2395
        Me.PictureBox6.TabStop = False
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(572, 1596)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(8, 20)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "）"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(572, 1576)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(8, 20)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "）"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2096
        '
        Me.ComboBox2096.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2096.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2096.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "SpecDate02Num"))
        Me.ComboBox2096.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox2096.Location = New System.Drawing.Point(78, 1596)
        Me.ComboBox2096.MaxLength = 2
        Me.ComboBox2096.Name = "ComboBox2096"
        Me.ComboBox2096.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox2096.TabIndex = 2096
        '
        'ComboBox2091
        '
        Me.ComboBox2091.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2091.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2091.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView67_1, "SpecDate01Num"))
        Me.ComboBox2091.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox2091.Location = New System.Drawing.Point(78, 1576)
        Me.ComboBox2091.MaxLength = 2
        Me.ComboBox2091.Name = "ComboBox2091"
        Me.ComboBox2091.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox2091.TabIndex = 2091
        '
        'Button2315
        '
        Me.Button2315.BackColor = System.Drawing.Color.Silver
        Me.Button2315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2315.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2315.Location = New System.Drawing.Point(584, 1596)
        Me.Button2315.Name = "Button2315"
        Me.Button2315.Size = New System.Drawing.Size(40, 20)
        Me.Button2315.TabIndex = 2315
        Me.Button2315.TabStop = False
        Me.Button2315.Text = "選択"
        '
        'Button2313
        '
        Me.Button2313.BackColor = System.Drawing.Color.Silver
        Me.Button2313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2313.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2313.Location = New System.Drawing.Point(584, 1576)
        Me.Button2313.Name = "Button2313"
        Me.Button2313.Size = New System.Drawing.Size(40, 20)
        Me.Button2313.TabIndex = 2313
        Me.Button2313.TabStop = False
        Me.Button2313.Text = "選択"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(118, 1596)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(26, 20)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "回）"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(338, 1596)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(34, 20)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "日　（"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(294, 1596)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 20)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "月"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(248, 1596)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 20)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "年"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(54, 1596)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(26, 20)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "（第"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(118, 1576)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(26, 20)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "回）"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(338, 1576)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(34, 20)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "日　（"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(294, 1576)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 20)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "月"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(248, 1576)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 20)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "年"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(54, 1576)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(26, 20)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "（第"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(32, 1552)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(208, 20)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "【9.特定工程工事終了予定年月日】"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(32, 1544)
    End Sub

End Class
