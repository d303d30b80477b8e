Partial Public Class AppliForm19
    Inherits System.Windows.Forms.Form

    'メモ：以下はデザイナー用に必要です。
    'フォーム定義の変更はデザイナーを使用して行ってください。
    'コード エディタを使用して変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Number213
        '
        Me.Number213.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number213.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number213.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number213.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number213.Location = New System.Drawing.Point(208, 334)
        Me.Number213.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number213.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number213.Name = "Number213"
        Me.Number213.Size = New System.Drawing.Size(80, 20)
        Me.Number213.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number213.TabIndex = 353
        Me.Number213.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number213.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number213.Value = Nothing
        '
        'Button204
        '
        Me.Button204.BackColor = System.Drawing.Color.Silver
        Me.Button204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button204.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button204.Location = New System.Drawing.Point(168, 70)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(40, 20)
        Me.Button204.TabIndex = 0
        Me.Button204.TabStop = False
        Me.Button204.Text = "選択"
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox205.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox205.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "RemovalDateDay"))
        Me.TextBox205.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox205.Location = New System.Drawing.Point(337, 70)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(24, 20)
        Me.TextBox205.TabIndex = 205
        Me.TextBox205.Text = ""
        Me.TextBox205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox204.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox204.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "RemovalDateMonth"))
        Me.TextBox204.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox204.Location = New System.Drawing.Point(291, 70)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(24, 20)
        Me.TextBox204.TabIndex = 204
        Me.TextBox204.Text = ""
        Me.TextBox204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox203.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox203.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "RemovalDateYear"))
        Me.TextBox203.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox203.Location = New System.Drawing.Point(245, 70)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(24, 20)
        Me.TextBox203.TabIndex = 203
        Me.TextBox203.Text = ""
        Me.TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2.Location = New System.Drawing.Point(480, 232)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.ScrollChange = 1
        Me.MonthCalendar2.TabIndex = 0
        Me.MonthCalendar2.TabStop = False
        Me.MonthCalendar2.Visible = False
        '
        'ListBox1211
        '
        Me.ListBox1211.ContextMenu = Me.ContextMenu2
        Me.ListBox1211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1211.Location = New System.Drawing.Point(656, 176)
        Me.ListBox1211.Name = "ListBox1211"
        Me.ListBox1211.Size = New System.Drawing.Size(200, 134)
        Me.ListBox1211.TabIndex = 0
        Me.ListBox1211.TabStop = False
        Me.ListBox1211.Visible = False
        '
        'ListBox1221
        '
        Me.ListBox1221.ContextMenu = Me.ContextMenu2
        Me.ListBox1221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1221.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1221.HorizontalScrollbar = True
        Me.ListBox1221.ItemHeight = 12
        Me.ListBox1221.Location = New System.Drawing.Point(656, 280)
        Me.ListBox1221.Name = "ListBox1221"
        Me.ListBox1221.ScrollAlwaysVisible = True
        Me.ListBox1221.Size = New System.Drawing.Size(536, 172)
        Me.ListBox1221.TabIndex = 0
        Me.ListBox1221.Visible = False
        '
        'TextBox313
        '
        Me.TextBox313.BackColor = System.Drawing.Color.White
        Me.TextBox313.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox313.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox313.Location = New System.Drawing.Point(360, 142)
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.ReadOnly = True
        Me.TextBox313.Size = New System.Drawing.Size(264, 20)
        Me.TextBox313.TabIndex = 0
        Me.TextBox313.TabStop = False
        Me.TextBox313.Text = ""
        '
        'TextBox312
        '
        Me.TextBox312.BackColor = System.Drawing.Color.White
        Me.TextBox312.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox312.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox312.Location = New System.Drawing.Point(360, 122)
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.ReadOnly = True
        Me.TextBox312.Size = New System.Drawing.Size(264, 20)
        Me.TextBox312.TabIndex = 0
        Me.TextBox312.TabStop = False
        Me.TextBox312.Text = ""
        '
        'TextBox211
        '
        Me.TextBox211.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox211.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox211.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "HouseNumb"))
        Me.TextBox211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox211.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox211.Location = New System.Drawing.Point(208, 270)
        Me.TextBox211.MaxLength = 2
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(56, 20)
        Me.TextBox211.TabIndex = 352
        Me.TextBox211.Text = ""
        Me.TextBox211.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox210.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "BuildingNumb"))
        Me.TextBox210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox210.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox210.Location = New System.Drawing.Point(208, 238)
        Me.TextBox210.MaxLength = 2
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(56, 20)
        Me.TextBox210.TabIndex = 351
        Me.TextBox210.Text = ""
        Me.TextBox210.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox303
        '
        Me.TextBox303.BackColor = System.Drawing.Color.White
        Me.TextBox303.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox303.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox303.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox303.Location = New System.Drawing.Point(312, 142)
        Me.TextBox303.MaxLength = 5
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.ReadOnly = True
        Me.TextBox303.Size = New System.Drawing.Size(30, 20)
        Me.TextBox303.TabIndex = 0
        Me.TextBox303.TabStop = False
        Me.TextBox303.Text = ""
        Me.TextBox303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox302
        '
        Me.TextBox302.BackColor = System.Drawing.Color.White
        Me.TextBox302.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox302.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox302.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox302.Location = New System.Drawing.Point(312, 122)
        Me.TextBox302.MaxLength = 5
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.ReadOnly = True
        Me.TextBox302.Size = New System.Drawing.Size(30, 20)
        Me.TextBox302.TabIndex = 0
        Me.TextBox302.TabStop = False
        Me.TextBox302.Text = ""
        Me.TextBox302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox301
        '
        Me.TextBox301.BackColor = System.Drawing.Color.White
        Me.TextBox301.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox301.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox301.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox301.Location = New System.Drawing.Point(312, 102)
        Me.TextBox301.MaxLength = 5
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.ReadOnly = True
        Me.TextBox301.Size = New System.Drawing.Size(30, 20)
        Me.TextBox301.TabIndex = 0
        Me.TextBox301.TabStop = False
        Me.TextBox301.Text = ""
        Me.TextBox301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox202.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox202.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "RemovalAddress2"))
        Me.TextBox202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox202.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox202.Location = New System.Drawing.Point(296, 38)
        Me.TextBox202.MaxLength = 50
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(320, 20)
        Me.TextBox202.TabIndex = 202
        Me.TextBox202.Text = ""
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(320, 8)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(61, 18)
        Me.Label201.TabIndex = 0
        Me.Label201.Text = "(第二面)"
        '
        'Label2073
        '
        Me.Label2073.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "MainUseClass3"))
        Me.Label2073.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2073.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label2073.Location = New System.Drawing.Point(112, 136)
        Me.Label2073.Name = "Label2073"
        Me.Label2073.Size = New System.Drawing.Size(16, 13)
        Me.Label2073.TabIndex = 0
        Me.Label2073.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2072
        '
        Me.Label2072.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "MainUseClass2"))
        Me.Label2072.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2072.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label2072.Location = New System.Drawing.Point(80, 136)
        Me.Label2072.Name = "Label2072"
        Me.Label2072.Size = New System.Drawing.Size(16, 13)
        Me.Label2072.TabIndex = 0
        Me.Label2072.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button203
        '
        Me.Button203.BackColor = System.Drawing.Color.Silver
        Me.Button203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button203.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button203.Location = New System.Drawing.Point(625, 142)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(38, 20)
        Me.Button203.TabIndex = 0
        Me.Button203.TabStop = False
        Me.Button203.Text = "選択"
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.Color.Silver
        Me.Button202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button202.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button202.Location = New System.Drawing.Point(625, 122)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(38, 20)
        Me.Button202.TabIndex = 0
        Me.Button202.TabStop = False
        Me.Button202.Text = "選択"
        '
        'Label212
        '
        Me.Label212.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "HouseUse"))
        Me.Label212.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label212.Location = New System.Drawing.Point(472, 304)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(24, 13)
        Me.Label212.TabIndex = 0
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "StructureClass"))
        Me.Label209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label209.Location = New System.Drawing.Point(424, 208)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(24, 13)
        Me.Label209.TabIndex = 0
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "RemovalCause"))
        Me.Label208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label208.Location = New System.Drawing.Point(424, 176)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(24, 13)
        Me.Label208.TabIndex = 0
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2071
        '
        Me.Label2071.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "MainUseClass1"))
        Me.Label2071.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2071.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label2071.Location = New System.Drawing.Point(48, 136)
        Me.Label2071.Name = "Label2071"
        Me.Label2071.Size = New System.Drawing.Size(16, 13)
        Me.Label2071.TabIndex = 0
        Me.Label2071.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "MainUseNum"))
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label206.Location = New System.Drawing.Point(16, 136)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(16, 13)
        Me.Label206.TabIndex = 0
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.Location = New System.Drawing.Point(296, 366)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(32, 20)
        Me.Label225.TabIndex = 0
        Me.Label225.Text = "千円"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.Location = New System.Drawing.Point(32, 366)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(128, 20)
        Me.Label224.TabIndex = 0
        Me.Label224.Text = "【10.建築物の評価額】"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.Location = New System.Drawing.Point(296, 334)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(24, 20)
        Me.Label223.TabIndex = 0
        Me.Label223.Text = "㎡"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label222
        '
        Me.Label222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.Location = New System.Drawing.Point(32, 334)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(160, 20)
        Me.Label222.TabIndex = 0
        Me.Label222.Text = "【9.建築物の床面積の合計】"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox343
        '
        Me.CheckBox343.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox343.Location = New System.Drawing.Point(384, 302)
        Me.CheckBox343.Name = "CheckBox343"
        Me.CheckBox343.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox343.TabIndex = 343
        Me.CheckBox343.TabStop = False
        Me.CheckBox343.Text = "(3) その他"
        '
        'CheckBox342
        '
        Me.CheckBox342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox342.Location = New System.Drawing.Point(280, 302)
        Me.CheckBox342.Name = "CheckBox342"
        Me.CheckBox342.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox342.TabIndex = 342
        Me.CheckBox342.TabStop = False
        Me.CheckBox342.Text = "(2) 借家"
        '
        'CheckBox341
        '
        Me.CheckBox341.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox341.Location = New System.Drawing.Point(176, 302)
        Me.CheckBox341.Name = "CheckBox341"
        Me.CheckBox341.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox341.TabIndex = 341
        Me.CheckBox341.TabStop = False
        Me.CheckBox341.Text = "(1) 持家"
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.Location = New System.Drawing.Point(32, 302)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(120, 20)
        Me.Label221.TabIndex = 0
        Me.Label221.Text = "【8.住宅の利用関係】"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.Location = New System.Drawing.Point(272, 270)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(20, 20)
        Me.Label220.TabIndex = 0
        Me.Label220.Text = "戸"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.Location = New System.Drawing.Point(32, 270)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(96, 20)
        Me.Label219.TabIndex = 0
        Me.Label219.Text = "【7.住宅の戸数】"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.Location = New System.Drawing.Point(272, 238)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(20, 20)
        Me.Label218.TabIndex = 0
        Me.Label218.Text = "棟"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.Location = New System.Drawing.Point(32, 238)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(96, 20)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "【6.建築物の数】"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox332
        '
        Me.CheckBox332.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox332.Location = New System.Drawing.Point(328, 206)
        Me.CheckBox332.Name = "CheckBox332"
        Me.CheckBox332.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox332.TabIndex = 332
        Me.CheckBox332.TabStop = False
        Me.CheckBox332.Text = "(2) その他"
        '
        'CheckBox331
        '
        Me.CheckBox331.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox331.Location = New System.Drawing.Point(136, 206)
        Me.CheckBox331.Name = "CheckBox331"
        Me.CheckBox331.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox331.TabIndex = 331
        Me.CheckBox331.TabStop = False
        Me.CheckBox331.Text = "(1) 木造"
        '
        'Label216
        '
        Me.Label216.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label216.Location = New System.Drawing.Point(32, 206)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(88, 20)
        Me.Label216.TabIndex = 0
        Me.Label216.Text = "【5.構造種別】"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox322
        '
        Me.CheckBox322.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox322.Location = New System.Drawing.Point(328, 174)
        Me.CheckBox322.Name = "CheckBox322"
        Me.CheckBox322.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox322.TabIndex = 322
        Me.CheckBox322.TabStop = False
        Me.CheckBox322.Text = "(2) その他"
        '
        'CheckBox321
        '
        Me.CheckBox321.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox321.Location = New System.Drawing.Point(136, 174)
        Me.CheckBox321.Name = "CheckBox321"
        Me.CheckBox321.Size = New System.Drawing.Size(176, 20)
        Me.CheckBox321.TabIndex = 321
        Me.CheckBox321.TabStop = False
        Me.CheckBox321.Text = "(1) 老朽して危険があるため"
        '
        'Label214
        '
        Me.Label214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label214.Location = New System.Drawing.Point(346, 142)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(8, 20)
        Me.Label214.TabIndex = 0
        Me.Label214.Text = "）"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label213
        '
        Me.Label213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label213.Location = New System.Drawing.Point(296, 142)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(14, 20)
        Me.Label213.TabIndex = 0
        Me.Label213.Text = "（"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label230.Location = New System.Drawing.Point(346, 122)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(8, 20)
        Me.Label230.TabIndex = 0
        Me.Label230.Text = "）"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label211
        '
        Me.Label211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label211.Location = New System.Drawing.Point(296, 122)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(14, 20)
        Me.Label211.TabIndex = 0
        Me.Label211.Text = "（"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox311
        '
        Me.ComboBox311.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox311.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox311.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox311.Location = New System.Drawing.Point(360, 102)
        Me.ComboBox311.MaxLength = 15
        Me.ComboBox311.Name = "ComboBox311"
        Me.ComboBox311.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox311.TabIndex = 311
        '
        'Label210
        '
        Me.Label210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.Location = New System.Drawing.Point(346, 102)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(8, 20)
        Me.Label210.TabIndex = 0
        Me.Label210.Text = "）"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.Location = New System.Drawing.Point(296, 102)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(14, 20)
        Me.Label229.TabIndex = 0
        Me.Label229.Text = "（"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox303
        '
        Me.CheckBox303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox303.Location = New System.Drawing.Point(136, 142)
        Me.CheckBox303.Name = "CheckBox303"
        Me.CheckBox303.Size = New System.Drawing.Size(136, 20)
        Me.CheckBox303.TabIndex = 303
        Me.CheckBox303.TabStop = False
        Me.CheckBox303.Text = "(3)産業専用建築物"
        '
        'CheckBox302
        '
        Me.CheckBox302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox302.Location = New System.Drawing.Point(136, 122)
        Me.CheckBox302.Name = "CheckBox302"
        Me.CheckBox302.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox302.TabIndex = 302
        Me.CheckBox302.TabStop = False
        Me.CheckBox302.Text = "(2)居住産業併用建築物"
        '
        'CheckBox301
        '
        Me.CheckBox301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox301.Location = New System.Drawing.Point(136, 102)
        Me.CheckBox301.Name = "CheckBox301"
        Me.CheckBox301.Size = New System.Drawing.Size(136, 20)
        Me.CheckBox301.TabIndex = 301
        Me.CheckBox301.TabStop = False
        Me.CheckBox301.Text = "(1)居住専用建築物"
        '
        'Label200idx
        '
        Me.Label200idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "HousingID"))
        Me.Label200idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label200idx.Location = New System.Drawing.Point(32, 8)
        Me.Label200idx.Name = "Label200idx"
        Me.Label200idx.Size = New System.Drawing.Size(16, 13)
        Me.Label200idx.TabIndex = 0
        Me.Label200idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label204
        '
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(211, 70)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(32, 20)
        Me.Label204.TabIndex = 0
        Me.Label204.Text = "平成"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox210
        '
        Me.PictureBox210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox210.Location = New System.Drawing.Point(32, 358)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox210.TabIndex = 468
        Me.PictureBox210.TabStop = False
        '
        'PictureBox209
        '
        Me.PictureBox209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox209.Location = New System.Drawing.Point(32, 326)
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox209.TabIndex = 442
        Me.PictureBox209.TabStop = False
        '
        'PictureBox208
        '
        Me.PictureBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox208.Location = New System.Drawing.Point(32, 294)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox208.TabIndex = 441
        Me.PictureBox208.TabStop = False
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.Location = New System.Drawing.Point(363, 70)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(16, 20)
        Me.Label227.TabIndex = 0
        Me.Label227.Text = "日"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.Location = New System.Drawing.Point(317, 70)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(16, 20)
        Me.Label226.TabIndex = 0
        Me.Label226.Text = "月"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(271, 70)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(16, 20)
        Me.Label205.TabIndex = 0
        Me.Label205.Text = "年"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox201
        '
        Me.ComboBox201.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox201.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox201.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView52, "RemovalAddress1"))
        Me.ComboBox201.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox201.Location = New System.Drawing.Point(208, 38)
        Me.ComboBox201.MaxLength = 4
        Me.ComboBox201.Name = "ComboBox201"
        Me.ComboBox201.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox201.TabIndex = 201
        '
        'PictureBox211
        '
        Me.PictureBox211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox211.Location = New System.Drawing.Point(32, 390)
        Me.PictureBox211.Name = "PictureBox211"
        Me.PictureBox211.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox211.TabIndex = 340
        Me.PictureBox211.TabStop = False
        '
        'PictureBox207
        '
        Me.PictureBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox207.Location = New System.Drawing.Point(32, 262)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox207.TabIndex = 317
        Me.PictureBox207.TabStop = False
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label215.Location = New System.Drawing.Point(32, 174)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(88, 20)
        Me.Label215.TabIndex = 0
        Me.Label215.Text = "【4.除却原因】"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox206
        '
        Me.PictureBox206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox206.Location = New System.Drawing.Point(32, 230)
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox206.TabIndex = 288
        Me.PictureBox206.TabStop = False
        '
        'PictureBox205
        '
        Me.PictureBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox205.Location = New System.Drawing.Point(32, 198)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox205.TabIndex = 278
        Me.PictureBox205.TabStop = False
        '
        'PictureBox204
        '
        Me.PictureBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox204.Location = New System.Drawing.Point(32, 166)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox204.TabIndex = 245
        Me.PictureBox204.TabStop = False
        '
        'Label228
        '
        Me.Label228.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label228.Location = New System.Drawing.Point(32, 102)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(81, 20)
        Me.Label228.TabIndex = 0
        Me.Label228.Text = "【3.主要用途】"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox203
        '
        Me.PictureBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox203.Location = New System.Drawing.Point(32, 94)
        Me.PictureBox203.Name = "PictureBox203"
    End Sub

End Class
