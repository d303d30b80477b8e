Option Strict Off
Option Explicit On

Partial Public Class AppliForm19
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

	'Windows フォーム デザイナで必要です。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm19))
		Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
		Me.Panel10 = New System.Windows.Forms.Panel
		Me.Mask105 = New GrapeCity.Win.Input.Mask
		Me.DataView51 = New System.Data.DataView
		Me.dsShinseikun = New MimeZa.dsShinseikun
		Me.Button103 = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
		Me.TextBox103 = New System.Windows.Forms.TextBox
		Me.TextBox102 = New System.Windows.Forms.TextBox
		Me.TextBox101 = New System.Windows.Forms.TextBox
		Me.ListBox1001 = New System.Windows.Forms.ListBox
		Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
		Me.MenuItem1 = New System.Windows.Forms.MenuItem
		Me.dsShinsei = New MimeZa.dsShinsei
		Me.ListBox1002 = New System.Windows.Forms.ListBox
		Me.Button102 = New System.Windows.Forms.Button
		Me.TextBox107 = New System.Windows.Forms.TextBox
		Me.TextBox109 = New System.Windows.Forms.TextBox
		Me.TextBox108 = New System.Windows.Forms.TextBox
		Me.Label101 = New System.Windows.Forms.Label
		Me.Label103 = New System.Windows.Forms.Label
		Me.Label102 = New System.Windows.Forms.Label
		Me.Label116 = New System.Windows.Forms.Label
		Me.ComboBox104 = New System.Windows.Forms.ComboBox
		Me.ComboBox106 = New System.Windows.Forms.ComboBox
		Me.Label114 = New System.Windows.Forms.Label
		Me.Label111 = New System.Windows.Forms.Label
		Me.Label110 = New System.Windows.Forms.Label
		Me.Label112 = New System.Windows.Forms.Label
		Me.Label109 = New System.Windows.Forms.Label
		Me.Label115 = New System.Windows.Forms.Label
		Me.Label107 = New System.Windows.Forms.Label
		Me.Label106 = New System.Windows.Forms.Label
		Me.Label105 = New System.Windows.Forms.Label
		Me.Label104 = New System.Windows.Forms.Label
		Me.Label100idx = New System.Windows.Forms.Label
		Me.Button101 = New System.Windows.Forms.Button
		Me.Label113 = New System.Windows.Forms.Label
		Me.PictureBox101 = New System.Windows.Forms.PictureBox
		Me.Label108 = New System.Windows.Forms.Label
		Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
		Me.PrintDialog = New System.Windows.Forms.PrintDialog
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.Panel20 = New System.Windows.Forms.Panel
		Me.Number214 = New GrapeCity.Win.Input.Number
		Me.DataView52 = New System.Data.DataView
		Me.Number213 = New GrapeCity.Win.Input.Number
		Me.Button204 = New System.Windows.Forms.Button
		Me.TextBox205 = New System.Windows.Forms.TextBox
		Me.TextBox204 = New System.Windows.Forms.TextBox
		Me.TextBox203 = New System.Windows.Forms.TextBox
		Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar
		Me.ListBox1211 = New System.Windows.Forms.ListBox
		Me.ListBox1221 = New System.Windows.Forms.ListBox
		Me.TextBox313 = New System.Windows.Forms.TextBox
		Me.TextBox312 = New System.Windows.Forms.TextBox
		Me.TextBox211 = New System.Windows.Forms.TextBox
		Me.TextBox210 = New System.Windows.Forms.TextBox
		Me.TextBox303 = New System.Windows.Forms.TextBox
		Me.TextBox302 = New System.Windows.Forms.TextBox
		Me.TextBox301 = New System.Windows.Forms.TextBox
		Me.TextBox202 = New System.Windows.Forms.TextBox
		Me.Label201 = New System.Windows.Forms.Label
		Me.Label2073 = New System.Windows.Forms.Label
		Me.Label2072 = New System.Windows.Forms.Label
		Me.Button203 = New System.Windows.Forms.Button
		Me.Button202 = New System.Windows.Forms.Button
		Me.Label212 = New System.Windows.Forms.Label
		Me.Label209 = New System.Windows.Forms.Label
		Me.Label208 = New System.Windows.Forms.Label
		Me.Label2071 = New System.Windows.Forms.Label
		Me.Label206 = New System.Windows.Forms.Label
		Me.Label225 = New System.Windows.Forms.Label
		Me.Label224 = New System.Windows.Forms.Label
		Me.Label223 = New System.Windows.Forms.Label
		Me.Label222 = New System.Windows.Forms.Label
		Me.CheckBox343 = New System.Windows.Forms.CheckBox
		Me.CheckBox342 = New System.Windows.Forms.CheckBox
		Me.CheckBox341 = New System.Windows.Forms.CheckBox
		Me.Label221 = New System.Windows.Forms.Label
		Me.Label220 = New System.Windows.Forms.Label
		Me.Label219 = New System.Windows.Forms.Label
		Me.Label218 = New System.Windows.Forms.Label
		Me.Label217 = New System.Windows.Forms.Label
		Me.CheckBox332 = New System.Windows.Forms.CheckBox
		Me.CheckBox331 = New System.Windows.Forms.CheckBox
		Me.Label216 = New System.Windows.Forms.Label
		Me.CheckBox322 = New System.Windows.Forms.CheckBox
		Me.CheckBox321 = New System.Windows.Forms.CheckBox
		Me.Label214 = New System.Windows.Forms.Label
		Me.Label213 = New System.Windows.Forms.Label
		Me.Label230 = New System.Windows.Forms.Label
		Me.Label211 = New System.Windows.Forms.Label
		Me.ComboBox311 = New System.Windows.Forms.ComboBox
		Me.Label210 = New System.Windows.Forms.Label
		Me.Label229 = New System.Windows.Forms.Label
		Me.CheckBox303 = New System.Windows.Forms.CheckBox
		Me.CheckBox302 = New System.Windows.Forms.CheckBox
		Me.CheckBox301 = New System.Windows.Forms.CheckBox
		Me.Label200idx = New System.Windows.Forms.Label
		Me.Label204 = New System.Windows.Forms.Label
		Me.PictureBox210 = New System.Windows.Forms.PictureBox
		Me.PictureBox209 = New System.Windows.Forms.PictureBox
		Me.PictureBox208 = New System.Windows.Forms.PictureBox
		Me.Label227 = New System.Windows.Forms.Label
		Me.Label226 = New System.Windows.Forms.Label
		Me.Label205 = New System.Windows.Forms.Label
		Me.ComboBox201 = New System.Windows.Forms.ComboBox
		Me.PictureBox211 = New System.Windows.Forms.PictureBox
		Me.PictureBox207 = New System.Windows.Forms.PictureBox
		Me.Label215 = New System.Windows.Forms.Label
		Me.PictureBox206 = New System.Windows.Forms.PictureBox
		Me.PictureBox205 = New System.Windows.Forms.PictureBox
		Me.PictureBox204 = New System.Windows.Forms.PictureBox
		Me.Label228 = New System.Windows.Forms.Label
		Me.PictureBox203 = New System.Windows.Forms.PictureBox
		Me.Label203 = New System.Windows.Forms.Label
		Me.PictureBox202 = New System.Windows.Forms.PictureBox
		Me.Button201 = New System.Windows.Forms.Button
		Me.PictureBox201 = New System.Windows.Forms.PictureBox
		Me.Label202 = New System.Windows.Forms.Label
		Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
		Me.odaShinsei3 = New System.Data.OleDb.OleDbDataAdapter
		Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
		Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
		Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
		Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Button11 = New System.Windows.Forms.Button
		Me.Button12 = New System.Windows.Forms.Button
		Me.Button13 = New System.Windows.Forms.Button
		Me.Button14 = New System.Windows.Forms.Button
		Me.Button15 = New System.Windows.Forms.Button
		Me.Panel0 = New System.Windows.Forms.Panel
		Me.Button1 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.Label001 = New System.Windows.Forms.Label
		Me.Button002 = New System.Windows.Forms.Button
		Me.TextBox001 = New System.Windows.Forms.TextBox
		Me.Button001 = New System.Windows.Forms.Button
		Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
		Me.odaShinseikun51 = New System.Data.OleDb.OleDbDataAdapter
		Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
		Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
		Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
		Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
		Me.odaShinseikun52 = New System.Data.OleDb.OleDbDataAdapter
		Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
		Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
		Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
		Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
		Me.odaShinsei10 = New System.Data.OleDb.OleDbDataAdapter
		Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
		Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
		Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
		Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
		Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
		Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
		Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
		Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
		Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
		Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter
		Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
		Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
		Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
		Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
		Me.ocnMail = New System.Data.OleDb.OleDbConnection
		Me.dsMail = New MimeZa.dsMail
		Me.odaMail = New System.Data.OleDb.OleDbDataAdapter
		Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
		Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
		Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
		Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Panel10.SuspendLayout()
		CType(Me.Mask105, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DataView51, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel20.SuspendLayout()
		CType(Me.Number214, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DataView52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number213, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel0.SuspendLayout()
		CType(Me.dsMail, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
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
		Me.Panel10.Controls.Add(Me.Mask105)
		Me.Panel10.Controls.Add(Me.Button103)
		Me.Panel10.Controls.Add(Me.Label1)
		Me.Panel10.Controls.Add(Me.MonthCalendar1)
		Me.Panel10.Controls.Add(Me.TextBox103)
		Me.Panel10.Controls.Add(Me.TextBox102)
		Me.Panel10.Controls.Add(Me.TextBox101)
		Me.Panel10.Controls.Add(Me.ListBox1001)
		Me.Panel10.Controls.Add(Me.ListBox1002)
		Me.Panel10.Controls.Add(Me.Button102)
		Me.Panel10.Controls.Add(Me.TextBox107)
		Me.Panel10.Controls.Add(Me.TextBox109)
		Me.Panel10.Controls.Add(Me.TextBox108)
		Me.Panel10.Controls.Add(Me.Label101)
		Me.Panel10.Controls.Add(Me.Label103)
		Me.Panel10.Controls.Add(Me.Label102)
		Me.Panel10.Controls.Add(Me.Label116)
		Me.Panel10.Controls.Add(Me.ComboBox104)
		Me.Panel10.Controls.Add(Me.ComboBox106)
		Me.Panel10.Controls.Add(Me.Label114)
		Me.Panel10.Controls.Add(Me.Label111)
		Me.Panel10.Controls.Add(Me.Label110)
		Me.Panel10.Controls.Add(Me.Label112)
		Me.Panel10.Controls.Add(Me.Label109)
		Me.Panel10.Controls.Add(Me.Label115)
		Me.Panel10.Controls.Add(Me.Label107)
		Me.Panel10.Controls.Add(Me.Label106)
		Me.Panel10.Controls.Add(Me.Label105)
		Me.Panel10.Controls.Add(Me.Label104)
		Me.Panel10.Controls.Add(Me.Label100idx)
		Me.Panel10.Controls.Add(Me.Button101)
		Me.Panel10.Controls.Add(Me.Label113)
		Me.Panel10.Controls.Add(Me.PictureBox101)
		Me.Panel10.Controls.Add(Me.Label108)
		Me.Panel10.DockPadding.Top = 60
		Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Panel10.Location = New System.Drawing.Point(0, 60)
		Me.Panel10.Name = "Panel10"
		Me.Panel10.Size = New System.Drawing.Size(672, 492)
		Me.Panel10.TabIndex = 10000
		'
		'Mask105
		'
		Me.Mask105.BackColor = System.Drawing.Color.LightCyan
		Me.Mask105.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Mask105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView51, "ConstMail"))
		Me.Mask105.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
		Me.Mask105.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Mask105.Location = New System.Drawing.Point(288, 214)
		Me.Mask105.Name = "Mask105"
		Me.Mask105.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
		Me.Mask105.Size = New System.Drawing.Size(72, 20)
		Me.Mask105.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Mask105.TabIndex = 105
		Me.Mask105.Value = ""
		'
		'DataView51
		'
		Me.DataView51.Table = Me.dsShinseikun.Table51
		'
		'dsShinseikun
		'
		Me.dsShinseikun.DataSetName = "dsShinseikun"
		Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
		'
		'Button103
		'
		Me.Button103.BackColor = System.Drawing.Color.Silver
		Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button103.Location = New System.Drawing.Point(344, 128)
		Me.Button103.Name = "Button103"
		Me.Button103.Size = New System.Drawing.Size(40, 20)
		Me.Button103.TabIndex = 0
		Me.Button103.TabStop = False
		Me.Button103.Text = "選択"
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.Location = New System.Drawing.Point(208, 254)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(64, 20)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "住　　所"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
		'TextBox103
		'
		Me.TextBox103.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox103.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView51, "PassesDay"))
		Me.TextBox103.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox103.Location = New System.Drawing.Point(546, 128)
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
		Me.TextBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView51, "PassesMonth"))
		Me.TextBox102.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox102.Location = New System.Drawing.Point(486, 128)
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
		Me.TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView51, "PassesYear"))
		Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox101.Location = New System.Drawing.Point(426, 128)
		Me.TextBox101.Name = "TextBox101"
		Me.TextBox101.Size = New System.Drawing.Size(32, 20)
		Me.TextBox101.TabIndex = 101
		Me.TextBox101.Text = ""
		Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ListBox1001
		'
		Me.ListBox1001.ContextMenu = Me.ContextMenu2
		Me.ListBox1001.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ListBox1001.DataSource = Me.dsShinsei
		Me.ListBox1001.DisplayMember = "ShareTBL4.Name"
		Me.ListBox1001.Location = New System.Drawing.Point(656, 176)
		Me.ListBox1001.Name = "ListBox1001"
		Me.ListBox1001.Size = New System.Drawing.Size(136, 134)
		Me.ListBox1001.TabIndex = 1001
		Me.ListBox1001.TabStop = False
		Me.ListBox1001.Visible = False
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
		'ListBox1002
		'
		Me.ListBox1002.ContextMenu = Me.ContextMenu2
		Me.ListBox1002.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ListBox1002.DataSource = Me.dsShinsei
		Me.ListBox1002.DisplayMember = "ShareTBL2.Name"
		Me.ListBox1002.Location = New System.Drawing.Point(656, 320)
		Me.ListBox1002.Name = "ListBox1002"
		Me.ListBox1002.Size = New System.Drawing.Size(136, 134)
		Me.ListBox1002.TabIndex = 1002
		Me.ListBox1002.TabStop = False
		Me.ListBox1002.Visible = False
		'
		'Button102
		'
		Me.Button102.BackColor = System.Drawing.Color.Silver
		Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button102.Location = New System.Drawing.Point(328, 194)
		Me.Button102.Name = "Button102"
		Me.Button102.Size = New System.Drawing.Size(56, 20)
		Me.Button102.TabIndex = 0
		Me.Button102.TabStop = False
		Me.Button102.Text = "設計者"
		'
		'TextBox107
		'
		Me.TextBox107.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox107.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView51, "ConstAddress2"))
		Me.TextBox107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox107.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox107.Location = New System.Drawing.Point(288, 254)
		Me.TextBox107.MaxLength = 50
		Me.TextBox107.Name = "TextBox107"
		Me.TextBox107.Size = New System.Drawing.Size(320, 20)
		Me.TextBox107.TabIndex = 107
		Me.TextBox107.Text = ""
		'
		'TextBox109
		'
		Me.TextBox109.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox109.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView51, "ConstTel"))
		Me.TextBox109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox109.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox109.Location = New System.Drawing.Point(288, 294)
		Me.TextBox109.MaxLength = 15
		Me.TextBox109.Name = "TextBox109"
		Me.TextBox109.Size = New System.Drawing.Size(120, 20)
		Me.TextBox109.TabIndex = 109
		Me.TextBox109.Text = ""
		'
		'TextBox108
		'
		Me.TextBox108.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox108.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView51, "ConstName"))
		Me.TextBox108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox108.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox108.Location = New System.Drawing.Point(288, 274)
		Me.TextBox108.MaxLength = 10
		Me.TextBox108.Name = "TextBox108"
		Me.TextBox108.Size = New System.Drawing.Size(104, 20)
		Me.TextBox108.TabIndex = 108
		Me.TextBox108.Text = ""
		'
		'Label101
		'
		Me.Label101.AutoSize = True
		Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label101.Location = New System.Drawing.Point(240, 40)
		Me.Label101.Name = "Label101"
		Me.Label101.Size = New System.Drawing.Size(221, 16)
		Me.Label101.TabIndex = 0
		Me.Label101.Text = "建築基準法第１５条第１項の規定による"
		'
		'Label103
		'
		Me.Label103.AutoSize = True
		Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label103.Location = New System.Drawing.Point(320, 88)
		Me.Label103.Name = "Label103"
		Me.Label103.Size = New System.Drawing.Size(61, 18)
		Me.Label103.TabIndex = 0
		Me.Label103.Text = "(第一面)"
		'
		'Label102
		'
		Me.Label102.AutoSize = True
		Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label102.Location = New System.Drawing.Point(304, 64)
		Me.Label102.Name = "Label102"
		Me.Label102.Size = New System.Drawing.Size(98, 18)
		Me.Label102.TabIndex = 0
		Me.Label102.Text = "建築物除却届"
		'
		'Label116
		'
		Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label116.Location = New System.Drawing.Point(16, 8)
		Me.Label116.Name = "Label116"
		Me.Label116.Size = New System.Drawing.Size(216, 20)
		Me.Label116.TabIndex = 0
		Me.Label116.Text = "第四十一号様式（第八条関係）（Ａ４）"
		Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ComboBox104
		'
		Me.ComboBox104.BackColor = System.Drawing.Color.LightGreen
		Me.ComboBox104.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView51, "Director"))
		Me.ComboBox104.ImeMode = System.Windows.Forms.ImeMode.On
		Me.ComboBox104.Location = New System.Drawing.Point(96, 144)
		Me.ComboBox104.MaxLength = 4
		Me.ComboBox104.Name = "ComboBox104"
		Me.ComboBox104.Size = New System.Drawing.Size(80, 21)
		Me.ComboBox104.TabIndex = 104
		'
		'ComboBox106
		'
		Me.ComboBox106.BackColor = System.Drawing.Color.LightGreen
		Me.ComboBox106.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView51, "ConstAddress1"))
		Me.ComboBox106.ImeMode = System.Windows.Forms.ImeMode.On
		Me.ComboBox106.Location = New System.Drawing.Point(288, 234)
		Me.ComboBox106.MaxLength = 4
		Me.ComboBox106.Name = "ComboBox106"
		Me.ComboBox106.Size = New System.Drawing.Size(80, 21)
		Me.ComboBox106.TabIndex = 106
		'
		'Label114
		'
		Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label114.Location = New System.Drawing.Point(208, 294)
		Me.Label114.Name = "Label114"
		Me.Label114.Size = New System.Drawing.Size(64, 20)
		Me.Label114.TabIndex = 0
		Me.Label114.Text = "電話番号"
		Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label111
		'
		Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label111.Location = New System.Drawing.Point(208, 234)
		Me.Label111.Name = "Label111"
		Me.Label111.Size = New System.Drawing.Size(64, 20)
		Me.Label111.TabIndex = 0
		Me.Label111.Text = "都道府県"
		Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label110
		'
		Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label110.Location = New System.Drawing.Point(208, 214)
		Me.Label110.Name = "Label110"
		Me.Label110.Size = New System.Drawing.Size(64, 20)
		Me.Label110.TabIndex = 0
		Me.Label110.Text = "郵便番号"
		Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label112
		'
		Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label112.Location = New System.Drawing.Point(208, 274)
		Me.Label112.Name = "Label112"
		Me.Label112.Size = New System.Drawing.Size(64, 20)
		Me.Label112.TabIndex = 0
		Me.Label112.Text = "氏　　名"
		Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label109
		'
		Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label109.Location = New System.Drawing.Point(184, 192)
		Me.Label109.Name = "Label109"
		Me.Label109.Size = New System.Drawing.Size(104, 20)
		Me.Label109.TabIndex = 0
		Me.Label109.Text = "除却工事施工者"
		Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label115
		'
		Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label115.Location = New System.Drawing.Point(32, 368)
		Me.Label115.Name = "Label115"
		Me.Label115.Size = New System.Drawing.Size(144, 20)
		Me.Label115.TabIndex = 0
		Me.Label115.Text = "※受付経由機関記載欄"
		Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label107
		'
		Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label107.Location = New System.Drawing.Point(582, 128)
		Me.Label107.Name = "Label107"
		Me.Label107.Size = New System.Drawing.Size(16, 20)
		Me.Label107.TabIndex = 0
		Me.Label107.Text = "日"
		Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label106
		'
		Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label106.Location = New System.Drawing.Point(522, 128)
		Me.Label106.Name = "Label106"
		Me.Label106.Size = New System.Drawing.Size(16, 20)
		Me.Label106.TabIndex = 0
		Me.Label106.Text = "月"
		Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label105
		'
		Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label105.Location = New System.Drawing.Point(462, 128)
		Me.Label105.Name = "Label105"
		Me.Label105.Size = New System.Drawing.Size(16, 20)
		Me.Label105.TabIndex = 0
		Me.Label105.Text = "年"
		Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label104
		'
		Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label104.Location = New System.Drawing.Point(390, 128)
		Me.Label104.Name = "Label104"
		Me.Label104.Size = New System.Drawing.Size(32, 20)
		Me.Label104.TabIndex = 0
		Me.Label104.Text = "平成"
		Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label100idx
		'
		Me.Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView51, "HousingID"))
		Me.Label100idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
		Me.Label100idx.Location = New System.Drawing.Point(32, 40)
		Me.Label100idx.Name = "Label100idx"
		Me.Label100idx.Size = New System.Drawing.Size(16, 13)
		Me.Label100idx.TabIndex = 0
		Me.Label100idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Button101
		'
		Me.Button101.BackColor = System.Drawing.Color.Silver
		Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button101.Location = New System.Drawing.Point(288, 194)
		Me.Button101.Name = "Button101"
		Me.Button101.Size = New System.Drawing.Size(40, 20)
		Me.Button101.TabIndex = 0
		Me.Button101.TabStop = False
		Me.Button101.Text = "選択"
		'
		'Label113
		'
		Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label113.Location = New System.Drawing.Point(584, 274)
		Me.Label113.Name = "Label113"
		Me.Label113.Size = New System.Drawing.Size(16, 20)
		Me.Label113.TabIndex = 0
		Me.Label113.Text = "印"
		Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox101
		'
		Me.PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox101.Location = New System.Drawing.Point(32, 360)
		Me.PictureBox101.Name = "PictureBox101"
		Me.PictureBox101.Size = New System.Drawing.Size(576, 1)
		Me.PictureBox101.TabIndex = 2
		Me.PictureBox101.TabStop = False
		'
		'Label108
		'
		Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label108.Location = New System.Drawing.Point(184, 144)
		Me.Label108.Name = "Label108"
		Me.Label108.Size = New System.Drawing.Size(56, 20)
		Me.Label108.TabIndex = 0
		Me.Label108.Text = "知事　様"
		Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ImageList1
		'
		Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
		Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
		'
		'PrintDialog
		'
		Me.PrintDialog.Document = Me.PrintDocument1
		'
		'Panel20
		'
		Me.Panel20.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
		Me.Panel20.AutoScroll = True
		Me.Panel20.BackColor = System.Drawing.Color.PapayaWhip
		Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Panel20.Controls.Add(Me.Number214)
		Me.Panel20.Controls.Add(Me.Number213)
		Me.Panel20.Controls.Add(Me.Button204)
		Me.Panel20.Controls.Add(Me.TextBox205)
		Me.Panel20.Controls.Add(Me.TextBox204)
		Me.Panel20.Controls.Add(Me.TextBox203)
		Me.Panel20.Controls.Add(Me.MonthCalendar2)
		Me.Panel20.Controls.Add(Me.ListBox1211)
		Me.Panel20.Controls.Add(Me.ListBox1221)
		Me.Panel20.Controls.Add(Me.TextBox313)
		Me.Panel20.Controls.Add(Me.TextBox312)
		Me.Panel20.Controls.Add(Me.TextBox211)
		Me.Panel20.Controls.Add(Me.TextBox210)
		Me.Panel20.Controls.Add(Me.TextBox303)
		Me.Panel20.Controls.Add(Me.TextBox302)
		Me.Panel20.Controls.Add(Me.TextBox301)
		Me.Panel20.Controls.Add(Me.TextBox202)
		Me.Panel20.Controls.Add(Me.Label201)
		Me.Panel20.Controls.Add(Me.Label2073)
		Me.Panel20.Controls.Add(Me.Label2072)
		Me.Panel20.Controls.Add(Me.Button203)
		Me.Panel20.Controls.Add(Me.Button202)
		Me.Panel20.Controls.Add(Me.Label212)
		Me.Panel20.Controls.Add(Me.Label209)
		Me.Panel20.Controls.Add(Me.Label208)
		Me.Panel20.Controls.Add(Me.Label2071)
		Me.Panel20.Controls.Add(Me.Label206)
		Me.Panel20.Controls.Add(Me.Label225)
		Me.Panel20.Controls.Add(Me.Label224)
		Me.Panel20.Controls.Add(Me.Label223)
		Me.Panel20.Controls.Add(Me.Label222)
		Me.Panel20.Controls.Add(Me.CheckBox343)
		Me.Panel20.Controls.Add(Me.CheckBox342)
		Me.Panel20.Controls.Add(Me.CheckBox341)
		Me.Panel20.Controls.Add(Me.Label221)
		Me.Panel20.Controls.Add(Me.Label220)
		Me.Panel20.Controls.Add(Me.Label219)
		Me.Panel20.Controls.Add(Me.Label218)
		Me.Panel20.Controls.Add(Me.Label217)
		Me.Panel20.Controls.Add(Me.CheckBox332)
		Me.Panel20.Controls.Add(Me.CheckBox331)
		Me.Panel20.Controls.Add(Me.Label216)
		Me.Panel20.Controls.Add(Me.CheckBox322)
		Me.Panel20.Controls.Add(Me.CheckBox321)
		Me.Panel20.Controls.Add(Me.Label214)
		Me.Panel20.Controls.Add(Me.Label213)
		Me.Panel20.Controls.Add(Me.Label230)
		Me.Panel20.Controls.Add(Me.Label211)
		Me.Panel20.Controls.Add(Me.ComboBox311)
		Me.Panel20.Controls.Add(Me.Label210)
		Me.Panel20.Controls.Add(Me.Label229)
		Me.Panel20.Controls.Add(Me.CheckBox303)
		Me.Panel20.Controls.Add(Me.CheckBox302)
		Me.Panel20.Controls.Add(Me.CheckBox301)
		Me.Panel20.Controls.Add(Me.Label200idx)
		Me.Panel20.Controls.Add(Me.Label204)
		Me.Panel20.Controls.Add(Me.PictureBox210)
		Me.Panel20.Controls.Add(Me.PictureBox209)
		Me.Panel20.Controls.Add(Me.PictureBox208)
		Me.Panel20.Controls.Add(Me.Label227)
		Me.Panel20.Controls.Add(Me.Label226)
		Me.Panel20.Controls.Add(Me.Label205)
		Me.Panel20.Controls.Add(Me.ComboBox201)
		Me.Panel20.Controls.Add(Me.PictureBox211)
		Me.Panel20.Controls.Add(Me.PictureBox207)
		Me.Panel20.Controls.Add(Me.Label215)
		Me.Panel20.Controls.Add(Me.PictureBox206)
		Me.Panel20.Controls.Add(Me.PictureBox205)
		Me.Panel20.Controls.Add(Me.PictureBox204)
		Me.Panel20.Controls.Add(Me.Label228)
		Me.Panel20.Controls.Add(Me.PictureBox203)
		Me.Panel20.Controls.Add(Me.Label203)
		Me.Panel20.Controls.Add(Me.PictureBox202)
		Me.Panel20.Controls.Add(Me.Button201)
		Me.Panel20.Controls.Add(Me.PictureBox201)
		Me.Panel20.Controls.Add(Me.Label202)
		Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Panel20.Location = New System.Drawing.Point(0, 60)
		Me.Panel20.Name = "Panel20"
		Me.Panel20.Size = New System.Drawing.Size(672, 492)
		Me.Panel20.TabIndex = 20000
		'
		'Number214
		'
		Me.Number214.BackColor = System.Drawing.Color.LightCyan
		Me.Number214.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number214.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView52, "BuildingPrise"))
		Me.Number214.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0", "", "", "-", "", "", "")
		Me.Number214.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number214.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0", "", "", "-", "", "", "")
		Me.Number214.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number214.Location = New System.Drawing.Point(208, 366)
		Me.Number214.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Me.Number214.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number214.Name = "Number214"
		Me.Number214.Size = New System.Drawing.Size(80, 20)
		Me.Number214.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number214.TabIndex = 354
		Me.Number214.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number214.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.Number214.Value = Nothing
		'
		'DataView52
		'
		Me.DataView52.Table = Me.dsShinseikun.Table52
		'
		'Number213
		'
		Me.Number213.BackColor = System.Drawing.Color.LightCyan
		Me.Number213.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number213.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView52, "FloorArea"))
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
	End Sub

#End Region
End Class
