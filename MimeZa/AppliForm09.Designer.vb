Option Strict Off
Option Explicit On

Partial Public Class AppliForm09
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label100idx = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.Button101 = New System.Windows.Forms.Button
        Me.Label110 = New System.Windows.Forms.Label
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Button102 = New System.Windows.Forms.Button
        Me.PictureBox101 = New System.Windows.Forms.PictureBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Button103 = New System.Windows.Forms.Button
        Me.PictureBox102 = New System.Windows.Forms.PictureBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Button104 = New System.Windows.Forms.Button
        Me.Label123 = New System.Windows.Forms.Label
        Me.ComboBox113 = New System.Windows.Forms.ComboBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.ListBox1101 = New System.Windows.Forms.ListBox
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.dsShinseikun = New MimeZa.dsShinseikun
        Me.dsShinsei = New MimeZa.dsShinsei
        Me.DataView1 = New System.Data.DataView
        Me.DataView16 = New System.Data.DataView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Label001 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.odaShinseikun16 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.Panel10.SuspendLayout()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.Panel10.AutoScroll = True
        Me.Panel10.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Label100idx)
        Me.Panel10.Controls.Add(Me.Label125)
        Me.Panel10.Controls.Add(Me.Label101)
        Me.Panel10.Controls.Add(Me.Label102)
        Me.Panel10.Controls.Add(Me.Label103)
        Me.Panel10.Controls.Add(Me.Label104)
        Me.Panel10.Controls.Add(Me.TextBox101)
        Me.Panel10.Controls.Add(Me.Label105)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.TextBox102)
        Me.Panel10.Controls.Add(Me.Label107)
        Me.Panel10.Controls.Add(Me.TextBox103)
        Me.Panel10.Controls.Add(Me.Label108)
        Me.Panel10.Controls.Add(Me.TextBox104)
        Me.Panel10.Controls.Add(Me.Label109)
        Me.Panel10.Controls.Add(Me.Button101)
        Me.Panel10.Controls.Add(Me.Label110)
        Me.Panel10.Controls.Add(Me.TextBox105)
        Me.Panel10.Controls.Add(Me.TextBox106)
        Me.Panel10.Controls.Add(Me.Label111)
        Me.Panel10.Controls.Add(Me.Button102)
        Me.Panel10.Controls.Add(Me.PictureBox101)
        Me.Panel10.Controls.Add(Me.Label112)
        Me.Panel10.Controls.Add(Me.TextBox107)
        Me.Panel10.Controls.Add(Me.TextBox108)
        Me.Panel10.Controls.Add(Me.Label113)
        Me.Panel10.Controls.Add(Me.Button103)
        Me.Panel10.Controls.Add(Me.PictureBox102)
        Me.Panel10.Controls.Add(Me.Label114)
        Me.Panel10.Controls.Add(Me.Label115)
        Me.Panel10.Controls.Add(Me.Label116)
        Me.Panel10.Controls.Add(Me.TextBox109)
        Me.Panel10.Controls.Add(Me.Label117)
        Me.Panel10.Controls.Add(Me.Label118)
        Me.Panel10.Controls.Add(Me.Label119)
        Me.Panel10.Controls.Add(Me.TextBox110)
        Me.Panel10.Controls.Add(Me.Label120)
        Me.Panel10.Controls.Add(Me.TextBox111)
        Me.Panel10.Controls.Add(Me.Label121)
        Me.Panel10.Controls.Add(Me.TextBox112)
        Me.Panel10.Controls.Add(Me.Label122)
        Me.Panel10.Controls.Add(Me.Button104)
        Me.Panel10.Controls.Add(Me.Label123)
        Me.Panel10.Controls.Add(Me.ComboBox113)
        Me.Panel10.Controls.Add(Me.Label124)
        Me.Panel10.Controls.Add(Me.TextBox114)
        Me.Panel10.Controls.Add(Me.MonthCalendar1)
        Me.Panel10.Controls.Add(Me.ListBox1101)
        Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(672, 492)
        Me.Panel10.TabIndex = 10000
        '
        'Label100idx
        '
        Me.Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "HousingID"))
        Me.Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100idx.Location = New System.Drawing.Point(32, 40)
        Me.Label100idx.Name = "Label100idx"
        Me.Label100idx.Size = New System.Drawing.Size(16, 13)
        Me.Label100idx.TabIndex = 0
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(16, 8)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(440, 20)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "第四号様式（第一条の三、第二条、第三条、第三条の三関係）（Ａ４）"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(200, 40)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(262, 24)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "計画変更確認申請書（建築物）"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(300, 72)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(61, 18)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "(第一面)"
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(40, 100)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(592, 32)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "　建築基準法第６条第１項又は第６条の２第１項の規定による計画の変更の確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(56, 144)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(192, 20)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "建築主事又は指定確認検査機関"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "Director"))
        Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox101.Location = New System.Drawing.Point(256, 144)
        Me.TextBox101.MaxLength = 20
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(104, 20)
        Me.TextBox101.TabIndex = 101
        Me.TextBox101.Text = ""
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(368, 144)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(18, 20)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "様"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(390, 176)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(32, 20)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "平成"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "PassesYear"))
        Me.TextBox102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox102.Location = New System.Drawing.Point(426, 176)
        Me.TextBox102.MaxLength = 2
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(32, 20)
        Me.TextBox102.TabIndex = 102
        Me.TextBox102.Text = ""
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(462, 176)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 20)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "年"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "PassesMonth"))
        Me.TextBox103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox103.Location = New System.Drawing.Point(486, 176)
        Me.TextBox103.MaxLength = 2
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(32, 20)
        Me.TextBox103.TabIndex = 103
        Me.TextBox103.Text = ""
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(522, 176)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 20)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "月"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "PassesDay"))
        Me.TextBox104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox104.Location = New System.Drawing.Point(546, 176)
        Me.TextBox104.MaxLength = 2
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(32, 20)
        Me.TextBox104.TabIndex = 104
        Me.TextBox104.Text = ""
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(582, 176)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 20)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "日"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Silver
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.Location = New System.Drawing.Point(604, 176)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(40, 20)
        Me.Button101.TabIndex = 0
        Me.Button101.TabStop = False
        Me.Button101.Text = "選択"
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(144, 208)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(88, 20)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "申請者氏名"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "Applicant"))
        Me.TextBox105.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox105.Location = New System.Drawing.Point(240, 208)
        Me.TextBox105.MaxLength = 64
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(320, 20)
        Me.TextBox105.TabIndex = 105
        Me.TextBox105.Text = ""
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "Applicant2"))
        Me.TextBox106.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox106.Location = New System.Drawing.Point(240, 228)
        Me.TextBox106.MaxLength = 64
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(320, 20)
        Me.TextBox106.TabIndex = 106
        Me.TextBox106.Text = ""
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(582, 208)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 20)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "印"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Silver
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.Location = New System.Drawing.Point(176, 232)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(40, 20)
        Me.Button102.TabIndex = 0
        Me.Button102.TabStop = False
        Me.Button102.Text = "選択"
        '
        'PictureBox101
        '
        Me.PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox101.Location = New System.Drawing.Point(40, 260)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox101.TabIndex = 2
        Me.PictureBox101.TabStop = False
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(144, 272)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(88, 20)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "設計者氏名"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "Designer"))
        Me.TextBox107.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox107.Location = New System.Drawing.Point(240, 272)
        Me.TextBox107.MaxLength = 64
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(320, 20)
        Me.TextBox107.TabIndex = 107
        Me.TextBox107.Text = ""
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "Designer2"))
        Me.TextBox108.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox108.Location = New System.Drawing.Point(240, 292)
        Me.TextBox108.MaxLength = 64
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(320, 20)
        Me.TextBox108.TabIndex = 108
        Me.TextBox108.Text = ""
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(582, 272)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(16, 20)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "印"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Silver
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button103.Location = New System.Drawing.Point(176, 296)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(40, 20)
        Me.Button103.TabIndex = 0
        Me.Button103.TabStop = False
        Me.Button103.Text = "選択"
        '
        'PictureBox102
        '
        Me.PictureBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox102.Location = New System.Drawing.Point(40, 324)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox102.TabIndex = 2
        Me.PictureBox102.TabStop = False
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(40, 336)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(320, 20)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "【計画を変更する建築物の直前の確認】"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(56, 362)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(176, 20)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "【確認済証番号】"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(240, 362)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(16, 20)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "第"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "BondNumber"))
        Me.TextBox109.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox109.Location = New System.Drawing.Point(264, 362)
        Me.TextBox109.MaxLength = 18
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(160, 20)
        Me.TextBox109.TabIndex = 109
        Me.TextBox109.Text = ""
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(432, 362)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(16, 20)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "号"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(56, 388)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(176, 20)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "【確認済証交付年月日】"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(240, 388)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(32, 20)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "平成"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "BondDateYear"))
        Me.TextBox110.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox110.Location = New System.Drawing.Point(276, 388)
        Me.TextBox110.MaxLength = 2
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(32, 20)
        Me.TextBox110.TabIndex = 110
        Me.TextBox110.Text = ""
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(312, 388)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(16, 20)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "年"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "BondDateMonth"))
        Me.TextBox111.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox111.Location = New System.Drawing.Point(336, 388)
        Me.TextBox111.MaxLength = 2
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(32, 20)
        Me.TextBox111.TabIndex = 111
        Me.TextBox111.Text = ""
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(372, 388)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(16, 20)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "月"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "BondDateDay"))
        Me.TextBox112.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox112.Location = New System.Drawing.Point(396, 388)
        Me.TextBox112.MaxLength = 2
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(32, 20)
        Me.TextBox112.TabIndex = 112
        Me.TextBox112.Text = ""
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(432, 388)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(16, 20)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "日"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Silver
        Me.Button104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button104.Location = New System.Drawing.Point(456, 388)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(40, 20)
        Me.Button104.TabIndex = 0
        Me.Button104.TabStop = False
        Me.Button104.Text = "選択"
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(56, 414)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(176, 20)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "【確認済証交付者】"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox113
        '
        Me.ComboBox113.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox113.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox113.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "BonderName"))
        Me.ComboBox113.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox113.Location = New System.Drawing.Point(240, 414)
        Me.ComboBox113.MaxLength = 20
        Me.ComboBox113.Name = "ComboBox113"
        Me.ComboBox113.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox113.TabIndex = 113
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(56, 440)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(176, 20)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "【計画変更の概要】"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox114.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView16, "BondNote"))
        Me.TextBox114.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox114.Location = New System.Drawing.Point(240, 440)
        Me.TextBox114.MaxLength = 80
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(400, 20)
        Me.TextBox114.TabIndex = 114
        Me.TextBox114.Text = ""
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Location = New System.Drawing.Point(16, 184)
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
        Me.ListBox1101.Location = New System.Drawing.Point(656, 48)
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
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'dsShinsei
        '
        Me.dsShinsei.DataSetName = "dsShinsei"
        Me.dsShinsei.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DataView1
        '
        Me.DataView1.Table = Me.dsShinseikun.Table1
        '
        'DataView16
        '
        Me.DataView16.Table = Me.dsShinseikun.Table16
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 34)
        Me.GroupBox1.TabIndex = 40001
        Me.GroupBox1.TabStop = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(4, 9)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(56, 22)
        Me.Button11.TabIndex = 11
        Me.Button11.TabStop = False
        Me.Button11.Text = "表示"
        Me.ToolTip1.SetToolTip(Me.Button11, "申請書の印刷プレビュー")
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(62, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(56, 22)
        Me.Button12.TabIndex = 12
        Me.Button12.TabStop = False
        Me.Button12.Text = "印刷"
        Me.ToolTip1.SetToolTip(Me.Button12, "申請書の印刷")
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(120, 9)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(56, 22)
        Me.Button13.TabIndex = 13
        Me.Button13.TabStop = False
        Me.Button13.Text = "ＦＤ"
        Me.ToolTip1.SetToolTip(Me.Button13, "ＦＤの作成")
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(178, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(56, 22)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.Button14.Text = "ヘルプ"
        Me.ToolTip1.SetToolTip(Me.Button14, "ヘルプ")
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(236, 9)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(56, 22)
        Me.Button15.TabIndex = 15
        Me.Button15.TabStop = False
        Me.Button15.Text = "閉じる"
        Me.ToolTip1.SetToolTip(Me.Button15, "閉じる")
        '
        'Panel0
        '
        Me.Panel0.Anchor = CType(13, System.Windows.Forms.AnchorStyles)
        Me.Panel0.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel0.Controls.Add(Me.Button4)
        Me.Panel0.Controls.Add(Me.Button1)
        Me.Panel0.Controls.Add(Me.Button2)
        Me.Panel0.Controls.Add(Me.Label001)
        Me.Panel0.Location = New System.Drawing.Point(0, 30)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(672, 30)
        Me.Panel0.TabIndex = 0
        '
        'Label001
        '
        Me.Label001.AutoSize = True
        Me.Label001.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label001.Location = New System.Drawing.Point(24, 5)
        Me.Label001.Name = "Label001"
        Me.Label001.Size = New System.Drawing.Size(0, 18)
        Me.Label001.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(520, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "参照"
        Me.Button4.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(568, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "削除"
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(616, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "クリア"
        Me.Button2.Visible = False
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'odaShinseikun16
        '
        Me.odaShinseikun16.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaShinseikun16.InsertCommand = Me.OleDbInsertCommand1
        Me.odaShinseikun16.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun16.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table16", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("Designer", "Designer"), New System.Data.Common.DataColumnMapping("Designer2", "Designer2"), New System.Data.Common.DataColumnMapping("BondNumber", "BondNumber"), New System.Data.Common.DataColumnMapping("BondDateYear", "BondDateYear"), New System.Data.Common.DataColumnMapping("BondDateMonth", "BondDateMonth"), New System.Data.Common.DataColumnMapping("BondDateDay", "BondDateDay"), New System.Data.Common.DataColumnMapping("BonderName", "BonderName"), New System.Data.Common.DataColumnMapping("BondNote", "BondNote")})})
        Me.odaShinseikun16.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Table16 WHERE (ID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Table16(HousingID, Director, PassesYear, PassesMonth, PassesDay, App" & _
            "licant, Applicant2, Designer, Designer2, BondNumber, BondDateYear, BondDateMonth" & _
            ", BondDateDay, BonderName, BondNote) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNote", System.Data.OleDb.OleDbType.VarWChar, 80, "BondNote"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, A" & _
            "pplicant2, Designer, Designer2, BondNumber, BondDateYear, BondDateMonth, BondDat" & _
            "eDay, BonderName, BondNote FROM Table16 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Table16 SET HousingID = ?, Director = ?, PassesYear = ?, PassesMonth = ?," & _
            " PassesDay = ?, Applicant = ?, Applicant2 = ?, Designer = ?, Designer2 = ?, Bond" & _
            "Number = ?, BondDateYear = ?, BondDateMonth = ?, BondDateDay = ?, BonderName = ?" & _
            ", BondNote = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNote", System.Data.OleDb.OleDbType.VarWChar, 80, "BondNote"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun1
        '
        Me.odaShinseikun1.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("Designer", "Designer"), New System.Data.Common.DataColumnMapping("Designer2", "Designer2")})})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, A" & _
            "pplicant2, Designer, Designer2 FROM Table1 ORDER BY HousingID"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinseikun
        '
        'ocnShinsei
        '
        Me.ocnShinsei.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ShinSei.mdb"
        '
        'odaShinsei
        '
        Me.odaShinsei.SelectCommand = Me.OleDbSelectCommand3
        Me.odaShinsei.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Kana", "Kana"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel")})})
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT ID, Kana, Name, Mail, Address1, Address2, Tel FROM ShareTBL1 ORDER BY Kan" & _
            "a"
        Me.OleDbSelectCommand3.Connection = Me.ocnShinsei
        '
        'odaShinsei1
        '
        Me.odaShinsei1.SelectCommand = Me.OleDbSelectCommand4
        Me.odaShinsei1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Qualification", "Qualification"), New System.Data.Common.DataColumnMapping("RegistClass1", "RegistClass1"), New System.Data.Common.DataColumnMapping("RegistNum1", "RegistNum1"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Office", "Office"), New System.Data.Common.DataColumnMapping("RegistClass2", "RegistClass2"), New System.Data.Common.DataColumnMapping("RegistNum2", "RegistNum2"), New System.Data.Common.DataColumnMapping("OfficeName", "OfficeName"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel"), New System.Data.Common.DataColumnMapping("Books", "Books")})})
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT ID, Qualification, RegistClass1, RegistNum1, Name, Office, RegistClass2, " & _
            "RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books FROM ShareTBL2 ORDE" & _
            "R BY Name"
        Me.OleDbSelectCommand4.Connection = Me.ocnShinsei
        '
        'odaShinsei4
        '
        Me.odaShinsei4.SelectCommand = Me.OleDbSelectCommand5
        Me.odaShinsei4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL5", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Name2", "Name2")})})
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, Name, Name2 FROM ShareTBL5 ORDER BY Name"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinsei
        '
        'AppliForm09
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(672, 553)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel0)
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me, "Kenshin.chm")
        Me.MaximizeBox = False
        Me.Name = "AppliForm09"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel10.ResumeLayout(False)
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
