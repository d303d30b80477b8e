Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        'Number328
        '
        Me.Number328.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number328.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number328.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number328.Location = New System.Drawing.Point(424, 424)
        Me.Number328.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number328.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number328.Name = "Number328"
        Me.Number328.Size = New System.Drawing.Size(80, 20)
        Me.Number328.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number328.TabIndex = 328
        Me.Number328.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number328.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number328.Value = Nothing
        '
        'Number327
        '
        Me.Number327.BackColor = System.Drawing.Color.LightCyan
        Me.Number327.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number327.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea2104"))
        Me.Number327.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number327.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number327.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number327.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number327.Location = New System.Drawing.Point(322, 424)
        Me.Number327.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number327.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number327.Name = "Number327"
        Me.Number327.Size = New System.Drawing.Size(80, 20)
        Me.Number327.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number327.TabIndex = 327
        Me.Number327.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number327.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number327.Value = Nothing
        '
        'Number1324
        '
        Me.Number1324.BackColor = System.Drawing.Color.White
        Me.Number1324.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1324.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1324.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1324.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1324.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1324.Location = New System.Drawing.Point(526, 404)
        Me.Number1324.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1324.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1324.Name = "Number1324"
        Me.Number1324.ReadOnly = True
        Me.Number1324.Size = New System.Drawing.Size(80, 20)
        Me.Number1324.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1324.TabIndex = 0
        Me.Number1324.TabStop = False
        Me.Number1324.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1324.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1324.Value = Nothing
        '
        'Number323
        '
        Me.Number323.BackColor = System.Drawing.Color.LightCyan
        Me.Number323.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number323.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea1405"))
        Me.Number323.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number323.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number323.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number323.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number323.Location = New System.Drawing.Point(424, 404)
        Me.Number323.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number323.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number323.Name = "Number323"
        Me.Number323.Size = New System.Drawing.Size(80, 20)
        Me.Number323.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number323.TabIndex = 323
        Me.Number323.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number323.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number323.Value = Nothing
        '
        'Number322
        '
        Me.Number322.BackColor = System.Drawing.Color.LightCyan
        Me.Number322.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number322.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea1404"))
        Me.Number322.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number322.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number322.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number322.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number322.Location = New System.Drawing.Point(322, 404)
        Me.Number322.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number322.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number322.Name = "Number322"
        Me.Number322.Size = New System.Drawing.Size(80, 20)
        Me.Number322.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number322.TabIndex = 322
        Me.Number322.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number322.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number322.Value = Nothing
        '
        'Number1323
        '
        Me.Number1323.BackColor = System.Drawing.Color.White
        Me.Number1323.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1323.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1323.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1323.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1323.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1323.Location = New System.Drawing.Point(526, 384)
        Me.Number1323.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1323.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1323.Name = "Number1323"
        Me.Number1323.ReadOnly = True
        Me.Number1323.Size = New System.Drawing.Size(80, 20)
        Me.Number1323.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1323.TabIndex = 0
        Me.Number1323.TabStop = False
        Me.Number1323.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1323.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1323.Value = Nothing
        '
        'Number319
        '
        Me.Number319.BackColor = System.Drawing.Color.LightCyan
        Me.Number319.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number319.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea1305"))
        Me.Number319.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number319.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number319.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number319.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number319.Location = New System.Drawing.Point(424, 384)
        Me.Number319.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number319.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number319.Name = "Number319"
        Me.Number319.Size = New System.Drawing.Size(80, 20)
        Me.Number319.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number319.TabIndex = 319
        Me.Number319.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number319.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number319.Value = Nothing
        '
        'Number318
        '
        Me.Number318.BackColor = System.Drawing.Color.LightCyan
        Me.Number318.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number318.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea1304"))
        Me.Number318.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number318.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number318.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number318.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number318.Location = New System.Drawing.Point(322, 384)
        Me.Number318.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number318.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number318.Name = "Number318"
        Me.Number318.Size = New System.Drawing.Size(80, 20)
        Me.Number318.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number318.TabIndex = 318
        Me.Number318.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number318.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number318.Value = Nothing
        '
        'Number1322
        '
        Me.Number1322.BackColor = System.Drawing.Color.White
        Me.Number1322.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1322.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1322.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1322.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1322.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1322.Location = New System.Drawing.Point(526, 364)
        Me.Number1322.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1322.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1322.Name = "Number1322"
        Me.Number1322.ReadOnly = True
        Me.Number1322.Size = New System.Drawing.Size(80, 20)
        Me.Number1322.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1322.TabIndex = 0
        Me.Number1322.TabStop = False
        Me.Number1322.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1322.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1322.Value = Nothing
        '
        'Number315
        '
        Me.Number315.BackColor = System.Drawing.Color.LightCyan
        Me.Number315.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number315.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea1205"))
        Me.Number315.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number315.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number315.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number315.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number315.Location = New System.Drawing.Point(424, 364)
        Me.Number315.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number315.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number315.Name = "Number315"
        Me.Number315.Size = New System.Drawing.Size(80, 20)
        Me.Number315.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number315.TabIndex = 315
        Me.Number315.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number315.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number315.Value = Nothing
        '
        'Number314
        '
        Me.Number314.BackColor = System.Drawing.Color.LightCyan
        Me.Number314.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number314.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea1204"))
        Me.Number314.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number314.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number314.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number314.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number314.Location = New System.Drawing.Point(322, 364)
        Me.Number314.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number314.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number314.Name = "Number314"
        Me.Number314.Size = New System.Drawing.Size(80, 20)
        Me.Number314.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number314.TabIndex = 314
        Me.Number314.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number314.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number314.Value = Nothing
        '
        'Number1341
        '
        Me.Number1341.BackColor = System.Drawing.Color.White
        Me.Number1341.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1341.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1341.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1341.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1341.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1341.Location = New System.Drawing.Point(526, 784)
        Me.Number1341.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1341.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1341.Name = "Number1341"
        Me.Number1341.ReadOnly = True
        Me.Number1341.Size = New System.Drawing.Size(80, 20)
        Me.Number1341.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1341.TabIndex = 0
        Me.Number1341.TabStop = False
        Me.Number1341.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1341.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1341.Value = Nothing
        '
        'Number395
        '
        Me.Number395.BackColor = System.Drawing.Color.LightCyan
        Me.Number395.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number395.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea6104"))
        Me.Number395.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number395.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number395.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number395.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number395.Location = New System.Drawing.Point(424, 784)
        Me.Number395.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number395.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number395.Name = "Number395"
        Me.Number395.Size = New System.Drawing.Size(80, 20)
        Me.Number395.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number395.TabIndex = 395
        Me.Number395.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number395.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number395.Value = Nothing
        '
        'Number394
        '
        Me.Number394.BackColor = System.Drawing.Color.LightCyan
        Me.Number394.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number394.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea6103"))
        Me.Number394.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number394.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number394.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number394.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number394.Location = New System.Drawing.Point(322, 784)
        Me.Number394.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number394.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number394.Name = "Number394"
        Me.Number394.Size = New System.Drawing.Size(80, 20)
        Me.Number394.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number394.TabIndex = 394
        Me.Number394.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number394.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number394.Value = Nothing
        '
        'Number306
        '
        Me.Number306.BackColor = System.Drawing.Color.LightCyan
        Me.Number306.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number306.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "HeightEavesMax"))
        Me.Number306.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number306.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number306.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number306.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number306.Location = New System.Drawing.Point(224, 248)
        Me.Number306.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Number306.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number306.Name = "Number306"
        Me.Number306.Size = New System.Drawing.Size(80, 20)
        Me.Number306.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number306.TabIndex = 306
        Me.Number306.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number306.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number306.Value = Nothing
        '
        'Number305
        '
        Me.Number305.BackColor = System.Drawing.Color.LightCyan
        Me.Number305.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number305.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "HeightMax"))
        Me.Number305.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number305.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number305.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number305.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number305.Location = New System.Drawing.Point(224, 228)
        Me.Number305.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Number305.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number305.Name = "Number305"
        Me.Number305.Size = New System.Drawing.Size(80, 20)
        Me.Number305.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number305.TabIndex = 305
        Me.Number305.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number305.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number305.Value = Nothing
        '
        'ListBox1301
        '
        Me.ListBox1301.ContextMenu = Me.ContextMenu2
        Me.ListBox1301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1301.DataSource = Me.dsShinsei
        Me.ListBox1301.DisplayMember = "ShareTBL10.Structure"
        Me.ListBox1301.Location = New System.Drawing.Point(640, 56)
        Me.ListBox1301.Name = "ListBox1301"
        Me.ListBox1301.Size = New System.Drawing.Size(200, 134)
        Me.ListBox1301.TabIndex = 0
        Me.ListBox1301.TabStop = False
        Me.ListBox1301.Visible = False
        '
        'CheckBox1315
        '
        Me.CheckBox1315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1315.Location = New System.Drawing.Point(448, 120)
        Me.CheckBox1315.Name = "CheckBox1315"
        Me.CheckBox1315.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox1315.TabIndex = 1315
        Me.CheckBox1315.TabStop = False
        Me.CheckBox1315.Text = "用途変更"
        '
        'CheckBox1311
        '
        Me.CheckBox1311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1311.Location = New System.Drawing.Point(128, 120)
        Me.CheckBox1311.Name = "CheckBox1311"
        Me.CheckBox1311.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1311.TabIndex = 1311
        Me.CheckBox1311.TabStop = False
        Me.CheckBox1311.Text = "新築"
        '
        'CheckBox1314
        '
        Me.CheckBox1314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1314.Location = New System.Drawing.Point(368, 120)
        Me.CheckBox1314.Name = "CheckBox1314"
        Me.CheckBox1314.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1314.TabIndex = 1314
        Me.CheckBox1314.TabStop = False
        Me.CheckBox1314.Text = "移転"
        '
        'CheckBox1313
        '
        Me.CheckBox1313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1313.Location = New System.Drawing.Point(288, 120)
        Me.CheckBox1313.Name = "CheckBox1313"
        Me.CheckBox1313.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1313.TabIndex = 1313
        Me.CheckBox1313.TabStop = False
        Me.CheckBox1313.Text = "改築"
        '
        'CheckBox1312
        '
        Me.CheckBox1312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1312.Location = New System.Drawing.Point(208, 120)
        Me.CheckBox1312.Name = "CheckBox1312"
        Me.CheckBox1312.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1312.TabIndex = 1312
        Me.CheckBox1312.TabStop = False
        Me.CheckBox1312.Text = "増築"
        '
        'ComboBox409
        '
        Me.ComboBox409.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox409.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox409.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea6502"))
        Me.ComboBox409.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox409.Location = New System.Drawing.Point(196, 864)
        Me.ComboBox409.MaxLength = 9
        Me.ComboBox409.Name = "ComboBox409"
        Me.ComboBox409.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox409.TabIndex = 409
        '
        'ComboBox405
        '
        Me.ComboBox405.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox405.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox405.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea6402"))
        Me.ComboBox405.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox405.Location = New System.Drawing.Point(196, 844)
        Me.ComboBox405.MaxLength = 9
        Me.ComboBox405.Name = "ComboBox405"
        Me.ComboBox405.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox405.TabIndex = 405
        '
        'ComboBox401
        '
        Me.ComboBox401.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox401.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox401.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea6302"))
        Me.ComboBox401.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox401.Location = New System.Drawing.Point(196, 824)
        Me.ComboBox401.MaxLength = 9
        Me.ComboBox401.Name = "ComboBox401"
        Me.ComboBox401.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox401.TabIndex = 401
        '
        'ComboBox397
        '
        Me.ComboBox397.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox397.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox397.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea6202"))
        Me.ComboBox397.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox397.Location = New System.Drawing.Point(196, 804)
        Me.ComboBox397.MaxLength = 9
        Me.ComboBox397.Name = "ComboBox397"
        Me.ComboBox397.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox397.TabIndex = 397
        '
        'ComboBox393
        '
        Me.ComboBox393.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox393.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox393.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea6102"))
        Me.ComboBox393.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox393.Location = New System.Drawing.Point(196, 784)
        Me.ComboBox393.MaxLength = 9
        Me.ComboBox393.Name = "ComboBox393"
        Me.ComboBox393.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox393.TabIndex = 393
        '
        'ComboBox375
        '
        Me.ComboBox375.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox375.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox375.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea5101"))
        Me.ComboBox375.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox375.Location = New System.Drawing.Point(44, 664)
        Me.ComboBox375.MaxLength = 2
        Me.ComboBox375.Name = "ComboBox375"
        Me.ComboBox375.Size = New System.Drawing.Size(44, 21)
        Me.ComboBox375.TabIndex = 375
        '
        'ComboBox358
        '
        Me.ComboBox358.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox358.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox358.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea4101"))
        Me.ComboBox358.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox358.Location = New System.Drawing.Point(44, 584)
        Me.ComboBox358.MaxLength = 2
        Me.ComboBox358.Name = "ComboBox358"
        Me.ComboBox358.Size = New System.Drawing.Size(44, 21)
        Me.ComboBox358.TabIndex = 358
        '
        'ComboBox341
        '
        Me.ComboBox341.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox341.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox341.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea3101"))
        Me.ComboBox341.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox341.Location = New System.Drawing.Point(44, 504)
        Me.ComboBox341.MaxLength = 2
        Me.ComboBox341.Name = "ComboBox341"
        Me.ComboBox341.Size = New System.Drawing.Size(44, 21)
        Me.ComboBox341.TabIndex = 341
        '
        'ComboBox324
        '
        Me.ComboBox324.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox324.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox324.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73, "FloorArea2101"))
        Me.ComboBox324.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox324.Location = New System.Drawing.Point(44, 424)
        Me.ComboBox324.MaxLength = 2
        Me.ComboBox324.Name = "ComboBox324"
        Me.ComboBox324.Size = New System.Drawing.Size(44, 21)
        Me.ComboBox324.TabIndex = 324
        '
        'Label400number
        '
        Me.Label400number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "Number"))
        Me.Label400number.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label400number.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label400number.Location = New System.Drawing.Point(128, 8)
        Me.Label400number.Name = "Label400number"
        Me.Label400number.Size = New System.Drawing.Size(16, 13)
        Me.Label400number.TabIndex = 0
        Me.Label400number.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label400idx
        '
        Me.Label400idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "HousingID"))
        Me.Label400idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label400idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label400idx.Location = New System.Drawing.Point(104, 8)
        Me.Label400idx.Name = "Label400idx"
        Me.Label400idx.Size = New System.Drawing.Size(16, 13)
        Me.Label400idx.TabIndex = 0
        Me.Label400idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label475
        '
        Me.Label475.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label475.Location = New System.Drawing.Point(300, 864)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(22, 20)
        Me.Label475.TabIndex = 0
        Me.Label475.Text = "） （"
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label474
        '
        Me.Label474.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label474.Location = New System.Drawing.Point(174, 864)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(22, 20)
        Me.Label474.TabIndex = 0
        Me.Label474.Text = "） （"
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox408
        '
        Me.TextBox408.BackColor = System.Drawing.Color.White
        Me.TextBox408.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox408.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea6501"))
        Me.TextBox408.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox408.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox408.Location = New System.Drawing.Point(124, 864)
        Me.TextBox408.MaxLength = 5
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.ReadOnly = True
        Me.TextBox408.Size = New System.Drawing.Size(48, 20)
        Me.TextBox408.TabIndex = 0
        Me.TextBox408.TabStop = False
        Me.TextBox408.Text = ""
        Me.TextBox408.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label473
        '
        Me.Label473.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label473.Location = New System.Drawing.Point(112, 864)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(8, 20)
        Me.Label473.TabIndex = 0
        Me.Label473.Text = "（"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label478
        '
        Me.Label478.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label478.Location = New System.Drawing.Point(608, 864)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(10, 20)
        Me.Label478.TabIndex = 0
        Me.Label478.Text = "）"
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label477
        '
        Me.Label477.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label477.Location = New System.Drawing.Point(504, 864)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(22, 20)
        Me.Label477.TabIndex = 0
        Me.Label477.Text = "） （"
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label476
        '
        Me.Label476.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label476.Location = New System.Drawing.Point(402, 864)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(22, 20)
        Me.Label476.TabIndex = 0
        Me.Label476.Text = "） （"
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label469
        '
        Me.Label469.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label469.Location = New System.Drawing.Point(300, 844)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(22, 20)
        Me.Label469.TabIndex = 0
        Me.Label469.Text = "） （"
        Me.Label469.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label468
        '
        Me.Label468.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label468.Location = New System.Drawing.Point(174, 844)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(22, 20)
        Me.Label468.TabIndex = 0
        Me.Label468.Text = "） （"
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox404
        '
        Me.TextBox404.BackColor = System.Drawing.Color.White
        Me.TextBox404.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox404.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea6401"))
    End Sub
End Class
