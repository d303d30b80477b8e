Partial Public Class AppliForm17
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(72, 564)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "電話番号"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(72, 544)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "所在地"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(72, 524)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "郵便番号"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(72, 484)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "氏　　名"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(40, 460)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "工事監理者"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(32, 588)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox2.TabIndex = 1203
        Me.PictureBox2.TabStop = False
        '
        'Mask129
        '
        Me.Mask129.BackColor = System.Drawing.Color.LightCyan
        Me.Mask129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask129.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "RemovalMail"))
        Me.Mask129.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask129.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask129.Location = New System.Drawing.Point(208, 760)
        Me.Mask129.Name = "Mask129"
        Me.Mask129.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask129.Size = New System.Drawing.Size(72, 20)
        Me.Mask129.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Mask129.TabIndex = 129
        Me.Mask129.Value = ""
        '
        'Mask112
        '
        Me.Mask112.BackColor = System.Drawing.Color.LightCyan
        Me.Mask112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "ConstMail"))
        Me.Mask112.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask112.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask112.Location = New System.Drawing.Point(208, 388)
        Me.Mask112.Name = "Mask112"
        Me.Mask112.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask112.Size = New System.Drawing.Size(72, 20)
        Me.Mask112.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Mask112.TabIndex = 112
        Me.Mask112.Value = ""
        '
        'Mask106
        '
        Me.Mask106.BackColor = System.Drawing.Color.LightCyan
        Me.Mask106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "OwnerMail"))
        Me.Mask106.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask106.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask106.Location = New System.Drawing.Point(208, 252)
        Me.Mask106.Name = "Mask106"
        Me.Mask106.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask106.Size = New System.Drawing.Size(72, 20)
        Me.Mask106.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Mask106.TabIndex = 106
        Me.Mask106.Value = ""
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.Silver
        Me.Button107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button107.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button107.Location = New System.Drawing.Point(208, 640)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(37, 20)
        Me.Button107.TabIndex = 0
        Me.Button107.TabStop = False
        Me.Button107.Text = "選択"
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Silver
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button101.Location = New System.Drawing.Point(344, 136)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(40, 20)
        Me.Button101.TabIndex = 0
        Me.Button101.TabStop = False
        Me.Button101.Text = "選択"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Location = New System.Drawing.Point(624, 296)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ScrollChange = 1
        Me.MonthCalendar1.TabIndex = 0
        Me.MonthCalendar1.TabStop = False
        Me.MonthCalendar1.Visible = False
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox125.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "BondDateDay"))
        Me.TextBox125.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox125.Location = New System.Drawing.Point(382, 640)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(24, 20)
        Me.TextBox125.TabIndex = 125
        Me.TextBox125.Text = ""
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox124.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "BondDateMonth"))
        Me.TextBox124.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox124.Location = New System.Drawing.Point(336, 640)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(24, 20)
        Me.TextBox124.TabIndex = 124
        Me.TextBox124.Text = ""
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox123.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "BondDateYear"))
        Me.TextBox123.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox123.Location = New System.Drawing.Point(290, 640)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(24, 20)
        Me.TextBox123.TabIndex = 123
        Me.TextBox123.Text = ""
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "PassesDay"))
        Me.TextBox103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox103.Location = New System.Drawing.Point(546, 136)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(32, 20)
        Me.TextBox103.TabIndex = 103
        Me.TextBox103.Text = ""
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "PassesMonth"))
        Me.TextBox102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox102.Location = New System.Drawing.Point(486, 136)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(32, 20)
        Me.TextBox102.TabIndex = 102
        Me.TextBox102.Text = ""
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "PassesYear"))
        Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox101.Location = New System.Drawing.Point(426, 136)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(32, 20)
        Me.TextBox101.TabIndex = 101
        Me.TextBox101.Text = ""
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListBox1102
        '
        Me.ListBox1102.ContextMenu = Me.ContextMenu2
        Me.ListBox1102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1102.DataSource = Me.dsShinsei
        Me.ListBox1102.DisplayMember = "ShareTBL1.Name"
        Me.ListBox1102.Location = New System.Drawing.Point(640, 200)
        Me.ListBox1102.Name = "ListBox1102"
        Me.ListBox1102.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1102.TabIndex = 1102
        Me.ListBox1102.TabStop = False
        Me.ListBox1102.Visible = False
        '
        'ContextMenu2
        '
        Me.ContextMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "中止"
        '
        'dsShinsei
        '
        Me.dsShinsei.DataSetName = "dsShinsei"
        Me.dsShinsei.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'ListBox1103
        '
        Me.ListBox1103.ContextMenu = Me.ContextMenu2
        Me.ListBox1103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1103.DataSource = Me.dsShinsei
        Me.ListBox1103.DisplayMember = "ShareTBL4.Name"
        Me.ListBox1103.Location = New System.Drawing.Point(640, 344)
        Me.ListBox1103.Name = "ListBox1103"
        Me.ListBox1103.Size = New System.Drawing.Size(136, 134)
        Me.ListBox1103.TabIndex = 0
        Me.ListBox1103.TabStop = False
        Me.ListBox1103.Visible = False
        '
        'ListBox1105
        '
        Me.ListBox1105.ContextMenu = Me.ContextMenu2
        Me.ListBox1105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1105.DataSource = Me.dsShinsei
        Me.ListBox1105.DisplayMember = "ShareTBL2.Name"
        Me.ListBox1105.Location = New System.Drawing.Point(640, 488)
        Me.ListBox1105.Name = "ListBox1105"
        Me.ListBox1105.Size = New System.Drawing.Size(136, 134)
        Me.ListBox1105.TabIndex = 0
        Me.ListBox1105.TabStop = False
        Me.ListBox1105.Visible = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.Silver
        Me.Button106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button106.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button106.Location = New System.Drawing.Point(248, 696)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(40, 20)
        Me.Button106.TabIndex = 0
        Me.Button106.TabStop = False
        Me.Button106.Text = "未定"
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.Silver
        Me.Button105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button105.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button105.Location = New System.Drawing.Point(272, 324)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(56, 20)
        Me.Button105.TabIndex = 0
        Me.Button105.TabStop = False
        Me.Button105.Text = "設計者"
        '
        'ComboBox126
        '
        Me.ComboBox126.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox126.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "BonderName"))
        Me.ComboBox126.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox126.Location = New System.Drawing.Point(208, 660)
        Me.ComboBox126.MaxLength = 6
        Me.ComboBox126.Name = "ComboBox126"
        Me.ComboBox126.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox126.TabIndex = 126
        '
        'Label127
        '
        Me.Label127.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "RemovelApplication"))
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.FloralWhite
        Me.Label127.Location = New System.Drawing.Point(16, 696)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(16, 13)
        Me.Label127.TabIndex = 0
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1202
        '
        Me.CheckBox1202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1202.Location = New System.Drawing.Point(280, 832)
        Me.CheckBox1202.Name = "CheckBox1202"
        Me.CheckBox1202.Size = New System.Drawing.Size(48, 24)
        Me.CheckBox1202.TabIndex = 1202
        Me.CheckBox1202.TabStop = False
        Me.CheckBox1202.Text = "無し"
        '
        'CheckBox1201
        '
        Me.CheckBox1201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1201.Location = New System.Drawing.Point(208, 832)
        Me.CheckBox1201.Name = "CheckBox1201"
        Me.CheckBox1201.Size = New System.Drawing.Size(56, 24)
        Me.CheckBox1201.TabIndex = 1201
        Me.CheckBox1201.TabStop = False
        Me.CheckBox1201.Text = "有り"
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.Location = New System.Drawing.Point(40, 832)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(112, 20)
        Me.Label140.TabIndex = 0
        Me.Label140.Text = "除却建築物の申請"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox106
        '
        Me.PictureBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox106.Location = New System.Drawing.Point(32, 856)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox106.TabIndex = 303
        Me.PictureBox106.TabStop = False
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(40, 864)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(144, 20)
        Me.Label141.TabIndex = 0
        Me.Label141.Text = "※受付経由機関記載欄"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(582, 720)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(16, 20)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "印"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox105
        '
        Me.PictureBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox105.Location = New System.Drawing.Point(32, 824)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox105.TabIndex = 300
        Me.PictureBox105.TabStop = False
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox132.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox132.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "RemovalTel"))
        Me.TextBox132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox132.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox132.Location = New System.Drawing.Point(208, 800)
        Me.TextBox132.MaxLength = 15
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(120, 20)
        Me.TextBox132.TabIndex = 132
        Me.TextBox132.Text = ""
        '
        'ComboBox130
        '
        Me.ComboBox130.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox130.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "RemovalAddress1"))
        Me.ComboBox130.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox130.Location = New System.Drawing.Point(208, 780)
        Me.ComboBox130.MaxLength = 4
        Me.ComboBox130.Name = "ComboBox130"
        Me.ComboBox130.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox130.TabIndex = 130
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox131.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox131.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "RemovalAddress2"))
        Me.TextBox131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox131.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox131.Location = New System.Drawing.Point(296, 780)
        Me.TextBox131.MaxLength = 50
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(304, 20)
        Me.TextBox131.TabIndex = 131
        Me.TextBox131.Text = ""
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox128.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox128.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "RemovalOfficeName"))
        Me.TextBox128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox128.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox128.Location = New System.Drawing.Point(208, 740)
        Me.TextBox128.MaxLength = 30
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(392, 20)
        Me.TextBox128.TabIndex = 128
        Me.TextBox128.Text = ""
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox127.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox127.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "RemovalName"))
        Me.TextBox127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox127.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox127.Location = New System.Drawing.Point(208, 720)
        Me.TextBox127.MaxLength = 10
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(104, 20)
        Me.TextBox127.TabIndex = 127
        Me.TextBox127.Text = ""
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Silver
        Me.Button104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button104.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button104.Location = New System.Drawing.Point(208, 696)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(40, 20)
        Me.Button104.TabIndex = 0
        Me.Button104.TabStop = False
        Me.Button104.Text = "選択"
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(72, 740)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(64, 20)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "営業所名"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(72, 800)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(64, 20)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "電話番号"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(72, 780)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(48, 20)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "所在地"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(72, 760)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(64, 20)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "郵便番号"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(72, 720)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(64, 20)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "氏　　名"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(40, 696)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(104, 20)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "除却工事施工者"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox104
        '
        Me.PictureBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox104.Location = New System.Drawing.Point(32, 688)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox104.TabIndex = 286
        Me.PictureBox104.TabStop = False
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(344, 620)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(16, 20)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "号"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(208, 620)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(16, 20)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "第"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox122.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox122.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "BondNumber"))
        Me.TextBox122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox122.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox122.Location = New System.Drawing.Point(232, 620)
        Me.TextBox122.MaxLength = 9
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(104, 20)
        Me.TextBox122.TabIndex = 122
        Me.TextBox122.Text = ""
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(256, 640)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(32, 20)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "平成"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(408, 640)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(16, 20)
        Me.Label131.TabIndex = 271
        Me.Label131.Text = "日"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(362, 640)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(16, 20)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "月"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(316, 640)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(16, 20)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "年"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(72, 640)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(128, 20)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "確認済証交付年月日"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(72, 660)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(104, 20)
        Me.Label132.TabIndex = 272
        Me.Label132.Text = "確認済証交付者"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(72, 620)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(88, 20)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "確認済証番号"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(40, 596)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(64, 20)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "建築確認"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox103
        '
        Me.PictureBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox103.Location = New System.Drawing.Point(32, 452)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox103.TabIndex = 270
        Me.PictureBox103.TabStop = False
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "OwnerTel"))
        Me.TextBox109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox109.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox109.Location = New System.Drawing.Point(208, 292)
        Me.TextBox109.MaxLength = 15
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(120, 20)
        Me.TextBox109.TabIndex = 109
        Me.TextBox109.Text = ""
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox115.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "ConstTel"))
        Me.TextBox115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox115.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox115.Location = New System.Drawing.Point(208, 428)
        Me.TextBox115.MaxLength = 15
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(120, 20)
        Me.TextBox115.TabIndex = 115
        Me.TextBox115.Text = ""
        '
        'ComboBox113
        '
        Me.ComboBox113.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox113.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox113.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "ConstAddress1"))
        Me.ComboBox113.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox113.Location = New System.Drawing.Point(208, 408)
        Me.ComboBox113.MaxLength = 4
        Me.ComboBox113.Name = "ComboBox113"
        Me.ComboBox113.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox113.TabIndex = 113
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox114.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "ConstAddress2"))
        Me.TextBox114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox114.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox114.Location = New System.Drawing.Point(296, 408)
        Me.TextBox114.MaxLength = 50
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(304, 20)
        Me.TextBox114.TabIndex = 114
        Me.TextBox114.Text = ""
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "ConstOfficeName"))
        Me.TextBox111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox111.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox111.Location = New System.Drawing.Point(232, 368)
        Me.TextBox111.MaxLength = 30
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(368, 20)
        Me.TextBox111.TabIndex = 111
        Me.TextBox111.Text = ""
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView26, "ConstName"))
        Me.TextBox110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox110.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox110.Location = New System.Drawing.Point(208, 348)
        Me.TextBox110.MaxLength = 10
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(104, 20)
        Me.TextBox110.TabIndex = 110
        Me.TextBox110.Text = ""
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Silver
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand

    End Sub

End Class
