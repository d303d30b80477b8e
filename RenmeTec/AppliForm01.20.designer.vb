Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'Number3068
        '
        Me.Number3068.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3068.Location = New System.Drawing.Point(224, 900)
        Me.Number3068.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3068.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3068.Name = "Number3068"
        Me.Number3068.Size = New System.Drawing.Size(80, 20)
        Me.Number3068.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3068.TabIndex = 3068
        Me.Number3068.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3068.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3068.Value = Nothing
        '
        'Number3066
        '
        Me.Number3066.BackColor = System.Drawing.Color.LightCyan
        Me.Number3066.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3066.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "TotalAreaGarage2"))
        Me.Number3066.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3066.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3066.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3066.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3066.Location = New System.Drawing.Point(338, 880)
        Me.Number3066.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3066.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3066.Name = "Number3066"
        Me.Number3066.Size = New System.Drawing.Size(80, 20)
        Me.Number3066.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3066.TabIndex = 3066
        Me.Number3066.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3066.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3066.Value = Nothing
        '
        'Number3065
        '
        Me.Number3065.BackColor = System.Drawing.Color.LightCyan
        Me.Number3065.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3065.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "TotalAreaGarage1"))
        Me.Number3065.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3065.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3065.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3065.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3065.Location = New System.Drawing.Point(224, 880)
        Me.Number3065.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3065.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3065.Name = "Number3065"
        Me.Number3065.Size = New System.Drawing.Size(80, 20)
        Me.Number3065.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3065.TabIndex = 3065
        Me.Number3065.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3065.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3065.Value = Nothing
        '
        'Number3063
        '
        Me.Number3063.BackColor = System.Drawing.Color.LightCyan
        Me.Number3063.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3063.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "TotalAreaCommon2"))
        Me.Number3063.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3063.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3063.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3063.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3063.Location = New System.Drawing.Point(338, 860)
        Me.Number3063.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3063.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3063.Name = "Number3063"
        Me.Number3063.Size = New System.Drawing.Size(80, 20)
        Me.Number3063.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3063.TabIndex = 3063
        Me.Number3063.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3063.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3063.Value = Nothing
        '
        'Number3062
        '
        Me.Number3062.BackColor = System.Drawing.Color.LightCyan
        Me.Number3062.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3062.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "TotalAreaCommon1"))
        Me.Number3062.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3062.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3062.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3062.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3062.Location = New System.Drawing.Point(224, 860)
        Me.Number3062.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3062.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3062.Name = "Number3062"
        Me.Number3062.Size = New System.Drawing.Size(80, 20)
        Me.Number3062.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3062.TabIndex = 3062
        Me.Number3062.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3062.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3062.Value = Nothing
        '
        'Number3060
        '
        Me.Number3060.BackColor = System.Drawing.Color.LightCyan
        Me.Number3060.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3060.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "TotalAreaUnder2"))
        Me.Number3060.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3060.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3060.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3060.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3060.Location = New System.Drawing.Point(338, 820)
        Me.Number3060.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3060.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3060.Name = "Number3060"
        Me.Number3060.Size = New System.Drawing.Size(80, 20)
        Me.Number3060.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3060.TabIndex = 3060
        Me.Number3060.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3060.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3060.Value = Nothing
        '
        'Number3059
        '
        Me.Number3059.BackColor = System.Drawing.Color.LightCyan
        Me.Number3059.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3059.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "TotalAreaUnder1"))
        Me.Number3059.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3059.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3059.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3059.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3059.Location = New System.Drawing.Point(224, 820)
        Me.Number3059.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3059.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3059.Name = "Number3059"
        Me.Number3059.Size = New System.Drawing.Size(80, 20)
        Me.Number3059.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3059.TabIndex = 3059
        Me.Number3059.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3059.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3059.Value = Nothing
        '
        'Number3057
        '
        Me.Number3057.BackColor = System.Drawing.Color.LightCyan
        Me.Number3057.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3057.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "TotalAreaAll2"))
        Me.Number3057.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3057.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3057.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3057.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3057.Location = New System.Drawing.Point(338, 800)
        Me.Number3057.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3057.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3057.Name = "Number3057"
        Me.Number3057.Size = New System.Drawing.Size(80, 20)
        Me.Number3057.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3057.TabIndex = 3057
        Me.Number3057.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3057.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3057.Value = Nothing
        '
        'Number3056
        '
        Me.Number3056.BackColor = System.Drawing.Color.LightCyan
        Me.Number3056.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3056.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "TotalAreaAll1"))
        Me.Number3056.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3056.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3056.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3056.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3056.Location = New System.Drawing.Point(224, 800)
        Me.Number3056.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3056.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3056.Name = "Number3056"
        Me.Number3056.Size = New System.Drawing.Size(80, 20)
        Me.Number3056.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3056.TabIndex = 3056
        Me.Number3056.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3056.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3056.Value = Nothing
        '
        'Number3055
        '
        Me.Number3055.BackColor = System.Drawing.Color.White
        Me.Number3055.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3055.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3055.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3055.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3055.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3055.Location = New System.Drawing.Point(184, 748)
        Me.Number3055.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3055.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3055.Name = "Number3055"
        Me.Number3055.ReadOnly = True
        Me.Number3055.Size = New System.Drawing.Size(80, 20)
        Me.Number3055.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3055.TabIndex = 0
        Me.Number3055.TabStop = False
        Me.Number3055.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3055.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3055.Value = Nothing
        '
        'Number3054
        '
        Me.Number3054.BackColor = System.Drawing.Color.White
        Me.Number3054.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3054.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3054.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3054.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3054.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3054.Location = New System.Drawing.Point(414, 728)
        Me.Number3054.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3054.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3054.Name = "Number3054"
        Me.Number3054.ReadOnly = True
        Me.Number3054.Size = New System.Drawing.Size(80, 20)
        Me.Number3054.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3054.TabIndex = 0
        Me.Number3054.TabStop = False
        Me.Number3054.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3054.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3054.Value = Nothing
        '
        'Number3053
        '
        Me.Number3053.BackColor = System.Drawing.Color.LightCyan
        Me.Number3053.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3053.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "ConstAreaArea2"))
        Me.Number3053.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3053.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3053.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3053.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3053.Location = New System.Drawing.Point(298, 728)
        Me.Number3053.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3053.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3053.Name = "Number3053"
        Me.Number3053.Size = New System.Drawing.Size(80, 20)
        Me.Number3053.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3053.TabIndex = 3053
        Me.Number3053.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3053.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3053.Value = Nothing
        '
        'Number3052
        '
        Me.Number3052.BackColor = System.Drawing.Color.LightCyan
        Me.Number3052.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3052.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "ConstAreaArea1"))
        Me.Number3052.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3052.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3052.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3052.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3052.Location = New System.Drawing.Point(184, 728)
        Me.Number3052.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3052.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3052.Name = "Number3052"
        Me.Number3052.Size = New System.Drawing.Size(80, 20)
        Me.Number3052.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3052.TabIndex = 3052
        Me.Number3052.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3052.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3052.Value = Nothing
        '
        'Number3041
        '
        Me.Number3041.BackColor = System.Drawing.Color.White
        Me.Number3041.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3041.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteAreaRatio"))
        Me.Number3041.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3041.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3041.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3041.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3041.Location = New System.Drawing.Point(412, 568)
        Me.Number3041.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3041.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.Number3041.Name = "Number3041"
        Me.Number3041.Size = New System.Drawing.Size(68, 20)
        Me.Number3041.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3041.TabIndex = 3041
        Me.Number3041.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3041.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3041.Value = Nothing
        '
        'Number3040
        '
        Me.Number3040.BackColor = System.Drawing.Color.White
        Me.Number3040.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3040.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteAreaCapacity"))
        Me.Number3040.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3040.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3040.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3040.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3040.Location = New System.Drawing.Point(412, 548)
        Me.Number3040.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3040.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.Number3040.Name = "Number3040"
        Me.Number3040.Size = New System.Drawing.Size(68, 20)
        Me.Number3040.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3040.TabIndex = 3040
        Me.Number3040.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3040.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3040.Value = Nothing
        '
        'Number3039
        '
        Me.Number3039.BackColor = System.Drawing.Color.White
        Me.Number3039.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3039.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3039.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3039.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3039.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3039.Location = New System.Drawing.Point(256, 528)
        Me.Number3039.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3039.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3039.Name = "Number3039"
        Me.Number3039.ReadOnly = True
        Me.Number3039.Size = New System.Drawing.Size(88, 20)
        Me.Number3039.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3039.TabIndex = 0
        Me.Number3039.TabStop = False
        Me.Number3039.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3039.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3039.Value = Nothing
        '
        'Number3038
        '
        Me.Number3038.BackColor = System.Drawing.Color.White
        Me.Number3038.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3038.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3038.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3038.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3038.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3038.Location = New System.Drawing.Point(256, 508)
        Me.Number3038.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3038.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3038.Name = "Number3038"
        Me.Number3038.ReadOnly = True
        Me.Number3038.Size = New System.Drawing.Size(88, 20)
        Me.Number3038.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3038.TabIndex = 0
        Me.Number3038.TabStop = False
        Me.Number3038.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3038.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3038.Value = Nothing
        '
        'Number3037
        '
        Me.Number3037.BackColor = System.Drawing.Color.LightCyan
        Me.Number3037.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3037.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteAreaRatio4"))
        Me.Number3037.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3037.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3037.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3037.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3037.Location = New System.Drawing.Point(526, 488)
        Me.Number3037.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3037.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3037.Name = "Number3037"
        Me.Number3037.Size = New System.Drawing.Size(80, 20)
        Me.Number3037.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3037.TabIndex = 3037
        Me.Number3037.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3037.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3037.Value = Nothing
        '
        'Number3036
        '
        Me.Number3036.BackColor = System.Drawing.Color.LightCyan
        Me.Number3036.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3036.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteAreaRatio3"))
        Me.Number3036.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3036.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3036.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3036.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3036.Location = New System.Drawing.Point(408, 488)
        Me.Number3036.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3036.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3036.Name = "Number3036"
        Me.Number3036.Size = New System.Drawing.Size(80, 20)
        Me.Number3036.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3036.TabIndex = 3036
        Me.Number3036.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3036.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3036.Value = Nothing
        '
        'Number3035
        '
        Me.Number3035.BackColor = System.Drawing.Color.LightCyan
        Me.Number3035.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3035.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteAreaRatio2"))
        Me.Number3035.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3035.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3035.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3035.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3035.Location = New System.Drawing.Point(290, 488)
        Me.Number3035.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3035.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3035.Name = "Number3035"
        Me.Number3035.Size = New System.Drawing.Size(80, 20)
        Me.Number3035.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3035.TabIndex = 3035
        Me.Number3035.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3035.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3035.Value = Nothing
        '
        'Number3034
        '
        Me.Number3034.BackColor = System.Drawing.Color.LightCyan
        Me.Number3034.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3034.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteAreaRatio1"))
        Me.Number3034.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3034.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3034.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3034.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3034.Location = New System.Drawing.Point(174, 488)
        Me.Number3034.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3034.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3034.Name = "Number3034"
        Me.Number3034.Size = New System.Drawing.Size(80, 20)
        Me.Number3034.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3034.TabIndex = 3034
        Me.Number3034.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3034.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3034.Value = Nothing
        '
        'Number3033
        '
        Me.Number3033.BackColor = System.Drawing.Color.LightCyan
        Me.Number3033.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3033.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteAreaCapacity4"))
        Me.Number3033.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3033.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3033.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3033.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3033.Location = New System.Drawing.Point(526, 448)
        Me.Number3033.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3033.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3033.Name = "Number3033"
        Me.Number3033.Size = New System.Drawing.Size(80, 20)
        Me.Number3033.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3033.TabIndex = 3033
        Me.Number3033.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3033.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3033.Value = Nothing
        '
        'Number3032
        '
        Me.Number3032.BackColor = System.Drawing.Color.LightCyan
        Me.Number3032.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3032.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteAreaCapacity3"))
        Me.Number3032.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3032.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3032.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3032.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3032.Location = New System.Drawing.Point(408, 448)
        Me.Number3032.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3032.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3032.Name = "Number3032"
        Me.Number3032.Size = New System.Drawing.Size(80, 20)
        Me.Number3032.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3032.TabIndex = 3032
        Me.Number3032.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3032.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3032.Value = Nothing
        '
        'Number3031
        '
        Me.Number3031.BackColor = System.Drawing.Color.LightCyan
        Me.Number3031.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3031.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteAreaCapacity2"))
        Me.Number3031.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3031.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3031.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3031.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3031.Location = New System.Drawing.Point(290, 448)
        Me.Number3031.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3031.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3031.Name = "Number3031"
        Me.Number3031.Size = New System.Drawing.Size(80, 20)
        Me.Number3031.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3031.TabIndex = 3031
        Me.Number3031.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3031.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3031.Value = Nothing
        '
        'Number3030
        '
        Me.Number3030.BackColor = System.Drawing.Color.LightCyan
        Me.Number3030.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3030.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteAreaCapacity1"))
        Me.Number3030.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3030.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3030.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number3030.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3030.Location = New System.Drawing.Point(174, 448)
        Me.Number3030.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number3030.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3030.Name = "Number3030"
        Me.Number3030.Size = New System.Drawing.Size(80, 20)
        Me.Number3030.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3030.TabIndex = 3030
        Me.Number3030.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3030.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3030.Value = Nothing
        '
        'Number3025
        '
        Me.Number3025.BackColor = System.Drawing.Color.LightCyan
        Me.Number3025.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3025.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteArea0204"))
        Me.Number3025.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3025.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3025.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3025.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3025.Location = New System.Drawing.Point(526, 388)
        Me.Number3025.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3025.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3025.Name = "Number3025"
        Me.Number3025.Size = New System.Drawing.Size(80, 20)
        Me.Number3025.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3025.TabIndex = 3025
        Me.Number3025.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3025.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3025.Value = Nothing
        '
        'Number3024
        '
        Me.Number3024.BackColor = System.Drawing.Color.LightCyan
        Me.Number3024.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number3024.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "SiteArea0203"))
        Me.Number3024.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3024.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number3024.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number3024.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number3024.Location = New System.Drawing.Point(408, 388)
        Me.Number3024.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number3024.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3024.Name = "Number3024"
        Me.Number3024.Size = New System.Drawing.Size(80, 20)
    End Sub

End Class
