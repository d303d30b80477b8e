Partial Public Class AppliForm06

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()

        '
        'Number3070
        '
        Me.Number3070.BackColor = System.Drawing.Color.White
        Me.Number3070.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3070.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3070.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3070.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3070.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3070.Location = New System.Drawing.Point(452, 900)
        Me.Number3070.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3070.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3070.Name = "Number3070"
        Me.Number3070.ReadOnly = True
        Me.Number3070.Size = New System.Drawing.Size(80, 20)
        Me.Number3070.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3070.TabIndex = 0
        Me.Number3070.TabStop = False
        Me.Number3070.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3070.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3070.Value = Nothing
        '
        'Number3067
        '
        Me.Number3067.BackColor = System.Drawing.Color.White
        Me.Number3067.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3067.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3067.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3067.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3067.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3067.Location = New System.Drawing.Point(452, 880)
        Me.Number3067.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3067.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3067.Name = "Number3067"
        Me.Number3067.ReadOnly = True
        Me.Number3067.Size = New System.Drawing.Size(80, 20)
        Me.Number3067.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3067.TabIndex = 0
        Me.Number3067.TabStop = False
        Me.Number3067.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3067.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3067.Value = Nothing
        '
        'Number3064
        '
        Me.Number3064.BackColor = System.Drawing.Color.White
        Me.Number3064.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3064.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3064.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3064.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3064.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3064.Location = New System.Drawing.Point(452, 860)
        Me.Number3064.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3064.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3064.Name = "Number3064"
        Me.Number3064.ReadOnly = True
        Me.Number3064.Size = New System.Drawing.Size(80, 20)
        Me.Number3064.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3064.TabIndex = 0
        Me.Number3064.TabStop = False
        Me.Number3064.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3064.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3064.Value = Nothing
        '
        'Number3061
        '
        Me.Number3061.BackColor = System.Drawing.Color.White
        Me.Number3061.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3061.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3061.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3061.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3061.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3061.Location = New System.Drawing.Point(452, 820)
        Me.Number3061.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3061.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3061.Name = "Number3061"
        Me.Number3061.ReadOnly = True
        Me.Number3061.Size = New System.Drawing.Size(80, 20)
        Me.Number3061.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3061.TabIndex = 0
        Me.Number3061.TabStop = False
        Me.Number3061.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3061.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3061.Value = Nothing
        '
        'Number3058
        '
        Me.Number3058.BackColor = System.Drawing.Color.White
        Me.Number3058.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3058.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3058.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3058.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3058.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3058.Location = New System.Drawing.Point(452, 800)
        Me.Number3058.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3058.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3058.Name = "Number3058"
        Me.Number3058.ReadOnly = True
        Me.Number3058.Size = New System.Drawing.Size(80, 20)
        Me.Number3058.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3058.TabIndex = 0
        Me.Number3058.TabStop = False
        Me.Number3058.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3058.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3058.Value = Nothing
        '
        'Number3069
        '
        Me.Number3069.BackColor = System.Drawing.Color.LightCyan
        Me.Number3069.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3069.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "TotalAreaResidence2"))
        Me.Number3069.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3069.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3069.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3069.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3069.Location = New System.Drawing.Point(338, 900)
        Me.Number3069.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3069.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3069.Name = "Number3069"
        Me.Number3069.Size = New System.Drawing.Size(80, 20)
        Me.Number3069.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3069.TabIndex = 3069
        Me.Number3069.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3069.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3069.Value = Nothing
        '
        'Number3068
        '
        Me.Number3068.BackColor = System.Drawing.Color.LightCyan
        Me.Number3068.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3068.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "TotalAreaResidence1"))
        Me.Number3068.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3068.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3068.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3068.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3068.Location = New System.Drawing.Point(224, 900)
        Me.Number3068.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3068.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3068.Name = "Number3068"
        Me.Number3068.Size = New System.Drawing.Size(80, 20)
        Me.Number3068.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3068.TabIndex = 3068
        Me.Number3068.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3068.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3068.Value = Nothing
        '
        'Number3066
        '
        Me.Number3066.BackColor = System.Drawing.Color.LightCyan
        Me.Number3066.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3066.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "TotalAreaGarage2"))
        Me.Number3066.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3066.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3066.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3066.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3066.Location = New System.Drawing.Point(338, 880)
        Me.Number3066.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3066.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3066.Name = "Number3066"
        Me.Number3066.Size = New System.Drawing.Size(80, 20)
        Me.Number3066.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3066.TabIndex = 3066
        Me.Number3066.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3066.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3066.Value = Nothing
        '
        'Number3065
        '
        Me.Number3065.BackColor = System.Drawing.Color.LightCyan
        Me.Number3065.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3065.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "TotalAreaGarage1"))
        Me.Number3065.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3065.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3065.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3065.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3065.Location = New System.Drawing.Point(224, 880)
        Me.Number3065.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3065.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3065.Name = "Number3065"
        Me.Number3065.Size = New System.Drawing.Size(80, 20)
        Me.Number3065.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3065.TabIndex = 3065
        Me.Number3065.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3065.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3065.Value = Nothing
        '
        'Number3063
        '
        Me.Number3063.BackColor = System.Drawing.Color.LightCyan
        Me.Number3063.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3063.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "TotalAreaCommon2"))
        Me.Number3063.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3063.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3063.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3063.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3063.Location = New System.Drawing.Point(338, 860)
        Me.Number3063.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3063.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3063.Name = "Number3063"
        Me.Number3063.Size = New System.Drawing.Size(80, 20)
        Me.Number3063.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3063.TabIndex = 3063
        Me.Number3063.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3063.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3063.Value = Nothing
        '
        'Number3062
        '
        Me.Number3062.BackColor = System.Drawing.Color.LightCyan
        Me.Number3062.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3062.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "TotalAreaCommon1"))
        Me.Number3062.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3062.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3062.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3062.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3062.Location = New System.Drawing.Point(224, 860)
        Me.Number3062.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3062.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3062.Name = "Number3062"
        Me.Number3062.Size = New System.Drawing.Size(80, 20)
        Me.Number3062.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3062.TabIndex = 3062
        Me.Number3062.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3062.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3062.Value = Nothing
        '
        'Number3060
        '
        Me.Number3060.BackColor = System.Drawing.Color.LightCyan
        Me.Number3060.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3060.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "TotalAreaUnder2"))
        Me.Number3060.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3060.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3060.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3060.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3060.Location = New System.Drawing.Point(338, 820)
        Me.Number3060.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3060.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3060.Name = "Number3060"
        Me.Number3060.Size = New System.Drawing.Size(80, 20)
        Me.Number3060.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3060.TabIndex = 3060
        Me.Number3060.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3060.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3060.Value = Nothing
        '
        'Number3059
        '
        Me.Number3059.BackColor = System.Drawing.Color.LightCyan
        Me.Number3059.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3059.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "TotalAreaUnder1"))
        Me.Number3059.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3059.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3059.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3059.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3059.Location = New System.Drawing.Point(224, 820)
        Me.Number3059.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3059.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3059.Name = "Number3059"
        Me.Number3059.Size = New System.Drawing.Size(80, 20)
        Me.Number3059.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3059.TabIndex = 3059
        Me.Number3059.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3059.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3059.Value = Nothing
        '
        'Number3057
        '
        Me.Number3057.BackColor = System.Drawing.Color.LightCyan
        Me.Number3057.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3057.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "TotalAreaAll2"))
        Me.Number3057.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3057.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3057.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3057.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3057.Location = New System.Drawing.Point(338, 800)
        Me.Number3057.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3057.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3057.Name = "Number3057"
        Me.Number3057.Size = New System.Drawing.Size(80, 20)
        Me.Number3057.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3057.TabIndex = 3057
        Me.Number3057.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3057.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3057.Value = Nothing
        '
        'Number3056
        '
        Me.Number3056.BackColor = System.Drawing.Color.LightCyan
        Me.Number3056.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3056.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "TotalAreaAll1"))
        Me.Number3056.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3056.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3056.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3056.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3056.Location = New System.Drawing.Point(224, 800)
        Me.Number3056.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3056.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3056.Name = "Number3056"
        Me.Number3056.Size = New System.Drawing.Size(80, 20)
        Me.Number3056.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3056.TabIndex = 3056
        Me.Number3056.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3056.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3056.Value = Nothing
        '
        'Number3055
        '
        Me.Number3055.BackColor = System.Drawing.Color.White
        Me.Number3055.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3055.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3055.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3055.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3055.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3055.Location = New System.Drawing.Point(184, 748)
        Me.Number3055.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3055.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.Number3055.Name = "Number3055"
        Me.Number3055.ReadOnly = True
        Me.Number3055.Size = New System.Drawing.Size(80, 20)
        Me.Number3055.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3055.TabIndex = 0
        Me.Number3055.TabStop = False
        Me.Number3055.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3055.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3055.Value = Nothing
        '
        'Number3054
        '
        Me.Number3054.BackColor = System.Drawing.Color.White
        Me.Number3054.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3054.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3054.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3054.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3054.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3054.Location = New System.Drawing.Point(414, 728)
        Me.Number3054.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3054.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3054.Name = "Number3054"
        Me.Number3054.ReadOnly = True
        Me.Number3054.Size = New System.Drawing.Size(80, 20)
        Me.Number3054.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3054.TabIndex = 0
        Me.Number3054.TabStop = False
        Me.Number3054.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3054.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3054.Value = Nothing
        '
        'Number3053
        '
        Me.Number3053.BackColor = System.Drawing.Color.LightCyan
        Me.Number3053.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3053.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "ConstAreaArea2"))
        Me.Number3053.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3053.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3053.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3053.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3053.Location = New System.Drawing.Point(298, 728)
        Me.Number3053.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3053.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3053.Name = "Number3053"
        Me.Number3053.Size = New System.Drawing.Size(80, 20)
        Me.Number3053.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3053.TabIndex = 3053
        Me.Number3053.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3053.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3053.Value = Nothing
        '
        'Number3052
        '
        Me.Number3052.BackColor = System.Drawing.Color.LightCyan
        Me.Number3052.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3052.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "ConstAreaArea1"))
        Me.Number3052.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3052.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3052.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3052.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3052.Location = New System.Drawing.Point(184, 728)
        Me.Number3052.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3052.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3052.Name = "Number3052"
        Me.Number3052.Size = New System.Drawing.Size(80, 20)
        Me.Number3052.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3052.TabIndex = 3052
        Me.Number3052.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3052.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3052.Value = Nothing
        '
        'Number3041
        '
        Me.Number3041.BackColor = System.Drawing.Color.White
        Me.Number3041.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3041.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteAreaRatio"))
        Me.Number3041.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3041.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3041.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3041.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3041.Location = New System.Drawing.Point(412, 568)
        Me.Number3041.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3041.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.Number3041.Name = "Number3041"
        Me.Number3041.Size = New System.Drawing.Size(68, 20)
        Me.Number3041.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3041.TabIndex = 3041
        Me.Number3041.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3041.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3041.Value = Nothing
        '
        'Number3040
        '
        Me.Number3040.BackColor = System.Drawing.Color.White
        Me.Number3040.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3040.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteAreaCapacity"))
        Me.Number3040.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3040.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3040.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3040.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3040.Location = New System.Drawing.Point(412, 548)
        Me.Number3040.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3040.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.Number3040.Name = "Number3040"
        Me.Number3040.Size = New System.Drawing.Size(68, 20)
        Me.Number3040.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3040.TabIndex = 3040
        Me.Number3040.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3040.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3040.Value = Nothing
        '
        'Number3039
        '
        Me.Number3039.BackColor = System.Drawing.Color.White
        Me.Number3039.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3039.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3039.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3039.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3039.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3039.Location = New System.Drawing.Point(256, 528)
        Me.Number3039.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3039.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3039.Name = "Number3039"
        Me.Number3039.ReadOnly = True
        Me.Number3039.Size = New System.Drawing.Size(88, 20)
        Me.Number3039.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3039.TabIndex = 0
        Me.Number3039.TabStop = False
        Me.Number3039.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3039.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3039.Value = Nothing
        '
        'Number3038
        '
        Me.Number3038.BackColor = System.Drawing.Color.White
        Me.Number3038.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3038.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3038.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3038.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3038.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3038.Location = New System.Drawing.Point(256, 508)
        Me.Number3038.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3038.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3038.Name = "Number3038"
        Me.Number3038.ReadOnly = True
        Me.Number3038.Size = New System.Drawing.Size(88, 20)
        Me.Number3038.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3038.TabIndex = 0
        Me.Number3038.TabStop = False
        Me.Number3038.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3038.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3038.Value = Nothing
        '
        'Number3037
        '
        Me.Number3037.BackColor = System.Drawing.Color.LightCyan
        Me.Number3037.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3037.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteAreaRatio4"))
        Me.Number3037.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3037.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3037.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3037.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3037.Location = New System.Drawing.Point(526, 488)
        Me.Number3037.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3037.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3037.Name = "Number3037"
        Me.Number3037.Size = New System.Drawing.Size(80, 20)
        Me.Number3037.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3037.TabIndex = 3037
        Me.Number3037.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3037.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3037.Value = Nothing
        '
        'Number3036
        '
        Me.Number3036.BackColor = System.Drawing.Color.LightCyan
        Me.Number3036.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3036.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteAreaRatio3"))
        Me.Number3036.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3036.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3036.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3036.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3036.Location = New System.Drawing.Point(408, 488)
        Me.Number3036.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3036.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3036.Name = "Number3036"
        Me.Number3036.Size = New System.Drawing.Size(80, 20)
        Me.Number3036.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3036.TabIndex = 3036
        Me.Number3036.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3036.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3036.Value = Nothing
        '
        'Number3035
        '
        Me.Number3035.BackColor = System.Drawing.Color.LightCyan
        Me.Number3035.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3035.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteAreaRatio2"))
        Me.Number3035.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3035.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3035.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3035.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3035.Location = New System.Drawing.Point(290, 488)
        Me.Number3035.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3035.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3035.Name = "Number3035"
        Me.Number3035.Size = New System.Drawing.Size(80, 20)
        Me.Number3035.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3035.TabIndex = 3035
        Me.Number3035.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3035.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3035.Value = Nothing

    End Sub

End Class
