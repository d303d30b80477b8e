Partial Public Class AppliForm15
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.Panel10.Controls.Add(Me.TextBox109)
        Me.Panel10.Controls.Add(Me.Button103)
        Me.Panel10.Controls.Add(Me.Label520)
        Me.Panel10.Controls.Add(Me.Label519)
        Me.Panel10.Controls.Add(Me.Label518)
        Me.Panel10.Controls.Add(Me.Label517)
        Me.Panel10.Controls.Add(Me.Label516)
        Me.Panel10.Controls.Add(Me.Label515)
        Me.Panel10.Controls.Add(Me.ListBox4)
        Me.Panel10.Controls.Add(Me.Label501)
        Me.Panel10.Controls.Add(Me.Label512)
        Me.Panel10.Controls.Add(Me.Label511)
        Me.Panel10.Controls.Add(Me.Label510)
        Me.Panel10.Controls.Add(Me.Label100idx)
        Me.Panel10.Controls.Add(Me.Button102)
        Me.Panel10.Controls.Add(Me.TextBox106)
        Me.Panel10.Controls.Add(Me.Label514)
        Me.Panel10.Controls.Add(Me.TextBox102)
        Me.Panel10.Controls.Add(Me.PictureBox501)
        Me.Panel10.Controls.Add(Me.Label513)
        Me.Panel10.Controls.Add(Me.Label509)
        Me.Panel10.Controls.Add(Me.Label508)
        Me.Panel10.Controls.Add(Me.Label507)
        Me.Panel10.Controls.Add(Me.Label504)
        Me.Panel10.Controls.Add(Me.Label503)
        Me.Panel10.Controls.Add(Me.Label502)
        Me.Panel10.DockPadding.Top = 60
        Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(672, 492)
        Me.Panel10.TabIndex = 10000
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "Applicant2"))
        Me.TextBox107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox107.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox107.Location = New System.Drawing.Point(240, 292)
        Me.TextBox107.MaxLength = 32
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(320, 20)
        Me.TextBox107.TabIndex = 107
        Me.TextBox107.Text = ""
        '
        'DataView74
        '
        Me.DataView74.Table = Me.dsShinseikun.Table74
        '
        'Mask122
        '
        Me.Mask122.BackColor = System.Drawing.Color.LightCyan
        Me.Mask122.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask122.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerMail"))
        Me.Mask122.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask122.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask122.Location = New System.Drawing.Point(208, 572)
        Me.Mask122.Name = "Mask122"
        Me.Mask122.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask122.Size = New System.Drawing.Size(72, 20)
        Me.Mask122.TabIndex = 122
        Me.Mask122.Value = ""
        '
        'Mask110
        '
        Me.Mask110.BackColor = System.Drawing.Color.LightCyan
        Me.Mask110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "ApplicantMail"))
        Me.Mask110.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask110.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask110.Location = New System.Drawing.Point(208, 396)
        Me.Mask110.Name = "Mask110"
        Me.Mask110.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask110.Size = New System.Drawing.Size(72, 20)
        Me.Mask110.TabIndex = 110
        Me.Mask110.Value = ""
        '
        'Edit108
        '
        Me.Edit108.BackColor = System.Drawing.Color.LightCyan
        Me.Edit108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "ApplicantName"))
        Me.Edit108.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit108.Location = New System.Drawing.Point(208, 356)
        Me.Edit108.MaxLength = 32
        Me.Edit108.Name = "Edit108"
        Me.Edit108.Size = New System.Drawing.Size(320, 20)
        Me.Edit108.TabIndex = 108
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
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "PassesDay"))
        Me.TextBox105.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox105.Location = New System.Drawing.Point(548, 216)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(32, 20)
        Me.TextBox105.TabIndex = 105
        Me.TextBox105.Text = ""
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "PassesMonth"))
        Me.TextBox104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox104.Location = New System.Drawing.Point(484, 216)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(32, 20)
        Me.TextBox104.TabIndex = 104
        Me.TextBox104.Text = ""
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "PassesYear"))
        Me.TextBox103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox103.Location = New System.Drawing.Point(426, 216)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(32, 20)
        Me.TextBox103.TabIndex = 103
        Me.TextBox103.Text = ""
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Location = New System.Drawing.Point(-120, 120)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ScrollChange = 1
        Me.MonthCalendar1.TabIndex = 0
        Me.MonthCalendar1.TabStop = False
        Me.MonthCalendar1.Visible = False
        '
        'ListBox1531
        '
        Me.ListBox1531.ContextMenu = Me.ContextMenu2
        Me.ListBox1531.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1531.DataSource = Me.dsShinsei
        Me.ListBox1531.DisplayMember = "ShareTBL2.Name"
        Me.ListBox1531.Location = New System.Drawing.Point(640, 448)
        Me.ListBox1531.Name = "ListBox1531"
        Me.ListBox1531.Size = New System.Drawing.Size(136, 134)
        Me.ListBox1531.TabIndex = 0
        Me.ListBox1531.TabStop = False
        Me.ListBox1531.Visible = False
        '
        'ListBox1521
        '
        Me.ListBox1521.ContextMenu = Me.ContextMenu2
        Me.ListBox1521.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1521.DataSource = Me.dsShinsei
        Me.ListBox1521.DisplayMember = "ShareTBL1.Name"
        Me.ListBox1521.Location = New System.Drawing.Point(640, 296)
        Me.ListBox1521.Name = "ListBox1521"
        Me.ListBox1521.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1521.TabIndex = 0
        Me.ListBox1521.TabStop = False
        Me.ListBox1521.Visible = False
        '
        'ListBox1511
        '
        Me.ListBox1511.ContextMenu = Me.ContextMenu2
        Me.ListBox1511.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1511.DataSource = Me.dsShinsei
        Me.ListBox1511.DisplayMember = "ShareTBL5.Name"
        Me.ListBox1511.Location = New System.Drawing.Point(640, 72)
        Me.ListBox1511.Name = "ListBox1511"
        Me.ListBox1511.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1511.TabIndex = 0
        Me.ListBox1511.TabStop = False
        Me.ListBox1511.Visible = False
        '
        'PictureBox503
        '
        Me.PictureBox503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox503.Location = New System.Drawing.Point(32, 636)
        Me.PictureBox503.Name = "PictureBox503"
        Me.PictureBox503.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox503.TabIndex = 265
        Me.PictureBox503.TabStop = False
        '
        'PictureBox502
        '
        Me.PictureBox502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox502.Location = New System.Drawing.Point(32, 460)
        Me.PictureBox502.Name = "PictureBox502"
        Me.PictureBox502.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox502.TabIndex = 264
        Me.PictureBox502.TabStop = False
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "Law20"))
        Me.TextBox101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox101.Location = New System.Drawing.Point(176, 112)
        Me.TextBox101.MaxLength = 3
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(40, 20)
        Me.TextBox101.TabIndex = 101
        Me.TextBox101.Text = ""
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label506
        '
        Me.Label506.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label506.Location = New System.Drawing.Point(40, 132)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(368, 20)
        Me.Label506.TabIndex = 0
        Me.Label506.Text = "記載の事項は、事実に相違ありません。"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label505
        '
        Me.Label505.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label505.Location = New System.Drawing.Point(224, 112)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(344, 20)
        Me.Label505.TabIndex = 0
        Me.Label505.Text = "項の規定による許可を申請します。この申請書及び添付図書に"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox125.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox125.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerTel"))
        Me.TextBox125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox125.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox125.Location = New System.Drawing.Point(208, 612)
        Me.TextBox125.MaxLength = 15
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(120, 20)
        Me.TextBox125.TabIndex = 125
        Me.TextBox125.Text = ""
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox121.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox121.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerOfficeName"))
        Me.TextBox121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox121.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox121.Location = New System.Drawing.Point(208, 552)
        Me.TextBox121.MaxLength = 30
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(392, 20)
        Me.TextBox121.TabIndex = 121
        Me.TextBox121.Text = ""
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox117.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox117.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerName"))
        Me.TextBox117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox117.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox117.Location = New System.Drawing.Point(208, 512)
        Me.TextBox117.MaxLength = 10
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(104, 20)
        Me.TextBox117.TabIndex = 117
        Me.TextBox117.Text = ""
        '
        'ComboBox119
        '
        Me.ComboBox119.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox119.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox119.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerRegist2"))
        Me.ComboBox119.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox119.Location = New System.Drawing.Point(360, 532)
        Me.ComboBox119.MaxLength = 4
        Me.ComboBox119.Name = "ComboBox119"
        Me.ComboBox119.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox119.TabIndex = 119
        '
        'ComboBox115
        '
        Me.ComboBox115.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox115.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerRegist1"))
        Me.ComboBox115.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox115.Location = New System.Drawing.Point(360, 492)
        Me.ComboBox115.MaxLength = 6
        Me.ComboBox115.Name = "ComboBox115"
        Me.ComboBox115.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox115.TabIndex = 115
        '
        'ComboBox118
        '
        Me.ComboBox118.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox118.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox118.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerOffice"))
        Me.ComboBox118.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox118.Location = New System.Drawing.Point(208, 532)
        Me.ComboBox118.MaxLength = 2
        Me.ComboBox118.Name = "ComboBox118"
        Me.ComboBox118.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox118.TabIndex = 118
        '
        'ComboBox114
        '
        Me.ComboBox114.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox114.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox114.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerQuolification"))
        Me.ComboBox114.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox114.Location = New System.Drawing.Point(208, 492)
        Me.ComboBox114.MaxLength = 2
        Me.ComboBox114.Name = "ComboBox114"
        Me.ComboBox114.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox114.TabIndex = 114
        '
        'ComboBox123
        '
        Me.ComboBox123.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox123.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox123.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerAddress1"))
        Me.ComboBox123.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox123.Location = New System.Drawing.Point(208, 592)
        Me.ComboBox123.MaxLength = 4
        Me.ComboBox123.Name = "ComboBox123"
        Me.ComboBox123.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox123.TabIndex = 123
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox124.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerAddress2"))
        Me.TextBox124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox124.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox124.Location = New System.Drawing.Point(296, 592)
        Me.TextBox124.MaxLength = 50
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(304, 20)
        Me.TextBox124.TabIndex = 124
        Me.TextBox124.Text = ""
        '
        'Label530
        '
        Me.Label530.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label530.Location = New System.Drawing.Point(592, 532)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(16, 20)
        Me.Label530.TabIndex = 0
        Me.Label530.Text = "号"
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox120.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox120.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerNum2"))
        Me.TextBox120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox120.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox120.Location = New System.Drawing.Point(512, 532)
        Me.TextBox120.MaxLength = 10
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(80, 20)
        Me.TextBox120.TabIndex = 120
        Me.TextBox120.Text = ""
        '
        'Label529
        '
        Me.Label529.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label529.Location = New System.Drawing.Point(440, 532)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(72, 20)
        Me.Label529.TabIndex = 0
        Me.Label529.Text = "知事登録第"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label528
        '
        Me.Label528.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label528.Location = New System.Drawing.Point(268, 532)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(88, 20)
        Me.Label528.TabIndex = 0
        Me.Label528.Text = "建築士事務所"
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label525
        '
        Me.Label525.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label525.Location = New System.Drawing.Point(592, 492)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(16, 20)
        Me.Label525.TabIndex = 0
        Me.Label525.Text = "号"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox116.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "DesignerNum1"))
        Me.TextBox116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox116.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox116.Location = New System.Drawing.Point(512, 492)
        Me.TextBox116.MaxLength = 10
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(80, 20)
        Me.TextBox116.TabIndex = 116
        Me.TextBox116.Text = ""
        '
        'Label524
        '
        Me.Label524.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label524.Location = New System.Drawing.Point(464, 492)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(48, 20)
        Me.Label524.TabIndex = 0
        Me.Label524.Text = "登録第"
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label523
        '
        Me.Label523.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label523.Location = New System.Drawing.Point(268, 492)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(48, 20)
        Me.Label523.TabIndex = 0
        Me.Label523.Text = "建築士"
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label527
        '
        Me.Label527.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label527.Location = New System.Drawing.Point(56, 532)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(128, 20)
        Me.Label527.TabIndex = 0
        Me.Label527.Text = "【ﾊ.建築士事務所名】"
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label533
        '
        Me.Label533.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label533.Location = New System.Drawing.Point(56, 612)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(88, 20)
        Me.Label533.TabIndex = 0
        Me.Label533.Text = "【ﾍ.電話番号】"
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label532
        '
        Me.Label532.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label532.Location = New System.Drawing.Point(56, 592)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(72, 20)
        Me.Label532.TabIndex = 0
        Me.Label532.Text = "【ﾎ.所在地】"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label531
        '
        Me.Label531.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label531.Location = New System.Drawing.Point(56, 572)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(88, 20)
        Me.Label531.TabIndex = 0
        Me.Label531.Text = "【ﾆ.郵便番号】"
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label526
        '
        Me.Label526.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label526.Location = New System.Drawing.Point(56, 512)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(80, 20)
        Me.Label526.TabIndex = 0
        Me.Label526.Text = "【ﾛ.氏　　名】"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label522
        '
        Me.Label522.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label522.Location = New System.Drawing.Point(56, 492)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(80, 20)
        Me.Label522.TabIndex = 0
        Me.Label522.Text = "【ｲ.資　　格】"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label521
        '
        Me.Label521.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label521.Location = New System.Drawing.Point(32, 468)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(72, 20)
        Me.Label521.TabIndex = 0
        Me.Label521.Text = "【2.設計者】"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox113.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "ApplicantTel"))
        Me.TextBox113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox113.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox113.Location = New System.Drawing.Point(208, 436)
        Me.TextBox113.MaxLength = 15
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(120, 20)
        Me.TextBox113.TabIndex = 113
        Me.TextBox113.Text = ""
        '
        'ComboBox111
        '
        Me.ComboBox111.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox111.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "ApplicantAddress1"))
        Me.ComboBox111.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox111.Location = New System.Drawing.Point(208, 416)
        Me.ComboBox111.MaxLength = 4
        Me.ComboBox111.Name = "ComboBox111"
        Me.ComboBox111.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox111.TabIndex = 111
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "ApplicantAddress2"))
        Me.TextBox112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox112.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox112.Location = New System.Drawing.Point(296, 416)
        Me.TextBox112.MaxLength = 50
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(304, 20)
        Me.TextBox112.TabIndex = 112
        Me.TextBox112.Text = ""
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "ApplicantKana"))
        Me.TextBox109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox109.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox109.Location = New System.Drawing.Point(208, 376)
        Me.TextBox109.MaxLength = 32
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(320, 20)
        Me.TextBox109.TabIndex = 109
        Me.TextBox109.Text = ""
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Silver
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button103.Location = New System.Drawing.Point(208, 332)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(40, 20)
        Me.Button103.TabIndex = 0
        Me.Button103.TabStop = False
        Me.Button103.Text = "選択"
        '
        'Label520
        '
        Me.Label520.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label520.Location = New System.Drawing.Point(56, 436)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(88, 20)
        Me.Label520.TabIndex = 0
        Me.Label520.Text = "【ﾎ.電話番号】"
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label519
        '
        Me.Label519.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label519.Location = New System.Drawing.Point(56, 416)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(80, 20)
        Me.Label519.TabIndex = 0
        Me.Label519.Text = "【ﾆ.住　　所】"
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label518
        '
        Me.Label518.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label518.Location = New System.Drawing.Point(56, 396)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(88, 20)
        Me.Label518.TabIndex = 0
        Me.Label518.Text = "【ﾊ.郵便番号】"
        Me.Label518.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label517
        '
        Me.Label517.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label517.Location = New System.Drawing.Point(56, 356)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(80, 20)
        Me.Label517.TabIndex = 0
        Me.Label517.Text = "【ﾛ.氏　　名】"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label516
        '
        Me.Label516.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label516.Location = New System.Drawing.Point(56, 376)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(112, 20)
        Me.Label516.TabIndex = 0
        Me.Label516.Text = "【ｲ.氏名のフリガナ】"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label515
        '
        Me.Label515.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label515.Location = New System.Drawing.Point(32, 332)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(72, 20)
        Me.Label515.TabIndex = 0
        Me.Label515.Text = "【1.申請者】"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox4
        '
        Me.ListBox4.DisplayMember = "ShareTBL2.Name"
        Me.ListBox4.Location = New System.Drawing.Point(656, 304)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(136, 134)
        Me.ListBox4.TabIndex = 0
        Me.ListBox4.TabStop = False
        Me.ListBox4.Visible = False
        '
        'Label501
        '
        Me.Label501.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label501.Location = New System.Drawing.Point(16, 8)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(240, 20)
        Me.Label501.TabIndex = 0
        Me.Label501.Text = "第四十四号様式（第十条の四関係）（Ａ４）"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label512
        '
        Me.Label512.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label512.Location = New System.Drawing.Point(584, 216)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(16, 20)
        Me.Label512.TabIndex = 0
        Me.Label512.Text = "日"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label511
        '
        Me.Label511.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label511.Location = New System.Drawing.Point(520, 216)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(16, 20)
        Me.Label511.TabIndex = 0
        Me.Label511.Text = "月"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label510
        '
        Me.Label510.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label510.Location = New System.Drawing.Point(462, 216)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(16, 20)
        Me.Label510.TabIndex = 0
        Me.Label510.Text = "年"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100idx
        '
        Me.Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "HousingID"))
        Me.Label100idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100idx.Location = New System.Drawing.Point(32, 48)
        Me.Label100idx.Name = "Label100idx"
    End Sub
End Class
