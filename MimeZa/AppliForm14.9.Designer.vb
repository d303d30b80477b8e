Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> 
    Private Sub InitializeComponentPart8()

        Me.Panel30.Controls.Add(Me.TextBox376)
        Me.Panel30.Controls.Add(Me.Label420)
        Me.Panel30.Controls.Add(Me.Label421)
        Me.Panel30.Controls.Add(Me.Label426)
        Me.Panel30.Controls.Add(Me.Label425)
        Me.Panel30.Controls.Add(Me.Label424)
        Me.Panel30.Controls.Add(Me.Label416)
        Me.Panel30.Controls.Add(Me.Label415)
        Me.Panel30.Controls.Add(Me.TextBox371)
        Me.Panel30.Controls.Add(Me.Label414)
        Me.Panel30.Controls.Add(Me.Label419)
        Me.Panel30.Controls.Add(Me.Label418)
        Me.Panel30.Controls.Add(Me.Label417)
        Me.Panel30.Controls.Add(Me.Label410)
        Me.Panel30.Controls.Add(Me.Label409)
        Me.Panel30.Controls.Add(Me.TextBox367)
        Me.Panel30.Controls.Add(Me.Label408)
        Me.Panel30.Controls.Add(Me.Label413)
        Me.Panel30.Controls.Add(Me.Label412)
        Me.Panel30.Controls.Add(Me.Label411)
        Me.Panel30.Controls.Add(Me.Label404)
        Me.Panel30.Controls.Add(Me.Label403)
        Me.Panel30.Controls.Add(Me.TextBox363)
        Me.Panel30.Controls.Add(Me.Label402)
        Me.Panel30.Controls.Add(Me.Label407)
        Me.Panel30.Controls.Add(Me.Label406)
        Me.Panel30.Controls.Add(Me.Label405)
        Me.Panel30.Controls.Add(Me.Label398)
        Me.Panel30.Controls.Add(Me.Label397)
        Me.Panel30.Controls.Add(Me.TextBox359)
        Me.Panel30.Controls.Add(Me.Label395)
        Me.Panel30.Controls.Add(Me.Label396)
        Me.Panel30.Controls.Add(Me.Label401)
        Me.Panel30.Controls.Add(Me.Label400)
        Me.Panel30.Controls.Add(Me.Label399)
        Me.Panel30.Controls.Add(Me.Label391)
        Me.Panel30.Controls.Add(Me.Label390)
        Me.Panel30.Controls.Add(Me.TextBox354)
        Me.Panel30.Controls.Add(Me.Label389)
        Me.Panel30.Controls.Add(Me.Label394)
        Me.Panel30.Controls.Add(Me.Label393)
        Me.Panel30.Controls.Add(Me.Label392)
        Me.Panel30.Controls.Add(Me.Label385)
        Me.Panel30.Controls.Add(Me.Label384)
        Me.Panel30.Controls.Add(Me.TextBox350)
        Me.Panel30.Controls.Add(Me.Label383)
        Me.Panel30.Controls.Add(Me.Label388)
        Me.Panel30.Controls.Add(Me.Label387)
        Me.Panel30.Controls.Add(Me.Label386)
        Me.Panel30.Controls.Add(Me.Label379)
        Me.Panel30.Controls.Add(Me.Label378)
        Me.Panel30.Controls.Add(Me.TextBox346)
        Me.Panel30.Controls.Add(Me.Label377)
        Me.Panel30.Controls.Add(Me.Label382)
        Me.Panel30.Controls.Add(Me.Label381)
        Me.Panel30.Controls.Add(Me.Label380)
        Me.Panel30.Controls.Add(Me.Label373)
        Me.Panel30.Controls.Add(Me.Label372)
        Me.Panel30.Controls.Add(Me.TextBox342)
        Me.Panel30.Controls.Add(Me.Label370)
        Me.Panel30.Controls.Add(Me.Label371)
        Me.Panel30.Controls.Add(Me.Label376)
        Me.Panel30.Controls.Add(Me.Label375)
        Me.Panel30.Controls.Add(Me.Label374)
        Me.Panel30.Controls.Add(Me.Label366)
        Me.Panel30.Controls.Add(Me.Label365)
        Me.Panel30.Controls.Add(Me.TextBox337)
        Me.Panel30.Controls.Add(Me.Label364)
        Me.Panel30.Controls.Add(Me.Label369)
        Me.Panel30.Controls.Add(Me.Label368)
        Me.Panel30.Controls.Add(Me.Label367)
        Me.Panel30.Controls.Add(Me.Label360)
        Me.Panel30.Controls.Add(Me.Label359)
        Me.Panel30.Controls.Add(Me.TextBox333)
        Me.Panel30.Controls.Add(Me.Label358)
        Me.Panel30.Controls.Add(Me.Label363)
        Me.Panel30.Controls.Add(Me.Label362)
        Me.Panel30.Controls.Add(Me.Label361)
        Me.Panel30.Controls.Add(Me.Label354)
        Me.Panel30.Controls.Add(Me.Label353)
        Me.Panel30.Controls.Add(Me.TextBox329)
        Me.Panel30.Controls.Add(Me.Label352)
        Me.Panel30.Controls.Add(Me.Label357)
        Me.Panel30.Controls.Add(Me.Label356)
        Me.Panel30.Controls.Add(Me.Label355)
        Me.Panel30.Controls.Add(Me.Label348)
        Me.Panel30.Controls.Add(Me.Label347)
        Me.Panel30.Controls.Add(Me.TextBox325)
        Me.Panel30.Controls.Add(Me.Label345)
        Me.Panel30.Controls.Add(Me.Label346)
        Me.Panel30.Controls.Add(Me.Label351)
        Me.Panel30.Controls.Add(Me.Label350)
        Me.Panel30.Controls.Add(Me.Label349)
        Me.Panel30.Controls.Add(Me.Label341)
        Me.Panel30.Controls.Add(Me.Label340)
        Me.Panel30.Controls.Add(Me.TextBox320)
        Me.Panel30.Controls.Add(Me.Label339)
        Me.Panel30.Controls.Add(Me.Label344)
        Me.Panel30.Controls.Add(Me.Label343)
        Me.Panel30.Controls.Add(Me.Label342)
        Me.Panel30.Controls.Add(Me.Label335)
        Me.Panel30.Controls.Add(Me.Label334)
        Me.Panel30.Controls.Add(Me.TextBox316)
        Me.Panel30.Controls.Add(Me.Label333)
        Me.Panel30.Controls.Add(Me.Label338)
        Me.Panel30.Controls.Add(Me.Label337)
        Me.Panel30.Controls.Add(Me.Label336)
        Me.Panel30.Controls.Add(Me.Label329)
        Me.Panel30.Controls.Add(Me.Label328)
        Me.Panel30.Controls.Add(Me.TextBox312)
        Me.Panel30.Controls.Add(Me.Label327)
        Me.Panel30.Controls.Add(Me.Label332)
        Me.Panel30.Controls.Add(Me.Label331)
        Me.Panel30.Controls.Add(Me.Label330)
        Me.Panel30.Controls.Add(Me.Label318)
        Me.Panel30.Controls.Add(Me.Label323)
        Me.Panel30.Controls.Add(Me.Label322)
        Me.Panel30.Controls.Add(Me.Label317)
        Me.Panel30.Controls.Add(Me.Label320)
        Me.Panel30.Controls.Add(Me.Label445)
        Me.Panel30.Controls.Add(Me.CheckBox1318)
        Me.Panel30.Controls.Add(Me.Label302)
        Me.Panel30.Controls.Add(Me.Label300idx)
        Me.Panel30.Controls.Add(Me.Label305)
        Me.Panel30.Controls.Add(Me.ComboBox304)
        Me.Panel30.Controls.Add(Me.Label319)
        Me.Panel30.Controls.Add(Me.Label314)
        Me.Panel30.Controls.Add(Me.Label312)
        Me.Panel30.Controls.Add(Me.TextBox413)
        Me.Panel30.Controls.Add(Me.Label480)
        Me.Panel30.Controls.Add(Me.TextBox412)
        Me.Panel30.Controls.Add(Me.Label479)
        Me.Panel30.Controls.Add(Me.PictureBox308)
        Me.Panel30.Controls.Add(Me.PictureBox307)
        Me.Panel30.Controls.Add(Me.Button301)
        Me.Panel30.Controls.Add(Me.PictureBox306)
        Me.Panel30.Controls.Add(Me.Label321)
        Me.Panel30.Controls.Add(Me.Label326)
        Me.Panel30.Controls.Add(Me.Label325)
        Me.Panel30.Controls.Add(Me.Label324)
        Me.Panel30.Controls.Add(Me.Label316)
        Me.Panel30.Controls.Add(Me.Label315)
        Me.Panel30.Controls.Add(Me.Label313)
        Me.Panel30.Controls.Add(Me.Label310)
        Me.Panel30.Controls.Add(Me.Label311)
        Me.Panel30.Controls.Add(Me.PictureBox305)
        Me.Panel30.Controls.Add(Me.ComboBox303)
        Me.Panel30.Controls.Add(Me.Label308)
        Me.Panel30.Controls.Add(Me.Label307)
        Me.Panel30.Controls.Add(Me.PictureBox304)
        Me.Panel30.Controls.Add(Me.CheckBox1317)
        Me.Panel30.Controls.Add(Me.CheckBox1316)
        Me.Panel30.Controls.Add(Me.Label306)
        Me.Panel30.Controls.Add(Me.PictureBox303)
        Me.Panel30.Controls.Add(Me.PictureBox302)
        Me.Panel30.Controls.Add(Me.TextBox301)
        Me.Panel30.Controls.Add(Me.PictureBox301)
        Me.Panel30.Controls.Add(Me.Label304)
        Me.Panel30.Controls.Add(Me.Label303)
        Me.Panel30.Controls.Add(Me.Label301)
        Me.Panel30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel30.Location = New System.Drawing.Point(0, 60)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(672, 492)
        Me.Panel30.TabIndex = 30000
        '
        'ComboBox389
        '
        Me.ComboBox389.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox389.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox389.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea5403"))
        Me.ComboBox389.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox389.Location = New System.Drawing.Point(196, 724)
        Me.ComboBox389.MaxLength = 9
        Me.ComboBox389.Name = "ComboBox389"
        Me.ComboBox389.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox389.TabIndex = 389
        '
        'DataView73_1
        '
        Me.DataView73_1.Table = Me.dsShinseikun._Table73_1
        '
        'ComboBox385
        '
        Me.ComboBox385.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox385.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox385.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea5303"))
        Me.ComboBox385.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox385.Location = New System.Drawing.Point(196, 704)
        Me.ComboBox385.MaxLength = 9
        Me.ComboBox385.Name = "ComboBox385"
        Me.ComboBox385.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox385.TabIndex = 385
        '
        'ComboBox381
        '
        Me.ComboBox381.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox381.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox381.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea5203"))
        Me.ComboBox381.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox381.Location = New System.Drawing.Point(196, 684)
        Me.ComboBox381.MaxLength = 9
        Me.ComboBox381.Name = "ComboBox381"
        Me.ComboBox381.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox381.TabIndex = 381
        '
        'ComboBox377
        '
        Me.ComboBox377.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox377.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox377.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea5103"))
        Me.ComboBox377.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox377.Location = New System.Drawing.Point(196, 664)
        Me.ComboBox377.MaxLength = 9
        Me.ComboBox377.Name = "ComboBox377"
        Me.ComboBox377.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox377.TabIndex = 377
        '
        'ComboBox372
        '
        Me.ComboBox372.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox372.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox372.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea4403"))
        Me.ComboBox372.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox372.Location = New System.Drawing.Point(196, 644)
        Me.ComboBox372.MaxLength = 9
        Me.ComboBox372.Name = "ComboBox372"
        Me.ComboBox372.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox372.TabIndex = 372
        '
        'ComboBox368
        '
        Me.ComboBox368.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox368.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox368.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea4303"))
        Me.ComboBox368.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox368.Location = New System.Drawing.Point(196, 624)
        Me.ComboBox368.MaxLength = 9
        Me.ComboBox368.Name = "ComboBox368"
        Me.ComboBox368.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox368.TabIndex = 368
        '
        'ComboBox364
        '
        Me.ComboBox364.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox364.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox364.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea4203"))
        Me.ComboBox364.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox364.Location = New System.Drawing.Point(196, 604)
        Me.ComboBox364.MaxLength = 9
        Me.ComboBox364.Name = "ComboBox364"
        Me.ComboBox364.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox364.TabIndex = 364
        '
        'ComboBox360
        '
        Me.ComboBox360.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox360.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox360.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea4103"))
        Me.ComboBox360.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox360.Location = New System.Drawing.Point(196, 584)
        Me.ComboBox360.MaxLength = 9
        Me.ComboBox360.Name = "ComboBox360"
        Me.ComboBox360.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox360.TabIndex = 360
        '
        'ComboBox355
        '
        Me.ComboBox355.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox355.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox355.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea3403"))
        Me.ComboBox355.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox355.Location = New System.Drawing.Point(196, 564)
        Me.ComboBox355.MaxLength = 9
        Me.ComboBox355.Name = "ComboBox355"
        Me.ComboBox355.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox355.TabIndex = 355
        '
        'DataView73
        '
        Me.DataView73.Table = Me.dsShinseikun.Table73
        '
        'ComboBox351
        '
        Me.ComboBox351.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox351.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox351.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea3303"))
        Me.ComboBox351.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox351.Location = New System.Drawing.Point(196, 544)
        Me.ComboBox351.MaxLength = 9
        Me.ComboBox351.Name = "ComboBox351"
        Me.ComboBox351.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox351.TabIndex = 351
        '
        'ComboBox347
        '
        Me.ComboBox347.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox347.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox347.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea3203"))
        Me.ComboBox347.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox347.Location = New System.Drawing.Point(196, 524)
        Me.ComboBox347.MaxLength = 9
        Me.ComboBox347.Name = "ComboBox347"
        Me.ComboBox347.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox347.TabIndex = 347
        '
        'ComboBox343
        '
        Me.ComboBox343.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox343.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox343.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea3103"))
        Me.ComboBox343.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox343.Location = New System.Drawing.Point(196, 504)
        Me.ComboBox343.MaxLength = 9
        Me.ComboBox343.Name = "ComboBox343"
        Me.ComboBox343.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox343.TabIndex = 343
        '
        'ComboBox338
        '
        Me.ComboBox338.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox338.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox338.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea2403"))
        Me.ComboBox338.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox338.Location = New System.Drawing.Point(196, 484)
        Me.ComboBox338.MaxLength = 9
        Me.ComboBox338.Name = "ComboBox338"
        Me.ComboBox338.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox338.TabIndex = 338
        '
        'ComboBox334
        '
        Me.ComboBox334.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox334.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox334.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea2303"))
        Me.ComboBox334.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox334.Location = New System.Drawing.Point(196, 464)
        Me.ComboBox334.MaxLength = 9
        Me.ComboBox334.Name = "ComboBox334"
        Me.ComboBox334.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox334.TabIndex = 334
        '
        'ComboBox330
        '
        Me.ComboBox330.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox330.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox330.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea2203"))
        Me.ComboBox330.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox330.Location = New System.Drawing.Point(196, 444)
        Me.ComboBox330.MaxLength = 9
        Me.ComboBox330.Name = "ComboBox330"
        Me.ComboBox330.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox330.TabIndex = 330
        '
        'ComboBox326
        '
        Me.ComboBox326.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox326.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox326.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea2103"))
        Me.ComboBox326.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox326.Location = New System.Drawing.Point(196, 424)
        Me.ComboBox326.MaxLength = 9
        Me.ComboBox326.Name = "ComboBox326"
        Me.ComboBox326.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox326.TabIndex = 326
        '
        'ComboBox321
        '
        Me.ComboBox321.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox321.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox321.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea1403"))
        Me.ComboBox321.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox321.Location = New System.Drawing.Point(196, 404)
        Me.ComboBox321.MaxLength = 9
        Me.ComboBox321.Name = "ComboBox321"
        Me.ComboBox321.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox321.TabIndex = 321
        '
        'ComboBox317
        '
        Me.ComboBox317.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox317.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox317.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea1303"))
        Me.ComboBox317.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox317.Location = New System.Drawing.Point(196, 384)
        Me.ComboBox317.MaxLength = 9
        Me.ComboBox317.Name = "ComboBox317"
        Me.ComboBox317.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox317.TabIndex = 317
        '
        'ComboBox313
        '
        Me.ComboBox313.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox313.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox313.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea1203"))
        Me.ComboBox313.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox313.Location = New System.Drawing.Point(196, 364)
        Me.ComboBox313.MaxLength = 9
        Me.ComboBox313.Name = "ComboBox313"
        Me.ComboBox313.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox313.TabIndex = 313
        '
        'ComboBox309
        '
        Me.ComboBox309.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox309.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox309.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea1103"))
        Me.ComboBox309.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox309.Location = New System.Drawing.Point(196, 344)
        Me.ComboBox309.MaxLength = 9
        Me.ComboBox309.Name = "ComboBox309"
        Me.ComboBox309.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox309.TabIndex = 309
        '
        'Number1321
        '
        Me.Number1321.BackColor = System.Drawing.Color.White
        Me.Number1321.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1321.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1321.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number1321.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1321.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1321.Location = New System.Drawing.Point(526, 344)
        Me.Number1321.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1321.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1321.Name = "Number1321"
        Me.Number1321.ReadOnly = True
        Me.Number1321.Size = New System.Drawing.Size(80, 20)
        Me.Number1321.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number1321.TabIndex = 0
        Me.Number1321.TabStop = False
        Me.Number1321.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.Number1321.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.Number1321.Value = Nothing
        '
        'Number311
        '
        Me.Number311.BackColor = System.Drawing.Color.LightCyan
        Me.Number311.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number311.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea1105"))
        Me.Number311.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number311.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number311.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number311.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number311.Location = New System.Drawing.Point(424, 344)
        Me.Number311.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number311.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number311.Name = "Number311"
        Me.Number311.Size = New System.Drawing.Size(80, 20)
        Me.Number311.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number311.TabIndex = 311
        Me.Number311.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.Number311.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.Number311.Value = Nothing
        '
        'Number310
        '
        Me.Number310.BackColor = System.Drawing.Color.LightCyan
        Me.Number310.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number310.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea1104"))
        Me.Number310.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number310.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number310.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number310.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number310.Location = New System.Drawing.Point(322, 344)
        Me.Number310.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number310.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number310.Name = "Number310"
        Me.Number310.Size = New System.Drawing.Size(80, 20)
        Me.Number310.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number310.TabIndex = 310
        Me.Number310.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.Number310.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.Number310.Value = Nothing
        '
        'ComboBox307
        '
        Me.ComboBox307.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox307.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox307.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea1101"))
        Me.ComboBox307.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox307.Location = New System.Drawing.Point(44, 344)
        Me.ComboBox307.MaxLength = 2
        Me.ComboBox307.Name = "ComboBox307"
        Me.ComboBox307.Size = New System.Drawing.Size(44, 21)
        Me.ComboBox307.TabIndex = 307
        '
        'TextBox308
        '
        Me.TextBox308.BackColor = System.Drawing.Color.White
        Me.TextBox308.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox308.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea1102"))
        Me.TextBox308.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox308.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox308.Location = New System.Drawing.Point(124, 344)
        Me.TextBox308.MaxLength = 5
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.ReadOnly = True
        Me.TextBox308.Size = New System.Drawing.Size(48, 20)
        Me.TextBox308.TabIndex = 0
        Me.TextBox308.TabStop = False
        Me.TextBox308.Text = ""
        Me.TextBox308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Number1345
        '
        Me.Number1345.BackColor = System.Drawing.Color.White
        Me.Number1345.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1345.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1345.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number1345.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1345.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1345.Location = New System.Drawing.Point(526, 864)
        Me.Number1345.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1345.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1345.Name = "Number1345"
        Me.Number1345.ReadOnly = True
        Me.Number1345.Size = New System.Drawing.Size(80, 20)
        Me.Number1345.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number1345.TabIndex = 0
        Me.Number1345.TabStop = False
        Me.Number1345.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.Number1345.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.Number1345.Value = Nothing
        '
        'Number411
        '
        Me.Number411.BackColor = System.Drawing.Color.LightCyan
        Me.Number411.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number411.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea6504"))
        Me.Number411.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number411.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number411.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number411.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number411.Location = New System.Drawing.Point(424, 864)
        Me.Number411.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number411.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number411.Name = "Number411"
        Me.Number411.Size = New System.Drawing.Size(80, 20)
        Me.Number411.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number411.TabIndex = 411
        Me.Number411.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.Number411.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.Number411.Value = Nothing
        '
        'Number410
        '
        Me.Number410.BackColor = System.Drawing.Color.LightCyan
        Me.Number410.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number410.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea6503"))
        Me.Number410.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number410.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number410.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number410.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number410.Location = New System.Drawing.Point(322, 864)
        Me.Number410.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number410.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number410.Name = "Number410"
        Me.Number410.Size = New System.Drawing.Size(80, 20)
        Me.Number410.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number410.TabIndex = 410
        Me.Number410.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.Number410.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.Number410.Value = Nothing
        '
        'Number1344
        '
        Me.Number1344.BackColor = System.Drawing.Color.White
        Me.Number1344.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1344.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1344.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number1344.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1344.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1344.Location = New System.Drawing.Point(526, 844)
        Me.Number1344.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1344.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1344.Name = "Number1344"
        Me.Number1344.ReadOnly = True
        Me.Number1344.Size = New System.Drawing.Size(80, 20)
        Me.Number1344.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number1344.TabIndex = 0
        Me.Number1344.TabStop = False
        Me.Number1344.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.Number1344.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.Number1344.Value = Nothing
        '
        'Number407
        '
        Me.Number407.BackColor = System.Drawing.Color.LightCyan
        Me.Number407.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number407.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea6404"))
        Me.Number407.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number407.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number407.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number407.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number407.Location = New System.Drawing.Point(424, 844)
        Me.Number407.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number407.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number407.Name = "Number407"
        Me.Number407.Size = New System.Drawing.Size(80, 20)
        Me.Number407.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number407.TabIndex = 407
        Me.Number407.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.Number407.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.Number407.Value = Nothing
        '
        'Number406
        '
        Me.Number406.BackColor = System.Drawing.Color.LightCyan
        Me.Number406.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number406.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea6403"))
        Me.Number406.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number406.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number406.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number406.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number406.Location = New System.Drawing.Point(322, 844)
        Me.Number406.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number406.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number406.Name = "Number406"
    End Sub

End Class
