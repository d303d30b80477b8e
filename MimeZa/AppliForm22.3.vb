Partial Public Class AppliForm22
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '※ 以下はデザイナで必要なため残されています。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox247.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox247.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "BondDateDay"))
        Me.TextBox247.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox247.Location = New System.Drawing.Point(398, 724)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(26, 20)
        Me.TextBox247.TabIndex = 247
        Me.TextBox247.Text = ""
        Me.TextBox247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox246.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox246.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "BondDateMonth"))
        Me.TextBox246.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox246.Location = New System.Drawing.Point(352, 724)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(26, 20)
        Me.TextBox246.TabIndex = 246
        Me.TextBox246.Text = ""
        Me.TextBox246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox245.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox245.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "BondDateYear"))
        Me.TextBox245.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox245.Location = New System.Drawing.Point(306, 724)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(26, 20)
        Me.TextBox245.TabIndex = 245
        Me.TextBox245.Text = ""
        Me.TextBox245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox243.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox243.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "UsePeriodDay2"))
        Me.TextBox243.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox243.Location = New System.Drawing.Point(566, 652)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(26, 20)
        Me.TextBox243.TabIndex = 243
        Me.TextBox243.Text = ""
        Me.TextBox243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox242.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox242.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "UsePeriodmonth2"))
        Me.TextBox242.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox242.Location = New System.Drawing.Point(520, 652)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(26, 20)
        Me.TextBox242.TabIndex = 242
        Me.TextBox242.Text = ""
        Me.TextBox242.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox241.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox241.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "UsePeriodYear2"))
        Me.TextBox241.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox241.Location = New System.Drawing.Point(474, 652)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(26, 20)
        Me.TextBox241.TabIndex = 241
        Me.TextBox241.Text = ""
        Me.TextBox241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox240.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox240.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "UsePeriodDay1"))
        Me.TextBox240.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox240.Location = New System.Drawing.Point(310, 652)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(26, 20)
        Me.TextBox240.TabIndex = 240
        Me.TextBox240.Text = ""
        Me.TextBox240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox239.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox239.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "UsePeriodmonth1"))
        Me.TextBox239.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox239.Location = New System.Drawing.Point(264, 652)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(26, 20)
        Me.TextBox239.TabIndex = 239
        Me.TextBox239.Text = ""
        Me.TextBox239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox238.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox238.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "UsePeriodYear1"))
        Me.TextBox238.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox238.Location = New System.Drawing.Point(218, 652)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(26, 20)
        Me.TextBox238.TabIndex = 238
        Me.TextBox238.Text = ""
        Me.TextBox238.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox237
        '
        Me.TextBox237.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox237.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox237.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "CompletDateDay"))
        Me.TextBox237.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox237.Location = New System.Drawing.Point(374, 620)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(26, 20)
        Me.TextBox237.TabIndex = 237
        Me.TextBox237.Text = ""
        Me.TextBox237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox236
        '
        Me.TextBox236.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox236.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox236.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "CompletDateMonth"))
        Me.TextBox236.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox236.Location = New System.Drawing.Point(328, 620)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(26, 20)
        Me.TextBox236.TabIndex = 236
        Me.TextBox236.Text = ""
        Me.TextBox236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox235
        '
        Me.TextBox235.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox235.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox235.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "CompletDateYear"))
        Me.TextBox235.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox235.Location = New System.Drawing.Point(282, 620)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(26, 20)
        Me.TextBox235.TabIndex = 235
        Me.TextBox235.Text = ""
        Me.TextBox235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox234.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox234.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "StartDateDay"))
        Me.TextBox234.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox234.Location = New System.Drawing.Point(374, 588)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(26, 20)
        Me.TextBox234.TabIndex = 234
        Me.TextBox234.Text = ""
        Me.TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox233.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox233.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "StartDateMonth"))
        Me.TextBox233.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox233.Location = New System.Drawing.Point(328, 588)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(26, 20)
        Me.TextBox233.TabIndex = 233
        Me.TextBox233.Text = ""
        Me.TextBox233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox232.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox232.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "StartDateYear"))
        Me.TextBox232.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox232.Location = New System.Drawing.Point(282, 588)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(26, 20)
        Me.TextBox232.TabIndex = 232
        Me.TextBox232.Text = ""
        Me.TextBox232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListBox1203
        '
        Me.ListBox1203.ContextMenu = Me.ContextMenu2
        Me.ListBox1203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1203.Location = New System.Drawing.Point(640, 344)
        Me.ListBox1203.Name = "ListBox1203"
        Me.ListBox1203.Size = New System.Drawing.Size(200, 134)
        Me.ListBox1203.TabIndex = 0
        Me.ListBox1203.TabStop = False
        Me.ListBox1203.Visible = False
        '
        'ListBox1204
        '
        Me.ListBox1204.ContextMenu = Me.ContextMenu2
        Me.ListBox1204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1204.DataSource = Me.dsShinsei
        Me.ListBox1204.DisplayMember = "ShareTBL10.Structure"
        Me.ListBox1204.Location = New System.Drawing.Point(640, 496)
        Me.ListBox1204.Name = "ListBox1204"
        Me.ListBox1204.Size = New System.Drawing.Size(200, 134)
        Me.ListBox1204.TabIndex = 0
        Me.ListBox1204.TabStop = False
        Me.ListBox1204.Visible = False
        '
        'TextBox224
        '
        Me.TextBox224.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox224.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox224.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "Use"))
        Me.TextBox224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox224.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox224.Location = New System.Drawing.Point(208, 456)
        Me.TextBox224.MaxLength = 20
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(192, 20)
        Me.TextBox224.TabIndex = 224
        Me.TextBox224.Text = ""
        '
        'TextBox223
        '
        Me.TextBox223.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox223.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox223.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "Area"))
        Me.TextBox223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox223.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox223.Location = New System.Drawing.Point(208, 436)
        Me.TextBox223.MaxLength = 20
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(192, 20)
        Me.TextBox223.TabIndex = 223
        Me.TextBox223.Text = ""
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox249.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox249.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "TemporaryUseNum"))
        Me.TextBox249.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox249.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox249.Location = New System.Drawing.Point(248, 800)
        Me.TextBox249.MaxLength = 10
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(104, 20)
        Me.TextBox249.TabIndex = 249
        Me.TextBox249.Text = ""
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox244.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox244.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "BondNumber"))
        Me.TextBox244.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox244.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox244.Location = New System.Drawing.Point(248, 704)
        Me.TextBox244.MaxLength = 9
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(104, 20)
        Me.TextBox244.TabIndex = 244
        Me.TextBox244.Text = ""
        '
        'ComboBox248
        '
        Me.ComboBox248.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox248.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox248.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "BonderName"))
        Me.ComboBox248.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox248.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox248.ItemHeight = 13
        Me.ComboBox248.Location = New System.Drawing.Point(224, 744)
        Me.ComboBox248.MaxLength = 6
        Me.ComboBox248.Name = "ComboBox248"
        Me.ComboBox248.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox248.TabIndex = 248
        '
        'Label247
        '
        Me.Label247.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.Location = New System.Drawing.Point(400, 620)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(16, 20)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "日"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label254
        '
        Me.Label254.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label254.Location = New System.Drawing.Point(546, 652)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(16, 20)
        Me.Label254.TabIndex = 0
        Me.Label254.Text = "月"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Me.Label251.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.Location = New System.Drawing.Point(290, 652)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(16, 20)
        Me.Label251.TabIndex = 0
        Me.Label251.Text = "月"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.Location = New System.Drawing.Point(354, 620)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(16, 20)
        Me.Label246.TabIndex = 0
        Me.Label246.Text = "月"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Me.Label253.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.Location = New System.Drawing.Point(500, 652)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(16, 20)
        Me.Label253.TabIndex = 0
        Me.Label253.Text = "年"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label250
        '
        Me.Label250.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.Location = New System.Drawing.Point(244, 652)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(16, 20)
        Me.Label250.TabIndex = 0
        Me.Label250.Text = "年"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.Location = New System.Drawing.Point(308, 620)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(16, 20)
        Me.Label245.TabIndex = 0
        Me.Label245.Text = "年"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.Location = New System.Drawing.Point(400, 588)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(16, 20)
        Me.Label243.TabIndex = 0
        Me.Label243.Text = "日"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Me.Label242.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.Location = New System.Drawing.Point(354, 588)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(16, 20)
        Me.Label242.TabIndex = 0
        Me.Label242.Text = "月"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label241
        '
        Me.Label241.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label241.Location = New System.Drawing.Point(308, 588)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(16, 20)
        Me.Label241.TabIndex = 0
        Me.Label241.Text = "年"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label255
        '
        Me.Label255.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label255.Location = New System.Drawing.Point(592, 652)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(40, 20)
        Me.Label255.TabIndex = 0
        Me.Label255.Text = "日まで"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label252
        '
        Me.Label252.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.Location = New System.Drawing.Point(336, 652)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(48, 20)
        Me.Label252.TabIndex = 0
        Me.Label252.Text = "日　から"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Me.Label249.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label249.Location = New System.Drawing.Point(184, 652)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(34, 20)
        Me.Label249.TabIndex = 0
        Me.Label249.Text = "平成"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label248
        '
        Me.Label248.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.Location = New System.Drawing.Point(32, 652)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(88, 20)
        Me.Label248.TabIndex = 0
        Me.Label248.Text = "【6.使用期間】"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label244
        '
        Me.Label244.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label244.Location = New System.Drawing.Point(32, 620)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(152, 20)
        Me.Label244.TabIndex = 0
        Me.Label244.Text = "【5.工事完了予定年月日】"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.Location = New System.Drawing.Point(32, 588)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(152, 20)
        Me.Label240.TabIndex = 0
        Me.Label240.Text = "【4.工事着手予定年月日】"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label239.Location = New System.Drawing.Point(296, 556)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(16, 20)
        Me.Label239.TabIndex = 0
        Me.Label239.Text = "㎡"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label237
        '
        Me.Label237.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.Location = New System.Drawing.Point(296, 536)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(16, 20)
        Me.Label237.TabIndex = 0
        Me.Label237.Text = "㎡"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label235
        '
        Me.Label235.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.Location = New System.Drawing.Point(296, 516)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(16, 20)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "㎡"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label233.Location = New System.Drawing.Point(456, 496)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(16, 20)
        Me.Label233.TabIndex = 0
        Me.Label233.Text = "階"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label232
        '
        Me.Label232.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label232.Location = New System.Drawing.Point(296, 496)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(64, 20)
        Me.Label232.TabIndex = 0
        Me.Label232.Text = "階　　地下"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.Location = New System.Drawing.Point(168, 496)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(32, 20)
        Me.Label231.TabIndex = 0
        Me.Label231.Text = "地上"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label228.Location = New System.Drawing.Point(380, 476)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(32, 20)
        Me.Label228.TabIndex = 0
        Me.Label228.Text = "一部"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.Location = New System.Drawing.Point(56, 556)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(88, 20)
        Me.Label238.TabIndex = 0
        Me.Label238.Text = "【ﾇ.延べ面積】"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label236
        '
        Me.Label236.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.Location = New System.Drawing.Point(56, 536)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(88, 20)
        Me.Label236.TabIndex = 0
        Me.Label236.Text = "【ﾘ.建築面積】"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label234
        '
        Me.Label234.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label234.Location = New System.Drawing.Point(56, 516)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(88, 20)
        Me.Label234.TabIndex = 0
        Me.Label234.Text = "【ﾁ.敷地面積】"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.Location = New System.Drawing.Point(56, 436)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(88, 20)
        Me.Label225.TabIndex = 0
        Me.Label225.Text = "【ﾆ.地域地区】"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label230.Location = New System.Drawing.Point(56, 496)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(80, 20)
        Me.Label230.TabIndex = 0
        Me.Label230.Text = "【ﾄ.階　　数】"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.Location = New System.Drawing.Point(56, 476)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(80, 20)
        Me.Label227.TabIndex = 0
        Me.Label227.Text = "【ﾍ.構　　造】"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.Location = New System.Drawing.Point(56, 456)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(80, 20)
        Me.Label226.TabIndex = 0
        Me.Label226.Text = "【ﾎ.用　　途】"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.Location = New System.Drawing.Point(56, 396)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(80, 20)
        Me.Label224.TabIndex = 0
        Me.Label224.Text = "【ﾊ.名　　称】"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.Location = New System.Drawing.Point(56, 416)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(104, 20)
        Me.Label223.TabIndex = 0
        Me.Label223.Text = "【ﾛ.名称のフリガナ】"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label222
        '
        Me.Label222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.Location = New System.Drawing.Point(56, 376)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(72, 20)
        Me.Label222.TabIndex = 0
        Me.Label222.Text = "【ｲ.所在地】"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.Location = New System.Drawing.Point(32, 352)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(112, 20)
        Me.Label221.TabIndex = 0
        Me.Label221.Text = "【3.建築物の概要】"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.Location = New System.Drawing.Point(596, 240)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(16, 20)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "号"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label216
        '
        Me.Label216.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label216.Location = New System.Drawing.Point(440, 240)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(72, 20)
        Me.Label216.TabIndex = 0
        Me.Label216.Text = "知事登録第"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label215.Location = New System.Drawing.Point(268, 240)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(92, 20)
        Me.Label215.TabIndex = 0
        Me.Label215.Text = "建築士事務所"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label212
        '
        Me.Label212.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label212.Location = New System.Drawing.Point(596, 200)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(16, 20)
        Me.Label212.TabIndex = 0
        Me.Label212.Text = "号"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label211
        '
        Me.Label211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label211.Location = New System.Drawing.Point(466, 200)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(48, 20)
        Me.Label211.TabIndex = 0
        Me.Label211.Text = "登録第"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.Location = New System.Drawing.Point(268, 200)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(52, 20)
        Me.Label210.TabIndex = 0
        Me.Label210.Text = "建築士"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.Location = New System.Drawing.Point(56, 320)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(88, 20)
        Me.Label220.TabIndex = 0
        Me.Label220.Text = "【ﾍ.電話番号】"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.Location = New System.Drawing.Point(56, 300)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(72, 20)
        Me.Label219.TabIndex = 0
        Me.Label219.Text = "【ﾎ.所在地】"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.Location = New System.Drawing.Point(56, 280)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(88, 20)
        Me.Label218.TabIndex = 0
        Me.Label218.Text = "【ﾆ.郵便番号】"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label214
        '
        Me.Label214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label214.Location = New System.Drawing.Point(56, 240)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(128, 20)
    End Sub

#End Region

End Class
