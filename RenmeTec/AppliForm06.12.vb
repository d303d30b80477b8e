Option Strict Off
Option Explicit On

Imports C1.Win.C1FlexGrid
Imports VB = Microsoft.VisualBasic
Imports PrintSetup04
Imports Setting
Imports UtilClass

Partial Public Class AppliForm06
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart22()
		'
		'Number3034
		'
		Number3034.BackColor = System.Drawing.Color.LightCyan
		Number3034.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3034.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteAreaRatio1"))
		Number3034.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
		Number3034.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3034.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
		Number3034.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3034.Location = New System.Drawing.Point(174, 488)
		Number3034.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
		Number3034.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3034.Name = "Number3034"
		Number3034.Size = New System.Drawing.Size(80, 20)
		Number3034.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3034.TabIndex = 3034
		Number3034.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3034.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3034.Value = Nothing
		'
		'Number3033
		'
		Number3033.BackColor = System.Drawing.Color.LightCyan
		Number3033.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3033.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteAreaCapacity4"))
		Number3033.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
		Number3033.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3033.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
		Number3033.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3033.Location = New System.Drawing.Point(526, 448)
		Number3033.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
		Number3033.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3033.Name = "Number3033"
		Number3033.Size = New System.Drawing.Size(80, 20)
		Number3033.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3033.TabIndex = 3033
		Number3033.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3033.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3033.Value = Nothing
		'
		'Number3032
		'
		Number3032.BackColor = System.Drawing.Color.LightCyan
		Number3032.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3032.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteAreaCapacity3"))
		Number3032.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
		Number3032.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3032.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
		Number3032.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3032.Location = New System.Drawing.Point(408, 448)
		Number3032.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
		Number3032.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3032.Name = "Number3032"
		Number3032.Size = New System.Drawing.Size(80, 20)
		Number3032.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3032.TabIndex = 3032
		Number3032.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3032.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3032.Value = Nothing
		'
		'Number3031
		'
		Number3031.BackColor = System.Drawing.Color.LightCyan
		Number3031.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3031.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteAreaCapacity2"))
		Number3031.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
		Number3031.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3031.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
		Number3031.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3031.Location = New System.Drawing.Point(290, 448)
		Number3031.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
		Number3031.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3031.Name = "Number3031"
		Number3031.Size = New System.Drawing.Size(80, 20)
		Number3031.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3031.TabIndex = 3031
		Number3031.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3031.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3031.Value = Nothing
		'
		'Number3030
		'
		Number3030.BackColor = System.Drawing.Color.LightCyan
		Number3030.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3030.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteAreaCapacity1"))
		Number3030.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
		Number3030.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3030.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
		Number3030.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3030.Location = New System.Drawing.Point(174, 448)
		Number3030.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
		Number3030.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3030.Name = "Number3030"
		Number3030.Size = New System.Drawing.Size(80, 20)
		Number3030.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3030.TabIndex = 3030
		Number3030.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3030.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3030.Value = Nothing
		'
		'Number3025
		'
		Number3025.BackColor = System.Drawing.Color.LightCyan
		Number3025.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3025.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteArea0204"))
		Number3025.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3025.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3025.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3025.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3025.Location = New System.Drawing.Point(526, 388)
		Number3025.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Number3025.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3025.Name = "Number3025"
		Number3025.Size = New System.Drawing.Size(80, 20)
		Number3025.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3025.TabIndex = 3025
		Number3025.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3025.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3025.Value = Nothing
		'
		'Number3024
		'
		Number3024.BackColor = System.Drawing.Color.LightCyan
		Number3024.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3024.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteArea0203"))
		Number3024.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3024.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3024.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3024.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3024.Location = New System.Drawing.Point(408, 388)
		Number3024.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Number3024.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3024.Name = "Number3024"
		Number3024.Size = New System.Drawing.Size(80, 20)
		Number3024.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3024.TabIndex = 3024
		Number3024.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3024.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3024.Value = Nothing
		'
		'Number3023
		'
		Number3023.BackColor = System.Drawing.Color.LightCyan
		Number3023.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3023.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteArea0202"))
		Number3023.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3023.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3023.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3023.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3023.Location = New System.Drawing.Point(290, 388)
		Number3023.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Number3023.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3023.Name = "Number3023"
		Number3023.Size = New System.Drawing.Size(80, 20)
		Number3023.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3023.TabIndex = 3023
		Number3023.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3023.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3023.Value = Nothing
		'
		'Number3022
		'
		Number3022.BackColor = System.Drawing.Color.LightCyan
		Number3022.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3022.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteArea0201"))
		Number3022.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3022.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3022.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3022.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3022.Location = New System.Drawing.Point(174, 388)
		Number3022.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Number3022.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3022.Name = "Number3022"
		Number3022.Size = New System.Drawing.Size(80, 20)
		Number3022.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3022.TabIndex = 3022
		Number3022.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3022.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3022.Value = Nothing
		'
		'Number3021
		'
		Number3021.BackColor = System.Drawing.Color.LightCyan
		Number3021.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3021.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteArea0104"))
		Number3021.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3021.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3021.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3021.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3021.Location = New System.Drawing.Point(526, 368)
		Number3021.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Number3021.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3021.Name = "Number3021"
		Number3021.Size = New System.Drawing.Size(80, 20)
		Number3021.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3021.TabIndex = 3021
		Number3021.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3021.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3021.Value = Nothing
		'
		'Number3020
		'
		Number3020.BackColor = System.Drawing.Color.LightCyan
		Number3020.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3020.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteArea0103"))
		Number3020.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3020.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3020.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3020.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3020.Location = New System.Drawing.Point(408, 368)
		Number3020.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Number3020.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3020.Name = "Number3020"
		Number3020.Size = New System.Drawing.Size(80, 20)
		Number3020.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3020.TabIndex = 3020
		Number3020.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3020.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3020.Value = Nothing
		'
		'Number3019
		'
		Number3019.BackColor = System.Drawing.Color.LightCyan
		Number3019.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3019.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteArea0102"))
		Number3019.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3019.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3019.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3019.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3019.Location = New System.Drawing.Point(290, 368)
		Number3019.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Number3019.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3019.Name = "Number3019"
		Number3019.Size = New System.Drawing.Size(80, 20)
		Number3019.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3019.TabIndex = 3019
		Number3019.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3019.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3019.Value = Nothing
		'
		'Number3018
		'
		Number3018.BackColor = System.Drawing.Color.LightCyan
		Number3018.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3018.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "SiteArea0101"))
		Number3018.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3018.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3018.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
		Number3018.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3018.Location = New System.Drawing.Point(174, 368)
		Number3018.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
		Number3018.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3018.Name = "Number3018"
		Number3018.Size = New System.Drawing.Size(80, 20)
		Number3018.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3018.TabIndex = 3018
		Number3018.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3018.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3018.Value = Nothing
		'
		'Number3017
		'
		Number3017.BackColor = System.Drawing.Color.LightCyan
		Number3017.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3017.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "LoadLength"))
		Number3017.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
		Number3017.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3017.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
		Number3017.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3017.Location = New System.Drawing.Point(256, 312)
		Number3017.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
		Number3017.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3017.Name = "Number3017"
		Number3017.Size = New System.Drawing.Size(80, 20)
		Number3017.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3017.TabIndex = 3017
		Number3017.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3017.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3017.Value = Nothing
		'
		'Number3016
		'
		Number3016.BackColor = System.Drawing.Color.LightCyan
		Number3016.Cursor = System.Windows.Forms.Cursors.IBeam
		Number3016.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView22, "LoadWidth"))
		Number3016.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
		Number3016.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3016.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
		Number3016.ImeMode = System.Windows.Forms.ImeMode.Off
		Number3016.Location = New System.Drawing.Point(256, 292)
		Number3016.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
		Number3016.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Number3016.Name = "Number3016"
		Number3016.Size = New System.Drawing.Size(80, 20)
		Number3016.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Number3016.TabIndex = 3016
		Number3016.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Number3016.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
		Number3016.Value = Nothing
		'
		'TextBox3109
		'
		TextBox3109.BackColor = System.Drawing.Color.LightCyan
		TextBox3109.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate03Day"))
		TextBox3109.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3109.Location = New System.Drawing.Point(314, 1380)
		TextBox3109.Name = "TextBox3109"
		TextBox3109.Size = New System.Drawing.Size(24, 20)
		TextBox3109.TabIndex = 3109
		TextBox3109.Text = ""
		TextBox3109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3108
		'
		TextBox3108.BackColor = System.Drawing.Color.LightCyan
		TextBox3108.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate03Month"))
		TextBox3108.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3108.Location = New System.Drawing.Point(268, 1380)
		TextBox3108.Name = "TextBox3108"
		TextBox3108.Size = New System.Drawing.Size(24, 20)
		TextBox3108.TabIndex = 3108
		TextBox3108.Text = ""
		TextBox3108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3107
		'
		TextBox3107.BackColor = System.Drawing.Color.LightCyan
		TextBox3107.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate03Year"))
		TextBox3107.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3107.Location = New System.Drawing.Point(222, 1380)
		TextBox3107.Name = "TextBox3107"
		TextBox3107.Size = New System.Drawing.Size(24, 20)
		TextBox3107.TabIndex = 3107
		TextBox3107.Text = ""
		TextBox3107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3104
		'
		TextBox3104.BackColor = System.Drawing.Color.LightCyan
		TextBox3104.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate02Day"))
		TextBox3104.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3104.Location = New System.Drawing.Point(314, 1360)
		TextBox3104.Name = "TextBox3104"
		TextBox3104.Size = New System.Drawing.Size(24, 20)
		TextBox3104.TabIndex = 3104
		TextBox3104.Text = ""
		TextBox3104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3103
		'
		TextBox3103.BackColor = System.Drawing.Color.LightCyan
		TextBox3103.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate02Month"))
		TextBox3103.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3103.Location = New System.Drawing.Point(268, 1360)
		TextBox3103.Name = "TextBox3103"
		TextBox3103.Size = New System.Drawing.Size(24, 20)
		TextBox3103.TabIndex = 3103
		TextBox3103.Text = ""
		TextBox3103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3102
		'
		TextBox3102.BackColor = System.Drawing.Color.LightCyan
		TextBox3102.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate02Year"))
		TextBox3102.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3102.Location = New System.Drawing.Point(222, 1360)
		TextBox3102.Name = "TextBox3102"
		TextBox3102.Size = New System.Drawing.Size(24, 20)
		TextBox3102.TabIndex = 3102
		TextBox3102.Text = ""
		TextBox3102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3099
		'
		TextBox3099.BackColor = System.Drawing.Color.LightCyan
		TextBox3099.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3099.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate01Day"))
		TextBox3099.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3099.Location = New System.Drawing.Point(314, 1340)
		TextBox3099.Name = "TextBox3099"
		TextBox3099.Size = New System.Drawing.Size(24, 20)
		TextBox3099.TabIndex = 3099
		TextBox3099.Text = ""
		TextBox3099.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3098
		'
		TextBox3098.BackColor = System.Drawing.Color.LightCyan
		TextBox3098.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3098.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate01Month"))
		TextBox3098.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3098.Location = New System.Drawing.Point(268, 1340)
		TextBox3098.Name = "TextBox3098"
		TextBox3098.Size = New System.Drawing.Size(24, 20)
		TextBox3098.TabIndex = 3098
		TextBox3098.Text = ""
		TextBox3098.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3097
		'
		TextBox3097.BackColor = System.Drawing.Color.LightCyan
		TextBox3097.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3097.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate01Year"))
		TextBox3097.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3097.Location = New System.Drawing.Point(222, 1340)
		TextBox3097.Name = "TextBox3097"
		TextBox3097.Size = New System.Drawing.Size(24, 20)
		TextBox3097.TabIndex = 3097
		TextBox3097.Text = ""
		TextBox3097.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3095
		'
		TextBox3095.BackColor = System.Drawing.Color.LightCyan
		TextBox3095.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3095.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "CompletDateDay"))
		TextBox3095.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3095.Location = New System.Drawing.Point(374, 1288)
		TextBox3095.Name = "TextBox3095"
		TextBox3095.Size = New System.Drawing.Size(24, 20)
		TextBox3095.TabIndex = 3095
		TextBox3095.Text = ""
		TextBox3095.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3094
		'
		TextBox3094.BackColor = System.Drawing.Color.LightCyan
		TextBox3094.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3094.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "CompletDateMonth"))
		TextBox3094.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3094.Location = New System.Drawing.Point(328, 1288)
		TextBox3094.Name = "TextBox3094"
		TextBox3094.Size = New System.Drawing.Size(24, 20)
		TextBox3094.TabIndex = 3094
		TextBox3094.Text = ""
		TextBox3094.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3093
		'
		TextBox3093.BackColor = System.Drawing.Color.LightCyan
		TextBox3093.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3093.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "CompletDateYear"))
		TextBox3093.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3093.Location = New System.Drawing.Point(282, 1288)
		TextBox3093.Name = "TextBox3093"
		TextBox3093.Size = New System.Drawing.Size(24, 20)
		TextBox3093.TabIndex = 3093
		TextBox3093.Text = ""
		TextBox3093.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3092
		'
		TextBox3092.BackColor = System.Drawing.Color.LightCyan
		TextBox3092.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3092.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "StartDateDay"))
		TextBox3092.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3092.Location = New System.Drawing.Point(374, 1260)
		TextBox3092.Name = "TextBox3092"
		TextBox3092.Size = New System.Drawing.Size(24, 20)
		TextBox3092.TabIndex = 3092
		TextBox3092.Text = ""
		TextBox3092.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3091
		'
		TextBox3091.BackColor = System.Drawing.Color.LightCyan
		TextBox3091.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3091.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "StartDateMonth"))
		TextBox3091.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3091.Location = New System.Drawing.Point(328, 1260)
		TextBox3091.Name = "TextBox3091"
		TextBox3091.Size = New System.Drawing.Size(24, 20)
		TextBox3091.TabIndex = 3091
		TextBox3091.Text = ""
		TextBox3091.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3090
		'
		TextBox3090.BackColor = System.Drawing.Color.LightCyan
		TextBox3090.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox3090.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "StartDateYear"))
		TextBox3090.ImeMode = System.Windows.Forms.ImeMode.Off
		TextBox3090.Location = New System.Drawing.Point(282, 1260)
		TextBox3090.Name = "TextBox3090"
		TextBox3090.Size = New System.Drawing.Size(24, 20)
		TextBox3090.TabIndex = 3090
		TextBox3090.Text = ""
		TextBox3090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label3000fire4name
		'
		Label3000fire4name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "Fire4Name"))
		Label3000fire4name.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Label3000fire4name.ForeColor = System.Drawing.Color.FloralWhite
		Label3000fire4name.Location = New System.Drawing.Point(528, 240)
		Label3000fire4name.Name = "Label3000fire4name"
		Label3000fire4name.Size = New System.Drawing.Size(16, 13)
		Label3000fire4name.TabIndex = 0
		Label3000fire4name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3000fire4
		'
		Label3000fire4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "Fire4"))
		Label3000fire4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Label3000fire4.ForeColor = System.Drawing.Color.PapayaWhip
		Label3000fire4.Location = New System.Drawing.Point(8, 232)
		Label3000fire4.Name = "Label3000fire4"
		Label3000fire4.Size = New System.Drawing.Size(16, 13)
		Label3000fire4.TabIndex = 0
		Label3000fire4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'CheckBox3014
		'
		CheckBox3014.Cursor = System.Windows.Forms.Cursors.Hand
		CheckBox3014.Location = New System.Drawing.Point(408, 204)
		CheckBox3014.Name = "CheckBox3014"
		CheckBox3014.Size = New System.Drawing.Size(120, 20)
		CheckBox3014.TabIndex = 3014
		CheckBox3014.TabStop = False
		'
		'Button3003
		'
		Button3003.BackColor = System.Drawing.Color.Silver
		Button3003.Cursor = System.Windows.Forms.Cursors.Hand
		Button3003.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Button3003.Location = New System.Drawing.Point(536, 204)
		Button3003.Name = "Button3003"
		Button3003.Size = New System.Drawing.Size(88, 20)
		Button3003.TabIndex = 0
		Button3003.TabStop = False
		Button3003.Text = "第４項目追加"
		'
		'MonthCalendar3301
		'
		MonthCalendar3301.BackColor = System.Drawing.Color.Azure
		MonthCalendar3301.Cursor = System.Windows.Forms.Cursors.Hand
		MonthCalendar3301.Location = New System.Drawing.Point(-112, 1232)
		MonthCalendar3301.Name = "MonthCalendar3301"
		MonthCalendar3301.TabIndex = 0
		MonthCalendar3301.TabStop = False
		MonthCalendar3301.Visible = False
		'
		'ListBox3201
		'
		ListBox3201.ContextMenu = Me.ContextMenu2
		ListBox3201.Cursor = System.Windows.Forms.Cursors.Hand
		ListBox3201.Location = New System.Drawing.Point(640, 56)
		ListBox3201.Name = "ListBox3201"
		ListBox3201.Size = New System.Drawing.Size(256, 134)
		ListBox3201.TabIndex = 0
		ListBox3201.TabStop = False
		ListBox3201.Visible = False
		'
		'ListBox3205
		'
		ListBox3205.ContextMenu = Me.ContextMenu2
		ListBox3205.Cursor = System.Windows.Forms.Cursors.Hand
		ListBox3205.DataSource = Me.dsShinsei
		ListBox3205.DisplayMember = "ShareTBL9.Process"
		ListBox3205.Location = New System.Drawing.Point(640, 1288)
		ListBox3205.Name = "ListBox3205"
		ListBox3205.Size = New System.Drawing.Size(264, 121)
		ListBox3205.TabIndex = 0
		ListBox3205.TabStop = False
		ListBox3205.Visible = False
		'
		'Label3085
		'
		Label3085.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecialCaseClass"))
		Label3085.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Label3085.ForeColor = System.Drawing.Color.PapayaWhip
		Label3085.Location = New System.Drawing.Point(24, 1176)
		Label3085.Name = "Label3085"
		Label3085.Size = New System.Drawing.Size(16, 13)
		Label3085.TabIndex = 0
		Label3085.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3083
		'
		Label3083.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecialCase"))
		Label3083.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Label3083.ForeColor = System.Drawing.Color.PapayaWhip
		Label3083.Location = New System.Drawing.Point(24, 1152)
		Label3083.Name = "Label3083"
		Label3083.Size = New System.Drawing.Size(16, 13)
		Label3083.TabIndex = 0
		Label3083.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3045
		'
		Label3045.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "ConstClass"))
		Label3045.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Label3045.ForeColor = System.Drawing.Color.PapayaWhip

	End Sub

End Class
