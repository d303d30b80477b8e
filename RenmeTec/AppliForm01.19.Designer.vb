Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
    Me.Panel30.Controls.Add(Me.Label373)
    Me.Panel30.Controls.Add(Me.Label372)
    Me.Panel30.Controls.Add(Me.Label371)
    Me.Panel30.Controls.Add(Me.Label370)
    Me.Panel30.Controls.Add(Me.Label369)
    Me.Panel30.Controls.Add(Me.Label368)
    Me.Panel30.Controls.Add(Me.Label366)
    Me.Panel30.Controls.Add(Me.Label365)
    Me.Panel30.Controls.Add(Me.Label364)
    Me.Panel30.Controls.Add(Me.Label363)
    Me.Panel30.Controls.Add(Me.Label362)
    Me.Panel30.Controls.Add(Me.Label361)
    Me.Panel30.Controls.Add(Me.Label360)
    Me.Panel30.Controls.Add(Me.Label359)
    Me.Panel30.Controls.Add(Me.Label358)
    Me.Panel30.Controls.Add(Me.Label357)
    Me.Panel30.Controls.Add(Me.PictureBox311)
    Me.Panel30.Controls.Add(Me.Label356)
    Me.Panel30.Controls.Add(Me.Label355)
    Me.Panel30.Controls.Add(Me.Label354)
    Me.Panel30.Controls.Add(Me.Label353)
    Me.Panel30.Controls.Add(Me.Label352)
    Me.Panel30.Controls.Add(Me.Label351)
    Me.Panel30.Controls.Add(Me.PictureBox310)
    Me.Panel30.Controls.Add(Me.CheckBox3051)
    Me.Panel30.Controls.Add(Me.CheckBox3050)
    Me.Panel30.Controls.Add(Me.CheckBox3049)
    Me.Panel30.Controls.Add(Me.CheckBox3045)
    Me.Panel30.Controls.Add(Me.CheckBox3048)
    Me.Panel30.Controls.Add(Me.CheckBox3047)
    Me.Panel30.Controls.Add(Me.CheckBox3046)
    Me.Panel30.Controls.Add(Me.Label350)
    Me.Panel30.Controls.Add(Me.PictureBox309)
    Me.Panel30.Controls.Add(Me.Label500)
    Me.Panel30.Controls.Add(Me.Label349)
    Me.Panel30.Controls.Add(Me.Label348)
    Me.Panel30.Controls.Add(Me.PictureBox308)
    Me.Panel30.Controls.Add(Me.TextBox3042)
    Me.Panel30.Controls.Add(Me.Label347)
    Me.Panel30.Controls.Add(Me.Label346)
    Me.Panel30.Controls.Add(Me.Label431)
    Me.Panel30.Controls.Add(Me.Label345)
    Me.Panel30.Controls.Add(Me.Label343)
    Me.Panel30.Controls.Add(Me.Label342)
    Me.Panel30.Controls.Add(Me.Label341)
    Me.Panel30.Controls.Add(Me.Label340)
    Me.Panel30.Controls.Add(Me.Label339)
    Me.Panel30.Controls.Add(Me.Label338)
    Me.Panel30.Controls.Add(Me.Label337)
    Me.Panel30.Controls.Add(Me.Label336)
    Me.Panel30.Controls.Add(Me.Label335)
    Me.Panel30.Controls.Add(Me.Label334)
    Me.Panel30.Controls.Add(Me.Label333)
    Me.Panel30.Controls.Add(Me.Label332)
    Me.Panel30.Controls.Add(Me.Label331)
    Me.Panel30.Controls.Add(Me.Label330)
    Me.Panel30.Controls.Add(Me.Label329)
    Me.Panel30.Controls.Add(Me.Label328)
    Me.Panel30.Controls.Add(Me.Label323)
    Me.Panel30.Controls.Add(Me.Label327)
    Me.Panel30.Controls.Add(Me.Label322)
    Me.Panel30.Controls.Add(Me.Label326)
    Me.Panel30.Controls.Add(Me.Label321)
    Me.Panel30.Controls.Add(Me.Label325)
    Me.Panel30.Controls.Add(Me.Label320)
    Me.Panel30.Controls.Add(Me.Label324)
    Me.Panel30.Controls.Add(Me.Label318)
    Me.Panel30.Controls.Add(Me.Label317)
    Me.Panel30.Controls.Add(Me.Label316)
    Me.Panel30.Controls.Add(Me.Label315)
    Me.Panel30.Controls.Add(Me.Label319)
    Me.Panel30.Controls.Add(Me.Label314)
    Me.Panel30.Controls.Add(Me.Label313)
    Me.Panel30.Controls.Add(Me.PictureBox307)
    Me.Panel30.Controls.Add(Me.Label312)
    Me.Panel30.Controls.Add(Me.Label310)
    Me.Panel30.Controls.Add(Me.Label430)
    Me.Panel30.Controls.Add(Me.Label308)
    Me.Panel30.Controls.Add(Me.PictureBox306)
    Me.Panel30.Controls.Add(Me.TextBox3015)
    Me.Panel30.Controls.Add(Me.Label307)
    Me.Panel30.Controls.Add(Me.PictureBox305)
    Me.Panel30.Controls.Add(Me.CheckBox3013)
    Me.Panel30.Controls.Add(Me.CheckBox3012)
    Me.Panel30.Controls.Add(Me.CheckBox3011)
    Me.Panel30.Controls.Add(Me.Label306)
    Me.Panel30.Controls.Add(Me.PictureBox304)
    Me.Panel30.Controls.Add(Me.CheckBox3010)
    Me.Panel30.Controls.Add(Me.CheckBox3009)
    Me.Panel30.Controls.Add(Me.CheckBox3008)
    Me.Panel30.Controls.Add(Me.CheckBox3007)
    Me.Panel30.Controls.Add(Me.CheckBox3006)
    Me.Panel30.Controls.Add(Me.Label429)
    Me.Panel30.Controls.Add(Me.PictureBox303)
    Me.Panel30.Controls.Add(Me.TextBox3004)
    Me.Panel30.Controls.Add(Me.Button3002)
    Me.Panel30.Controls.Add(Me.PictureBox302)
    Me.Panel30.Controls.Add(Me.Label304)
    Me.Panel30.Controls.Add(Me.TextBox3002)
    Me.Panel30.Controls.Add(Me.Button3001)
    Me.Panel30.Controls.Add(Me.Label309)
    Me.Panel30.Controls.Add(Me.PictureBox301)
    Me.Panel30.Controls.Add(Me.Label303)
    Me.Panel30.Controls.Add(Me.Label302)
    Me.Panel30.Controls.Add(Me.Label301)
    Me.Panel30.Controls.Add(Me.Label3000idx)
    Me.Panel30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Panel30.Location = New System.Drawing.Point(0, 60)
    Me.Panel30.Name = "Panel30"
    Me.Panel30.Size = New System.Drawing.Size(672, 492)
    Me.Panel30.TabIndex = 30000
    '
    'TextBox3089
    '
    Me.TextBox3089.BackColor = System.Drawing.Color.LightCyan
    Me.TextBox3089.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.TextBox3089.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Permission2"))
    Me.TextBox3089.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox3089.ImeMode = System.Windows.Forms.ImeMode.[On]
    Me.TextBox3089.Location = New System.Drawing.Point(224, 1232)
    Me.TextBox3089.MaxLength = 40
    Me.TextBox3089.Name = "TextBox3089"
    Me.TextBox3089.Size = New System.Drawing.Size(384, 20)
    Me.TextBox3089.TabIndex = 3089
    Me.TextBox3089.Text = ""
    '
    'DataView3
    '
    Me.DataView3.Table = Me.dsShinseikun.Table3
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
    'Label5
    '
    Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label5.Location = New System.Drawing.Point(248, 1288)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(32, 20)
    Me.Label5.TabIndex = 0
    Me.Label5.Text = "平成"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label4
    '
    Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label4.Location = New System.Drawing.Point(248, 1260)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(32, 20)
    Me.Label4.TabIndex = 0
    Me.Label4.Text = "平成"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
    'Label3
    '
    Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label3.Location = New System.Drawing.Point(188, 1380)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(32, 20)
    Me.Label3.TabIndex = 0
    Me.Label3.Text = "平成"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label2
    '
    Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label2.Location = New System.Drawing.Point(188, 1360)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(32, 20)
    Me.Label2.TabIndex = 0
    Me.Label2.Text = "平成"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label1
    '
    Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label1.Location = New System.Drawing.Point(188, 1340)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(32, 20)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "平成"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Number3080
    '
    Me.Number3080.BackColor = System.Drawing.Color.LightCyan
    Me.Number3080.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3080.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "BuildingLayer0202"))
    Me.Number3080.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3080.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3080.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3080.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3080.Location = New System.Drawing.Point(360, 1104)
    Me.Number3080.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
    Me.Number3080.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3080.Name = "Number3080"
    Me.Number3080.Size = New System.Drawing.Size(80, 20)
    Me.Number3080.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3080.TabIndex = 3080
    Me.Number3080.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3080.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3080.Value = Nothing
    '
    'Number3079
    '
    Me.Number3079.BackColor = System.Drawing.Color.LightCyan
    Me.Number3079.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3079.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "BuildingLayer0201"))
    Me.Number3079.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3079.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3079.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3079.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3079.Location = New System.Drawing.Point(232, 1104)
    Me.Number3079.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
    Me.Number3079.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3079.Name = "Number3079"
    Me.Number3079.Size = New System.Drawing.Size(80, 20)
    Me.Number3079.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3079.TabIndex = 3079
    Me.Number3079.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3079.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3079.Value = Nothing
    '
    'Number3078
    '
    Me.Number3078.BackColor = System.Drawing.Color.LightCyan
    Me.Number3078.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3078.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "BuildingLayer0102"))
    Me.Number3078.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3078.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3078.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3078.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3078.Location = New System.Drawing.Point(360, 1084)
    Me.Number3078.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
    Me.Number3078.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3078.Name = "Number3078"
    Me.Number3078.Size = New System.Drawing.Size(80, 20)
    Me.Number3078.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3078.TabIndex = 3078
    Me.Number3078.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3078.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3078.Value = Nothing
    '
    'Number3077
    '
    Me.Number3077.BackColor = System.Drawing.Color.LightCyan
    Me.Number3077.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3077.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "BuildingLayer0101"))
    Me.Number3077.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3077.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3077.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3077.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3077.Location = New System.Drawing.Point(232, 1084)
    Me.Number3077.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
    Me.Number3077.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3077.Name = "Number3077"
    Me.Number3077.Size = New System.Drawing.Size(80, 20)
    Me.Number3077.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3077.TabIndex = 3077
    Me.Number3077.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3077.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3077.Value = Nothing
    '
    'Number3076
    '
    Me.Number3076.BackColor = System.Drawing.Color.LightCyan
    Me.Number3076.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3076.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "BuildingHeight2"))
    Me.Number3076.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
    Me.Number3076.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3076.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
    Me.Number3076.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3076.Location = New System.Drawing.Point(360, 1064)
    Me.Number3076.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
    Me.Number3076.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3076.Name = "Number3076"
    Me.Number3076.Size = New System.Drawing.Size(80, 20)
    Me.Number3076.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3076.TabIndex = 3076
    Me.Number3076.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3076.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3076.Value = Nothing
    '
    'Number3075
    '
    Me.Number3075.BackColor = System.Drawing.Color.LightCyan
    Me.Number3075.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3075.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "BuildingHeight1"))
    Me.Number3075.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
    Me.Number3075.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3075.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
    Me.Number3075.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3075.Location = New System.Drawing.Point(232, 1064)
    Me.Number3075.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
    Me.Number3075.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3075.Name = "Number3075"
    Me.Number3075.Size = New System.Drawing.Size(80, 20)
    Me.Number3075.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3075.TabIndex = 3075
    Me.Number3075.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3075.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3075.Value = Nothing
    '
    'Number3074
    '
    Me.Number3074.BackColor = System.Drawing.Color.LightCyan
    Me.Number3074.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3074.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "BuildingOther"))
    Me.Number3074.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3074.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3074.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3074.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3074.Location = New System.Drawing.Point(264, 1012)
    Me.Number3074.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
    Me.Number3074.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3074.Name = "Number3074"
    Me.Number3074.Size = New System.Drawing.Size(56, 20)
    Me.Number3074.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3074.TabIndex = 3074
    Me.Number3074.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3074.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3074.Value = Nothing
    '
    'Number3073
    '
    Me.Number3073.BackColor = System.Drawing.Color.LightCyan
    Me.Number3073.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3073.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "BuildingNumb"))
    Me.Number3073.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3073.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3073.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
    Me.Number3073.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3073.Location = New System.Drawing.Point(264, 992)
    Me.Number3073.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
    Me.Number3073.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3073.Name = "Number3073"
    Me.Number3073.Size = New System.Drawing.Size(56, 20)
    Me.Number3073.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3073.TabIndex = 3073
    Me.Number3073.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3073.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3073.Value = Nothing
    '
    'Number3072
    '
    Me.Number3072.BackColor = System.Drawing.Color.White
    Me.Number3072.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3072.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3072.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3072.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3072.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3072.Location = New System.Drawing.Point(224, 940)
    Me.Number3072.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
    Me.Number3072.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
    Me.Number3072.Name = "Number3072"
    Me.Number3072.ReadOnly = True
    Me.Number3072.Size = New System.Drawing.Size(80, 20)
    Me.Number3072.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3072.TabIndex = 0
    Me.Number3072.TabStop = False
    Me.Number3072.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3072.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3072.Value = Nothing
    '
    'Number3071
    '
    Me.Number3071.BackColor = System.Drawing.Color.White
    Me.Number3071.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3071.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3071.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3071.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3071.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3071.Location = New System.Drawing.Point(224, 920)
    Me.Number3071.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
    Me.Number3071.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3071.Name = "Number3071"
    Me.Number3071.ReadOnly = True
    Me.Number3071.Size = New System.Drawing.Size(80, 20)
    Me.Number3071.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3071.TabIndex = 0
    Me.Number3071.TabStop = False
    Me.Number3071.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3071.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3071.Value = Nothing
    '
    'Number3070
    '
    Me.Number3070.BackColor = System.Drawing.Color.White
    Me.Number3070.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3070.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3070.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3070.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3070.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3070.Location = New System.Drawing.Point(452, 900)
    Me.Number3070.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
    Me.Number3070.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3070.Name = "Number3070"
    Me.Number3070.ReadOnly = True
    Me.Number3070.Size = New System.Drawing.Size(80, 20)
    Me.Number3070.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3070.TabIndex = 0
    Me.Number3070.TabStop = False
    Me.Number3070.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3070.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3070.Value = Nothing
    '
    'Number3067
    '
    Me.Number3067.BackColor = System.Drawing.Color.White
    Me.Number3067.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3067.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3067.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3067.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3067.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3067.Location = New System.Drawing.Point(452, 880)
    Me.Number3067.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
    Me.Number3067.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3067.Name = "Number3067"
    Me.Number3067.ReadOnly = True
    Me.Number3067.Size = New System.Drawing.Size(80, 20)
    Me.Number3067.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3067.TabIndex = 0
    Me.Number3067.TabStop = False
    Me.Number3067.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3067.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3067.Value = Nothing
    '
    'Number3064
    '
    Me.Number3064.BackColor = System.Drawing.Color.White
    Me.Number3064.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3064.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3064.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3064.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3064.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3064.Location = New System.Drawing.Point(452, 860)
    Me.Number3064.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
    Me.Number3064.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3064.Name = "Number3064"
    Me.Number3064.ReadOnly = True
    Me.Number3064.Size = New System.Drawing.Size(80, 20)
    Me.Number3064.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3064.TabIndex = 0
    Me.Number3064.TabStop = False
    Me.Number3064.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3064.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3064.Value = Nothing
    '
    'Number3061
    '
    Me.Number3061.BackColor = System.Drawing.Color.White
    Me.Number3061.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3061.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3061.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3061.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3061.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3061.Location = New System.Drawing.Point(452, 820)
    Me.Number3061.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
    Me.Number3061.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3061.Name = "Number3061"
    Me.Number3061.ReadOnly = True
    Me.Number3061.Size = New System.Drawing.Size(80, 20)
    Me.Number3061.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3061.TabIndex = 0
    Me.Number3061.TabStop = False
    Me.Number3061.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3061.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3061.Value = Nothing
    '
    'Number3058
    '
    Me.Number3058.BackColor = System.Drawing.Color.White
    Me.Number3058.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3058.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3058.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3058.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3058.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3058.Location = New System.Drawing.Point(452, 800)
    Me.Number3058.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
    Me.Number3058.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3058.Name = "Number3058"
    Me.Number3058.ReadOnly = True
    Me.Number3058.Size = New System.Drawing.Size(80, 20)
    Me.Number3058.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3058.TabIndex = 0
    Me.Number3058.TabStop = False
    Me.Number3058.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3058.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3058.Value = Nothing
    '
    'Number3069
    '
    Me.Number3069.BackColor = System.Drawing.Color.LightCyan
    Me.Number3069.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3069.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "TotalAreaResidence2"))
    Me.Number3069.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3069.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3069.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3069.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Number3069.Location = New System.Drawing.Point(338, 900)
    Me.Number3069.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
    Me.Number3069.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.Number3069.Name = "Number3069"
    Me.Number3069.Size = New System.Drawing.Size(80, 20)
    Me.Number3069.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3069.TabIndex = 3069
    Me.Number3069.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.Number3069.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.Number3069.Value = Nothing
    '
    'Number3068
    '
    Me.Number3068.BackColor = System.Drawing.Color.LightCyan
    Me.Number3068.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Number3068.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "TotalAreaResidence1"))
    Me.Number3068.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    Me.Number3068.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.Number3068.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    End Sub

End Class
