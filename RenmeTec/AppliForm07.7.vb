Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm07))
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label108)
        Me.Panel10.Controls.Add(Me.Label116)
        Me.Panel10.Controls.Add(Me.Label100idx)
        Me.Panel10.Controls.Add(Me.Button103)
        Me.Panel10.Controls.Add(Me.Button102)
        Me.Panel10.Controls.Add(Me.Label114)
        Me.Panel10.Controls.Add(Me.Label111)
        Me.Panel10.Controls.Add(Me.PictureBox101)
        Me.Panel10.Controls.Add(Me.Label113)
        Me.Panel10.Controls.Add(Me.Label110)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.Label105)
        Me.Panel10.Controls.Add(Me.Label104)
        Me.Panel10.Controls.Add(Me.Label103)
        Me.Panel10.DockPadding.Top = 60
        Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(672, 492)
        Me.Panel10.TabIndex = 10000
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView31, "Applicant2"))
        Me.TextBox106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox106.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox106.Location = New System.Drawing.Point(240, 260)
        Me.TextBox106.MaxLength = 32
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(320, 20)
        Me.TextBox106.TabIndex = 106
        Me.TextBox106.Text = ""
        '
        'DataView31
        '
        Me.DataView31.Table = Me.dsShinseikun.Table31
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView31, "SuperName2"))
        Me.TextBox108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox108.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox108.Location = New System.Drawing.Point(240, 336)
        Me.TextBox108.MaxLength = 32
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(320, 20)
        Me.TextBox108.TabIndex = 108
        Me.TextBox108.Text = ""
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Silver
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button101.Location = New System.Drawing.Point(344, 192)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(40, 20)
        Me.Button101.TabIndex = 0
        Me.Button101.TabStop = False
        Me.Button101.Text = "選択"
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView31, "PassesDay"))
        Me.TextBox104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox104.Location = New System.Drawing.Point(546, 192)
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
        Me.TextBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView31, "PassesMonth"))
        Me.TextBox103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox103.Location = New System.Drawing.Point(486, 192)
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
        Me.TextBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView31, "PassesYear"))
        Me.TextBox102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox102.Location = New System.Drawing.Point(426, 192)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(32, 20)
        Me.TextBox102.TabIndex = 102
        Me.TextBox102.Text = ""
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Location = New System.Drawing.Point(-120, 152)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ScrollChange = 1
        Me.MonthCalendar1.TabIndex = 0
        Me.MonthCalendar1.TabStop = False
        Me.MonthCalendar1.Visible = False
        '
        'ListBox1101
        '
        Me.ListBox1101.ContextMenu = Me.ContextMenu2
        Me.ListBox1101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1101.DataSource = Me.dsShinsei
        Me.ListBox1101.DisplayMember = "ShareTBL5.Name"
        Me.ListBox1101.Location = New System.Drawing.Point(656, 24)
        Me.ListBox1101.Name = "ListBox1101"
        Me.ListBox1101.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1101.TabIndex = 0
        Me.ListBox1101.TabStop = False
        Me.ListBox1101.Visible = False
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
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView31, "SuperName"))
        Me.TextBox107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox107.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox107.Location = New System.Drawing.Point(240, 316)
        Me.TextBox107.MaxLength = 32
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(320, 20)
        Me.TextBox107.TabIndex = 107
        Me.TextBox107.Text = ""
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView31, "Applicant"))
        Me.TextBox105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox105.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox105.Location = New System.Drawing.Point(240, 240)
        Me.TextBox105.MaxLength = 32
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(320, 20)
        Me.TextBox105.TabIndex = 105
        Me.TextBox105.Text = ""
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView31, "Director"))
        Me.TextBox101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox101.Location = New System.Drawing.Point(248, 168)
        Me.TextBox101.MaxLength = 10
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(104, 20)
        Me.TextBox101.TabIndex = 101
        Me.TextBox101.Text = ""
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(320, 72)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(61, 18)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "(第一面)"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(264, 40)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(159, 24)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "中間検査申請書"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(16, 8)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(352, 20)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "第二十六号様式（第四条の八、第四条の十一の二関係）（Ａ４）"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100item
        '
        Me.Label100item.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView31, "Item"))
        Me.Label100item.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100item.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100item.Location = New System.Drawing.Point(56, 48)
        Me.Label100item.Name = "Label100item"
        Me.Label100item.Size = New System.Drawing.Size(24, 13)
        Me.Label100item.TabIndex = 0
        Me.Label100item.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox103
        '
        Me.PictureBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox103.Location = New System.Drawing.Point(32, 456)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox103.TabIndex = 350
        Me.PictureBox103.TabStop = False
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoCheck = False
        Me.CheckBox113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox113.Location = New System.Drawing.Point(96, 432)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(176, 20)
        Me.CheckBox113.TabIndex = 0
        Me.CheckBox113.TabStop = False
        Me.CheckBox113.Text = "工作物（法第８８条第１項）"
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoCheck = False
        Me.CheckBox112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox112.Location = New System.Drawing.Point(352, 412)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox112.TabIndex = 0
        Me.CheckBox112.TabStop = False
        Me.CheckBox112.Text = "工作物（昇降機）"
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoCheck = False
        Me.CheckBox111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox111.Location = New System.Drawing.Point(96, 412)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox111.TabIndex = 0
        Me.CheckBox111.TabStop = False
        Me.CheckBox111.Text = "建築設備（昇降機以外）"
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoCheck = False
        Me.CheckBox110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox110.Location = New System.Drawing.Point(352, 392)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(136, 20)
        Me.CheckBox110.TabIndex = 0
        Me.CheckBox110.TabStop = False
        Me.CheckBox110.Text = "建築設備（昇降機）"
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoCheck = False
        Me.CheckBox109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox109.Location = New System.Drawing.Point(96, 392)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(64, 20)
        Me.CheckBox109.TabIndex = 0
        Me.CheckBox109.TabStop = False
        Me.CheckBox109.Text = "建築物"
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(48, 368)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(160, 20)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "【検査を申請する建築物等】"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox102
        '
        Me.PictureBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox102.Location = New System.Drawing.Point(32, 360)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox102.TabIndex = 108
        Me.PictureBox102.TabStop = False
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(48, 292)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(272, 20)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "第四面に記載の事項は、事実に相違ありません。"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(582, 192)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 20)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "日"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(522, 192)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 20)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "月"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(462, 192)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(16, 20)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "年"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100idx
        '
        Me.Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView31, "HousingID"))
        Me.Label100idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100idx.Location = New System.Drawing.Point(24, 48)
        Me.Label100idx.Name = "Label100idx"
        Me.Label100idx.Size = New System.Drawing.Size(24, 13)
        Me.Label100idx.TabIndex = 0
        Me.Label100idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Silver
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button103.Location = New System.Drawing.Point(320, 296)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(40, 20)
        Me.Button103.TabIndex = 0
        Me.Button103.TabStop = False
        Me.Button103.Text = "選択"
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Silver
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button102.Location = New System.Drawing.Point(240, 220)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(40, 20)
        Me.Button102.TabIndex = 0
        Me.Button102.TabStop = False
        Me.Button102.Text = "選択"
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(582, 316)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(16, 20)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "印"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(582, 240)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 20)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "印"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox101
        '
        Me.PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox101.Location = New System.Drawing.Point(32, 284)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox101.TabIndex = 2
        Me.PictureBox101.TabStop = False
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(136, 316)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(104, 20)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "工事監理者氏名"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(136, 240)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(72, 20)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "申請者氏名"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(390, 192)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(32, 20)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "平成"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(360, 168)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(18, 20)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "様"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(48, 168)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(192, 20)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "建築主事又は指定確認検査機関"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(32, 104)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(592, 40)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "　特定工程に係る工事を終えましたので、建築基準法第７条の３第２項又は第七条の４第１項（これらの規定を同法第８７条の２又は第８８条第１項において準用す" & _
        "る場合を含む。）の規定により、検査を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。"
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'DataView1
        '
        Me.DataView1.Table = Me.dsShinseikun.Table1
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument1
        '
        'DataView2
        '
        Me.DataView2.Table = Me.dsShinseikun.Table2
        '
        'Panel30
        '
        Me.Panel30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel30.AutoScroll = True
        Me.Panel30.AutoScrollMinSize = New System.Drawing.Size(0, 860)
        Me.Panel30.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Number323)
        Me.Panel30.Controls.Add(Me.Button314)
        Me.Panel30.Controls.Add(Me.Button315)
        Me.Panel30.Controls.Add(Me.Button313)
        Me.Panel30.Controls.Add(Me.Button312)
        Me.Panel30.Controls.Add(Me.Label1)
        Me.Panel30.Controls.Add(Me.Label2)
        Me.Panel30.Controls.Add(Me.Button311)
        Me.Panel30.Controls.Add(Me.Button310)
        Me.Panel30.Controls.Add(Me.Button309)
        Me.Panel30.Controls.Add(Me.Button308)
        Me.Panel30.Controls.Add(Me.TextBox347)
        Me.Panel30.Controls.Add(Me.TextBox346)
        Me.Panel30.Controls.Add(Me.TextBox345)
        Me.Panel30.Controls.Add(Me.TextBox344)
        Me.Panel30.Controls.Add(Me.TextBox343)
        Me.Panel30.Controls.Add(Me.TextBox342)
        Me.Panel30.Controls.Add(Me.TextBox337)
        Me.Panel30.Controls.Add(Me.TextBox336)
        Me.Panel30.Controls.Add(Me.TextBox335)
        Me.Panel30.Controls.Add(Me.TextBox334)
        Me.Panel30.Controls.Add(Me.TextBox333)
        Me.Panel30.Controls.Add(Me.TextBox332)
        Me.Panel30.Controls.Add(Me.TextBox322)
        Me.Panel30.Controls.Add(Me.TextBox321)
        Me.Panel30.Controls.Add(Me.TextBox320)
        Me.Panel30.Controls.Add(Me.TextBox318)
        Me.Panel30.Controls.Add(Me.TextBox317)
        Me.Panel30.Controls.Add(Me.TextBox316)
        Me.Panel30.Controls.Add(Me.TextBox315)
        Me.Panel30.Controls.Add(Me.TextBox314)
        Me.Panel30.Controls.Add(Me.TextBox313)
        Me.Panel30.Controls.Add(Me.TextBox311)
        Me.Panel30.Controls.Add(Me.TextBox310)
        Me.Panel30.Controls.Add(Me.TextBox309)
        Me.Panel30.Controls.Add(Me.MonthCalendar2)
        Me.Panel30.Controls.Add(Me.ListBox1301)
        Me.Panel30.Controls.Add(Me.ListBox1305)
        Me.Panel30.Controls.Add(Me.TextBox331)
        Me.Panel30.Controls.Add(Me.TextBox330)
        Me.Panel30.Controls.Add(Me.TextBox341)
        Me.Panel30.Controls.Add(Me.TextBox340)
        Me.Panel30.Controls.Add(Me.TextBox327)
        Me.Panel30.Controls.Add(Me.TextBox326)
        Me.Panel30.Controls.Add(Me.TextBox350)
        Me.Panel30.Controls.Add(Me.TextBox349)
        Me.Panel30.Controls.Add(Me.TextBox348)
        Me.Panel30.Controls.Add(Me.TextBox308)
        Me.Panel30.Controls.Add(Me.TextBox307)
        Me.Panel30.Controls.Add(Me.TextBox319)
        Me.Panel30.Controls.Add(Me.TextBox304)
        Me.Panel30.Controls.Add(Me.TextBox302)
        Me.Panel30.Controls.Add(Me.Label301)
        Me.Panel30.Controls.Add(Me.ComboBox329)
        Me.Panel30.Controls.Add(Me.ComboBox328)
        Me.Panel30.Controls.Add(Me.ComboBox312)
        Me.Panel30.Controls.Add(Me.Label300item)
        Me.Panel30.Controls.Add(Me.PictureBox313)
        Me.Panel30.Controls.Add(Me.Label385)
        Me.Panel30.Controls.Add(Me.Label383)
        Me.Panel30.Controls.Add(Me.Label384)
        Me.Panel30.Controls.Add(Me.Label382)
        Me.Panel30.Controls.Add(Me.Label381)
        Me.Panel30.Controls.Add(Me.Label377)
        Me.Panel30.Controls.Add(Me.Label380)
        Me.Panel30.Controls.Add(Me.Label379)
        Me.Panel30.Controls.Add(Me.Label378)
        Me.Panel30.Controls.Add(Me.Label373)
        Me.Panel30.Controls.Add(Me.Label376)
        Me.Panel30.Controls.Add(Me.Label375)
        Me.Panel30.Controls.Add(Me.Label374)
        Me.Panel30.Controls.Add(Me.ComboBox339)
        Me.Panel30.Controls.Add(Me.ComboBox338)
        Me.Panel30.Controls.Add(Me.Label370)
        Me.Panel30.Controls.Add(Me.Label369)
        Me.Panel30.Controls.Add(Me.Label372)
        Me.Panel30.Controls.Add(Me.Label371)
        Me.Panel30.Controls.Add(Me.Label368)
        Me.Panel30.Controls.Add(Me.Label367)
        Me.Panel30.Controls.Add(Me.Label366)
        Me.Panel30.Controls.Add(Me.Button307)
        Me.Panel30.Controls.Add(Me.Button306)
        Me.Panel30.Controls.Add(Me.Label356)
        Me.Panel30.Controls.Add(Me.Label351)
        Me.Panel30.Controls.Add(Me.Label354)
        Me.Panel30.Controls.Add(Me.Label355)
        Me.Panel30.Controls.Add(Me.Label350)
        Me.Panel30.Controls.Add(Me.Label353)
        Me.Panel30.Controls.Add(Me.Label349)
        Me.Panel30.Controls.Add(Me.Label348)
        Me.Panel30.Controls.Add(Me.Label362)
        Me.Panel30.Controls.Add(Me.Label365)
        Me.Panel30.Controls.Add(Me.Label364)
        Me.Panel30.Controls.Add(Me.Label363)
        Me.Panel30.Controls.Add(Me.Label358)
        Me.Panel30.Controls.Add(Me.Label361)
        Me.Panel30.Controls.Add(Me.Label360)
        Me.Panel30.Controls.Add(Me.Label359)
        Me.Panel30.Controls.Add(Me.ComboBox325)
        Me.Panel30.Controls.Add(Me.ComboBox324)
        Me.Panel30.Controls.Add(Me.Label345)
        Me.Panel30.Controls.Add(Me.Label344)
        Me.Panel30.Controls.Add(Me.Label352)
        Me.Panel30.Controls.Add(Me.Label357)
        Me.Panel30.Controls.Add(Me.Label346)
        Me.Panel30.Controls.Add(Me.Label347)
        Me.Panel30.Controls.Add(Me.Label343)
        Me.Panel30.Controls.Add(Me.Label342)
        Me.Panel30.Controls.Add(Me.Label341)
        Me.Panel30.Controls.Add(Me.PictureBox309)
        Me.Panel30.Controls.Add(Me.Label340)
        Me.Panel30.Controls.Add(Me.Label335)
        Me.Panel30.Controls.Add(Me.Label338)
        Me.Panel30.Controls.Add(Me.Label337)
        Me.Panel30.Controls.Add(Me.Label336)
        Me.Panel30.Controls.Add(Me.Label306)
        Me.Panel30.Controls.Add(Me.Label339)
        Me.Panel30.Controls.Add(Me.Label333)
        Me.Panel30.Controls.Add(Me.Label334)
        Me.Panel30.Controls.Add(Me.Label332)
        Me.Panel30.Controls.Add(Me.PictureBox308)
        Me.Panel30.Controls.Add(Me.Label328)
        Me.Panel30.Controls.Add(Me.Label323)
        Me.Panel30.Controls.Add(Me.PictureBox306)
        Me.Panel30.Controls.Add(Me.Label303)
        Me.Panel30.Controls.Add(Me.Label315)
        Me.Panel30.Controls.Add(Me.Label314)
        Me.Panel30.Controls.Add(Me.Label317)
        Me.Panel30.Controls.Add(Me.Label320)
        Me.Panel30.Controls.Add(Me.Label319)
        Me.Panel30.Controls.Add(Me.Label318)
        Me.Panel30.Controls.Add(Me.Label316)
        Me.Panel30.Controls.Add(Me.Label321)
        Me.Panel30.Controls.Add(Me.Label313)
        Me.Panel30.Controls.Add(Me.Label312)
        Me.Panel30.Controls.Add(Me.Label310)
        Me.Panel30.Controls.Add(Me.Label309)
        Me.Panel30.Controls.Add(Me.ComboBox305)
        Me.Panel30.Controls.Add(Me.Label308)
        Me.Panel30.Controls.Add(Me.Label300idx)
        Me.Panel30.Controls.Add(Me.ComboBox303)
        Me.Panel30.Controls.Add(Me.ComboBox301)
        Me.Panel30.Controls.Add(Me.Button305)
        Me.Panel30.Controls.Add(Me.Button304)
        Me.Panel30.Controls.Add(Me.Button303)
        Me.Panel30.Controls.Add(Me.PictureBox312)
        Me.Panel30.Controls.Add(Me.Label331)
        Me.Panel30.Controls.Add(Me.Label330)
        Me.Panel30.Controls.Add(Me.Label329)
        Me.Panel30.Controls.Add(Me.Label327)
        Me.Panel30.Controls.Add(Me.PictureBox307)
        Me.Panel30.Controls.Add(Me.Label326)
        Me.Panel30.Controls.Add(Me.Label325)
        Me.Panel30.Controls.Add(Me.Label324)
        Me.Panel30.Controls.Add(Me.Label322)
        Me.Panel30.Controls.Add(Me.PictureBox311)
        Me.Panel30.Controls.Add(Me.PictureBox310)
        Me.Panel30.Controls.Add(Me.CheckBox367)
        Me.Panel30.Controls.Add(Me.CheckBox366)
        Me.Panel30.Controls.Add(Me.CheckBox365)
        Me.Panel30.Controls.Add(Me.CheckBox361)
        Me.Panel30.Controls.Add(Me.CheckBox364)
        Me.Panel30.Controls.Add(Me.CheckBox363)
        Me.Panel30.Controls.Add(Me.CheckBox362)
        Me.Panel30.Controls.Add(Me.Label311)
        Me.Panel30.Controls.Add(Me.PictureBox304)
        Me.Panel30.Controls.Add(Me.PictureBox302)
        Me.Panel30.Controls.Add(Me.Button302)
        Me.Panel30.Controls.Add(Me.PictureBox303)
        Me.Panel30.Controls.Add(Me.Label305)
        Me.Panel30.Controls.Add(Me.Button301)
        Me.Panel30.Controls.Add(Me.PictureBox301)
        Me.Panel30.Controls.Add(Me.Label307)
        Me.Panel30.Controls.Add(Me.Label302)
        Me.Panel30.Controls.Add(Me.Label304)
        Me.Panel30.Controls.Add(Me.PictureBox305)
        Me.Panel30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel30.Location = New System.Drawing.Point(0, 60)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(672, 492)
        Me.Panel30.TabIndex = 30000
        '
        'Number323
        '
        Me.Number323.BackColor = System.Drawing.Color.LightCyan
        Me.Number323.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number323.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView33, "FloorArea"))
        Me.Number323.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number323.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number323.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number323.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number323.Location = New System.Drawing.Point(208, 488)
    End Sub

#End Region

End Class
