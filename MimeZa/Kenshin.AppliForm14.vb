Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic

Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'Number406
        '
        Me.Number406.Size = New System.Drawing.Size(80, 20)
        Me.Number406.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number406.TabIndex = 406
        Me.Number406.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number406.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number406.Value = Nothing
        '
        'Number1343
        '
        Me.Number1343.BackColor = System.Drawing.Color.White
        Me.Number1343.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1343.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1343.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1343.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1343.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1343.Location = New System.Drawing.Point(526, 824)
        Me.Number1343.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1343.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1343.Name = "Number1343"
        Me.Number1343.ReadOnly = True
        Me.Number1343.Size = New System.Drawing.Size(80, 20)
        Me.Number1343.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1343.TabIndex = 0
        Me.Number1343.TabStop = False
        Me.Number1343.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1343.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1343.Value = Nothing
        '
        'Number403
        '
        Me.Number403.BackColor = System.Drawing.Color.LightCyan
        Me.Number403.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number403.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea6304"))
        Me.Number403.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number403.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number403.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number403.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number403.Location = New System.Drawing.Point(424, 824)
        Me.Number403.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number403.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number403.Name = "Number403"
        Me.Number403.Size = New System.Drawing.Size(80, 20)
        Me.Number403.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number403.TabIndex = 403
        Me.Number403.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number403.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number403.Value = Nothing
        '
        'Number402
        '
        Me.Number402.BackColor = System.Drawing.Color.LightCyan
        Me.Number402.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number402.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea6303"))
        Me.Number402.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number402.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number402.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number402.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number402.Location = New System.Drawing.Point(322, 824)
        Me.Number402.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number402.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number402.Name = "Number402"
        Me.Number402.Size = New System.Drawing.Size(80, 20)
        Me.Number402.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number402.TabIndex = 402
        Me.Number402.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number402.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number402.Value = Nothing
        '
        'Number1342
        '
        Me.Number1342.BackColor = System.Drawing.Color.White
        Me.Number1342.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1342.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1342.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1342.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1342.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1342.Location = New System.Drawing.Point(526, 804)
        Me.Number1342.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1342.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1342.Name = "Number1342"
        Me.Number1342.ReadOnly = True
        Me.Number1342.Size = New System.Drawing.Size(80, 20)
        Me.Number1342.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1342.TabIndex = 0
        Me.Number1342.TabStop = False
        Me.Number1342.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1342.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1342.Value = Nothing
        '
        'Number399
        '
        Me.Number399.BackColor = System.Drawing.Color.LightCyan
        Me.Number399.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number399.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea6204"))
        Me.Number399.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number399.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number399.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number399.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number399.Location = New System.Drawing.Point(424, 804)
        Me.Number399.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number399.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number399.Name = "Number399"
        Me.Number399.Size = New System.Drawing.Size(80, 20)
        Me.Number399.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number399.TabIndex = 399
        Me.Number399.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number399.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number399.Value = Nothing
        '
        'Number398
        '
        Me.Number398.BackColor = System.Drawing.Color.LightCyan
        Me.Number398.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number398.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea6203"))
        Me.Number398.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number398.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number398.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number398.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number398.Location = New System.Drawing.Point(322, 804)
        Me.Number398.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number398.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number398.Name = "Number398"
        Me.Number398.Size = New System.Drawing.Size(80, 20)
        Me.Number398.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number398.TabIndex = 398
        Me.Number398.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number398.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number398.Value = Nothing
        '
        'Number1340
        '
        Me.Number1340.BackColor = System.Drawing.Color.White
        Me.Number1340.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1340.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1340.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1340.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1340.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1340.Location = New System.Drawing.Point(526, 724)
        Me.Number1340.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1340.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1340.Name = "Number1340"
        Me.Number1340.ReadOnly = True
        Me.Number1340.Size = New System.Drawing.Size(80, 20)
        Me.Number1340.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1340.TabIndex = 0
        Me.Number1340.TabStop = False
        Me.Number1340.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1340.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1340.Value = Nothing
        '
        'Number391
        '
        Me.Number391.BackColor = System.Drawing.Color.LightCyan
        Me.Number391.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number391.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea5405"))
        Me.Number391.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number391.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number391.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number391.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number391.Location = New System.Drawing.Point(424, 724)
        Me.Number391.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number391.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number391.Name = "Number391"
        Me.Number391.Size = New System.Drawing.Size(80, 20)
        Me.Number391.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number391.TabIndex = 391
        Me.Number391.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number391.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number391.Value = Nothing
        '
        'Number390
        '
        Me.Number390.BackColor = System.Drawing.Color.LightCyan
        Me.Number390.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number390.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea5404"))
        Me.Number390.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number390.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number390.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number390.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number390.Location = New System.Drawing.Point(322, 724)
        Me.Number390.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number390.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number390.Name = "Number390"
        Me.Number390.Size = New System.Drawing.Size(80, 20)
        Me.Number390.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number390.TabIndex = 390
        Me.Number390.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number390.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number390.Value = Nothing
        '
        'Number1339
        '
        Me.Number1339.BackColor = System.Drawing.Color.White
        Me.Number1339.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1339.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1339.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1339.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1339.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1339.Location = New System.Drawing.Point(526, 704)
        Me.Number1339.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1339.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1339.Name = "Number1339"
        Me.Number1339.ReadOnly = True
        Me.Number1339.Size = New System.Drawing.Size(80, 20)
        Me.Number1339.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1339.TabIndex = 0
        Me.Number1339.TabStop = False
        Me.Number1339.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1339.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1339.Value = Nothing
        '
        'Number387
        '
        Me.Number387.BackColor = System.Drawing.Color.LightCyan
        Me.Number387.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number387.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea5305"))
        Me.Number387.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number387.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number387.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number387.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number387.Location = New System.Drawing.Point(424, 704)
        Me.Number387.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number387.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number387.Name = "Number387"
        Me.Number387.Size = New System.Drawing.Size(80, 20)
        Me.Number387.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number387.TabIndex = 387
        Me.Number387.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number387.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number387.Value = Nothing
        '
        'Number386
        '
        Me.Number386.BackColor = System.Drawing.Color.LightCyan
        Me.Number386.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number386.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea5304"))
        Me.Number386.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number386.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number386.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number386.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number386.Location = New System.Drawing.Point(322, 704)
        Me.Number386.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number386.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number386.Name = "Number386"
        Me.Number386.Size = New System.Drawing.Size(80, 20)
        Me.Number386.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number386.TabIndex = 386
        Me.Number386.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number386.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number386.Value = Nothing
        '
        'Number1338
        '
        Me.Number1338.BackColor = System.Drawing.Color.White
        Me.Number1338.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1338.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1338.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1338.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1338.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1338.Location = New System.Drawing.Point(526, 684)
        Me.Number1338.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1338.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1338.Name = "Number1338"
        Me.Number1338.ReadOnly = True
        Me.Number1338.Size = New System.Drawing.Size(80, 20)
        Me.Number1338.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1338.TabIndex = 0
        Me.Number1338.TabStop = False
        Me.Number1338.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1338.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1338.Value = Nothing
        '
        'Number383
        '
        Me.Number383.BackColor = System.Drawing.Color.LightCyan
        Me.Number383.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number383.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea5205"))
        Me.Number383.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number383.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number383.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number383.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number383.Location = New System.Drawing.Point(424, 684)
        Me.Number383.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number383.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number383.Name = "Number383"
        Me.Number383.Size = New System.Drawing.Size(80, 20)
        Me.Number383.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number383.TabIndex = 383
        Me.Number383.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number383.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number383.Value = Nothing
        '
        'Number382
        '
        Me.Number382.BackColor = System.Drawing.Color.LightCyan
        Me.Number382.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number382.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea5204"))
        Me.Number382.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number382.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number382.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number382.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number382.Location = New System.Drawing.Point(322, 684)
        Me.Number382.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number382.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number382.Name = "Number382"
        Me.Number382.Size = New System.Drawing.Size(80, 20)
        Me.Number382.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number382.TabIndex = 382
        Me.Number382.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number382.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number382.Value = Nothing
        '
        'Number1337
        '
        Me.Number1337.BackColor = System.Drawing.Color.White
        Me.Number1337.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1337.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1337.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1337.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1337.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1337.Location = New System.Drawing.Point(526, 664)
        Me.Number1337.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1337.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1337.Name = "Number1337"
        Me.Number1337.ReadOnly = True
        Me.Number1337.Size = New System.Drawing.Size(80, 20)
        Me.Number1337.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1337.TabIndex = 0
        Me.Number1337.TabStop = False
        Me.Number1337.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1337.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1337.Value = Nothing
        '
        'Number379
        '
        Me.Number379.BackColor = System.Drawing.Color.LightCyan
        Me.Number379.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number379.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea5105"))
        Me.Number379.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number379.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number379.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number379.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number379.Location = New System.Drawing.Point(424, 664)
        Me.Number379.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number379.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number379.Name = "Number379"
        Me.Number379.Size = New System.Drawing.Size(80, 20)
        Me.Number379.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number379.TabIndex = 379
        Me.Number379.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number379.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number379.Value = Nothing
        '
        'Number378
        '
        Me.Number378.BackColor = System.Drawing.Color.LightCyan
        Me.Number378.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number378.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea5104"))
        Me.Number378.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number378.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number378.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number378.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number378.Location = New System.Drawing.Point(322, 664)
        Me.Number378.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number378.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number378.Name = "Number378"
        Me.Number378.Size = New System.Drawing.Size(80, 20)
        Me.Number378.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number378.TabIndex = 378
        Me.Number378.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number378.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number378.Value = Nothing
        '
        'Number1336
        '
        Me.Number1336.BackColor = System.Drawing.Color.White
        Me.Number1336.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1336.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1336.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1336.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1336.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1336.Location = New System.Drawing.Point(526, 644)
        Me.Number1336.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1336.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1336.Name = "Number1336"
        Me.Number1336.ReadOnly = True
        Me.Number1336.Size = New System.Drawing.Size(80, 20)
        Me.Number1336.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1336.TabIndex = 0
        Me.Number1336.TabStop = False
        Me.Number1336.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1336.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1336.Value = Nothing
        '
        'Number374
        '
        Me.Number374.BackColor = System.Drawing.Color.LightCyan
        Me.Number374.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number374.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea4405"))
        Me.Number374.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number374.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number374.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number374.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number374.Location = New System.Drawing.Point(424, 644)
        Me.Number374.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number374.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number374.Name = "Number374"
        Me.Number374.Size = New System.Drawing.Size(80, 20)
        Me.Number374.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number374.TabIndex = 374
        Me.Number374.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number374.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number374.Value = Nothing
        '
        'Number373
        '
        Me.Number373.BackColor = System.Drawing.Color.LightCyan
        Me.Number373.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number373.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea4404"))
        Me.Number373.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number373.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number373.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number373.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number373.Location = New System.Drawing.Point(322, 644)
        Me.Number373.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number373.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number373.Name = "Number373"
        Me.Number373.Size = New System.Drawing.Size(80, 20)
        Me.Number373.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number373.TabIndex = 373
        Me.Number373.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number373.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number373.Value = Nothing
        '
        'Number1335
        '
        Me.Number1335.BackColor = System.Drawing.Color.White
        Me.Number1335.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1335.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1335.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1335.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1335.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1335.Location = New System.Drawing.Point(526, 624)
        Me.Number1335.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1335.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1335.Name = "Number1335"
        Me.Number1335.ReadOnly = True
        Me.Number1335.Size = New System.Drawing.Size(80, 20)
        Me.Number1335.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1335.TabIndex = 0
        Me.Number1335.TabStop = False
        Me.Number1335.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1335.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1335.Value = Nothing
        '
        'Number370
        '
        Me.Number370.BackColor = System.Drawing.Color.LightCyan
        Me.Number370.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number370.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea4305"))
        Me.Number370.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number370.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number370.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number370.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number370.Location = New System.Drawing.Point(424, 624)
        Me.Number370.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number370.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number370.Name = "Number370"
        Me.Number370.Size = New System.Drawing.Size(80, 20)
        Me.Number370.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number370.TabIndex = 370
        Me.Number370.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number370.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number370.Value = Nothing
        '
        'Number369
        '
        Me.Number369.BackColor = System.Drawing.Color.LightCyan
        Me.Number369.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number369.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea4304"))
        Me.Number369.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number369.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number369.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number369.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number369.Location = New System.Drawing.Point(322, 624)
        Me.Number369.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number369.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number369.Name = "Number369"
        Me.Number369.Size = New System.Drawing.Size(80, 20)
        Me.Number369.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number369.TabIndex = 369
        Me.Number369.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number369.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number369.Value = Nothing
        '
        'Number1334
        '
        Me.Number1334.BackColor = System.Drawing.Color.White
        Me.Number1334.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number1334.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1334.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1334.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number1334.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number1334.Location = New System.Drawing.Point(526, 604)
        Me.Number1334.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number1334.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1334.Name = "Number1334"
        Me.Number1334.ReadOnly = True
        Me.Number1334.Size = New System.Drawing.Size(80, 20)
        Me.Number1334.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1334.TabIndex = 0
        Me.Number1334.TabStop = False
        Me.Number1334.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1334.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1334.Value = Nothing
        '
        'Number366
        '
        Me.Number366.BackColor = System.Drawing.Color.LightCyan
        Me.Number366.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number366.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView73_1, "FloorArea4205"))
        Me.Number366.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number366.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number366.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number366.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number366.Location = New System.Drawing.Point(424, 604)
        Me.Number366.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number366.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number366.Name = "Number366"
        Me.Number366.Size = New System.Drawing.Size(80, 20)
        Me.Number366.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number366.TabIndex = 366
        Me.Number366.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right

    End Sub
End Class
