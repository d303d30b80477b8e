Option Strict Off
Option Explicit On

Imports System.Drawing.Color
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports GrapeCity.Win.Input

Partial Public Class AppliForm08

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm08))
        '
        'Panel10
        '
        Panel10.Controls.Add(Label106)
        Panel10.Controls.Add(Label105)
        Panel10.Controls.Add(Label104)
        Panel10.Controls.Add(Label103)
        Panel10.DockPadding.Top = 60
        Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Panel10.Location = New System.Drawing.Point(0, 60)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(672, 492)
        Panel10.TabIndex = 10000
        '
        'TextBox108
        '
        TextBox108.BackColor = System.Drawing.Color.LightCyan
        TextBox108.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView41, "SuperName2"))
        TextBox108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox108.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox108.Location = New System.Drawing.Point(240, 336)
        TextBox108.MaxLength = 32
        TextBox108.Name = "TextBox108"
        TextBox108.Size = New System.Drawing.Size(320, 20)
        TextBox108.TabIndex = 108
        TextBox108.Text = ""
        '
        'DataView41
        '
        DataView41.Table = Me.dsShinseikun.Table41
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'TextBox106
        '
        TextBox106.BackColor = System.Drawing.Color.LightCyan
        TextBox106.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView41, "Applicant2"))
        TextBox106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox106.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox106.Location = New System.Drawing.Point(240, 260)
        TextBox106.MaxLength = 32
        TextBox106.Name = "TextBox106"
        TextBox106.Size = New System.Drawing.Size(320, 20)
        TextBox106.TabIndex = 106
        TextBox106.Text = ""
        '
        'Button101
        '
        Button101.BackColor = System.Drawing.Color.Silver
        Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Button101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button101.Location = New System.Drawing.Point(344, 192)
        Button101.Name = "Button101"
        Button101.Size = New System.Drawing.Size(40, 20)
        Button101.TabIndex = 0
        Button101.TabStop = False
        Button101.Text = "選択"
        '
        'TextBox104
        '
        TextBox104.BackColor = System.Drawing.Color.LightCyan
        TextBox104.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView41, "PassesDay"))
        TextBox104.ImeMode = System.Windows.Forms.ImeMode.Off
        TextBox104.Location = New System.Drawing.Point(546, 192)
        TextBox104.Name = "TextBox104"
        TextBox104.Size = New System.Drawing.Size(32, 20)
        TextBox104.TabIndex = 104
        TextBox104.Text = ""
        TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        TextBox103.BackColor = System.Drawing.Color.LightCyan
        TextBox103.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView41, "PassesMonth"))
        TextBox103.ImeMode = System.Windows.Forms.ImeMode.Off
        TextBox103.Location = New System.Drawing.Point(486, 192)
        TextBox103.Name = "TextBox103"
        TextBox103.Size = New System.Drawing.Size(32, 20)
        TextBox103.TabIndex = 103
        TextBox103.Text = ""
        TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        TextBox102.BackColor = System.Drawing.Color.LightCyan
        TextBox102.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView41, "PassesYear"))
        TextBox102.ImeMode = System.Windows.Forms.ImeMode.Off
        TextBox102.Location = New System.Drawing.Point(426, 192)
        TextBox102.Name = "TextBox102"
        TextBox102.Size = New System.Drawing.Size(32, 20)
        TextBox102.TabIndex = 102
        TextBox102.Text = ""
        TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar1
        '
        MonthCalendar1.BackColor = System.Drawing.Color.Azure
        MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        MonthCalendar1.Location = New System.Drawing.Point(-120, 152)
        MonthCalendar1.Name = "MonthCalendar1"
        MonthCalendar1.ScrollChange = 1
        MonthCalendar1.TabIndex = 0
        MonthCalendar1.TabStop = False
        MonthCalendar1.Visible = False
        '
        'ListBox1101
        '
        ListBox1101.ContextMenu = Me.ContextMenu2
        ListBox1101.Cursor = System.Windows.Forms.Cursors.Hand
        ListBox1101.DataSource = Me.dsShinsei
        ListBox1101.DisplayMember = "ShareTBL5.Name"
        ListBox1101.Location = New System.Drawing.Point(656, 24)
        ListBox1101.Name = "ListBox1101"
        ListBox1101.Size = New System.Drawing.Size(320, 134)
        ListBox1101.TabIndex = 0
        ListBox1101.TabStop = False
        ListBox1101.Visible = False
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
        TextBox107.BackColor = System.Drawing.Color.LightCyan
        TextBox107.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView41, "SuperName"))
        TextBox107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox107.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox107.Location = New System.Drawing.Point(240, 316)
        TextBox107.MaxLength = 32
        TextBox107.Name = "TextBox107"
        TextBox107.Size = New System.Drawing.Size(320, 20)
        TextBox107.TabIndex = 107
        TextBox107.Text = ""
        '
        'TextBox105
        '
        TextBox105.BackColor = System.Drawing.Color.LightCyan
        TextBox105.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView41, "Applicant"))
        TextBox105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox105.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox105.Location = New System.Drawing.Point(240, 240)
        TextBox105.MaxLength = 32
        TextBox105.Name = "TextBox105"
        TextBox105.Size = New System.Drawing.Size(320, 20)
        TextBox105.TabIndex = 105
        TextBox105.Text = ""
        '
        'TextBox101
        '
        TextBox101.BackColor = System.Drawing.Color.LightCyan
        TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView41, "Director"))
        TextBox101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox101.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox101.Location = New System.Drawing.Point(248, 168)
        TextBox101.MaxLength = 10
        TextBox101.Name = "TextBox101"
        TextBox101.Size = New System.Drawing.Size(104, 20)
        TextBox101.TabIndex = 101
        TextBox101.Text = ""
        '
        'Label102
        '
        Label102.AutoSize = True
        Label102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label102.Location = New System.Drawing.Point(320, 72)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(61, 18)
        Label102.TabIndex = 0
        Label102.Text = "(第一面)"
        '
        'Label101
        '
        Label101.AutoSize = True
        Label101.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label101.Location = New System.Drawing.Point(264, 40)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(159, 24)
        Label101.TabIndex = 0
        Label101.Text = "完了検査申請書"
        '
        'Label117
        '
        Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label117.Location = New System.Drawing.Point(16, 8)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(304, 20)
        Label117.TabIndex = 0
        Label117.Text = "第十九号様式（第四条、第四条の四の二関係）（Ａ４）"
        Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100item
        '
        Label100item.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView41, "Item"))
        Label100item.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label100item.ForeColor = System.Drawing.Color.PapayaWhip
        Label100item.Location = New System.Drawing.Point(64, 48)
        Label100item.Name = "Label100item"
        Label100item.Size = New System.Drawing.Size(24, 13)
        Label100item.TabIndex = 0
        Label100item.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox103
        '
        PictureBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox103.Location = New System.Drawing.Point(32, 456)
        PictureBox103.Name = "PictureBox103"
        PictureBox103.Size = New System.Drawing.Size(576, 1)
        PictureBox103.TabIndex = 350
        PictureBox103.TabStop = False
        '
        'CheckBox113
        '
        CheckBox113.AutoCheck = False
        CheckBox113.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox113.Location = New System.Drawing.Point(96, 432)
        CheckBox113.Name = "CheckBox113"
        CheckBox113.Size = New System.Drawing.Size(176, 20)
        CheckBox113.TabIndex = 0
        CheckBox113.TabStop = False
        CheckBox113.Text = "工作物（法第８８条第１項）"
        '
        'CheckBox112
        '
        CheckBox112.AutoCheck = False
        CheckBox112.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox112.Location = New System.Drawing.Point(352, 412)
        CheckBox112.Name = "CheckBox112"
        CheckBox112.Size = New System.Drawing.Size(120, 20)
        CheckBox112.TabIndex = 0
        CheckBox112.TabStop = False
        CheckBox112.Text = "工作物（昇降機）"
        '
        'CheckBox111
        '
        CheckBox111.AutoCheck = False
        CheckBox111.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox111.Location = New System.Drawing.Point(96, 412)
        CheckBox111.Name = "CheckBox111"
        CheckBox111.Size = New System.Drawing.Size(160, 20)
        CheckBox111.TabIndex = 0
        CheckBox111.TabStop = False
        CheckBox111.Text = "建築設備（昇降機以外）"
        '
        'CheckBox110
        '
        CheckBox110.AutoCheck = False
        CheckBox110.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox110.Location = New System.Drawing.Point(352, 392)
        CheckBox110.Name = "CheckBox110"
        CheckBox110.Size = New System.Drawing.Size(136, 20)
        CheckBox110.TabIndex = 0
        CheckBox110.TabStop = False
        CheckBox110.Text = "建築設備（昇降機）"
        '
        'CheckBox109
        '
        CheckBox109.AutoCheck = False
        CheckBox109.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox109.Location = New System.Drawing.Point(96, 392)
        CheckBox109.Name = "CheckBox109"
        CheckBox109.Size = New System.Drawing.Size(64, 20)
        CheckBox109.TabIndex = 0
        CheckBox109.TabStop = False
        CheckBox109.Text = "建築物"
        '
        'Label115
        '
        Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label115.Location = New System.Drawing.Point(48, 368)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(160, 20)
        Label115.TabIndex = 0
        Label115.Text = "【検査を申請する建築物等】"
        Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox102
        '
        PictureBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox102.Location = New System.Drawing.Point(32, 360)
        PictureBox102.Name = "PictureBox102"
        PictureBox102.Size = New System.Drawing.Size(576, 1)
        PictureBox102.TabIndex = 108
        PictureBox102.TabStop = False
        '
        'Label112
        '
        Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label112.Location = New System.Drawing.Point(48, 292)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(272, 20)
        Label112.TabIndex = 0
        Label112.Text = "第四面に記載の事項は、事実に相違ありません。"
        Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label109.Location = New System.Drawing.Point(582, 192)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(16, 20)
        Label109.TabIndex = 0
        Label109.Text = "日"
        Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label108.Location = New System.Drawing.Point(522, 192)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(16, 20)
        Label108.TabIndex = 0
        Label108.Text = "月"
        Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label116.Location = New System.Drawing.Point(462, 192)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(16, 20)
        Label116.TabIndex = 0
        Label116.Text = "年"
        Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100idx
        '
        Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView41, "HousingID"))
        Label100idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
        Label100idx.Location = New System.Drawing.Point(40, 48)
        Label100idx.Name = "Label100idx"
        Label100idx.Size = New System.Drawing.Size(16, 13)
        Label100idx.TabIndex = 0
        Label100idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button103
        '
        Button103.BackColor = System.Drawing.Color.Silver
        Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Button103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button103.Location = New System.Drawing.Point(320, 296)
        Button103.Name = "Button103"
        Button103.Size = New System.Drawing.Size(40, 20)
        Button103.TabIndex = 0
        Button103.TabStop = False
        Button103.Text = "選択"
        '
        'Button102
        '
        Button102.BackColor = System.Drawing.Color.Silver
        Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Button102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button102.Location = New System.Drawing.Point(240, 220)
        Button102.Name = "Button102"
        Button102.Size = New System.Drawing.Size(40, 20)
        Button102.TabIndex = 0
        Button102.TabStop = False
        Button102.Text = "選択"
        '
        'Label114
        '
        Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label114.Location = New System.Drawing.Point(582, 316)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(16, 20)
        Label114.TabIndex = 0
        Label114.Text = "印"
        Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label111.Location = New System.Drawing.Point(582, 240)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(16, 20)
        Label111.TabIndex = 0
        Label111.Text = "印"
        Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox101
        '
        PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox101.Location = New System.Drawing.Point(32, 284)
        PictureBox101.Name = "PictureBox101"
        PictureBox101.Size = New System.Drawing.Size(576, 1)
        PictureBox101.TabIndex = 2
        PictureBox101.TabStop = False
        '
        'Label113
        '
        Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label113.Location = New System.Drawing.Point(136, 316)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(104, 20)
        Label113.TabIndex = 0
        Label113.Text = "工事監理者氏名"
        Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label110.Location = New System.Drawing.Point(136, 240)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(72, 20)
        Label110.TabIndex = 0
        Label110.Text = "申請者氏名"
        Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label106.Location = New System.Drawing.Point(390, 192)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(32, 20)
        Label106.TabIndex = 0
        Label106.Text = "平成"
        Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label105.Location = New System.Drawing.Point(360, 168)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(18, 20)
        Label105.TabIndex = 0
        Label105.Text = "様"
        Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label104.Location = New System.Drawing.Point(48, 168)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(192, 20)
        Label104.TabIndex = 0
        Label104.Text = "建築主事又は指定確認検査機関"
        Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Label103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label103.Location = New System.Drawing.Point(32, 104)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(592, 40)
        Label103.TabIndex = 0
        Label103.Text = "　工事を完了しましたので、建築基準法第７条第１項又は第７条の２第１項（これらの規定を同法第８７条の２又は第８８条第１項" & _
        "若しくは第２項において準用する場合を含む。）の規定により、検査を申請します。この申請書及び添付図書に記載の事項は、事実に相違" & _
        "ありません。"
        '
        'ImageList1
        '
        ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'DataView1
        '
        DataView1.Table = Me.dsShinseikun.Table1
        '
        'PrintDialog
        '
        PrintDialog.Document = PrintDocument1
        '
        'DataView2
        '
        DataView2.Table = Me.dsShinseikun.Table2
        '
        'Panel30
        '
        Panel30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel30.AutoScroll = True
        Panel30.AutoScrollMinSize = New System.Drawing.Size(0, 760)
        Panel30.BackColor = System.Drawing.Color.PapayaWhip
        Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel30.Controls.Add(Number319)
        Panel30.Controls.Add(Button313)
        Panel30.Controls.Add(Button312)
        Panel30.Controls.Add(Label2)
        Panel30.Controls.Add(Button310)
        Panel30.Controls.Add(Button309)
        Panel30.Controls.Add(Button308)
        Panel30.Controls.Add(TextBox333)
        Panel30.Controls.Add(TextBox332)
        Panel30.Controls.Add(TextBox331)
        Panel30.Controls.Add(TextBox330)
        Panel30.Controls.Add(TextBox329)
        Panel30.Controls.Add(TextBox328)
        Panel30.Controls.Add(TextBox318)
        Panel30.Controls.Add(TextBox317)
        Panel30.Controls.Add(TextBox316)
        Panel30.Controls.Add(TextBox315)
        Panel30.Controls.Add(TextBox314)
        Panel30.Controls.Add(TextBox313)
        Panel30.Controls.Add(TextBox311)
        Panel30.Controls.Add(TextBox310)
        Panel30.Controls.Add(TextBox309)
        Panel30.Controls.Add(MonthCalendar2)
        Panel30.Controls.Add(ListBox1301)
        Panel30.Controls.Add(ListBox1305)
        Panel30.Controls.Add(TextBox327)
        Panel30.Controls.Add(TextBox326)
        Panel30.Controls.Add(TextBox323)
        Panel30.Controls.Add(TextBox322)
        Panel30.Controls.Add(TextBox336)
        Panel30.Controls.Add(TextBox335)
        Panel30.Controls.Add(TextBox334)
        Panel30.Controls.Add(TextBox308)
        Panel30.Controls.Add(TextBox307)
        Panel30.Controls.Add(TextBox304)
        Panel30.Controls.Add(TextBox302)
        Panel30.Controls.Add(Label301)
        Panel30.Controls.Add(ComboBox325)
        Panel30.Controls.Add(ComboBox324)
        Panel30.Controls.Add(ComboBox312)
        Panel30.Controls.Add(Label300item)
        Panel30.Controls.Add(PictureBox313)
        Panel30.Controls.Add(Label385)
        Panel30.Controls.Add(Label383)
        Panel30.Controls.Add(Label384)
        Panel30.Controls.Add(Label382)
        Panel30.Controls.Add(Label356)
        Panel30.Controls.Add(Label351)
        Panel30.Controls.Add(Label354)
        Panel30.Controls.Add(Label355)
        Panel30.Controls.Add(Label350)
        Panel30.Controls.Add(Label353)
        Panel30.Controls.Add(Label349)
        Panel30.Controls.Add(Label348)
        Panel30.Controls.Add(Label362)
        Panel30.Controls.Add(Label365)
        Panel30.Controls.Add(Label364)
        Panel30.Controls.Add(Label363)
        Panel30.Controls.Add(Label358)
        Panel30.Controls.Add(Label361)
        Panel30.Controls.Add(Label360)
        Panel30.Controls.Add(Label359)
        Panel30.Controls.Add(ComboBox321)
        Panel30.Controls.Add(ComboBox320)
        Panel30.Controls.Add(Label345)
        Panel30.Controls.Add(Label344)
        Panel30.Controls.Add(Label352)
        Panel30.Controls.Add(Label357)
        Panel30.Controls.Add(Label346)
        Panel30.Controls.Add(Label347)
        Panel30.Controls.Add(Label343)
        Panel30.Controls.Add(Label342)
        Panel30.Controls.Add(Label341)
        Panel30.Controls.Add(PictureBox309)
        Panel30.Controls.Add(Label340)
        Panel30.Controls.Add(Label306)
        Panel30.Controls.Add(Label332)
        Panel30.Controls.Add(PictureBox308)
        Panel30.Controls.Add(Label328)
        Panel30.Controls.Add(Label323)
        Panel30.Controls.Add(PictureBox306)
        Panel30.Controls.Add(Label303)
        Panel30.Controls.Add(Label315)
        Panel30.Controls.Add(Label314)
        Panel30.Controls.Add(Label317)
        Panel30.Controls.Add(Label320)
        Panel30.Controls.Add(Label319)
        Panel30.Controls.Add(Label318)
        Panel30.Controls.Add(Label316)
        Panel30.Controls.Add(Label321)
        Panel30.Controls.Add(Label313)
        Panel30.Controls.Add(Label312)
        Panel30.Controls.Add(Label310)
        Panel30.Controls.Add(Label309)
        Panel30.Controls.Add(ComboBox305)
        Panel30.Controls.Add(Label308)
        Panel30.Controls.Add(Label300idx)
        Panel30.Controls.Add(ComboBox303)
        Panel30.Controls.Add(ComboBox301)
        Panel30.Controls.Add(Button305)
        Panel30.Controls.Add(Button304)
        Panel30.Controls.Add(PictureBox312)
        Panel30.Controls.Add(Label331)
        Panel30.Controls.Add(Label330)
        Panel30.Controls.Add(Label329)
        Panel30.Controls.Add(Label327)
        Panel30.Controls.Add(PictureBox307)
        Panel30.Controls.Add(Label326)
        Panel30.Controls.Add(Label325)
        Panel30.Controls.Add(Label324)
        Panel30.Controls.Add(Label322)
        Panel30.Controls.Add(PictureBox310)
        Panel30.Controls.Add(CheckBox367)
        Panel30.Controls.Add(CheckBox366)
        Panel30.Controls.Add(CheckBox365)
        Panel30.Controls.Add(CheckBox361)
        Panel30.Controls.Add(CheckBox364)
        Panel30.Controls.Add(CheckBox363)
        Panel30.Controls.Add(CheckBox362)
        Panel30.Controls.Add(Label311)
        Panel30.Controls.Add(PictureBox304)
        Panel30.Controls.Add(PictureBox302)
        Panel30.Controls.Add(Button302)
        Panel30.Controls.Add(PictureBox303)
        Panel30.Controls.Add(Label305)
        Panel30.Controls.Add(Button301)
        Panel30.Controls.Add(PictureBox301)
        Panel30.Controls.Add(Label307)
        Panel30.Controls.Add(Label302)
        Panel30.Controls.Add(Label304)
        Panel30.Controls.Add(PictureBox305)
        Panel30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Panel30.Location = New System.Drawing.Point(0, 60)
        Panel30.Name = "Panel30"
        Panel30.Size = New System.Drawing.Size(672, 492)
        Panel30.TabIndex = 30000
        '
        'Number319
        '
        Number319.BackColor = System.Drawing.Color.LightCyan
        Number319.Cursor = System.Windows.Forms.Cursors.IBeam
        Number319.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView43, "FloorArea"))
        Number319.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Number319.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Number319.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Number319.ImeMode = System.Windows.Forms.ImeMode.Off
        Number319.Location = New System.Drawing.Point(208, 428)
        Number319.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Number319.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Number319.Name = "Number319"
        Number319.Size = New System.Drawing.Size(80, 20)
        Number319.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Number319.TabIndex = 319
        Number319.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Number319.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Number319.Value = Nothing
        '
        'DataView43
        '
        DataView43.Table = Me.dsShinseikun.Table43
        '
        'Button313
        '
        Button313.BackColor = System.Drawing.Color.Silver
        Button313.Cursor = System.Windows.Forms.Cursors.Hand
        Button313.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button313.Location = New System.Drawing.Point(426, 540)
        Button313.Name = "Button313"
        Button313.Size = New System.Drawing.Size(38, 20)
        Button313.TabIndex = 0
        Button313.TabStop = False
        Button313.Text = "選択"
        '
        'Button312
        '
        Button312.BackColor = System.Drawing.Color.Silver
        Button312.Cursor = System.Windows.Forms.Cursors.Hand
        Button312.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button312.Location = New System.Drawing.Point(206, 540)
        Button312.Name = "Button312"
        Button312.Size = New System.Drawing.Size(38, 20)
        Button312.TabIndex = 0
        Button312.TabStop = False
        Button312.Text = "選択"
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(248, 540)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(32, 20)
        Label2.TabIndex = 0
        Label2.Text = "平成"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button310
        '
        Button310.BackColor = System.Drawing.Color.Silver
        Button310.Cursor = System.Windows.Forms.Cursors.Hand
        Button310.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button310.Location = New System.Drawing.Point(216, 396)
        Button310.Name = "Button310"
        Button310.Size = New System.Drawing.Size(38, 20)
        Button310.TabIndex = 0
        Button310.TabStop = False
        Button310.Text = "選択"
        '
        'Button309
        '
        Button309.BackColor = System.Drawing.Color.Silver
        Button309.Cursor = System.Windows.Forms.Cursors.Hand
        Button309.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button309.Location = New System.Drawing.Point(216, 364)
        Button309.Name = "Button309"

    End Sub

End Class
