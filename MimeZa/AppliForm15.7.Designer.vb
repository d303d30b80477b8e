Partial Public Class AppliForm15
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'TextBox212
        '
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(40, 20)
        Me.TextBox212.TabIndex = 212
        Me.TextBox212.Text = ""
        Me.TextBox212.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox206.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox206.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "OtherAddress")))
        Me.TextBox206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox206.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox206.Location = New System.Drawing.Point(264, 136)
        Me.TextBox206.MaxLength = 20
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(232, 20)
        Me.TextBox206.TabIndex = 206
        Me.TextBox206.Text = ""
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox204.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox204.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "Address0202")))
        Me.TextBox204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox204.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox204.Location = New System.Drawing.Point(296, 72)
        Me.TextBox204.MaxLength = 50
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(312, 20)
        Me.TextBox204.TabIndex = 204
        Me.TextBox204.Text = ""
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox202.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox202.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "Address0102")))
        Me.TextBox202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox202.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox202.Location = New System.Drawing.Point(296, 40)
        Me.TextBox202.MaxLength = 50
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(312, 20)
        Me.TextBox202.TabIndex = 202
        Me.TextBox202.Text = ""
        '
        'Label601
        '
        Me.Label601.AutoSize = True
        Me.Label601.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label601.Location = New System.Drawing.Point(320, 8)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(61, 18)
        Me.Label601.TabIndex = 0
        Me.Label601.Text = "(第二面)"
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2.Location = New System.Drawing.Point(-128, 408)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.ScrollChange = 1
        Me.MonthCalendar2.TabIndex = 0
        Me.MonthCalendar2.TabStop = False
        Me.MonthCalendar2.Visible = False
        '
        'ListBox2511
        '
        Me.ListBox2511.ContextMenu = Me.ContextMenu2
        Me.ListBox2511.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2511.Location = New System.Drawing.Point(640, 24)
        Me.ListBox2511.Name = "ListBox2511"
        Me.ListBox2511.Size = New System.Drawing.Size(200, 134)
        Me.ListBox2511.TabIndex = 0
        Me.ListBox2511.TabStop = False
        Me.ListBox2511.Visible = False
        '
        'ListBox2521
        '
        Me.ListBox2521.ContextMenu = Me.ContextMenu2
        Me.ListBox2521.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2521.DataSource = Me.dsShinsei
        Me.ListBox2521.DisplayMember = "ShareTBL10.Structure"
        Me.ListBox2521.Location = New System.Drawing.Point(640, 168)
        Me.ListBox2521.Name = "ListBox2521"
        Me.ListBox2521.Size = New System.Drawing.Size(200, 134)
        Me.ListBox2521.TabIndex = 0
        Me.ListBox2521.TabStop = False
        Me.ListBox2521.Visible = False
        '
        'PictureBox614
        '
        Me.PictureBox614.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox614.Location = New System.Drawing.Point(32, 584)
        Me.PictureBox614.Name = "PictureBox614"
        Me.PictureBox614.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox614.TabIndex = 2041
        Me.PictureBox614.TabStop = False
        '
        'Label643
        '
        Me.Label643.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label643.Location = New System.Drawing.Point(248, 560)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(32, 20)
        Me.Label643.TabIndex = 0
        Me.Label643.Text = "平成"
        Me.Label643.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label646
        '
        Me.Label646.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label646.Location = New System.Drawing.Point(400, 560)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(40, 20)
        Me.Label646.TabIndex = 0
        Me.Label646.Text = "日まで"
        Me.Label646.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label645
        '
        Me.Label645.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label645.Location = New System.Drawing.Point(354, 560)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(16, 20)
        Me.Label645.TabIndex = 0
        Me.Label645.Text = "月"
        Me.Label645.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label644
        '
        Me.Label644.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label644.Location = New System.Drawing.Point(308, 560)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(16, 20)
        Me.Label644.TabIndex = 0
        Me.Label644.Text = "年"
        Me.Label644.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label642
        '
        Me.Label642.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label642.Location = New System.Drawing.Point(32, 560)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(88, 20)
        Me.Label642.TabIndex = 0
        Me.Label642.Text = "【13.存続期間】"
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox613
        '
        Me.PictureBox613.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox613.Location = New System.Drawing.Point(32, 548)
        Me.PictureBox613.Name = "PictureBox613"
        Me.PictureBox613.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox613.TabIndex = 2032
        Me.PictureBox613.TabStop = False
        '
        'Label636
        '
        Me.Label636.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label636.Location = New System.Drawing.Point(212, 504)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(8, 20)
        Me.Label636.TabIndex = 0
        Me.Label636.Text = "（"
        Me.Label636.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox612
        '
        Me.PictureBox612.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox612.Location = New System.Drawing.Point(32, 472)
        Me.PictureBox612.Name = "PictureBox612"
        Me.PictureBox612.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox612.TabIndex = 2030
        Me.PictureBox612.TabStop = False
        '
        'Label626
        '
        Me.Label626.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label626.Location = New System.Drawing.Point(32, 404)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(528, 20)
        Me.Label626.TabIndex = 0
        Me.Label626.Text = "【11.建築面積】　　　　　　　　　　　（申請部分　      ）　 （申請以外の部分）　 （合計　　　　　　　）"
        Me.Label626.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label618
        '
        Me.Label618.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label618.Location = New System.Drawing.Point(368, 264)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(16, 20)
        Me.Label618.TabIndex = 0
        Me.Label618.Text = "階"
        Me.Label618.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label616
        '
        Me.Label616.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label616.Location = New System.Drawing.Point(232, 264)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(16, 20)
        Me.Label616.TabIndex = 0
        Me.Label616.Text = "階"
        Me.Label616.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label623
        '
        Me.Label623.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label623.Location = New System.Drawing.Point(288, 340)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(16, 20)
        Me.Label623.TabIndex = 0
        Me.Label623.Text = "ｍ"
        Me.Label623.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label621
        '
        Me.Label621.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label621.Location = New System.Drawing.Point(288, 320)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(16, 20)
        Me.Label621.TabIndex = 0
        Me.Label621.Text = "ｍ"
        Me.Label621.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label622
        '
        Me.Label622.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label622.Location = New System.Drawing.Point(56, 340)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(120, 20)
        Me.Label622.TabIndex = 0
        Me.Label622.Text = "【ﾛ.最高の軒の高さ】"
        Me.Label622.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label619
        '
        Me.Label619.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label619.Location = New System.Drawing.Point(32, 296)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(80, 20)
        Me.Label619.TabIndex = 0
        Me.Label619.Text = "【9.高　　さ】"
        Me.Label619.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label620
        '
        Me.Label620.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label620.Location = New System.Drawing.Point(56, 320)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(96, 20)
        Me.Label620.TabIndex = 0
        Me.Label620.Text = "【ｲ.最高の高さ】"
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox211
        '
        Me.ComboBox211.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox211.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox211.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "Structure2")))
        Me.ComboBox211.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox211.Location = New System.Drawing.Point(360, 232)
        Me.ComboBox211.MaxLength = 13
        Me.ComboBox211.Name = "ComboBox211"
        Me.ComboBox211.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox211.TabIndex = 211
        '
        'Button203
        '
        Me.Button203.BackColor = System.Drawing.Color.Silver
        Me.Button203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button203.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button203.Location = New System.Drawing.Point(504, 232)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(40, 20)
        Me.Button203.TabIndex = 0
        Me.Button203.TabStop = False
        Me.Button203.Text = "選択"
        '
        'ComboBox210
        '
        Me.ComboBox210.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox210.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox210.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "Structure1")))
        Me.ComboBox210.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox210.Location = New System.Drawing.Point(144, 232)
        Me.ComboBox210.MaxLength = 13
        Me.ComboBox210.Name = "ComboBox210"
        Me.ComboBox210.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox210.TabIndex = 210
        '
        'Label613
        '
        Me.Label613.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label613.Location = New System.Drawing.Point(328, 232)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(36, 20)
        Me.Label613.TabIndex = 0
        Me.Label613.Text = "一部"
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label612
        '
        Me.Label612.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label612.Location = New System.Drawing.Point(32, 232)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(80, 20)
        Me.Label612.TabIndex = 0
        Me.Label612.Text = "【7.構　　造】"
        Me.Label612.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "ConstClass")))
        Me.Label209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label209.Location = New System.Drawing.Point(8, 200)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(16, 13)
        Me.Label209.TabIndex = 0
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "Fire")))
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label205.Location = New System.Drawing.Point(8, 104)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(16, 13)
        Me.Label205.TabIndex = 0
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200idx
        '
        Me.Label200idx.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "HousingID")))
        Me.Label200idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label200idx.Location = New System.Drawing.Point(40, 8)
        Me.Label200idx.Name = "Label200idx"
        Me.Label200idx.Size = New System.Drawing.Size(16, 13)
        Me.Label200idx.TabIndex = 0
        Me.Label200idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label641
        '
        Me.Label641.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label641.Location = New System.Drawing.Point(308, 524)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(14, 20)
        Me.Label641.TabIndex = 0
        Me.Label641.Text = "％"
        Me.Label641.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label633
        '
        Me.Label633.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label633.Location = New System.Drawing.Point(308, 448)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(14, 20)
        Me.Label633.TabIndex = 0
        Me.Label633.Text = "％"
        Me.Label633.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox208
        '
        Me.ComboBox208.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox208.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox208.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "MainUseName")))
        Me.ComboBox208.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox208.Location = New System.Drawing.Point(256, 168)
        Me.ComboBox208.MaxLength = 19
        Me.ComboBox208.Name = "ComboBox208"
        Me.ComboBox208.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox208.TabIndex = 208
        '
        'ComboBox203
        '
        Me.ComboBox203.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox203.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox203.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "Address0201")))
        Me.ComboBox203.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox203.Location = New System.Drawing.Point(208, 72)
        Me.ComboBox203.MaxLength = 4
        Me.ComboBox203.Name = "ComboBox203"
        Me.ComboBox203.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox203.TabIndex = 203
        '
        'ComboBox201
        '
        Me.ComboBox201.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox201.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox201.DataBindings.Add((New System.Windows.Forms.Binding("Text", Me.DataView75, "Address0101")))
        Me.ComboBox201.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox201.Location = New System.Drawing.Point(208, 40)
        Me.ComboBox201.MaxLength = 4
        Me.ComboBox201.Name = "ComboBox201"
        Me.ComboBox201.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox201.TabIndex = 201
        '
        'Label648
        '
        Me.Label648.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label648.Location = New System.Drawing.Point(33, 624)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(79, 20)
        Me.Label648.TabIndex = 0
        Me.Label648.Text = "【15.備　　考】"
        Me.Label648.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label647
        '
        Me.Label647.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label647.Location = New System.Drawing.Point(32, 592)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(136, 20)
        Me.Label647.TabIndex = 0
        Me.Label647.Text = "【14.許可を要する理由】"
        Me.Label647.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox616
        '
        Me.PictureBox616.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox616.Location = New System.Drawing.Point(32, 648)
        Me.PictureBox616.Name = "PictureBox616"
        Me.PictureBox616.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox616.TabIndex = 418
        Me.PictureBox616.TabStop = False
        '
        'PictureBox615
        '
        Me.PictureBox615.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox615.Location = New System.Drawing.Point(32, 616)
        Me.PictureBox615.Name = "PictureBox615"
        Me.PictureBox615.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox615.TabIndex = 410
        Me.PictureBox615.TabStop = False
        '
        'Label614
        '
        Me.Label614.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label614.Location = New System.Drawing.Point(32, 264)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(80, 20)
        Me.Label614.TabIndex = 0
        Me.Label614.Text = "【8.階　　数】"
        Me.Label614.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox611
        '
        Me.PictureBox611.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox611.Location = New System.Drawing.Point(32, 396)
        Me.PictureBox611.Name = "PictureBox611"
        Me.PictureBox611.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox611.TabIndex = 371
        Me.PictureBox611.TabStop = False
        '
        'Label640
        '
        Me.Label640.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label640.Location = New System.Drawing.Point(56, 524)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(72, 20)
        Me.Label640.TabIndex = 0
        Me.Label640.Text = "【ﾛ.容積率】"
        Me.Label640.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label628
        '
        Me.Label628.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label628.Location = New System.Drawing.Point(212, 428)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(8, 20)
        Me.Label628.TabIndex = 0
        Me.Label628.Text = "（"
        Me.Label628.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label639
        '
        Me.Label639.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label639.Location = New System.Drawing.Point(540, 504)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(30, 20)
        Me.Label639.TabIndex = 0
        Me.Label639.Text = "） ㎡"
        Me.Label639.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label638
        '
        Me.Label638.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label638.Location = New System.Drawing.Point(424, 504)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(32, 20)
        Me.Label638.TabIndex = 0
        Me.Label638.Text = "）　 （"
        Me.Label638.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label637
        '
        Me.Label637.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label637.Location = New System.Drawing.Point(306, 504)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(32, 20)
        Me.Label637.TabIndex = 0
        Me.Label637.Text = "）　 （"
        Me.Label637.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label635
        '
        Me.Label635.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label635.Location = New System.Drawing.Point(56, 504)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(88, 20)
        Me.Label635.TabIndex = 0
        Me.Label635.Text = "【ｲ.延べ面積】"
        Me.Label635.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label617
        '
        Me.Label617.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label617.Location = New System.Drawing.Point(288, 264)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(32, 20)
        Me.Label617.TabIndex = 0
        Me.Label617.Text = "地下"
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label615
        '
        Me.Label615.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label615.Location = New System.Drawing.Point(152, 264)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(32, 20)
        Me.Label615.TabIndex = 0
        Me.Label615.Text = "地上"
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label634
        '
        Me.Label634.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label634.Location = New System.Drawing.Point(32, 480)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(528, 20)
        Me.Label634.TabIndex = 0
        Me.Label634.Text = "【12.延べ面積】　　　　　　　　　　　（申請部分　      ）　 （申請以外の部分）　 （合計　　　　　　　）"
        Me.Label634.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox610
        '
        Me.PictureBox610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox610.Location = New System.Drawing.Point(32, 364)
        Me.PictureBox610.Name = "PictureBox610"
        Me.PictureBox610.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox610.TabIndex = 329
        Me.PictureBox610.TabStop = False
        '
        'Label632
        '
        Me.Label632.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label632.Location = New System.Drawing.Point(56, 448)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(80, 20)
        Me.Label632.TabIndex = 0
        Me.Label632.Text = "【ﾛ.建ぺい率】"
        Me.Label632.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label631
        '
        Me.Label631.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label631.Location = New System.Drawing.Point(540, 428)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(30, 20)
        Me.Label631.TabIndex = 0
        Me.Label631.Text = "） ㎡"
        Me.Label631.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label630
        '
        Me.Label630.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label630.Location = New System.Drawing.Point(424, 428)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(32, 20)
        Me.Label630.TabIndex = 0
        Me.Label630.Text = "）　 （"
        Me.Label630.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label629
        '
        Me.Label629.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label629.Location = New System.Drawing.Point(306, 428)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(32, 20)
        Me.Label629.TabIndex = 0
        Me.Label629.Text = "）　 （"
        Me.Label629.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label627
        '
        Me.Label627.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label627.Location = New System.Drawing.Point(56, 428)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(88, 20)
        Me.Label627.TabIndex = 0
        Me.Label627.Text = "【ｲ.建築面積】"
        Me.Label627.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox609
        '
        Me.PictureBox609.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox609.Location = New System.Drawing.Point(32, 288)
        Me.PictureBox609.Name = "PictureBox609"
        Me.PictureBox609.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox609.TabIndex = 316
        Me.PictureBox609.TabStop = False
        '
        'CheckBox1641
        '
        Me.CheckBox1641.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1641.Location = New System.Drawing.Point(144, 200)
        Me.CheckBox1641.Name = "CheckBox1641"
        Me.CheckBox1641.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1641.TabIndex = 1641
        Me.CheckBox1641.TabStop = False
        Me.CheckBox1641.Text = "新築"
        '
        'CheckBox1644
        '
        Me.CheckBox1644.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1644.Location = New System.Drawing.Point(336, 200)
        Me.CheckBox1644.Name = "CheckBox1644"
        Me.CheckBox1644.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1644.TabIndex = 1644
        Me.CheckBox1644.TabStop = False
        Me.CheckBox1644.Text = "移転"
        '
        'CheckBox1643
        '
        Me.CheckBox1643.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1643.Location = New System.Drawing.Point(272, 200)
        Me.CheckBox1643.Name = "CheckBox1643"
        Me.CheckBox1643.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1643.TabIndex = 1643
        Me.CheckBox1643.TabStop = False
        Me.CheckBox1643.Text = "改築"
        '
        'CheckBox1642
        '
        Me.CheckBox1642.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1642.Location = New System.Drawing.Point(208, 200)
        Me.CheckBox1642.Name = "CheckBox1642"
        Me.CheckBox1642.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1642.TabIndex = 1642
        Me.CheckBox1642.TabStop = False
        Me.CheckBox1642.Text = "増築"
        '
        'Label611
        '
        Me.Label611.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label611.Location = New System.Drawing.Point(32, 200)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(88, 20)
        Me.Label611.TabIndex = 0
        Me.Label611.Text = "【6.工事種別】"
        Me.Label611.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox607
        '
        Me.PictureBox607.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox607.Location = New System.Drawing.Point(32, 224)
        Me.PictureBox607.Name = "PictureBox607"
        Me.PictureBox607.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox607.TabIndex = 307
        Me.PictureBox607.TabStop = False
        '
        'Label610
        '
        Me.Label610.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label610.Location = New System.Drawing.Point(236, 168)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(8, 20)
        Me.Label610.TabIndex = 0
        Me.Label610.Text = "）"
        Me.Label610.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label608
        '
        Me.Label608.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label608.Location = New System.Drawing.Point(144, 168)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(40, 20)
        Me.Label608.TabIndex = 0
        Me.Label608.Text = "（区分"
        Me.Label608.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label607
        '
        Me.Label607.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label607.Location = New System.Drawing.Point(32, 168)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(88, 20)
        Me.Label607.TabIndex = 0
        Me.Label607.Text = "【5.主要用途】"
        Me.Label607.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox606
        '
        Me.PictureBox606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox606.Location = New System.Drawing.Point(32, 192)
        Me.PictureBox606.Name = "PictureBox606"
        Me.PictureBox606.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox606.TabIndex = 301
        Me.PictureBox606.TabStop = False
        '
        'Label625
        '
        Me.Label625.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label625.Location = New System.Drawing.Point(304, 372)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(16, 20)
        Me.Label625.TabIndex = 0
        Me.Label625.Text = "㎡"
        Me.Label625.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label624
        '
        Me.Label624.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label624.Location = New System.Drawing.Point(32, 372)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(88, 20)
        Me.Label624.TabIndex = 0
        Me.Label624.Text = "【10.敷地面積】"
        Me.Label624.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox608
        '
        Me.PictureBox608.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox608.Location = New System.Drawing.Point(32, 256)
        Me.PictureBox608.Name = "PictureBox608"
        Me.PictureBox608.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox608.TabIndex = 240
        Me.PictureBox608.TabStop = False
    End Sub

End Class
