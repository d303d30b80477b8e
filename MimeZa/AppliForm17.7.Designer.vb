Partial Class AppliForm17
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        '
        'Label208
        '
        Me.Label208.Size = New System.Drawing.Size(176, 20)
        Me.Label208.TabIndex = 0
        Me.Label208.Text = "【ﾊ.資本の額又は出資の総額】"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(56, 112)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(64, 20)
        Me.Label207.TabIndex = 0
        Me.Label207.Text = "【ﾛ.業　種】"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(56, 64)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(64, 20)
        Me.Label205.TabIndex = 0
        Me.Label205.Text = "【ｲ.種　別】"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox201
        '
        Me.PictureBox201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox201.Location = New System.Drawing.Point(32, 32)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox201.TabIndex = 9
        Me.PictureBox201.TabStop = False
        '
        'Label204
        '
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(32, 40)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(72, 20)
        Me.Label204.TabIndex = 0
        Me.Label204.Text = "【1.建築主】"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(320, 8)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(61, 18)
        Me.Label203.TabIndex = 0
        Me.Label203.Text = "(第二面)"
        '
        'Panel30
        '
        Me.Panel30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel30.AutoScroll = True
        Me.Panel30.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Number314)
        Me.Panel30.Controls.Add(Me.Number313)
        Me.Panel30.Controls.Add(Me.Number312)
        Me.Panel30.Controls.Add(Me.Number311)
        Me.Panel30.Controls.Add(Me.Label345)
        Me.Panel30.Controls.Add(Me.Label344)
        Me.Panel30.Controls.Add(Me.Label343)
        Me.Panel30.Controls.Add(Me.Label342)
        Me.Panel30.Controls.Add(Me.Label339)
        Me.Panel30.Controls.Add(Me.Label338)
        Me.Panel30.Controls.Add(Me.Label333)
        Me.Panel30.Controls.Add(Me.Label332)
        Me.Panel30.Controls.Add(Me.Label340)
        Me.Panel30.Controls.Add(Me.Label337)
        Me.Panel30.Controls.Add(Me.Label336)
        Me.Panel30.Controls.Add(Me.Label335)
        Me.Panel30.Controls.Add(Me.TextBox310)
        Me.Panel30.Controls.Add(Me.TextBox309)
        Me.Panel30.Controls.Add(Me.TextBox308)
        Me.Panel30.Controls.Add(Me.TextBox307)
        Me.Panel30.Controls.Add(Me.CheckBox3044)
        Me.Panel30.Controls.Add(Me.Label306)
        Me.Panel30.Controls.Add(Me.CheckBox3041)
        Me.Panel30.Controls.Add(Me.Label334)
        Me.Panel30.Controls.Add(Me.Label330)
        Me.Panel30.Controls.Add(Me.CheckBox3043)
        Me.Panel30.Controls.Add(Me.CheckBox3042)
        Me.Panel30.Controls.Add(Me.Label329)
        Me.Panel30.Controls.Add(Me.Label305)
        Me.Panel30.Controls.Add(Me.CheckBox3037)
        Me.Panel30.Controls.Add(Me.Label328)
        Me.Panel30.Controls.Add(Me.Label327)
        Me.Panel30.Controls.Add(Me.Label326)
        Me.Panel30.Controls.Add(Me.CheckBox3039)
        Me.Panel30.Controls.Add(Me.CheckBox3038)
        Me.Panel30.Controls.Add(Me.CheckBox3034)
        Me.Panel30.Controls.Add(Me.Label325)
        Me.Panel30.Controls.Add(Me.Label324)
        Me.Panel30.Controls.Add(Me.Label323)
        Me.Panel30.Controls.Add(Me.CheckBox3036)
        Me.Panel30.Controls.Add(Me.CheckBox3035)
        Me.Panel30.Controls.Add(Me.CheckBox3031)
        Me.Panel30.Controls.Add(Me.Label322)
        Me.Panel30.Controls.Add(Me.Label321)
        Me.Panel30.Controls.Add(Me.Label320)
        Me.Panel30.Controls.Add(Me.CheckBox3033)
        Me.Panel30.Controls.Add(Me.CheckBox3032)
        Me.Panel30.Controls.Add(Me.Label319)
        Me.Panel30.Controls.Add(Me.CheckBox3023)
        Me.Panel30.Controls.Add(Me.CheckBox3022)
        Me.Panel30.Controls.Add(Me.CheckBox3021)
        Me.Panel30.Controls.Add(Me.Label318)
        Me.Panel30.Controls.Add(Me.Label304)
        Me.Panel30.Controls.Add(Me.CheckBox3015)
        Me.Panel30.Controls.Add(Me.CheckBox3014)
        Me.Panel30.Controls.Add(Me.CheckBox3013)
        Me.Panel30.Controls.Add(Me.CheckBox3012)
        Me.Panel30.Controls.Add(Me.CheckBox3011)
        Me.Panel30.Controls.Add(Me.Label317)
        Me.Panel30.Controls.Add(Me.Label316)
        Me.Panel30.Controls.Add(Me.Label315)
        Me.Panel30.Controls.Add(Me.Label314)
        Me.Panel30.Controls.Add(Me.CheckBox3005)
        Me.Panel30.Controls.Add(Me.CheckBox3004)
        Me.Panel30.Controls.Add(Me.Label309)
        Me.Panel30.Controls.Add(Me.TextBox301)
        Me.Panel30.Controls.Add(Me.Label303)
        Me.Panel30.Controls.Add(Me.Label302)
        Me.Panel30.Controls.Add(Me.Label300idx)
        Me.Panel30.Controls.Add(Me.CheckBox3001)
        Me.Panel30.Controls.Add(Me.Label341)
        Me.Panel30.Controls.Add(Me.Label346)
        Me.Panel30.Controls.Add(Me.Label331)
        Me.Panel30.Controls.Add(Me.Label313)
        Me.Panel30.Controls.Add(Me.Label312)
        Me.Panel30.Controls.Add(Me.Label308)
        Me.Panel30.Controls.Add(Me.Label347)
        Me.Panel30.Controls.Add(Me.Label311)
        Me.Panel30.Controls.Add(Me.CheckBox3003)
        Me.Panel30.Controls.Add(Me.CheckBox3002)
        Me.Panel30.Controls.Add(Me.Label310)
        Me.Panel30.Controls.Add(Me.PictureBox302)
        Me.Panel30.Controls.Add(Me.PictureBox301)
        Me.Panel30.Controls.Add(Me.Label307)
        Me.Panel30.Controls.Add(Me.Label301)
        Me.Panel30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel30.Location = New System.Drawing.Point(0, 60)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(672, 492)
        Me.Panel30.TabIndex = 0
        '
        'Number314
        '
        Me.Number314.BackColor = System.Drawing.Color.LightCyan
        Me.Number314.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number314.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView28, "FloorArea4"))
        Me.Number314.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number314.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number314.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number314.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number314.Location = New System.Drawing.Point(518, 316)
        Me.Number314.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number314.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number314.Name = "Number314"
        Me.Number314.Size = New System.Drawing.Size(80, 20)
        Me.Number314.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number314.TabIndex = 314
        Me.Number314.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number314.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number314.Value = Nothing
        '
        'DataView28
        '
        Me.DataView28.Table = Me.dsShinseikun.Table28
        '
        'Number313
        '
        Me.Number313.BackColor = System.Drawing.Color.LightCyan
        Me.Number313.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number313.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView28, "FloorArea3"))
        Me.Number313.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number313.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number313.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number313.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number313.Location = New System.Drawing.Point(404, 316)
        Me.Number313.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number313.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number313.Name = "Number313"
        Me.Number313.Size = New System.Drawing.Size(80, 20)
        Me.Number313.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number313.TabIndex = 313
        Me.Number313.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number313.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number313.Value = Nothing
        '
        'Number312
        '
        Me.Number312.BackColor = System.Drawing.Color.LightCyan
        Me.Number312.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number312.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView28, "FloorArea2"))
        Me.Number312.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number312.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number312.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number312.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number312.Location = New System.Drawing.Point(288, 316)
        Me.Number312.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number312.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number312.Name = "Number312"
        Me.Number312.Size = New System.Drawing.Size(80, 20)
        Me.Number312.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number312.TabIndex = 312
        Me.Number312.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number312.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number312.Value = Nothing
        '
        'Number311
        '
        Me.Number311.BackColor = System.Drawing.Color.LightCyan
        Me.Number311.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number311.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView28, "FloorArea1"))
        Me.Number311.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number311.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number311.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number311.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number311.Location = New System.Drawing.Point(172, 316)
        Me.Number311.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number311.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number311.Name = "Number311"
        Me.Number311.Size = New System.Drawing.Size(80, 20)
        Me.Number311.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number311.TabIndex = 311
        Me.Number311.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number311.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number311.Value = Nothing
        '
        'Label345
        '
        Me.Label345.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label345.Location = New System.Drawing.Point(486, 316)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(32, 20)
        Me.Label345.TabIndex = 0
        Me.Label345.Text = "㎡) ("
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label344
        '
        Me.Label344.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label344.Location = New System.Drawing.Point(372, 316)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(32, 20)
        Me.Label344.TabIndex = 0
        Me.Label344.Text = "㎡) ("
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label343
        '
        Me.Label343.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label343.Location = New System.Drawing.Point(256, 316)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(32, 20)
        Me.Label343.TabIndex = 0
        Me.Label343.Text = "㎡) ("
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label342
        '
        Me.Label342.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label342.Location = New System.Drawing.Point(160, 316)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(8, 20)
        Me.Label342.TabIndex = 0
        Me.Label342.Text = "（"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label339
        '
        Me.Label339.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label339.Location = New System.Drawing.Point(486, 296)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(32, 20)
        Me.Label339.TabIndex = 0
        Me.Label339.Text = "戸) ("
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label338
        '
        Me.Label338.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label338.Location = New System.Drawing.Point(372, 296)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(32, 20)
        Me.Label338.TabIndex = 0
        Me.Label338.Text = "戸) ("
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label333
        '
        Me.Label333.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label333.Location = New System.Drawing.Point(498, 276)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(20, 20)
        Me.Label333.TabIndex = 0
        Me.Label333.Text = ") ("
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label332
        '
        Me.Label332.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label332.Location = New System.Drawing.Point(384, 276)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(20, 20)
        Me.Label332.TabIndex = 0
        Me.Label332.Text = ") ("
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label340
        '
        Me.Label340.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label340.Location = New System.Drawing.Point(600, 296)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(24, 20)
        Me.Label340.TabIndex = 0
        Me.Label340.Text = "戸)"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label337
        '
        Me.Label337.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label337.Location = New System.Drawing.Point(256, 296)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(32, 20)
        Me.Label337.TabIndex = 0
        Me.Label337.Text = "戸) ("
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label336
        '
        Me.Label336.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label336.Location = New System.Drawing.Point(160, 296)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(8, 20)
        Me.Label336.TabIndex = 0
        Me.Label336.Text = "（"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label335
        '
        Me.Label335.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label335.Location = New System.Drawing.Point(56, 296)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(72, 20)
        Me.Label335.TabIndex = 0
        Me.Label335.Text = "【ﾄ.戸　数】"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox310
        '
        Me.TextBox310.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox310.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox310.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "HouseNum4"))
        Me.TextBox310.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox310.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox310.Location = New System.Drawing.Point(518, 296)
        Me.TextBox310.MaxLength = 2
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New System.Drawing.Size(32, 20)
        Me.TextBox310.TabIndex = 310
        Me.TextBox310.Text = ""
        Me.TextBox310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox309
        '
        Me.TextBox309.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox309.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox309.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "HouseNum3"))
        Me.TextBox309.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox309.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox309.Location = New System.Drawing.Point(404, 296)
        Me.TextBox309.MaxLength = 2
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New System.Drawing.Size(32, 20)
        Me.TextBox309.TabIndex = 309
        Me.TextBox309.Text = ""
        Me.TextBox309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox308
        '
        Me.TextBox308.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox308.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox308.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "HouseNum2"))
        Me.TextBox308.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox308.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox308.Location = New System.Drawing.Point(288, 296)
        Me.TextBox308.MaxLength = 2
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New System.Drawing.Size(32, 20)
        Me.TextBox308.TabIndex = 308
        Me.TextBox308.Text = ""
        Me.TextBox308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox307
        '
        Me.TextBox307.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox307.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox307.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "HouseNum1"))
        Me.TextBox307.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox307.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox307.Location = New System.Drawing.Point(172, 296)
        Me.TextBox307.MaxLength = 2
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New System.Drawing.Size(32, 20)
        Me.TextBox307.TabIndex = 307
        Me.TextBox307.Text = ""
        Me.TextBox307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox3044
        '
        Me.CheckBox3044.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3044.Location = New System.Drawing.Point(518, 276)
        Me.CheckBox3044.Name = "CheckBox3044"
        Me.CheckBox3044.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox3044.TabIndex = 3044
        Me.CheckBox3044.TabStop = False
        Me.CheckBox3044.Text = "(4)分譲住宅"
        '
        'Label306
        '
        Me.Label306.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "UseKind"))
        Me.Label306.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label306.Location = New System.Drawing.Point(24, 280)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(24, 13)
        Me.Label306.TabIndex = 0
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox3041
        '
        Me.CheckBox3041.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3041.Location = New System.Drawing.Point(172, 276)
        Me.CheckBox3041.Name = "CheckBox3041"
        Me.CheckBox3041.Size = New System.Drawing.Size(68, 20)
        Me.CheckBox3041.TabIndex = 3041
        Me.CheckBox3041.TabStop = False
        Me.CheckBox3041.Text = "(1)持家"
        '
        'Label334
        '
        Me.Label334.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label334.Location = New System.Drawing.Point(608, 276)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(14, 20)
        Me.Label334.TabIndex = 0
        Me.Label334.Text = ")"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label330
        '
        Me.Label330.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label330.Location = New System.Drawing.Point(160, 276)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(8, 20)
        Me.Label330.TabIndex = 0
        Me.Label330.Text = "（"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox3043
        '
        Me.CheckBox3043.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3043.Location = New System.Drawing.Point(404, 276)
        Me.CheckBox3043.Name = "CheckBox3043"
        Me.CheckBox3043.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox3043.TabIndex = 3043
        Me.CheckBox3043.TabStop = False
        Me.CheckBox3043.Text = "(3)給与住宅"
        '
        'CheckBox3042
        '
        Me.CheckBox3042.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3042.Location = New System.Drawing.Point(288, 276)
        Me.CheckBox3042.Name = "CheckBox3042"
        Me.CheckBox3042.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox3042.TabIndex = 3042
        Me.CheckBox3042.TabStop = False
        Me.CheckBox3042.Text = "(2)貸家"
        '
        'Label329
        '
        Me.Label329.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label329.Location = New System.Drawing.Point(56, 276)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(88, 20)
        Me.Label329.TabIndex = 0
        Me.Label329.Text = "【ﾍ.利用関係】"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label305
        '
        Me.Label305.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView28, "ResidenceKind"))
        Me.Label305.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label305.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label305.Location = New System.Drawing.Point(24, 216)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(24, 13)
        Me.Label305.TabIndex = 0
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox3037
        '
        Me.CheckBox3037.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3037.Location = New System.Drawing.Point(240, 248)
        Me.CheckBox3037.Name = "CheckBox3037"
        Me.CheckBox3037.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox3037.TabIndex = 3037
        Me.CheckBox3037.TabStop = False
        Me.CheckBox3037.Text = "(1)一戸建住宅"
        '
        'Label328
        '
        Me.Label328.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label328.Location = New System.Drawing.Point(576, 248)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(8, 20)
        Me.Label328.TabIndex = 0
        Me.Label328.Text = "）"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label327
        '
        Me.Label327.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label327.Location = New System.Drawing.Point(224, 248)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(8, 20)
        Me.Label327.TabIndex = 0
        Me.Label327.Text = "（"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label326
        '
        Me.Label326.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label326.Location = New System.Drawing.Point(128, 248)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(96, 20)
        Me.Label326.TabIndex = 0
        Me.Label326.Text = "(3)その他の住宅"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox3039
        '
        Me.CheckBox3039.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3039.Location = New System.Drawing.Point(480, 248)
        Me.CheckBox3039.Name = "CheckBox3039"
        Me.CheckBox3039.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox3039.TabIndex = 3039
        Me.CheckBox3039.TabStop = False
        Me.CheckBox3039.Text = "(3)共同住宅"
        '
        'CheckBox3038
        '
        Me.CheckBox3038.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3038.Location = New System.Drawing.Point(360, 248)
        Me.CheckBox3038.Name = "CheckBox3038"
        Me.CheckBox3038.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox3038.TabIndex = 3038
        Me.CheckBox3038.TabStop = False
        Me.CheckBox3038.Text = "(2)長屋建住宅"
        '
        'CheckBox3034
        '
        Me.CheckBox3034.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3034.Location = New System.Drawing.Point(240, 228)
        Me.CheckBox3034.Name = "CheckBox3034"
        Me.CheckBox3034.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox3034.TabIndex = 3034
        Me.CheckBox3034.TabStop = False
        Me.CheckBox3034.Text = "(1)一戸建住宅"
        '
        'Label325
        '
        Me.Label325.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label325.Location = New System.Drawing.Point(576, 228)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(8, 20)
        Me.Label325.TabIndex = 0
        Me.Label325.Text = "）"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label324
        '
        Me.Label324.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label324.Location = New System.Drawing.Point(224, 228)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(8, 20)
        Me.Label324.TabIndex = 0
        Me.Label324.Text = "（"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label323
        '
        Me.Label323.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label323.Location = New System.Drawing.Point(128, 228)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(80, 20)
        Me.Label323.TabIndex = 0
        Me.Label323.Text = "(2)併用住宅"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox3036
        '
        Me.CheckBox3036.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3036.Location = New System.Drawing.Point(480, 228)
        Me.CheckBox3036.Name = "CheckBox3036"
        Me.CheckBox3036.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox3036.TabIndex = 3036
        Me.CheckBox3036.TabStop = False
        Me.CheckBox3036.Text = "(3)共同住宅"
        '
        'CheckBox3035
        '
        Me.CheckBox3035.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3035.Location = New System.Drawing.Point(360, 228)
        Me.CheckBox3035.Name = "CheckBox3035"
        Me.CheckBox3035.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox3035.TabIndex = 3035
        Me.CheckBox3035.TabStop = False
        Me.CheckBox3035.Text = "(2)長屋建住宅"
        '
        'CheckBox3031
        '
        Me.CheckBox3031.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3031.Location = New System.Drawing.Point(240, 208)
        Me.CheckBox3031.Name = "CheckBox3031"
        Me.CheckBox3031.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox3031.TabIndex = 3031
        Me.CheckBox3031.TabStop = False
        Me.CheckBox3031.Text = "(1)一戸建住宅"
        '
        'Label322
        '
        Me.Label322.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label322.Location = New System.Drawing.Point(576, 208)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(8, 20)
        Me.Label322.TabIndex = 0
        Me.Label322.Text = "）"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label321
        '
        Me.Label321.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label321.Location = New System.Drawing.Point(224, 208)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(8, 20)
        Me.Label321.TabIndex = 0
        Me.Label321.Text = "（"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label320
        '
        Me.Label320.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label320.Location = New System.Drawing.Point(128, 208)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(80, 20)
        Me.Label320.TabIndex = 0
        Me.Label320.Text = "(1)専用住宅"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox3033
        '
        Me.CheckBox3033.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3033.Location = New System.Drawing.Point(480, 208)
        Me.CheckBox3033.Name = "CheckBox3033"
        Me.CheckBox3033.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox3033.TabIndex = 3033
        Me.CheckBox3033.TabStop = False
        Me.CheckBox3033.Text = "(3)共同住宅"
        '
        'CheckBox3032
        '
        Me.CheckBox3032.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3032.Location = New System.Drawing.Point(360, 208)
        Me.CheckBox3032.Name = "CheckBox3032"
    End Sub

End Class
