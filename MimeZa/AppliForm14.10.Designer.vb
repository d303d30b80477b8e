Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        'Number366
        Me.Number366.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number366.Value = Nothing
        'Number365
        Me.Number365.BackColor = System.Drawing.Color.LightCyan
        Me.Number365.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number365.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea4204"))
        Me.Number365.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number365.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number365.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number365.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number365.Location = New System.Drawing.Point(322, 604)
        Me.Number365.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number365.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number365.Name = "Number365"
        Me.Number365.Size = New System.Drawing.Size(80, 20)
        Me.Number365.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number365.TabIndex = 365
        Me.Number365.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number365.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number365.Value = Nothing
        'Number1333
        Me.Number1333.BackColor = System.Drawing.Color.White
        Me.Number1333.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1333.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1333.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1333.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1333.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1333.Location = New System.Drawing.Point(526, 584)
        Me.Number1333.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1333.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1333.Name = "Number1333"
        Me.Number1333.ReadOnly = True
        Me.Number1333.Size = New System.Drawing.Size(80, 20)
        Me.Number1333.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1333.TabIndex = 0
        Me.Number1333.TabStop = False
        Me.Number1333.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1333.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1333.Value = Nothing
        'Number362
        Me.Number362.BackColor = System.Drawing.Color.LightCyan
        Me.Number362.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number362.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea4105"))
        Me.Number362.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number362.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number362.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number362.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number362.Location = New System.Drawing.Point(424, 584)
        Me.Number362.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number362.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number362.Name = "Number362"
        Me.Number362.Size = New System.Drawing.Size(80, 20)
        Me.Number362.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number362.TabIndex = 362
        Me.Number362.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number362.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number362.Value = Nothing
        'Number361
        Me.Number361.BackColor = System.Drawing.Color.LightCyan
        Me.Number361.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number361.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea4104"))
        Me.Number361.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number361.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number361.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number361.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number361.Location = New System.Drawing.Point(322, 584)
        Me.Number361.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number361.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number361.Name = "Number361"
        Me.Number361.Size = New System.Drawing.Size(80, 20)
        Me.Number361.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number361.TabIndex = 361
        Me.Number361.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number361.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number361.Value = Nothing
        'Number1332
        Me.Number1332.BackColor = System.Drawing.Color.White
        Me.Number1332.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1332.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1332.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1332.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1332.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1332.Location = New System.Drawing.Point(526, 564)
        Me.Number1332.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1332.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1332.Name = "Number1332"
        Me.Number1332.ReadOnly = True
        Me.Number1332.Size = New System.Drawing.Size(80, 20)
        Me.Number1332.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1332.TabIndex = 0
        Me.Number1332.TabStop = False
        Me.Number1332.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1332.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1332.Value = Nothing
        'Number357
        Me.Number357.BackColor = System.Drawing.Color.LightCyan
        Me.Number357.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number357.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea3405"))
        Me.Number357.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number357.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number357.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number357.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number357.Location = New System.Drawing.Point(424, 564)
        Me.Number357.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number357.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number357.Name = "Number357"
        Me.Number357.Size = New System.Drawing.Size(80, 20)
        Me.Number357.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number357.TabIndex = 357
        Me.Number357.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number357.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number357.Value = Nothing
        'Number356
        Me.Number356.BackColor = System.Drawing.Color.LightCyan
        Me.Number356.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number356.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea3404"))
        Me.Number356.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number356.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number356.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number356.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number356.Location = New System.Drawing.Point(322, 564)
        Me.Number356.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number356.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number356.Name = "Number356"
        Me.Number356.Size = New System.Drawing.Size(80, 20)
        Me.Number356.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number356.TabIndex = 356
        Me.Number356.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number356.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number356.Value = Nothing
        'Number1331
        Me.Number1331.BackColor = System.Drawing.Color.White
        Me.Number1331.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1331.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1331.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1331.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1331.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1331.Location = New System.Drawing.Point(526, 544)
        Me.Number1331.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1331.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1331.Name = "Number1331"
        Me.Number1331.ReadOnly = True
        Me.Number1331.Size = New System.Drawing.Size(80, 20)
        Me.Number1331.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1331.TabIndex = 0
        Me.Number1331.TabStop = False
        Me.Number1331.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1331.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1331.Value = Nothing
        'Number353
        Me.Number353.BackColor = System.Drawing.Color.LightCyan
        Me.Number353.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number353.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea3305"))
        Me.Number353.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number353.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number353.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number353.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number353.Location = New System.Drawing.Point(424, 544)
        Me.Number353.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number353.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number353.Name = "Number353"
        Me.Number353.Size = New System.Drawing.Size(80, 20)
        Me.Number353.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number353.TabIndex = 353
        Me.Number353.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number353.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number353.Value = Nothing
        'Number352
        Me.Number352.BackColor = System.Drawing.Color.LightCyan
        Me.Number352.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number352.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea3304"))
        Me.Number352.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number352.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number352.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number352.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number352.Location = New System.Drawing.Point(322, 544)
        Me.Number352.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number352.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number352.Name = "Number352"
        Me.Number352.Size = New System.Drawing.Size(80, 20)
        Me.Number352.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number352.TabIndex = 352
        Me.Number352.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number352.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number352.Value = Nothing
        'Number1330
        Me.Number1330.BackColor = System.Drawing.Color.White
        Me.Number1330.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1330.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1330.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1330.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1330.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1330.Location = New System.Drawing.Point(526, 524)
        Me.Number1330.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1330.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1330.Name = "Number1330"
        Me.Number1330.ReadOnly = True
        Me.Number1330.Size = New System.Drawing.Size(80, 20)
        Me.Number1330.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1330.TabIndex = 0
        Me.Number1330.TabStop = False
        Me.Number1330.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1330.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1330.Value = Nothing
        'Number349
        Me.Number349.BackColor = System.Drawing.Color.LightCyan
        Me.Number349.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number349.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea3205"))
        Me.Number349.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number349.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number349.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number349.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number349.Location = New System.Drawing.Point(424, 524)
        Me.Number349.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number349.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number349.Name = "Number349"
        Me.Number349.Size = New System.Drawing.Size(80, 20)
        Me.Number349.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number349.TabIndex = 349
        Me.Number349.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number349.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number349.Value = Nothing
        'Number348
        Me.Number348.BackColor = System.Drawing.Color.LightCyan
        Me.Number348.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number348.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea3204"))
        Me.Number348.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number348.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number348.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number348.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number348.Location = New System.Drawing.Point(322, 524)
        Me.Number348.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number348.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number348.Name = "Number348"
        Me.Number348.Size = New System.Drawing.Size(80, 20)
        Me.Number348.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number348.TabIndex = 348
        Me.Number348.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number348.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number348.Value = Nothing
        'Number1329
        Me.Number1329.BackColor = System.Drawing.Color.White
        Me.Number1329.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1329.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1329.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1329.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1329.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1329.Location = New System.Drawing.Point(526, 504)
        Me.Number1329.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1329.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1329.Name = "Number1329"
        Me.Number1329.ReadOnly = True
        Me.Number1329.Size = New System.Drawing.Size(80, 20)
        Me.Number1329.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1329.TabIndex = 0
        Me.Number1329.TabStop = False
        Me.Number1329.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1329.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1329.Value = Nothing
        'Number345
        Me.Number345.BackColor = System.Drawing.Color.LightCyan
        Me.Number345.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number345.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea3105"))
        Me.Number345.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number345.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number345.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number345.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number345.Location = New System.Drawing.Point(424, 504)
        Me.Number345.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number345.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number345.Name = "Number345"
        Me.Number345.Size = New System.Drawing.Size(80, 20)
        Me.Number345.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number345.TabIndex = 345
        Me.Number345.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number345.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number345.Value = Nothing
        'Number344
        Me.Number344.BackColor = System.Drawing.Color.LightCyan
        Me.Number344.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number344.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea3104"))
        Me.Number344.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number344.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number344.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number344.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number344.Location = New System.Drawing.Point(322, 504)
        Me.Number344.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number344.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number344.Name = "Number344"
        Me.Number344.Size = New System.Drawing.Size(80, 20)
        Me.Number344.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number344.TabIndex = 344
        Me.Number344.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number344.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number344.Value = Nothing
        'Number1328
        Me.Number1328.BackColor = System.Drawing.Color.White
        Me.Number1328.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1328.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1328.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1328.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1328.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1328.Location = New System.Drawing.Point(526, 484)
        Me.Number1328.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1328.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1328.Name = "Number1328"
        Me.Number1328.ReadOnly = True
        Me.Number1328.Size = New System.Drawing.Size(80, 20)
        Me.Number1328.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1328.TabIndex = 0
        Me.Number1328.TabStop = False
        Me.Number1328.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1328.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1328.Value = Nothing
        'Number340
        Me.Number340.BackColor = System.Drawing.Color.LightCyan
        Me.Number340.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number340.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea2405"))
        Me.Number340.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number340.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number340.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number340.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number340.Location = New System.Drawing.Point(424, 484)
        Me.Number340.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number340.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number340.Name = "Number340"
        Me.Number340.Size = New System.Drawing.Size(80, 20)
        Me.Number340.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number340.TabIndex = 340
        Me.Number340.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number340.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number340.Value = Nothing
        'Number339
        Me.Number339.BackColor = System.Drawing.Color.LightCyan
        Me.Number339.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number339.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea2404"))
        Me.Number339.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number339.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number339.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number339.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number339.Location = New System.Drawing.Point(322, 484)
        Me.Number339.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number339.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number339.Name = "Number339"
        Me.Number339.Size = New System.Drawing.Size(80, 20)
        Me.Number339.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number339.TabIndex = 339
        Me.Number339.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number339.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number339.Value = Nothing
        'Number1327
        Me.Number1327.BackColor = System.Drawing.Color.White
        Me.Number1327.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1327.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1327.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1327.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1327.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1327.Location = New System.Drawing.Point(526, 464)
        Me.Number1327.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1327.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1327.Name = "Number1327"
        Me.Number1327.ReadOnly = True
        Me.Number1327.Size = New System.Drawing.Size(80, 20)
        Me.Number1327.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1327.TabIndex = 0
        Me.Number1327.TabStop = False
        Me.Number1327.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1327.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1327.Value = Nothing
        'Number336
        Me.Number336.BackColor = System.Drawing.Color.LightCyan
        Me.Number336.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number336.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea2305"))
        Me.Number336.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number336.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number336.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number336.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number336.Location = New System.Drawing.Point(424, 464)
        Me.Number336.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number336.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number336.Name = "Number336"
        Me.Number336.Size = New System.Drawing.Size(80, 20)
        Me.Number336.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number336.TabIndex = 336
        Me.Number336.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number336.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number336.Value = Nothing
        'Number335
        Me.Number335.BackColor = System.Drawing.Color.LightCyan
        Me.Number335.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number335.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea2304"))
        Me.Number335.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number335.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number335.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number335.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number335.Location = New System.Drawing.Point(322, 464)
        Me.Number335.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number335.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number335.Name = "Number335"
        Me.Number335.Size = New System.Drawing.Size(80, 20)
        Me.Number335.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number335.TabIndex = 335
        Me.Number335.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number335.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number335.Value = Nothing
        'Number1326
        Me.Number1326.BackColor = System.Drawing.Color.White
        Me.Number1326.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1326.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1326.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1326.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1326.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1326.Location = New System.Drawing.Point(526, 444)
        Me.Number1326.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1326.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1326.Name = "Number1326"
        Me.Number1326.ReadOnly = True
        Me.Number1326.Size = New System.Drawing.Size(80, 20)
        Me.Number1326.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1326.TabIndex = 0
        Me.Number1326.TabStop = False
        Me.Number1326.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1326.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1326.Value = Nothing
        'Number332
        Me.Number332.BackColor = System.Drawing.Color.LightCyan
        Me.Number332.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number332.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea2205"))
        Me.Number332.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number332.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number332.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number332.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number332.Location = New System.Drawing.Point(424, 444)
        Me.Number332.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number332.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number332.Name = "Number332"
        Me.Number332.Size = New System.Drawing.Size(80, 20)
        Me.Number332.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number332.TabIndex = 332
        Me.Number332.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number332.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number332.Value = Nothing
        'Number331
        Me.Number331.BackColor = System.Drawing.Color.LightCyan
        Me.Number331.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number331.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea2204"))
        Me.Number331.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number331.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number331.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number331.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number331.Location = New System.Drawing.Point(322, 444)
        Me.Number331.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number331.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number331.Name = "Number331"
        Me.Number331.Size = New System.Drawing.Size(80, 20)
        Me.Number331.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number331.TabIndex = 331
        Me.Number331.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number331.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number331.Value = Nothing
        'Number1325
        Me.Number1325.BackColor = System.Drawing.Color.White
        Me.Number1325.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1325.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1325.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1325.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1325.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1325.Location = New System.Drawing.Point(526, 424)
        Me.Number1325.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1325.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1325.Name = "Number1325"
        Me.Number1325.ReadOnly = True
        Me.Number1325.Size = New System.Drawing.Size(80, 20)
        Me.Number1325.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1325.TabIndex = 0
        Me.Number1325.TabStop = False
        Me.Number1325.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1325.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1325.Value = Nothing
        'Number328
        Me.Number328.BackColor = System.Drawing.Color.LightCyan
        Me.Number328.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number328.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73, "FloorArea2105"))
        Me.Number328.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
    End Sub

End Class
