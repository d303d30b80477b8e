Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'Number323
        '
        Me.Number323.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number323.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number323.Name = "Number323"
        Me.Number323.Size = New System.Drawing.Size(80, 20)
        Me.Number323.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number323.TabIndex = 323
        Me.Number323.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number323.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number323.Value = Nothing
        '
        'DataView33
        '
        Me.DataView33.Table = Me.dsShinseikun.Table33
        '
        'Button314
        '
        Me.Button314.BackColor = System.Drawing.Color.Silver
        Me.Button314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button314.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button314.Location = New System.Drawing.Point(206, 672)
        Me.Button314.Name = "Button314"
        Me.Button314.Size = New System.Drawing.Size(38, 20)
        Me.Button314.TabIndex = 0
        Me.Button314.TabStop = False
        Me.Button314.Text = "選択"
        '
        'Button315
        '
        Me.Button315.BackColor = System.Drawing.Color.Silver
        Me.Button315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button315.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button315.Location = New System.Drawing.Point(426, 672)
        Me.Button315.Name = "Button315"
        Me.Button315.Size = New System.Drawing.Size(38, 20)
        Me.Button315.TabIndex = 0
        Me.Button315.TabStop = False
        Me.Button315.Text = "選択"
        '
        'Button313
        '
        Me.Button313.BackColor = System.Drawing.Color.Silver
        Me.Button313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button313.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button313.Location = New System.Drawing.Point(426, 600)
        Me.Button313.Name = "Button313"
        Me.Button313.Size = New System.Drawing.Size(38, 20)
        Me.Button313.TabIndex = 0
        Me.Button313.TabStop = False
        Me.Button313.Text = "選択"
        '
        'Button312
        '
        Me.Button312.BackColor = System.Drawing.Color.Silver
        Me.Button312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button312.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button312.Location = New System.Drawing.Point(206, 600)
        Me.Button312.Name = "Button312"
        Me.Button312.Size = New System.Drawing.Size(38, 20)
        Me.Button312.TabIndex = 0
        Me.Button312.TabStop = False
        Me.Button312.Text = "選択"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(248, 672)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "平成"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(248, 600)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "平成"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button311
        '
        Me.Button311.BackColor = System.Drawing.Color.Silver
        Me.Button311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button311.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button311.Location = New System.Drawing.Point(232, 468)
        Me.Button311.Name = "Button311"
        Me.Button311.Size = New System.Drawing.Size(38, 20)
        Me.Button311.TabIndex = 0
        Me.Button311.TabStop = False
        Me.Button311.Text = "選択"
        '
        'Button310
        '
        Me.Button310.BackColor = System.Drawing.Color.Silver
        Me.Button310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button310.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button310.Location = New System.Drawing.Point(216, 396)
        Me.Button310.Name = "Button310"
        Me.Button310.Size = New System.Drawing.Size(38, 20)
        Me.Button310.TabIndex = 0
        Me.Button310.TabStop = False
        Me.Button310.Text = "選択"
        '
        'Button309
        '
        Me.Button309.BackColor = System.Drawing.Color.Silver
        Me.Button309.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button309.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button309.Location = New System.Drawing.Point(216, 364)
        Me.Button309.Name = "Button309"
        Me.Button309.Size = New System.Drawing.Size(38, 20)
        Me.Button309.TabIndex = 0
        Me.Button309.TabStop = False
        Me.Button309.Text = "選択"
        '
        'Button308
        '
        Me.Button308.BackColor = System.Drawing.Color.Silver
        Me.Button308.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button308.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button308.Location = New System.Drawing.Point(216, 300)
        Me.Button308.Name = "Button308"
        Me.Button308.Size = New System.Drawing.Size(38, 20)
        Me.Button308.TabIndex = 0
        Me.Button308.TabStop = False
        Me.Button308.Text = "選択"
        '
        'TextBox347
        '
        Me.TextBox347.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox347.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox347.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec02Day2"))
        Me.TextBox347.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox347.Location = New System.Drawing.Point(584, 672)
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New System.Drawing.Size(24, 20)
        Me.TextBox347.TabIndex = 347
        Me.TextBox347.Text = ""
        Me.TextBox347.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox346
        '
        Me.TextBox346.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox346.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox346.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec02Month2"))
        Me.TextBox346.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox346.Location = New System.Drawing.Point(542, 672)
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New System.Drawing.Size(24, 20)
        Me.TextBox346.TabIndex = 346
        Me.TextBox346.Text = ""
        Me.TextBox346.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox345
        '
        Me.TextBox345.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox345.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox345.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec02Year2"))
        Me.TextBox345.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox345.Location = New System.Drawing.Point(500, 672)
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New System.Drawing.Size(24, 20)
        Me.TextBox345.TabIndex = 345
        Me.TextBox345.Text = ""
        Me.TextBox345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox344
        '
        Me.TextBox344.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox344.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox344.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec02Day1"))
        Me.TextBox344.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox344.Location = New System.Drawing.Point(364, 672)
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New System.Drawing.Size(24, 20)
        Me.TextBox344.TabIndex = 344
        Me.TextBox344.Text = ""
        Me.TextBox344.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox343
        '
        Me.TextBox343.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox343.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox343.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec02Month1"))
        Me.TextBox343.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox343.Location = New System.Drawing.Point(322, 672)
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New System.Drawing.Size(24, 20)
        Me.TextBox343.TabIndex = 343
        Me.TextBox343.Text = ""
        Me.TextBox343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox342
        '
        Me.TextBox342.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox342.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox342.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec02Year1"))
        Me.TextBox342.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox342.Location = New System.Drawing.Point(280, 672)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New System.Drawing.Size(24, 20)
        Me.TextBox342.TabIndex = 342
        Me.TextBox342.Text = ""
        Me.TextBox342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox337
        '
        Me.TextBox337.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox337.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox337.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Day2"))
        Me.TextBox337.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox337.Location = New System.Drawing.Point(584, 600)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New System.Drawing.Size(24, 20)
        Me.TextBox337.TabIndex = 337
        Me.TextBox337.Text = ""
        Me.TextBox337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox336
        '
        Me.TextBox336.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox336.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox336.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Month2"))
        Me.TextBox336.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox336.Location = New System.Drawing.Point(542, 600)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New System.Drawing.Size(24, 20)
        Me.TextBox336.TabIndex = 336
        Me.TextBox336.Text = ""
        Me.TextBox336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox335
        '
        Me.TextBox335.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox335.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox335.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Year2"))
        Me.TextBox335.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox335.Location = New System.Drawing.Point(500, 600)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New System.Drawing.Size(24, 20)
        Me.TextBox335.TabIndex = 335
        Me.TextBox335.Text = ""
        Me.TextBox335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox334
        '
        Me.TextBox334.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox334.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox334.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Day1"))
        Me.TextBox334.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox334.Location = New System.Drawing.Point(364, 600)
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New System.Drawing.Size(24, 20)
        Me.TextBox334.TabIndex = 334
        Me.TextBox334.Text = ""
        Me.TextBox334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox333
        '
        Me.TextBox333.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox333.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox333.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Month1"))
        Me.TextBox333.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox333.Location = New System.Drawing.Point(322, 600)
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New System.Drawing.Size(24, 20)
        Me.TextBox333.TabIndex = 333
        Me.TextBox333.Text = ""
        Me.TextBox333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox332
        '
        Me.TextBox332.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox332.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox332.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Year1"))
        Me.TextBox332.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox332.Location = New System.Drawing.Point(280, 600)
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New System.Drawing.Size(24, 20)
        Me.TextBox332.TabIndex = 332
        Me.TextBox332.Text = ""
        Me.TextBox332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox322
        '
        Me.TextBox322.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox322.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox322.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "SpecProcessDay"))
        Me.TextBox322.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox322.Location = New System.Drawing.Point(400, 468)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New System.Drawing.Size(24, 20)
        Me.TextBox322.TabIndex = 322
        Me.TextBox322.Text = ""
        Me.TextBox322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox321
        '
        Me.TextBox321.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox321.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox321.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "SpecProcessMonth"))
        Me.TextBox321.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox321.Location = New System.Drawing.Point(354, 468)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New System.Drawing.Size(24, 20)
        Me.TextBox321.TabIndex = 321
        Me.TextBox321.Text = ""
        Me.TextBox321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox320
        '
        Me.TextBox320.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox320.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox320.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "SpecProcessYear"))
        Me.TextBox320.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox320.Location = New System.Drawing.Point(308, 468)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New System.Drawing.Size(24, 20)
        Me.TextBox320.TabIndex = 320
        Me.TextBox320.Text = ""
        Me.TextBox320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox318
        '
        Me.TextBox318.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox318.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox318.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "CompletDateDay"))
        Me.TextBox318.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox318.Location = New System.Drawing.Point(384, 396)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New System.Drawing.Size(24, 20)
        Me.TextBox318.TabIndex = 318
        Me.TextBox318.Text = ""
        Me.TextBox318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox317
        '
        Me.TextBox317.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox317.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox317.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "CompletDateMonth"))
        Me.TextBox317.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox317.Location = New System.Drawing.Point(338, 396)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New System.Drawing.Size(24, 20)
        Me.TextBox317.TabIndex = 317
        Me.TextBox317.Text = ""
        Me.TextBox317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox316
        '
        Me.TextBox316.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox316.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox316.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "CompletDateYear"))
        Me.TextBox316.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox316.Location = New System.Drawing.Point(292, 396)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New System.Drawing.Size(24, 20)
        Me.TextBox316.TabIndex = 316
        Me.TextBox316.Text = ""
        Me.TextBox316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox315
        '
        Me.TextBox315.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox315.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox315.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "StartDateDay"))
        Me.TextBox315.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox315.Location = New System.Drawing.Point(384, 364)
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New System.Drawing.Size(24, 20)
        Me.TextBox315.TabIndex = 315
        Me.TextBox315.Text = ""
        Me.TextBox315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox314
        '
        Me.TextBox314.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox314.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox314.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "StartDateMonth"))
        Me.TextBox314.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox314.Location = New System.Drawing.Point(338, 364)
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New System.Drawing.Size(24, 20)
        Me.TextBox314.TabIndex = 314
        Me.TextBox314.Text = ""
        Me.TextBox314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox313
        '
        Me.TextBox313.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox313.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox313.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "StartDateYear"))
        Me.TextBox313.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox313.Location = New System.Drawing.Point(292, 364)
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New System.Drawing.Size(24, 20)
        Me.TextBox313.TabIndex = 313
        Me.TextBox313.Text = ""
        Me.TextBox313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox311
        '
        Me.TextBox311.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox311.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox311.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "BondDateDay"))
        Me.TextBox311.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox311.Location = New System.Drawing.Point(384, 300)
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New System.Drawing.Size(24, 20)
        Me.TextBox311.TabIndex = 311
        Me.TextBox311.Text = ""
        Me.TextBox311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox310
        '
        Me.TextBox310.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox310.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox310.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "BondDateMonth"))
        Me.TextBox310.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox310.Location = New System.Drawing.Point(338, 300)
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New System.Drawing.Size(24, 20)
        Me.TextBox310.TabIndex = 310
        Me.TextBox310.Text = ""
        Me.TextBox310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox309
        '
        Me.TextBox309.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox309.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox309.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "BondDateYear"))
        Me.TextBox309.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox309.Location = New System.Drawing.Point(292, 300)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New System.Drawing.Size(24, 20)
        Me.TextBox309.TabIndex = 309
        Me.TextBox309.Text = ""
        Me.TextBox309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2.Location = New System.Drawing.Point(-120, 552)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.ScrollChange = 1
        Me.MonthCalendar2.TabIndex = 0
        Me.MonthCalendar2.TabStop = False
        Me.MonthCalendar2.Visible = False
        '
        'ListBox1301
        '
        Me.ListBox1301.ContextMenu = Me.ContextMenu2
        Me.ListBox1301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1301.Location = New System.Drawing.Point(640, 56)
        Me.ListBox1301.Name = "ListBox1301"
        Me.ListBox1301.Size = New System.Drawing.Size(264, 121)
        Me.ListBox1301.TabIndex = 0
        Me.ListBox1301.TabStop = False
        Me.ListBox1301.Visible = False
        '
        'ListBox1305
        '
        Me.ListBox1305.ContextMenu = Me.ContextMenu2
        Me.ListBox1305.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1305.DataSource = Me.dsShinsei
        Me.ListBox1305.DisplayMember = "ShareTBL9.Process"
        Me.ListBox1305.Location = New System.Drawing.Point(640, 648)
        Me.ListBox1305.Name = "ListBox1305"
        Me.ListBox1305.Size = New System.Drawing.Size(264, 121)
        Me.ListBox1305.TabIndex = 0
        Me.ListBox1305.TabStop = False
        Me.ListBox1305.Visible = False
        '
        'TextBox331
        '
        Me.TextBox331.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox331.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox331.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01BondNum2"))
        Me.TextBox331.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox331.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox331.Location = New System.Drawing.Point(472, 580)
        Me.TextBox331.MaxLength = 10
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New System.Drawing.Size(104, 20)
        Me.TextBox331.TabIndex = 331
        Me.TextBox331.Text = ""
        '
        'TextBox330
        '
        Me.TextBox330.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox330.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox330.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01BondNum1"))
        Me.TextBox330.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox330.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox330.Location = New System.Drawing.Point(248, 580)
        Me.TextBox330.MaxLength = 10
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New System.Drawing.Size(104, 20)
        Me.TextBox330.TabIndex = 330
        Me.TextBox330.Text = ""
        '
        'TextBox341
        '
        Me.TextBox341.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox341.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox341.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec02Name2"))
        Me.TextBox341.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox341.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox341.Location = New System.Drawing.Point(448, 652)
        Me.TextBox341.MaxLength = 20
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New System.Drawing.Size(192, 20)
        Me.TextBox341.TabIndex = 341
        Me.TextBox341.Text = ""
        '
        'TextBox340
        '
        Me.TextBox340.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox340.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox340.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec02Name1"))
        Me.TextBox340.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox340.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox340.Location = New System.Drawing.Point(208, 652)
        Me.TextBox340.MaxLength = 20
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New System.Drawing.Size(192, 20)
        Me.TextBox340.TabIndex = 340
        Me.TextBox340.Text = ""
        '
        'TextBox327
        '
        Me.TextBox327.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox327.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox327.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Name2"))
        Me.TextBox327.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox327.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox327.Location = New System.Drawing.Point(448, 540)
        Me.TextBox327.MaxLength = 20
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New System.Drawing.Size(192, 20)
        Me.TextBox327.TabIndex = 327
        Me.TextBox327.Text = ""
        '
        'TextBox326
        '
        Me.TextBox326.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox326.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox326.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Name1"))
        Me.TextBox326.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox326.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox326.Location = New System.Drawing.Point(208, 540)
        Me.TextBox326.MaxLength = 20
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New System.Drawing.Size(192, 20)
        Me.TextBox326.TabIndex = 326
        Me.TextBox326.Text = ""
        '
        'TextBox350
        '
        Me.TextBox350.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox350.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox350.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Note"))
        Me.TextBox350.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox350.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox350.Location = New System.Drawing.Point(208, 792)
        Me.TextBox350.MaxLength = 40
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New System.Drawing.Size(376, 20)
        Me.TextBox350.TabIndex = 350
        Me.TextBox350.Text = ""
        '
        'TextBox349
        '
        Me.TextBox349.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox349.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox349.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "ChangeOutline"))
        Me.TextBox349.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox349.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox349.Location = New System.Drawing.Point(208, 760)
        Me.TextBox349.MaxLength = 40
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New System.Drawing.Size(376, 20)
        Me.TextBox349.TabIndex = 349
        Me.TextBox349.Text = ""
        '
        'TextBox348
        '
        Me.TextBox348.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox348.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox348.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "ChangeKind"))
        Me.TextBox348.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox348.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox348.Location = New System.Drawing.Point(248, 740)
        Me.TextBox348.MaxLength = 15
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New System.Drawing.Size(200, 20)
        Me.TextBox348.TabIndex = 348
        Me.TextBox348.Text = ""
        '
        'TextBox308
        '
        Me.TextBox308.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox308.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox308.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "BondNumber"))
        Me.TextBox308.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox308.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox308.Location = New System.Drawing.Point(232, 268)
        Me.TextBox308.MaxLength = 9
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New System.Drawing.Size(104, 20)
        Me.TextBox308.TabIndex = 308
        Me.TextBox308.Text = ""
        '
        'TextBox307
        '
        Me.TextBox307.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox307.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox307.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "CheckExistenceNum2"))
        Me.TextBox307.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox307.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox307.Location = New System.Drawing.Point(208, 236)
        Me.TextBox307.MaxLength = 20
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New System.Drawing.Size(200, 20)
        Me.TextBox307.TabIndex = 307
        Me.TextBox307.Text = ""
        '
        'TextBox319
        '
        Me.TextBox319.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox319.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox319.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "SpecProcessName"))
        Me.TextBox319.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox319.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox319.Location = New System.Drawing.Point(208, 448)
        Me.TextBox319.MaxLength = 20
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New System.Drawing.Size(192, 20)
        Me.TextBox319.TabIndex = 319
        Me.TextBox319.Text = ""
        '
        'TextBox304
        '
        Me.TextBox304.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox304.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox304.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Address0202"))
        Me.TextBox304.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox304.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox304.Location = New System.Drawing.Point(296, 104)
        Me.TextBox304.MaxLength = 50
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(312, 20)
        Me.TextBox304.TabIndex = 304
        Me.TextBox304.Text = ""
        '
        'TextBox302
        '
        Me.TextBox302.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox302.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox302.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Address0102"))
        Me.TextBox302.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox302.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox302.Location = New System.Drawing.Point(296, 84)
        Me.TextBox302.MaxLength = 50
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(312, 20)
        Me.TextBox302.TabIndex = 302
        Me.TextBox302.Text = ""
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.Location = New System.Drawing.Point(320, 8)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(61, 18)
        Me.Label301.TabIndex = 0
        Me.Label301.Text = "(第三面)"
        '
        'ComboBox329
        '
        Me.ComboBox329.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox329.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox329.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Bonder2"))
        Me.ComboBox329.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox329.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox329.ItemHeight = 13
        Me.ComboBox329.Location = New System.Drawing.Point(472, 560)
        Me.ComboBox329.MaxLength = 6
        Me.ComboBox329.Name = "ComboBox329"
        Me.ComboBox329.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox329.TabIndex = 329
        '
        'ComboBox328
        '
        Me.ComboBox328.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox328.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox328.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Inspec01Bonder1"))
        Me.ComboBox328.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox328.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox328.ItemHeight = 13
        Me.ComboBox328.Location = New System.Drawing.Point(248, 560)
        Me.ComboBox328.MaxLength = 6
        Me.ComboBox328.Name = "ComboBox328"
        Me.ComboBox328.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox328.TabIndex = 328
        '
        'ComboBox312
        '
        Me.ComboBox312.BackColor = System.Drawing.Color.PaleGreen
    End Sub

End Class
