Option Strict Off
Option Explicit On
Partial Public Class AppliForm06
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
		'
		'Panel20
		'
		Me.Panel20.Controls.Add(Label593)
		Me.Panel20.Controls.Add(Label592)
		Me.Panel20.Controls.Add(Label591)
		Me.Panel20.Controls.Add(Label588)
		Me.Panel20.Controls.Add(Label106)
		Me.Panel20.Controls.Add(Label589)
		Me.Panel20.Controls.Add(Button3005)
		Me.Panel20.Controls.Add(ComboBox3044)
		Me.Panel20.Controls.Add(TextBox3043)
		Me.Panel20.Controls.Add(ComboBox3003)
		Me.Panel20.Controls.Add(ComboBox3001)
		Me.Panel20.Controls.Add(Button3014)
		Me.Panel20.Controls.Add(Button3012)
		Me.Panel20.Controls.Add(Button3010)
		Me.Panel20.Controls.Add(Button3006)
		Me.Panel20.Controls.Add(ComboBox3081)
		Me.Panel20.Controls.Add(PictureBox319)
		Me.Panel20.Controls.Add(TextBox3111)
		Me.Panel20.Controls.Add(Label427)
		Me.Panel20.Controls.Add(PictureBox318)
		Me.Panel20.Controls.Add(Label426)
		Me.Panel20.Controls.Add(TextBox3110)
		Me.Panel20.Controls.Add(Label422)
		Me.Panel20.Controls.Add(Label425)
		Me.Panel20.Controls.Add(Label424)
		Me.Panel20.Controls.Add(Label423)
		Me.Panel20.Controls.Add(Label421)
		Me.Panel20.Controls.Add(Label420)
		Me.Panel20.Controls.Add(TextBox3105)
		Me.Panel20.Controls.Add(Label416)
		Me.Panel20.Controls.Add(Label419)
		Me.Panel20.Controls.Add(Label418)
		Me.Panel20.Controls.Add(Label417)
		Me.Panel20.Controls.Add(Label415)
		Me.Panel20.Controls.Add(Label414)
		Me.Panel20.Controls.Add(TextBox3100)
		Me.Panel20.Controls.Add(Label410)
		Me.Panel20.Controls.Add(Label413)
		Me.Panel20.Controls.Add(Label412)
		Me.Panel20.Controls.Add(Label411)
		Me.Panel20.Controls.Add(Label409)
		Me.Panel20.Controls.Add(Label408)
		Me.Panel20.Controls.Add(PictureBox317)
		Me.Panel20.Controls.Add(Label407)
		Me.Panel20.Controls.Add(Label107)
		Me.Panel20.Controls.Add(Label108)
		Me.Panel20.Controls.Add(Label109)
		Me.Panel20.Controls.Add(PictureBox316)
		Me.Panel20.Controls.Add(Label111)
		Me.Panel20.Controls.Add(Label112)
		Me.Panel20.Controls.Add(Label113)
		Me.Panel20.Controls.Add(Label400)
		Me.Panel20.Controls.Add(PictureBox315)
		Me.Panel20.Controls.Add(TextBox3088)
		Me.Panel20.Controls.Add(Label399)
		Me.Panel20.Controls.Add(PictureBox314)
		Me.Panel20.Controls.Add(CheckBox3087)
		Me.Panel20.Controls.Add(CheckBox3086)
		Me.Panel20.Controls.Add(CheckBox3085)
		Me.Panel20.Controls.Add(Label398)
		Me.Panel20.Controls.Add(CheckBox3084)
		Me.Panel20.Controls.Add(CheckBox3083)
		Me.Panel20.Controls.Add(Label397)
		Me.Panel20.Controls.Add(Label395)
		Me.Panel20.Controls.Add(Label394)
		Me.Panel20.Controls.Add(Label393)
		Me.Panel20.Controls.Add(Label392)
		Me.Panel20.Controls.Add(Label391)
		Me.Panel20.Controls.Add(Label390)
		Me.Panel20.Controls.Add(Label389)
		Me.Panel20.Controls.Add(Label114)
		Me.Panel20.Controls.Add(Label387)
		Me.Panel20.Controls.Add(Label115)
		Me.Panel20.Controls.Add(Label116)
		Me.Panel20.Controls.Add(Label433)
		Me.Panel20.Controls.Add(PictureBox313)
		Me.Panel20.Controls.Add(Label117)
		Me.Panel20.Controls.Add(Label118)
		Me.Panel20.Controls.Add(Label432)
		Me.Panel20.Controls.Add(PictureBox312)
		Me.Panel20.Controls.Add(Label119)
		Me.Panel20.Controls.Add(Label120)
		Me.Panel20.Controls.Add(Label121)
		Me.Panel20.Controls.Add(Label122)
		Me.Panel20.Controls.Add(Label123)
		Me.Panel20.Controls.Add(Label124)
		Me.Panel20.Controls.Add(Label125)
		Me.Panel20.Controls.Add(Label126)
		Me.Panel20.Controls.Add(Label127)
		Me.Panel20.Controls.Add(Label128)
		Me.Panel20.Controls.Add(Label129)
		Me.Panel20.Controls.Add(Label130)
		Me.Panel20.Controls.Add(Label131)
		Me.Panel20.Controls.Add(Label132)
		Me.Panel20.Controls.Add(Label133)
		Me.Panel20.Controls.Add(Label134)
		Me.Panel20.Controls.Add(Label135)
		Me.Panel20.Controls.Add(Label136)
		Me.Panel20.Controls.Add(Label137)
		Me.Panel20.Controls.Add(Label138)
		Me.Panel20.Controls.Add(Label139)
		Me.Panel20.Controls.Add(Label140)
		Me.Panel20.Controls.Add(Label141)
		Me.Panel20.Controls.Add(Label142)
		Me.Panel20.Controls.Add(PictureBox311)
		Me.Panel20.Controls.Add(Label143)
		Me.Panel20.Controls.Add(Label144)
		Me.Panel20.Controls.Add(Label145)
		Me.Panel20.Controls.Add(Label146)
		Me.Panel20.Controls.Add(Label147)
		Me.Panel20.Controls.Add(Label148)
		Me.Panel20.Controls.Add(PictureBox310)
		Me.Panel20.Controls.Add(CheckBox3051)
		Me.Panel20.Controls.Add(CheckBox3050)
		Me.Panel20.Controls.Add(CheckBox3049)
		Me.Panel20.Controls.Add(CheckBox3045)
		Me.Panel20.Controls.Add(CheckBox3048)
		Me.Panel20.Controls.Add(CheckBox3047)
		Me.Panel20.Controls.Add(CheckBox3046)
		Me.Panel20.Controls.Add(Label149)
		Me.Panel20.Controls.Add(PictureBox309)
		Me.Panel20.Controls.Add(Label500)
		Me.Panel20.Controls.Add(Label150)
		Me.Panel20.Controls.Add(Label151)
		Me.Panel20.Controls.Add(PictureBox308)
		Me.Panel20.Controls.Add(TextBox3042)
		Me.Panel20.Controls.Add(Label152)
		Me.Panel20.Controls.Add(Label153)
		Me.Panel20.Controls.Add(Label154)
		Me.Panel20.Controls.Add(Label155)
		Me.Panel20.Controls.Add(Label156)
		Me.Panel20.Controls.Add(Label157)
		Me.Panel20.Controls.Add(Label158)
		Me.Panel20.Controls.Add(Label159)
		Me.Panel20.Controls.Add(Label160)
		Me.Panel20.Controls.Add(Label161)
		Me.Panel20.Controls.Add(Label162)
		Me.Panel20.Controls.Add(Label163)
		Me.Panel20.Controls.Add(Label164)
		Me.Panel20.Controls.Add(Label165)
		Me.Panel20.Controls.Add(Label396)
		Me.Panel20.Controls.Add(Label429)
		Me.Panel20.Controls.Add(Label430)
		Me.Panel20.Controls.Add(Label434)
		Me.Panel20.Controls.Add(Label435)
		Me.Panel20.Controls.Add(Label436)
		Me.Panel20.Controls.Add(Label437)
		Me.Panel20.Controls.Add(Label438)
		Me.Panel20.Controls.Add(Label439)
		Me.Panel20.Controls.Add(Label440)
		Me.Panel20.Controls.Add(Label441)
		Me.Panel20.Controls.Add(Label442)
		Me.Panel20.Controls.Add(Label443)
		Me.Panel20.Controls.Add(Label444)
		Me.Panel20.Controls.Add(Label445)
		Me.Panel20.Controls.Add(Label446)
		Me.Panel20.Controls.Add(Label447)
		Me.Panel20.Controls.Add(Label448)
		Me.Panel20.Controls.Add(Label449)
		Me.Panel20.Controls.Add(Label450)
		Me.Panel20.Controls.Add(Label451)
		Me.Panel20.Controls.Add(PictureBox307)
		Me.Panel20.Controls.Add(Label452)
		Me.Panel20.Controls.Add(Label453)
		Me.Panel20.Controls.Add(Label454)
		Me.Panel20.Controls.Add(Label455)
		Me.Panel20.Controls.Add(PictureBox306)
		Me.Panel20.Controls.Add(TextBox3015)
		Me.Panel20.Controls.Add(Label456)
		Me.Panel20.Controls.Add(PictureBox305)
		Me.Panel20.Controls.Add(CheckBox3013)
		Me.Panel20.Controls.Add(CheckBox3012)
		Me.Panel20.Controls.Add(CheckBox3011)
		Me.Panel20.Controls.Add(Label457)
		Me.Panel20.Controls.Add(PictureBox304)
		Me.Panel20.Controls.Add(CheckBox3010)
		Me.Panel20.Controls.Add(CheckBox3009)
		Me.Panel20.Controls.Add(CheckBox3008)
		Me.Panel20.Controls.Add(CheckBox3007)
		Me.Panel20.Controls.Add(CheckBox3006)
		Me.Panel20.Controls.Add(Label458)
		Me.Panel20.Controls.Add(PictureBox303)
		Me.Panel20.Controls.Add(TextBox3004)
		Me.Panel20.Controls.Add(Button3002)
		Me.Panel20.Controls.Add(PictureBox302)
		Me.Panel20.Controls.Add(Label459)
		Me.Panel20.Controls.Add(TextBox3002)
		Me.Panel20.Controls.Add(Button3001)
		Me.Panel20.Controls.Add(Label460)
		Me.Panel20.Controls.Add(PictureBox301)
		Me.Panel20.Controls.Add(Label461)
		Me.Panel20.Controls.Add(Label462)
		Me.Panel20.Controls.Add(Label3000idx)
		Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Panel20.Location = New System.Drawing.Point(0, 60)
		Me.Panel20.Name = "Panel20"
		Me.Panel20.Size = New System.Drawing.Size(672, 492)
		Me.Panel20.TabIndex = 20000
		'
		'ListBox3204
		'
		Me.ListBox3204.ContextMenu = Me.ContextMenu2
		Me.ListBox3204.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ListBox3204.DataSource = Me.dsShinsei
		Me.ListBox3204.DisplayMember = "ShareTBL6.Permission"
		Me.ListBox3204.Location = New System.Drawing.Point(640, 1144)
		Me.ListBox3204.Name = "ListBox3204"
		Me.ListBox3204.Size = New System.Drawing.Size(256, 134)
		Me.ListBox3204.TabIndex = 0
		Me.ListBox3204.TabStop = False
		Me.ListBox3204.Visible = False
		'
		'ListBox3203
		'
		Me.ListBox3203.ContextMenu = Me.ContextMenu2
		Me.ListBox3203.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ListBox3203.DataSource = Me.dsShinsei
		Me.ListBox3203.DisplayMember = "ShareTBL10.Structure"
		Me.ListBox3203.Location = New System.Drawing.Point(640, 1000)
		Me.ListBox3203.Name = "ListBox3203"
		Me.ListBox3203.Size = New System.Drawing.Size(200, 134)
		Me.ListBox3203.TabIndex = 0
		Me.ListBox3203.TabStop = False
		Me.ListBox3203.Visible = False
		'
		'TextBox3089
		'
		Me.TextBox3089.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox3089.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.TextBox3089.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "Permission2"))
		Me.TextBox3089.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox3089.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox3089.Location = New System.Drawing.Point(224, 1232)
		Me.TextBox3089.MaxLength = 40
		Me.TextBox3089.Name = "TextBox3089"
		Me.TextBox3089.Size = New System.Drawing.Size(384, 20)
		Me.TextBox3089.TabIndex = 3089
		Me.TextBox3089.Text = ""
		'
		'DataView22
		'
		Me.DataView22.Table = Me.dsShinseikun.Table22
		'
		'Label464
		'
		Me.Label464.AutoSize = True
		Me.Label464.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label464.Location = New System.Drawing.Point(288, 8)
		Me.Label464.Name = "Label464"
		Me.Label464.Size = New System.Drawing.Size(121, 19)
		Me.Label464.TabIndex = 0
		Me.Label464.Text = "建築計画概要書"
		'
		'Label465
		'
		Me.Label465.AutoSize = True
		Me.Label465.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label465.Location = New System.Drawing.Point(416, 10)
		Me.Label465.Name = "Label465"
		Me.Label465.Size = New System.Drawing.Size(53, 16)
		Me.Label465.TabIndex = 0
		Me.Label465.Text = "(第二面)"
		'
		'Button3004
		'
		Me.Button3004.BackColor = System.Drawing.Color.Silver
		Me.Button3004.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3004.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3004.Location = New System.Drawing.Point(504, 548)
		Me.Button3004.Name = "Button3004"
		Me.Button3004.Size = New System.Drawing.Size(40, 40)
		Me.Button3004.TabIndex = 0
		Me.Button3004.TabStop = False
		Me.Button3004.Text = "自動計算"
		'
		'Button3008
		'
		Me.Button3008.BackColor = System.Drawing.Color.Silver
		Me.Button3008.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3008.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3008.Location = New System.Drawing.Point(208, 1288)
		Me.Button3008.Name = "Button3008"
		Me.Button3008.Size = New System.Drawing.Size(37, 20)
		Me.Button3008.TabIndex = 0
		Me.Button3008.TabStop = False
		Me.Button3008.Text = "選択"
		'
		'Button3007
		'
		Me.Button3007.BackColor = System.Drawing.Color.Silver
		Me.Button3007.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3007.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3007.Location = New System.Drawing.Point(208, 1260)
		Me.Button3007.Name = "Button3007"
		Me.Button3007.Size = New System.Drawing.Size(37, 20)
		Me.Button3007.TabIndex = 0
		Me.Button3007.TabStop = False
		Me.Button3007.Text = "選択"
		'
		'Label101
		'
		Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label101.Location = New System.Drawing.Point(248, 1288)
		Me.Label101.Name = "Label101"
		Me.Label101.Size = New System.Drawing.Size(32, 20)
		Me.Label101.TabIndex = 0
		Me.Label101.Text = "平成"
		Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label102
		'
		Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label102.Location = New System.Drawing.Point(248, 1260)
		Me.Label102.Name = "Label102"
		Me.Label102.Size = New System.Drawing.Size(32, 20)
		Me.Label102.TabIndex = 0
		Me.Label102.Text = "平成"
		Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Button3013
		'
		Me.Button3013.BackColor = System.Drawing.Color.Silver
		Me.Button3013.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3013.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3013.Location = New System.Drawing.Point(148, 1380)
		Me.Button3013.Name = "Button3013"
		Me.Button3013.Size = New System.Drawing.Size(37, 20)
		Me.Button3013.TabIndex = 0
		Me.Button3013.TabStop = False
		Me.Button3013.Text = "選択"
		'
		'Button3011
		'
		Me.Button3011.BackColor = System.Drawing.Color.Silver
		Me.Button3011.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3011.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3011.Location = New System.Drawing.Point(148, 1360)
		Me.Button3011.Name = "Button3011"
		Me.Button3011.Size = New System.Drawing.Size(37, 20)
		Me.Button3011.TabIndex = 0
		Me.Button3011.TabStop = False
		Me.Button3011.Text = "選択"
		'
		'Button3009
		'
		Me.Button3009.BackColor = System.Drawing.Color.Silver
		Me.Button3009.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3009.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3009.Location = New System.Drawing.Point(148, 1340)
		Me.Button3009.Name = "Button3009"
		Me.Button3009.Size = New System.Drawing.Size(37, 20)
		Me.Button3009.TabIndex = 0
		Me.Button3009.TabStop = False
		Me.Button3009.Text = "選択"
		'
		'Label103
		'
		Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label103.Location = New System.Drawing.Point(188, 1380)
		Me.Label103.Name = "Label103"
		Me.Label103.Size = New System.Drawing.Size(32, 20)
		Me.Label103.TabIndex = 0
		Me.Label103.Text = "平成"
		Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label104
		'
		Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label104.Location = New System.Drawing.Point(188, 1360)
		Me.Label104.Name = "Label104"
		Me.Label104.Size = New System.Drawing.Size(32, 20)
		Me.Label104.TabIndex = 0
		Me.Label104.Text = "平成"
		Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label105
		'
		Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label105.Location = New System.Drawing.Point(188, 1340)
		Me.Label105.Name = "Label105"
		Me.Label105.Size = New System.Drawing.Size(32, 20)
		Me.Label105.TabIndex = 0
		Me.Label105.Text = "平成"
		Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Number3080
		'
		Me.Number3080.BackColor = System.Drawing.Color.LightCyan
		Me.Number3080.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number3080.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "BuildingLayer0202"))
		Me.Number3080.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3080.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rightside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3080.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3080.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number3080.Location = New System.Drawing.Point(360, 1104)
		Me.Number3080.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
		Me.Number3080.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number3080.Name = "Number3080"
		Me.Number3080.Size = New System.Drawing.Size(80, 20)
		Me.Number3080.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Rightside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3080.TabIndex = 3080
		Me.Number3080.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number3080.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3080.Value = Nothing
		'
		'Number3079
		'
		Me.Number3079.BackColor = System.Drawing.Color.LightCyan
		Me.Number3079.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number3079.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "BuildingLayer0201"))
		Me.Number3079.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3079.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rightside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3079.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3079.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number3079.Location = New System.Drawing.Point(232, 1104)
		Me.Number3079.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
		Me.Number3079.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number3079.Name = "Number3079"
		Me.Number3079.Size = New System.Drawing.Size(80, 20)
		Me.Number3079.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Rightside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3079.TabIndex = 3079
		Me.Number3079.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number3079.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3079.Value = Nothing
		'
		'Number3078
		'
		Me.Number3078.BackColor = System.Drawing.Color.LightCyan
		Me.Number3078.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number3078.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "BuildingLayer0102"))
		Me.Number3078.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3078.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rightside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3078.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3078.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number3078.Location = New System.Drawing.Point(360, 1084)
		Me.Number3078.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
		Me.Number3078.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number3078.Name = "Number3078"
		Me.Number3078.Size = New System.Drawing.Size(80, 20)
		Me.Number3078.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Rightside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3078.TabIndex = 3078
		Me.Number3078.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number3078.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3078.Value = Nothing
		'
		'Number3077
		'
		Me.Number3077.BackColor = System.Drawing.Color.LightCyan
		Me.Number3077.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number3077.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "BuildingLayer0101"))
		Me.Number3077.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3077.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rightside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3077.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3077.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number3077.Location = New System.Drawing.Point(232, 1084)
		Me.Number3077.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
		Me.Number3077.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number3077.Name = "Number3077"
		Me.Number3077.Size = New System.Drawing.Size(80, 20)
		Me.Number3077.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Rightside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3077.TabIndex = 3077
		Me.Number3077.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number3077.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3077.Value = Nothing
		'
		'Number3076
		'
		Me.Number3076.BackColor = System.Drawing.Color.LightCyan
		Me.Number3076.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number3076.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "BuildingHeight2"))
		Me.Number3076.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
		Me.Number3076.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rightside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3076.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
		Me.Number3076.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number3076.Location = New System.Drawing.Point(360, 1064)
		Me.Number3076.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
		Me.Number3076.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number3076.Name = "Number3076"
		Me.Number3076.Size = New System.Drawing.Size(80, 20)
		Me.Number3076.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Rightside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3076.TabIndex = 3076
		Me.Number3076.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number3076.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3076.Value = Nothing
		'
		'Number3075
		'
		Me.Number3075.BackColor = System.Drawing.Color.LightCyan
		Me.Number3075.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number3075.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "BuildingHeight1"))
		Me.Number3075.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
		Me.Number3075.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rightside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3075.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
		Me.Number3075.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number3075.Location = New System.Drawing.Point(232, 1064)
		Me.Number3075.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
		Me.Number3075.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number3075.Name = "Number3075"
		Me.Number3075.Size = New System.Drawing.Size(80, 20)
		Me.Number3075.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Rightside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3075.TabIndex = 3075
		Me.Number3075.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number3075.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3075.Value = Nothing
		'
		'Number3074
		'
		Me.Number3074.BackColor = System.Drawing.Color.LightCyan
		Me.Number3074.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number3074.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "BuildingOther"))
		Me.Number3074.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3074.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rightside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3074.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3074.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number3074.Location = New System.Drawing.Point(264, 1012)
		Me.Number3074.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
		Me.Number3074.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number3074.Name = "Number3074"
		Me.Number3074.Size = New System.Drawing.Size(56, 20)
		Me.Number3074.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Rightside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3074.TabIndex = 3074
		Me.Number3074.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number3074.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3074.Value = Nothing
		'
		'Number3073
		'
		Me.Number3073.BackColor = System.Drawing.Color.LightCyan
		Me.Number3073.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number3073.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "BuildingNumb"))
		Me.Number3073.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3073.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rightside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3073.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
		Me.Number3073.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number3073.Location = New System.Drawing.Point(264, 992)
		Me.Number3073.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
		Me.Number3073.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number3073.Name = "Number3073"
		Me.Number3073.Size = New System.Drawing.Size(56, 20)
		Me.Number3073.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Rightside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3073.TabIndex = 3073
		Me.Number3073.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number3073.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3073.Value = Nothing
		'
		'Number3072
		'
		Me.Number3072.BackColor = System.Drawing.Color.White
		Me.Number3072.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number3072.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Me.Number3072.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rightside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3072.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Me.Number3072.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number3072.Location = New System.Drawing.Point(224, 940)
		Me.Number3072.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Me.Number3072.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
		Me.Number3072.Name = "Number3072"
		Me.Number3072.ReadOnly = True
		Me.Number3072.Size = New System.Drawing.Size(80, 20)
		Me.Number3072.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Rightside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3072.TabIndex = 0
		Me.Number3072.TabStop = False
		Me.Number3072.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number3072.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3072.Value = Nothing
		'
		'Number3071
		'
		Me.Number3071.BackColor = System.Drawing.Color.White
		Me.Number3071.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number3071.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Me.Number3071.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rightside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3071.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Me.Number3071.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number3071.Location = New System.Drawing.Point(224, 920)
		Me.Number3071.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Me.Number3071.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number3071.Name = "Number3071"
		Me.Number3071.ReadOnly = True
		Me.Number3071.Size = New System.Drawing.Size(80, 20)
		Me.Number3071.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Rightside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3071.TabIndex = 0
		Me.Number3071.TabStop = False
		Me.Number3071.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.Number3071.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3071.Value = Nothing
		'
	End Sub
#End Region
End Class
