Partial Public Class AppliForm17
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.CheckBox3032.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox3032.TabIndex = 3032
        Me.CheckBox3032.TabStop = False
        Me.CheckBox3032.Text = "(2)長屋建住宅"
        Me.Label319.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label319.Location = New System.Drawing.Point(56, 208)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(72, 20)
        Me.Label319.TabIndex = 0
        Me.Label319.Text = "【ﾎ.種　類】"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox3023.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3023.Location = New System.Drawing.Point(384, 180)
        Me.CheckBox3023.Name = "CheckBox3023"
        Me.CheckBox3023.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox3023.TabIndex = 3023
        Me.CheckBox3023.TabStop = False
        Me.CheckBox3023.Text = "(3)枠組壁工法"
        Me.CheckBox3022.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3022.Location = New System.Drawing.Point(264, 180)
        Me.CheckBox3022.Name = "CheckBox3022"
        Me.CheckBox3022.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox3022.TabIndex = 3022
        Me.CheckBox3022.TabStop = False
        Me.CheckBox3022.Text = "(2)プレハブ工法"
        Me.CheckBox3021.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3021.Location = New System.Drawing.Point(160, 180)
        Me.CheckBox3021.Name = "CheckBox3021"
        Me.CheckBox3021.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox3021.TabIndex = 3021
        Me.CheckBox3021.TabStop = False
        Me.CheckBox3021.Text = "(1)在来工法"
        Me.Label318.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.Location = New System.Drawing.Point(56, 180)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(88, 20)
        Me.Label318.TabIndex = 0
        Me.Label318.Text = "【ﾆ.建築工法】"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label304.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "ConstMethod"))
        Me.Label304.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label304.Location = New System.Drawing.Point(24, 184)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(24, 13)
        Me.Label304.TabIndex = 0
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox3015.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3015.Location = New System.Drawing.Point(384, 152)
        Me.CheckBox3015.Name = "CheckBox3015"
        Me.CheckBox3015.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox3015.TabIndex = 3015
        Me.CheckBox3015.TabStop = False
        Me.CheckBox3015.Text = "(5)その他"
        Me.CheckBox3014.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3014.Location = New System.Drawing.Point(160, 152)
        Me.CheckBox3014.Name = "CheckBox3014"
        Me.CheckBox3014.Size = New System.Drawing.Size(200, 20)
        Me.CheckBox3014.TabIndex = 3014
        Me.CheckBox3014.TabStop = False
        Me.CheckBox3014.Text = "(4)独立行政法人都市再生機構"
        Me.CheckBox3013.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3013.Location = New System.Drawing.Point(344, 132)
        Me.CheckBox3013.Name = "CheckBox3013"
        Me.CheckBox3013.Size = New System.Drawing.Size(240, 20)
        Me.CheckBox3013.TabIndex = 3013
        Me.CheckBox3013.TabStop = False
        Me.CheckBox3013.Text = "(3)独立行政法人住宅金融支援機構"
        Me.CheckBox3012.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3012.Location = New System.Drawing.Point(264, 132)
        Me.CheckBox3012.Name = "CheckBox3012"
        Me.CheckBox3012.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox3012.TabIndex = 3012
        Me.CheckBox3012.TabStop = False
        Me.CheckBox3012.Text = "(2)公営"
        Me.CheckBox3011.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3011.Location = New System.Drawing.Point(160, 132)
        Me.CheckBox3011.Name = "CheckBox3011"
        Me.CheckBox3011.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox3011.TabIndex = 3011
        Me.CheckBox3011.TabStop = False
        Me.CheckBox3011.Text = "(1)民間資金"
        Me.Label317.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label317.Location = New System.Drawing.Point(56, 132)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(72, 20)
        Me.Label317.TabIndex = 0
        Me.Label317.Text = "【ﾊ.資　金】"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label316.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.Location = New System.Drawing.Point(472, 104)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(8, 20)
        Me.Label316.TabIndex = 0
        Me.Label316.Text = "）"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label315.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label315.Location = New System.Drawing.Point(232, 104)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(8, 20)
        Me.Label315.TabIndex = 0
        Me.Label315.Text = "（"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label314.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.Location = New System.Drawing.Point(192, 104)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(40, 20)
        Me.Label314.TabIndex = 0
        Me.Label314.Text = "その他"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox3005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3005.Location = New System.Drawing.Point(408, 104)
        Me.CheckBox3005.Name = "CheckBox3005"
        Me.CheckBox3005.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox3005.TabIndex = 3005
        Me.CheckBox3005.TabStop = False
        Me.CheckBox3005.Text = "(3)改築"
        Me.CheckBox3004.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3004.Location = New System.Drawing.Point(328, 104)
        Me.CheckBox3004.Name = "CheckBox3004"
        Me.CheckBox3004.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox3004.TabIndex = 3004
        Me.CheckBox3004.TabStop = False
        Me.CheckBox3004.Text = "(2)増築"
        Me.Label309.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label309.Location = New System.Drawing.Point(224, 64)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(16, 20)
        Me.Label309.TabIndex = 0
        Me.Label309.Text = "棟"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox301.BackColor = System.Drawing.Color.White
        Me.TextBox301.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox301.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "Number"))
        Me.TextBox301.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox301.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox301.Location = New System.Drawing.Point(184, 64)
        Me.TextBox301.MaxLength = 2
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.ReadOnly = True
        Me.TextBox301.Size = New System.Drawing.Size(32, 20)
        Me.TextBox301.TabIndex = 301
        Me.TextBox301.TabStop = False
        Me.TextBox301.Text = ""
        Me.TextBox301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label303.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "FundKind"))
        Me.Label303.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label303.Location = New System.Drawing.Point(24, 136)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(24, 13)
        Me.Label303.TabIndex = 0
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label302.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "EstablishClass"))
        Me.Label302.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label302.Location = New System.Drawing.Point(24, 88)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(24, 13)
        Me.Label302.TabIndex = 0
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label300idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "HousingID"))
        Me.Label300idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label300idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label300idx.Location = New System.Drawing.Point(40, 8)
        Me.Label300idx.Name = "Label300idx"
        Me.Label300idx.Size = New System.Drawing.Size(16, 13)
        Me.Label300idx.TabIndex = 0
        Me.Label300idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox3001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3001.Location = New System.Drawing.Point(248, 84)
        Me.CheckBox3001.Name = "CheckBox3001"
        Me.CheckBox3001.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox3001.TabIndex = 3001
        Me.CheckBox3001.TabStop = False
        Me.CheckBox3001.Text = "(1)新築"
        Me.Label341.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label341.Location = New System.Drawing.Point(56, 316)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(88, 20)
        Me.Label341.TabIndex = 0
        Me.Label341.Text = "【ﾁ.工事部分の"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label346.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label346.Location = New System.Drawing.Point(600, 316)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(24, 20)
        Me.Label346.TabIndex = 0
        Me.Label346.Text = "㎡)"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label331.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label331.Location = New System.Drawing.Point(268, 276)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(20, 20)
        Me.Label331.TabIndex = 0
        Me.Label331.Text = ") ("
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label313.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label313.Location = New System.Drawing.Point(472, 84)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(8, 20)
        Me.Label313.TabIndex = 0
        Me.Label313.Text = "）"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label312.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label312.Location = New System.Drawing.Point(232, 84)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(8, 20)
        Me.Label312.TabIndex = 0
        Me.Label312.Text = "（"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label308.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label308.Location = New System.Drawing.Point(56, 64)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(72, 20)
        Me.Label308.TabIndex = 0
        Me.Label308.Text = "【ｲ.番　号】"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label347.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label347.Location = New System.Drawing.Point(74, 336)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(96, 20)
        Me.Label347.TabIndex = 0
        Me.Label347.Text = "床面積の合計】"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label311.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label311.Location = New System.Drawing.Point(192, 84)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(32, 20)
        Me.Label311.TabIndex = 0
        Me.Label311.Text = "新設"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox3003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3003.Location = New System.Drawing.Point(408, 84)
        Me.CheckBox3003.Name = "CheckBox3003"
        Me.CheckBox3003.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox3003.TabIndex = 3003
        Me.CheckBox3003.TabStop = False
        Me.CheckBox3003.Text = "(3)改築"
        Me.CheckBox3002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3002.Location = New System.Drawing.Point(328, 84)
        Me.CheckBox3002.Name = "CheckBox3002"
        Me.CheckBox3002.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox3002.TabIndex = 3002
        Me.CheckBox3002.TabStop = False
        Me.CheckBox3002.Text = "(2)増築"
        Me.Label310.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label310.Location = New System.Drawing.Point(56, 84)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(128, 20)
        Me.Label310.TabIndex = 0
        Me.Label310.Text = "【ﾛ.新設とその他の別】"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox302.Location = New System.Drawing.Point(32, 360)
        Me.PictureBox302.Name = "PictureBox302"
        Me.PictureBox302.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox302.TabIndex = 212
        Me.PictureBox302.TabStop = False
        Me.PictureBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox301.Location = New System.Drawing.Point(32, 32)
        Me.PictureBox301.Name = "PictureBox301"
        Me.PictureBox301.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox301.TabIndex = 207
        Me.PictureBox301.TabStop = False
        Me.Label307.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label307.Location = New System.Drawing.Point(32, 40)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(120, 20)
        Me.Label307.TabIndex = 0
        Me.Label307.Text = "【1.住宅部分の概要】"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.Location = New System.Drawing.Point(320, 8)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(61, 18)
        Me.Label301.TabIndex = 0
        Me.Label301.Text = "(第三面)"
        Me.Panel40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel40.AutoScroll = True
        Me.Panel40.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.Number411)
        Me.Panel40.Controls.Add(Me.Number410)
        Me.Panel40.Controls.Add(Me.ListBox3001)
        Me.Panel40.Controls.Add(Me.Label400idx)
        Me.Panel40.Controls.Add(Me.Label406)
        Me.Panel40.Controls.Add(Me.Label405)
        Me.Panel40.Controls.Add(Me.Label425)
        Me.Panel40.Controls.Add(Me.Label422)
        Me.Panel40.Controls.Add(Me.Label420)
        Me.Panel40.Controls.Add(Me.Label418)
        Me.Panel40.Controls.Add(Me.Label417)
        Me.Panel40.Controls.Add(Me.Label416)
        Me.Panel40.Controls.Add(Me.Label421)
        Me.Panel40.Controls.Add(Me.Label419)
        Me.Panel40.Controls.Add(Me.Label426)
        Me.Panel40.Controls.Add(Me.TextBox407)
        Me.Panel40.Controls.Add(Me.Label412)
        Me.Panel40.Controls.Add(Me.TextBox463)
        Me.Panel40.Controls.Add(Me.TextBox462)
        Me.Panel40.Controls.Add(Me.TextBox453)
        Me.Panel40.Controls.Add(Me.Label415)
        Me.Panel40.Controls.Add(Me.Label414)
        Me.Panel40.Controls.Add(Me.TextBox452)
        Me.Panel40.Controls.Add(Me.Label413)
        Me.Panel40.Controls.Add(Me.ComboBox461)
        Me.Panel40.Controls.Add(Me.TextBox451)
        Me.Panel40.Controls.Add(Me.Label411)
        Me.Panel40.Controls.Add(Me.Label410)
        Me.Panel40.Controls.Add(Me.Label408)
        Me.Panel40.Controls.Add(Me.Label407)
        Me.Panel40.Controls.Add(Me.Label424)
        Me.Panel40.Controls.Add(Me.Label423)
        Me.Panel40.Controls.Add(Me.Label409)
        Me.Panel40.Controls.Add(Me.Label404)
        Me.Panel40.Controls.Add(Me.Label403)
        Me.Panel40.Controls.Add(Me.Label402)
        Me.Panel40.Controls.Add(Me.Label401)
        Me.Panel40.Controls.Add(Me.TextBox408)
        Me.Panel40.Controls.Add(Me.CheckBox4021)
        Me.Panel40.Controls.Add(Me.CheckBox4022)
        Me.Panel40.Controls.Add(Me.Button402)
        Me.Panel40.Controls.Add(Me.Button401)
        Me.Panel40.Controls.Add(Me.CheckBox4003)
        Me.Panel40.Controls.Add(Me.CheckBox4002)
        Me.Panel40.Controls.Add(Me.CheckBox4001)
        Me.Panel40.Controls.Add(Me.CheckBox4033)
        Me.Panel40.Controls.Add(Me.CheckBox4011)
        Me.Panel40.Controls.Add(Me.CheckBox4032)
        Me.Panel40.Controls.Add(Me.CheckBox4031)
        Me.Panel40.Controls.Add(Me.CheckBox4012)
        Me.Panel40.Controls.Add(Me.PictureBox502)
        Me.Panel40.Controls.Add(Me.PictureBox501)
        Me.Panel40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel40.Location = New System.Drawing.Point(0, 60)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(672, 492)
        Me.Panel40.TabIndex = 40000
        Me.Number411.BackColor = System.Drawing.Color.LightCyan
        Me.Number411.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number411.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView29, "BuildingPrise"))
        Me.Number411.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.Number411.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number411.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.Number411.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number411.Location = New System.Drawing.Point(248, 260)
        Me.Number411.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number411.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number411.Name = "Number411"
        Me.Number411.Size = New System.Drawing.Size(80, 20)
        Me.Number411.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number411.TabIndex = 481
        Me.Number411.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number411.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number411.Value = Nothing
        Me.DataView29.Table = Me.dsShinseikun.Table29
        Me.Number410.BackColor = System.Drawing.Color.LightCyan
        Me.Number410.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number410.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView29, "UseArea"))
        Me.Number410.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number410.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number410.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number410.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number410.Location = New System.Drawing.Point(248, 240)
        Me.Number410.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number410.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number410.Name = "Number410"
        Me.Number410.Size = New System.Drawing.Size(80, 20)
        Me.Number410.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number410.TabIndex = 480
        Me.Number410.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number410.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number410.Value = Nothing
        Me.ListBox3001.ContextMenu = Me.ContextMenu2
        Me.ListBox3001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox3001.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox3001.HorizontalScrollbar = True
        Me.ListBox3001.ItemHeight = 12
        Me.ListBox3001.Location = New System.Drawing.Point(648, 112)
        Me.ListBox3001.Name = "ListBox3001"
        Me.ListBox3001.ScrollAlwaysVisible = True
        Me.ListBox3001.Size = New System.Drawing.Size(536, 172)
        Me.ListBox3001.TabIndex = 0
        Me.ListBox3001.Visible = False
        Me.Label400idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView29, "HousingID"))
        Me.Label400idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label400idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label400idx.Location = New System.Drawing.Point(32, 8)
        Me.Label400idx.Name = "Label400idx"
        Me.Label400idx.Size = New System.Drawing.Size(24, 13)
        Me.Label400idx.TabIndex = 0
        Me.Label400idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label406.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView29, "StructureClass"))
        Me.Label406.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label406.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label406.Location = New System.Drawing.Point(8, 136)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(16, 16)
        Me.Label406.TabIndex = 0
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label405.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView29, "RemovalCause"))
        Me.Label405.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label405.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label405.Location = New System.Drawing.Point(8, 112)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(16, 16)
        Me.Label405.TabIndex = 0
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label425.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label425.Location = New System.Drawing.Point(32, 260)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(120, 20)
        Me.Label425.TabIndex = 0
        Me.Label425.Text = "【8.建築物の評価額】"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label422.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label422.Location = New System.Drawing.Point(32, 212)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(120, 20)
        Me.Label422.TabIndex = 0
        Me.Label422.Text = "【6.住宅の利用関係】"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label420.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label420.Location = New System.Drawing.Point(32, 184)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(96, 20)
        Me.Label420.TabIndex = 0
        Me.Label420.Text = "【5.住宅の戸数】"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label418.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label418.Location = New System.Drawing.Point(32, 164)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(96, 20)
        Me.Label418.TabIndex = 0
        Me.Label418.Text = "【4.建築物の数】"
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label417.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label417.Location = New System.Drawing.Point(32, 136)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(88, 20)
        Me.Label417.TabIndex = 0
        Me.Label417.Text = "【3.構造種別】"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label416.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label416.Location = New System.Drawing.Point(32, 108)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(88, 20)
        Me.Label416.TabIndex = 0
        Me.Label416.Text = "【2.除却要因】"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label421.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label421.Location = New System.Drawing.Point(208, 184)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(24, 20)
        Me.Label421.TabIndex = 0
        Me.Label421.Text = "戸"
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label419.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label419.Location = New System.Drawing.Point(208, 164)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(24, 20)
        Me.Label419.TabIndex = 0
        Me.Label419.Text = "棟"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label426.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label426.Location = New System.Drawing.Point(336, 260)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(32, 20)
        Me.Label426.TabIndex = 0
        Me.Label426.Text = "千円"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox407.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox407.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox407.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView29, "BuildingNumber"))
        Me.TextBox407.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox407.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox407.Location = New System.Drawing.Point(168, 164)
        Me.TextBox407.MaxLength = 2
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New System.Drawing.Size(32, 20)
        Me.TextBox407.TabIndex = 477
        Me.TextBox407.Text = ""
        Me.TextBox407.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label412.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label412.Location = New System.Drawing.Point(276, 60)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(12, 20)
        Me.Label412.TabIndex = 0
        Me.Label412.Text = "（"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox463.BackColor = System.Drawing.Color.White
        Me.TextBox463.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox463.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox463.Location = New System.Drawing.Point(328, 80)
        Me.TextBox463.Name = "TextBox463"
        Me.TextBox463.ReadOnly = True
        Me.TextBox463.Size = New System.Drawing.Size(264, 20)
        Me.TextBox463.TabIndex = 0
        Me.TextBox463.TabStop = False
        Me.TextBox463.Text = ""
        Me.TextBox462.BackColor = System.Drawing.Color.White
        Me.TextBox462.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox462.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox462.Location = New System.Drawing.Point(328, 60)
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.ReadOnly = True
        Me.TextBox462.Size = New System.Drawing.Size(264, 20)
        Me.TextBox462.TabIndex = 0
        Me.TextBox462.TabStop = False
        Me.TextBox462.Text = ""
        Me.TextBox453.BackColor = System.Drawing.Color.White
        Me.TextBox453.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox453.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox453.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox453.Location = New System.Drawing.Point(288, 80)
        Me.TextBox453.MaxLength = 5
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.ReadOnly = True
        Me.TextBox453.Size = New System.Drawing.Size(30, 20)
        Me.TextBox453.TabIndex = 0
        Me.TextBox453.TabStop = False
        Me.TextBox453.Text = ""
        Me.TextBox453.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label415.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
