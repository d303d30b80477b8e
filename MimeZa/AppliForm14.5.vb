Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.TextBox124)
        Me.Panel10.Controls.Add(Me.Label131)
        Me.Panel10.Controls.Add(Me.Label130)
        Me.Panel10.Controls.Add(Me.Label127)
        Me.Panel10.Controls.Add(Me.TextBox120)
        Me.Panel10.Controls.Add(Me.Label126)
        Me.Panel10.Controls.Add(Me.Label125)
        Me.Panel10.Controls.Add(Me.Button104)
        Me.Panel10.Controls.Add(Me.Label129)
        Me.Panel10.Controls.Add(Me.Label135)
        Me.Panel10.Controls.Add(Me.Label134)
        Me.Panel10.Controls.Add(Me.Label133)
        Me.Panel10.Controls.Add(Me.Label128)
        Me.Panel10.Controls.Add(Me.Label124)
        Me.Panel10.Controls.Add(Me.Label123)
        Me.Panel10.Controls.Add(Me.TextBox117)
        Me.Panel10.Controls.Add(Me.ComboBox115)
        Me.Panel10.Controls.Add(Me.TextBox116)
        Me.Panel10.Controls.Add(Me.TextBox113)
        Me.Panel10.Controls.Add(Me.Button103)
        Me.Panel10.Controls.Add(Me.Label122)
        Me.Panel10.Controls.Add(Me.Label121)
        Me.Panel10.Controls.Add(Me.Label120)
        Me.Panel10.Controls.Add(Me.Label119)
        Me.Panel10.Controls.Add(Me.Label118)
        Me.Panel10.Controls.Add(Me.Label117)
        Me.Panel10.Controls.Add(Me.Label101)
        Me.Panel10.Controls.Add(Me.Label114)
        Me.Panel10.Controls.Add(Me.Label113)
        Me.Panel10.Controls.Add(Me.Label112)
        Me.Panel10.Controls.Add(Me.Label100idx)
        Me.Panel10.Controls.Add(Me.Button102)
        Me.Panel10.Controls.Add(Me.TextBox110)
        Me.Panel10.Controls.Add(Me.Label116)
        Me.Panel10.Controls.Add(Me.TextBox106)
        Me.Panel10.Controls.Add(Me.PictureBox101)
        Me.Panel10.Controls.Add(Me.Label115)
        Me.Panel10.Controls.Add(Me.Label111)
        Me.Panel10.Controls.Add(Me.Label110)
        Me.Panel10.Controls.Add(Me.Label109)
        Me.Panel10.Controls.Add(Me.Label104)
        Me.Panel10.Controls.Add(Me.Label103)
        Me.Panel10.Controls.Add(Me.Label102)
        Me.Panel10.DockPadding.Top = 60
        Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(672, 492)
        Me.Panel10.TabIndex = 10000
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "Applicant2"))
        Me.TextBox111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox111.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox111.Location = New System.Drawing.Point(240, 292)
        Me.TextBox111.MaxLength = 32
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(320, 20)
        Me.TextBox111.TabIndex = 111
        Me.TextBox111.Text = ""
        '
        'DataView71
        '
        Me.DataView71.Table = Me.dsShinseikun.Table71
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'Mask126
        '
        Me.Mask126.BackColor = System.Drawing.Color.LightCyan
        Me.Mask126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask126.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerMail"))
        Me.Mask126.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask126.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask126.Location = New System.Drawing.Point(208, 572)
        Me.Mask126.Name = "Mask126"
        Me.Mask126.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask126.Size = New System.Drawing.Size(72, 20)
        Me.Mask126.TabIndex = 126
        Me.Mask126.Value = ""
        '
        'Mask114
        '
        Me.Mask114.BackColor = System.Drawing.Color.LightCyan
        Me.Mask114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask114.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "ApplicantMail"))
        Me.Mask114.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask114.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask114.Location = New System.Drawing.Point(208, 396)
        Me.Mask114.Name = "Mask114"
        Me.Mask114.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask114.Size = New System.Drawing.Size(72, 20)
        Me.Mask114.TabIndex = 114
        Me.Mask114.Value = ""
        '
        'Edit112
        '
        Me.Edit112.BackColor = System.Drawing.Color.LightCyan
        Me.Edit112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "ApplicantName"))
        Me.Edit112.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit112.Location = New System.Drawing.Point(208, 356)
        Me.Edit112.MaxLength = 32
        Me.Edit112.Name = "Edit112"
        Me.Edit112.Size = New System.Drawing.Size(320, 20)
        Me.Edit112.TabIndex = 112
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Silver
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button101.Location = New System.Drawing.Point(344, 216)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(40, 20)
        Me.Button101.TabIndex = 0
        Me.Button101.TabStop = False
        Me.Button101.Text = "選択"
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "PassesDay"))
        Me.TextBox109.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox109.Location = New System.Drawing.Point(548, 216)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(32, 20)
        Me.TextBox109.TabIndex = 109
        Me.TextBox109.Text = ""
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "PassesMonth"))
        Me.TextBox108.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox108.Location = New System.Drawing.Point(484, 216)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(32, 20)
        Me.TextBox108.TabIndex = 108
        Me.TextBox108.Text = ""
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "PassesYear"))
        Me.TextBox107.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox107.Location = New System.Drawing.Point(426, 216)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(32, 20)
        Me.TextBox107.TabIndex = 107
        Me.TextBox107.Text = ""
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Location = New System.Drawing.Point(-112, 96)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ScrollChange = 1
        Me.MonthCalendar1.TabIndex = 0
        Me.MonthCalendar1.TabStop = False
        Me.MonthCalendar1.Visible = False
        '
        'ListBox1131
        '
        Me.ListBox1131.ContextMenu = Me.ContextMenu2
        Me.ListBox1131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1131.DataSource = Me.dsShinsei
        Me.ListBox1131.DisplayMember = "ShareTBL2.Name"
        Me.ListBox1131.Location = New System.Drawing.Point(640, 456)
        Me.ListBox1131.Name = "ListBox1131"
        Me.ListBox1131.Size = New System.Drawing.Size(136, 134)
        Me.ListBox1131.TabIndex = 0
        Me.ListBox1131.TabStop = False
        Me.ListBox1131.Visible = False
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
        'ListBox1121
        '
        Me.ListBox1121.ContextMenu = Me.ContextMenu2
        Me.ListBox1121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1121.DataSource = Me.dsShinsei
        Me.ListBox1121.DisplayMember = "ShareTBL1.Name"
        Me.ListBox1121.Location = New System.Drawing.Point(640, 304)
        Me.ListBox1121.Name = "ListBox1121"
        Me.ListBox1121.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1121.TabIndex = 0
        Me.ListBox1121.TabStop = False
        Me.ListBox1121.Visible = False
        '
        'ListBox1111
        '
        Me.ListBox1111.ContextMenu = Me.ContextMenu2
        Me.ListBox1111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1111.DataSource = Me.dsShinsei
        Me.ListBox1111.DisplayMember = "ShareTBL5.Name"
        Me.ListBox1111.Location = New System.Drawing.Point(640, 72)
        Me.ListBox1111.Name = "ListBox1111"
        Me.ListBox1111.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1111.TabIndex = 0
        Me.ListBox1111.TabStop = False
        Me.ListBox1111.Visible = False
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "Law11"))
        Me.TextBox102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox102.Location = New System.Drawing.Point(202, 112)
        Me.TextBox102.MaxLength = 3
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(40, 20)
        Me.TextBox102.TabIndex = 102
        Me.TextBox102.Text = ""
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(244, 112)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(16, 20)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "第"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "Law21"))
        Me.TextBox104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox104.Location = New System.Drawing.Point(334, 112)
        Me.TextBox104.MaxLength = 3
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(40, 20)
        Me.TextBox104.TabIndex = 104
        Me.TextBox104.Text = ""
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(374, 112)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(16, 20)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "第"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox103
        '
        Me.PictureBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox103.Location = New System.Drawing.Point(32, 636)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox103.TabIndex = 265
        Me.PictureBox103.TabStop = False
        '
        'PictureBox102
        '
        Me.PictureBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox102.Location = New System.Drawing.Point(32, 460)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox102.TabIndex = 264
        Me.PictureBox102.TabStop = False
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "Law30"))
        Me.TextBox105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox105.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox105.Location = New System.Drawing.Point(396, 112)
        Me.TextBox105.MaxLength = 3
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(40, 20)
        Me.TextBox105.TabIndex = 105
        Me.TextBox105.Text = ""
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "Law20"))
        Me.TextBox103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox103.Location = New System.Drawing.Point(266, 112)
        Me.TextBox103.MaxLength = 3
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(40, 20)
        Me.TextBox103.TabIndex = 103
        Me.TextBox103.Text = ""
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "Law10"))
        Me.TextBox101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox101.Location = New System.Drawing.Point(138, 112)
        Me.TextBox101.MaxLength = 3
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(40, 20)
        Me.TextBox101.TabIndex = 101
        Me.TextBox101.Text = ""
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(40, 132)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(368, 20)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "この申請書及び添付図書に記載の事項は、事実に相違ありません。"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(308, 112)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 20)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "項"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(180, 112)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(16, 20)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "条"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(436, 112)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(192, 20)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "号の規定による許可を申請します。"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox129.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerTel"))
        Me.TextBox129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox129.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox129.Location = New System.Drawing.Point(208, 612)
        Me.TextBox129.MaxLength = 15
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(120, 20)
        Me.TextBox129.TabIndex = 129
        Me.TextBox129.Text = ""
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox125.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox125.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerOfficeName"))
        Me.TextBox125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox125.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox125.Location = New System.Drawing.Point(208, 552)
        Me.TextBox125.MaxLength = 30
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(392, 20)
        Me.TextBox125.TabIndex = 125
        Me.TextBox125.Text = ""
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox121.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox121.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerName"))
        Me.TextBox121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox121.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox121.Location = New System.Drawing.Point(208, 512)
        Me.TextBox121.MaxLength = 10
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(104, 20)
        Me.TextBox121.TabIndex = 121
        Me.TextBox121.Text = ""
        '
        'ComboBox123
        '
        Me.ComboBox123.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox123.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox123.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerRegist2"))
        Me.ComboBox123.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox123.Location = New System.Drawing.Point(360, 532)
        Me.ComboBox123.MaxLength = 4
        Me.ComboBox123.Name = "ComboBox123"
        Me.ComboBox123.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox123.TabIndex = 123
        '
        'ComboBox119
        '
        Me.ComboBox119.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox119.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox119.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerRegist1"))
        Me.ComboBox119.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox119.Location = New System.Drawing.Point(360, 492)
        Me.ComboBox119.MaxLength = 6
        Me.ComboBox119.Name = "ComboBox119"
        Me.ComboBox119.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox119.TabIndex = 119
        '
        'ComboBox122
        '
        Me.ComboBox122.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox122.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox122.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerOffice"))
        Me.ComboBox122.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox122.Location = New System.Drawing.Point(208, 532)
        Me.ComboBox122.MaxLength = 2
        Me.ComboBox122.Name = "ComboBox122"
        Me.ComboBox122.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox122.TabIndex = 122
        '
        'ComboBox118
        '
        Me.ComboBox118.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox118.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox118.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerQuolification"))
        Me.ComboBox118.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox118.Location = New System.Drawing.Point(208, 492)
        Me.ComboBox118.MaxLength = 2
        Me.ComboBox118.Name = "ComboBox118"
        Me.ComboBox118.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox118.TabIndex = 118
        '
        'ComboBox127
        '
        Me.ComboBox127.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox127.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox127.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerAddress1"))
        Me.ComboBox127.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox127.Location = New System.Drawing.Point(208, 592)
        Me.ComboBox127.MaxLength = 4
        Me.ComboBox127.Name = "ComboBox127"
        Me.ComboBox127.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox127.TabIndex = 127
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox128.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox128.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerAddress2"))
        Me.TextBox128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox128.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox128.Location = New System.Drawing.Point(296, 592)
        Me.TextBox128.MaxLength = 50
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(304, 20)
        Me.TextBox128.TabIndex = 128
        Me.TextBox128.Text = ""
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(592, 532)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(16, 20)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "号"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox124.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerNum2"))
        Me.TextBox124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox124.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox124.Location = New System.Drawing.Point(512, 532)
        Me.TextBox124.MaxLength = 10
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(80, 20)
        Me.TextBox124.TabIndex = 124
        Me.TextBox124.Text = ""
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(440, 532)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(72, 20)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "知事登録第"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(268, 532)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(88, 20)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "建築士事務所"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(592, 492)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(16, 20)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "号"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox120.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox120.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "DesignerNum1"))
        Me.TextBox120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox120.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox120.Location = New System.Drawing.Point(512, 492)
        Me.TextBox120.MaxLength = 10
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(80, 20)
        Me.TextBox120.TabIndex = 120
        Me.TextBox120.Text = ""
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(464, 492)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(48, 20)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "登録第"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(268, 492)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(48, 20)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "建築士"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Silver
        Me.Button104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button104.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button104.Location = New System.Drawing.Point(208, 468)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(40, 20)
        Me.Button104.TabIndex = 0
        Me.Button104.TabStop = False
        Me.Button104.Text = "選択"
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(56, 532)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(128, 20)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "【ﾊ.建築士事務所名】"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(56, 612)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(88, 20)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "【ﾍ.電話番号】"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(56, 592)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(72, 20)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "【ﾎ.所在地】"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(56, 572)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(88, 20)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "【ﾆ.郵便番号】"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(56, 512)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(80, 20)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "【ﾛ.氏　　名】"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(56, 492)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(80, 20)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "【ｲ.資　　格】"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(32, 468)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(72, 20)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "【2.設計者】"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox117.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox117.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "ApplicantTel"))
        Me.TextBox117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox117.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox117.Location = New System.Drawing.Point(208, 436)
        Me.TextBox117.MaxLength = 15
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(120, 20)
        Me.TextBox117.TabIndex = 117
        Me.TextBox117.Text = ""
        '
        'ComboBox115
        '
        Me.ComboBox115.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox115.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "ApplicantAddress1"))
        Me.ComboBox115.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox115.Location = New System.Drawing.Point(208, 416)
        Me.ComboBox115.MaxLength = 4
        Me.ComboBox115.Name = "ComboBox115"
        Me.ComboBox115.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox115.TabIndex = 115
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox116.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "ApplicantAddress2"))
        Me.TextBox116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox116.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox116.Location = New System.Drawing.Point(296, 416)
        Me.TextBox116.MaxLength = 50
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(304, 20)
        Me.TextBox116.TabIndex = 116
        Me.TextBox116.Text = ""
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox113.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView71, "ApplicantKana"))
        Me.TextBox113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox113.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox113.Location = New System.Drawing.Point(208, 376)
        Me.TextBox113.MaxLength = 32
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(320, 20)
        Me.TextBox113.TabIndex = 113
        Me.TextBox113.Text = ""
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Silver
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button103.Location = New System.Drawing.Point(208, 332)
    End Sub
End Class
