Option Strict Off
Option Explicit On

Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Number222
        '
        Me.Number222.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number222.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number222.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number222.Location = New System.Drawing.Point(288, 372)
        Me.Number222.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number222.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number222.Name = "Number222"
        Me.Number222.Size = New System.Drawing.Size(80, 20)
        Me.Number222.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number222.TabIndex = 222
        Me.Number222.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number222.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number222.Value = Nothing
        '
        'Number221
        '
        Me.Number221.BackColor = System.Drawing.Color.LightCyan
        Me.Number221.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number221.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "SiteAreaCapacity1"))
        Me.Number221.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number221.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number221.Format = New GrapeCity.Win.Input.NumberFormat("#,##0.00", "", "", "-", "", "", "")
        Me.Number221.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number221.Location = New System.Drawing.Point(176, 372)
        Me.Number221.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number221.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number221.Name = "Number221"
        Me.Number221.Size = New System.Drawing.Size(80, 20)
        Me.Number221.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number221.TabIndex = 221
        Me.Number221.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number221.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number221.Value = Nothing
        '
        'Number216
        '
        Me.Number216.BackColor = System.Drawing.Color.LightCyan
        Me.Number216.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number216.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "SiteArea0204"))
        Me.Number216.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number216.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number216.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number216.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number216.Location = New System.Drawing.Point(526, 312)
        Me.Number216.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number216.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number216.Name = "Number216"
        Me.Number216.Size = New System.Drawing.Size(80, 20)
        Me.Number216.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number216.TabIndex = 216
        Me.Number216.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number216.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number216.Value = Nothing
        '
        'Number215
        '
        Me.Number215.BackColor = System.Drawing.Color.LightCyan
        Me.Number215.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number215.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "SiteArea0203"))
        Me.Number215.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number215.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number215.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number215.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number215.Location = New System.Drawing.Point(408, 312)
        Me.Number215.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number215.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number215.Name = "Number215"
        Me.Number215.Size = New System.Drawing.Size(80, 20)
        Me.Number215.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number215.TabIndex = 215
        Me.Number215.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number215.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number215.Value = Nothing
        '
        'Number214
        '
        Me.Number214.BackColor = System.Drawing.Color.LightCyan
        Me.Number214.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number214.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "SiteArea0202"))
        Me.Number214.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number214.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number214.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number214.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number214.Location = New System.Drawing.Point(290, 312)
        Me.Number214.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number214.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number214.Name = "Number214"
        Me.Number214.Size = New System.Drawing.Size(80, 20)
        Me.Number214.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number214.TabIndex = 214
        Me.Number214.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number214.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number214.Value = Nothing
        '
        'Number213
        '
        Me.Number213.BackColor = System.Drawing.Color.LightCyan
        Me.Number213.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number213.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "SiteArea0201"))
        Me.Number213.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number213.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number213.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number213.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number213.Location = New System.Drawing.Point(174, 312)
        Me.Number213.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number213.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number213.Name = "Number213"
        Me.Number213.Size = New System.Drawing.Size(80, 20)
        Me.Number213.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number213.TabIndex = 213
        Me.Number213.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number213.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number213.Value = Nothing
        '
        'Number212
        '
        Me.Number212.BackColor = System.Drawing.Color.LightCyan
        Me.Number212.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number212.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "SiteArea0104"))
        Me.Number212.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number212.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number212.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number212.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number212.Location = New System.Drawing.Point(526, 292)
        Me.Number212.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number212.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number212.Name = "Number212"
        Me.Number212.Size = New System.Drawing.Size(80, 20)
        Me.Number212.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number212.TabIndex = 212
        Me.Number212.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number212.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number212.Value = Nothing
        '
        'Number211
        '
        Me.Number211.BackColor = System.Drawing.Color.LightCyan
        Me.Number211.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number211.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "SiteArea0103"))
        Me.Number211.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number211.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number211.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number211.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number211.Location = New System.Drawing.Point(408, 292)
        Me.Number211.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number211.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number211.Name = "Number211"
        Me.Number211.Size = New System.Drawing.Size(80, 20)
        Me.Number211.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number211.TabIndex = 211
        Me.Number211.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number211.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number211.Value = Nothing
        '
        'Number210
        '
        Me.Number210.BackColor = System.Drawing.Color.LightCyan
        Me.Number210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number210.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "SiteArea0102"))
        Me.Number210.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number210.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number210.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number210.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number210.Location = New System.Drawing.Point(290, 292)
        Me.Number210.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number210.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number210.Name = "Number210"
        Me.Number210.Size = New System.Drawing.Size(80, 20)
        Me.Number210.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number210.TabIndex = 210
        Me.Number210.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number210.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number210.Value = Nothing
        '
        'Number209
        '
        Me.Number209.BackColor = System.Drawing.Color.LightCyan
        Me.Number209.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number209.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "SiteArea0101"))
        Me.Number209.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number209.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number209.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number209.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number209.Location = New System.Drawing.Point(174, 292)
        Me.Number209.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number209.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number209.Name = "Number209"
        Me.Number209.Size = New System.Drawing.Size(80, 20)
        Me.Number209.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number209.TabIndex = 209
        Me.Number209.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number209.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number209.Value = Nothing
        '
        'Number208
        '
        Me.Number208.BackColor = System.Drawing.Color.LightCyan
        Me.Number208.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number208.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "LoadLength"))
        Me.Number208.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number208.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number208.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number208.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number208.Location = New System.Drawing.Point(256, 236)
        Me.Number208.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Number208.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number208.Name = "Number208"
        Me.Number208.Size = New System.Drawing.Size(80, 20)
        Me.Number208.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number208.TabIndex = 208
        Me.Number208.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number208.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number208.Value = Nothing
        '
        'Number207
        '
        Me.Number207.BackColor = System.Drawing.Color.LightCyan
        Me.Number207.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number207.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView72, "LoadWidth"))
        Me.Number207.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number207.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number207.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number207.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number207.Location = New System.Drawing.Point(256, 216)
        Me.Number207.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Number207.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number207.Name = "Number207"
        Me.Number207.Size = New System.Drawing.Size(80, 20)
        Me.Number207.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number207.TabIndex = 207
        Me.Number207.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number207.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number207.Value = Nothing
        '
        'Button206
        '
        Me.Button206.BackColor = System.Drawing.Color.Silver
        Me.Button206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button206.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button206.Location = New System.Drawing.Point(208, 1012)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(37, 20)
        Me.Button206.TabIndex = 0
        Me.Button206.TabStop = False
        Me.Button206.Text = "選択"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(248, 1012)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "平成"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button205
        '
        Me.Button205.BackColor = System.Drawing.Color.Silver
        Me.Button205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button205.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button205.Location = New System.Drawing.Point(208, 980)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(37, 20)
        Me.Button205.TabIndex = 0
        Me.Button205.TabStop = False
        Me.Button205.Text = "選択"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(248, 980)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "平成"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox265.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox265.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "CompletDateDay"))
        Me.TextBox265.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox265.Location = New System.Drawing.Point(374, 1012)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(24, 20)
        Me.TextBox265.TabIndex = 265
        Me.TextBox265.Text = ""
        Me.TextBox265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox264
        '
        Me.TextBox264.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox264.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox264.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "CompletDateMonth"))
        Me.TextBox264.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox264.Location = New System.Drawing.Point(328, 1012)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(24, 20)
        Me.TextBox264.TabIndex = 264
        Me.TextBox264.Text = ""
        Me.TextBox264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox263
        '
        Me.TextBox263.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox263.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox263.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "CompletDateYear"))
        Me.TextBox263.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox263.Location = New System.Drawing.Point(282, 1012)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(24, 20)
        Me.TextBox263.TabIndex = 263
        Me.TextBox263.Text = ""
        Me.TextBox263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox262
        '
        Me.TextBox262.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox262.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox262.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "StartDateDay"))
        Me.TextBox262.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox262.Location = New System.Drawing.Point(374, 980)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(24, 20)
        Me.TextBox262.TabIndex = 262
        Me.TextBox262.Text = ""
        Me.TextBox262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox261
        '
        Me.TextBox261.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox261.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox261.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "StartDateMonth"))
        Me.TextBox261.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox261.Location = New System.Drawing.Point(328, 980)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(24, 20)
        Me.TextBox261.TabIndex = 261
        Me.TextBox261.Text = ""
        Me.TextBox261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox260
        '
        Me.TextBox260.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox260.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox260.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "StartDateYear"))
        Me.TextBox260.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox260.Location = New System.Drawing.Point(282, 980)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(24, 20)
        Me.TextBox260.TabIndex = 260
        Me.TextBox260.Text = ""
        Me.TextBox260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2.Location = New System.Drawing.Point(632, 768)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.ScrollChange = 1
        Me.MonthCalendar2.TabIndex = 0
        Me.MonthCalendar2.TabStop = False
        Me.MonthCalendar2.Visible = False
        '
        'ListBox1211
        '
        Me.ListBox1211.ContextMenu = Me.ContextMenu2
        Me.ListBox1211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1211.Location = New System.Drawing.Point(640, 56)
        Me.ListBox1211.Name = "ListBox1211"
        Me.ListBox1211.Size = New System.Drawing.Size(200, 134)
        Me.ListBox1211.TabIndex = 0
        Me.ListBox1211.TabStop = False
        Me.ListBox1211.Visible = False
        '
        'Label236
        '
        Me.Label236.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "ConstClass"))
        Me.Label236.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label236.Location = New System.Drawing.Point(8, 576)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(16, 13)
        Me.Label236.TabIndex = 0
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "Fire"))
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label205.Location = New System.Drawing.Point(8, 128)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(16, 13)
        Me.Label205.TabIndex = 0
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200idx
        '
        Me.Label200idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "HousingID"))
        Me.Label200idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label200idx.Location = New System.Drawing.Point(40, 8)
        Me.Label200idx.Name = "Label200idx"
        Me.Label200idx.Size = New System.Drawing.Size(24, 13)
        Me.Label200idx.TabIndex = 0
        Me.Label200idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox220
        '
        Me.ComboBox220.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox220.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox220.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "SiteAreaUse04"))
        Me.ComboBox220.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox220.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox220.Location = New System.Drawing.Point(526, 332)
        Me.ComboBox220.MaxLength = 6
        Me.ComboBox220.Name = "ComboBox220"
        Me.ComboBox220.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox220.TabIndex = 220
        '
        'ComboBox219
        '
        Me.ComboBox219.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox219.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox219.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "SiteAreaUse03"))
        Me.ComboBox219.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox219.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox219.Location = New System.Drawing.Point(408, 332)
        Me.ComboBox219.MaxLength = 6
        Me.ComboBox219.Name = "ComboBox219"
        Me.ComboBox219.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox219.TabIndex = 219
        '
        'ComboBox218
        '
        Me.ComboBox218.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox218.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox218.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "SiteAreaUse02"))
        Me.ComboBox218.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox218.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox218.Location = New System.Drawing.Point(290, 332)
        Me.ComboBox218.MaxLength = 6
        Me.ComboBox218.Name = "ComboBox218"
        Me.ComboBox218.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox218.TabIndex = 218
        '
        'ComboBox217
        '
        Me.ComboBox217.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox217.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox217.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "SiteAreaUse01"))
        Me.ComboBox217.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox217.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox217.Location = New System.Drawing.Point(174, 332)
        Me.ComboBox217.MaxLength = 6
        Me.ComboBox217.Name = "ComboBox217"
        Me.ComboBox217.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox217.TabIndex = 217
        '
        'Label287
        '
        Me.Label287.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label287.Location = New System.Drawing.Point(306, 872)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(14, 20)
        Me.Label287.TabIndex = 0
        Me.Label287.Text = "％"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label285
        '
        Me.Label285.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label285.Location = New System.Drawing.Point(306, 852)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(16, 20)
        Me.Label285.TabIndex = 0
        Me.Label285.Text = "㎡"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label292
        '
        Me.Label292.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label292.Location = New System.Drawing.Point(324, 948)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(20, 20)
        Me.Label292.TabIndex = 0
        Me.Label292.Text = "棟"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label290
        '
        Me.Label290.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label290.Location = New System.Drawing.Point(324, 928)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(20, 20)
        Me.Label290.TabIndex = 0
        Me.Label290.Text = "棟"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label261
        '
        Me.Label261.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.Location = New System.Drawing.Point(266, 676)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(14, 20)
        Me.Label261.TabIndex = 0
        Me.Label261.Text = "％"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.Location = New System.Drawing.Point(348, 452)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(16, 20)
        Me.Label245.TabIndex = 0
        Me.Label245.Text = "㎡"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.Location = New System.Drawing.Point(348, 432)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(16, 20)
        Me.Label243.TabIndex = 0
        Me.Label243.Text = "㎡"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox235
        '
        Me.ComboBox235.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox235.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox235.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "MainUseName"))
        Me.ComboBox235.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox235.Location = New System.Drawing.Point(256, 544)
        Me.ComboBox235.MaxLength = 19
        Me.ComboBox235.Name = "ComboBox235"
        Me.ComboBox235.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox235.TabIndex = 235
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.White
        Me.TextBox234.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox234.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "MainUseClass"))
        Me.TextBox234.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox234.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox234.Location = New System.Drawing.Point(184, 544)
        Me.TextBox234.MaxLength = 5
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.ReadOnly = True
        Me.TextBox234.Size = New System.Drawing.Size(48, 20)
        Me.TextBox234.TabIndex = 0
        Me.TextBox234.TabStop = False
        Me.TextBox234.Text = ""
        Me.TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox203
        '
        Me.ComboBox203.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox203.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox203.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "Address0201"))
        Me.ComboBox203.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox203.Location = New System.Drawing.Point(208, 96)
        Me.ComboBox203.MaxLength = 4
        Me.ComboBox203.Name = "ComboBox203"
        Me.ComboBox203.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox203.TabIndex = 203
        '
        'ComboBox201
        '
        Me.ComboBox201.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox201.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox201.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "Address0101"))
        Me.ComboBox201.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox201.Location = New System.Drawing.Point(208, 64)
        Me.ComboBox201.MaxLength = 4
        Me.ComboBox201.Name = "ComboBox201"
        Me.ComboBox201.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox201.TabIndex = 201
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox267.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox267.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "Note"))
        Me.TextBox267.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox267.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox267.Location = New System.Drawing.Point(225, 1076)
        Me.TextBox267.MaxLength = 40
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(376, 20)
        Me.TextBox267.TabIndex = 267
        Me.TextBox267.Text = ""
        '
        'Label2992
        '
        Me.Label2992.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2992.Location = New System.Drawing.Point(33, 1076)
        Me.Label2992.Name = "Label2992"
        Me.Label2992.Size = New System.Drawing.Size(87, 20)
        Me.Label2992.TabIndex = 0
        Me.Label2992.Text = "【15.備　　考】"
        Me.Label2992.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox266.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox266.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "Other"))
        Me.TextBox266.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox266.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox266.Location = New System.Drawing.Point(224, 1044)
        Me.TextBox266.MaxLength = 40
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(376, 20)
        Me.TextBox266.TabIndex = 266
        Me.TextBox266.Text = ""
        '
        'Label2991
        '
        Me.Label2991.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2991.Location = New System.Drawing.Point(32, 1044)
        Me.Label2991.Name = "Label2991"
        Me.Label2991.Size = New System.Drawing.Size(136, 20)
        Me.Label2991.TabIndex = 0
        Me.Label2991.Text = "【14.その他必要な事項】"
        Me.Label2991.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
