Partial Public Class AppliForm17

    Inherits System.Windows.Forms.Form

    '''<summary>
    '''デザイナのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Number232
        '
        Me.Number232.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number232.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number232.Value = Nothing
        '
        'Number237
        '
        Me.Number237.BackColor = System.Drawing.Color.LightCyan
        Me.Number237.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number237.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView27, "BuildingConstExpense3"))
        Me.Number237.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.Number237.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.WhenHasFocus, System.Windows.Forms.FlatStyle.System)
        Me.Number237.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.Number237.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number237.Location = New System.Drawing.Point(464, 1026)
        Me.Number237.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number237.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number237.Name = "Number237"
        Me.Number237.Size = New System.Drawing.Size(80, 20)
        Me.Number237.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.WhenHasFocus, System.Windows.Forms.FlatStyle.System)
        Me.Number237.TabIndex = 237
        Me.Number237.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number237.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number237.Value = Nothing
        '
        'Number236
        '
        Me.Number236.BackColor = System.Drawing.Color.LightCyan
        Me.Number236.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number236.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView27, "BuildingConstExpense2"))
        Me.Number236.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.Number236.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.WhenHasFocus, System.Windows.Forms.FlatStyle.System)
        Me.Number236.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.Number236.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number236.Location = New System.Drawing.Point(336, 1026)
        Me.Number236.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number236.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number236.Name = "Number236"
        Me.Number236.Size = New System.Drawing.Size(80, 20)
        Me.Number236.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.WhenHasFocus, System.Windows.Forms.FlatStyle.System)
        Me.Number236.TabIndex = 236
        Me.Number236.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number236.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number236.Value = Nothing
        '
        'Number235
        '
        Me.Number235.BackColor = System.Drawing.Color.LightCyan
        Me.Number235.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number235.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView27, "BuildingConstExpense1"))
        Me.Number235.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.Number235.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.WhenHasFocus, System.Windows.Forms.FlatStyle.System)
        Me.Number235.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.Number235.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number235.Location = New System.Drawing.Point(208, 1026)
        Me.Number235.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number235.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number235.Name = "Number235"
        Me.Number235.Size = New System.Drawing.Size(80, 20)
        Me.Number235.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.WhenHasFocus, System.Windows.Forms.FlatStyle.System)
        Me.Number235.TabIndex = 235
        Me.Number235.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number235.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number235.Value = Nothing
        '
        'Number203
        '
        Me.Number203.BackColor = System.Drawing.Color.LightCyan
        Me.Number203.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number203.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView27, "OwnerCapital"))
        Me.Number203.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.Number203.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.WhenHasFocus, System.Windows.Forms.FlatStyle.System)
        Me.Number203.Format = New GrapeCity.Win.Input.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.Number203.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number203.Location = New System.Drawing.Point(264, 260)
        Me.Number203.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Number203.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number203.Name = "Number203"
        Me.Number203.Size = New System.Drawing.Size(80, 20)
        Me.Number203.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.WhenHasFocus, System.Windows.Forms.FlatStyle.System)
        Me.Number203.TabIndex = 203
        Me.Number203.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number203.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number203.Value = Nothing
        '
        'Button205
        '
        Me.Button205.BackColor = System.Drawing.Color.Silver
        Me.Button205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button205.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button205.Location = New System.Drawing.Point(176, 452)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(37, 20)
        Me.Button205.TabIndex = 0
        Me.Button205.TabStop = False
        Me.Button205.Text = "選択"
        '
        'Button204
        '
        Me.Button204.BackColor = System.Drawing.Color.Silver
        Me.Button204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button204.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button204.Location = New System.Drawing.Point(176, 432)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(37, 20)
        Me.Button204.TabIndex = 0
        Me.Button204.TabStop = False
        Me.Button204.Text = "選択"
        '
        'TextBox212
        '
        Me.TextBox212.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox212.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox212.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "CompletDateDay"))
        Me.TextBox212.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox212.Location = New System.Drawing.Point(342, 452)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(24, 20)
        Me.TextBox212.TabIndex = 212
        Me.TextBox212.Text = ""
        Me.TextBox212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox211
        '
        Me.TextBox211.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox211.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox211.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "CompletDateMonth"))
        Me.TextBox211.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox211.Location = New System.Drawing.Point(296, 452)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(24, 20)
        Me.TextBox211.TabIndex = 211
        Me.TextBox211.Text = ""
        Me.TextBox211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox210.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "CompletDateYear"))
        Me.TextBox210.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox210.Location = New System.Drawing.Point(250, 452)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(24, 20)
        Me.TextBox210.TabIndex = 210
        Me.TextBox210.Text = ""
        Me.TextBox210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox209.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox209.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "StartDateDay"))
        Me.TextBox209.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox209.Location = New System.Drawing.Point(342, 432)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(24, 20)
        Me.TextBox209.TabIndex = 209
        Me.TextBox209.Text = ""
        Me.TextBox209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox208.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox208.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "StartDateMonth"))
        Me.TextBox208.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox208.Location = New System.Drawing.Point(296, 432)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(24, 20)
        Me.TextBox208.TabIndex = 208
        Me.TextBox208.Text = ""
        Me.TextBox208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox207.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox207.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "StartDateYear"))
        Me.TextBox207.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox207.Location = New System.Drawing.Point(250, 432)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(24, 20)
        Me.TextBox207.TabIndex = 207
        Me.TextBox207.Text = ""
        Me.TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2.Location = New System.Drawing.Point(640, 40)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.ScrollChange = 1
        Me.MonthCalendar2.TabIndex = 0
        Me.MonthCalendar2.TabStop = False
        Me.MonthCalendar2.Visible = False
        '
        'ListBox2001
        '
        Me.ListBox2001.ContextMenu = Me.ContextMenu2
        Me.ListBox2001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2001.Location = New System.Drawing.Point(640, 208)
        Me.ListBox2001.Name = "ListBox2001"
        Me.ListBox2001.Size = New System.Drawing.Size(200, 134)
        Me.ListBox2001.TabIndex = 0
        Me.ListBox2001.TabStop = False
        Me.ListBox2001.Visible = False
        '
        'ListBox2002
        '
        Me.ListBox2002.ContextMenu = Me.ContextMenu2
        Me.ListBox2002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2002.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox2002.HorizontalScrollbar = True
        Me.ListBox2002.ItemHeight = 12
        Me.ListBox2002.Location = New System.Drawing.Point(640, 360)
        Me.ListBox2002.Name = "ListBox2002"
        Me.ListBox2002.ScrollAlwaysVisible = True
        Me.ListBox2002.Size = New System.Drawing.Size(536, 172)
        Me.ListBox2002.TabIndex = 0
        Me.ListBox2002.Visible = False
        '
        'Label231
        '
        Me.Label231.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingStructure3"))
        Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label231.Location = New System.Drawing.Point(112, 872)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(16, 13)
        Me.Label231.TabIndex = 0
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingStructure2"))
        Me.Label230.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label230.Location = New System.Drawing.Point(88, 872)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(16, 13)
        Me.Label230.TabIndex = 0
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingStructure1"))
        Me.Label229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label229.Location = New System.Drawing.Point(64, 872)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(16, 13)
        Me.Label229.TabIndex = 0
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingUse3"))
        Me.Label228.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label228.Location = New System.Drawing.Point(104, 680)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(16, 13)
        Me.Label228.TabIndex = 0
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label227
        '
        Me.Label227.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingUse2"))
        Me.Label227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label227.Location = New System.Drawing.Point(80, 680)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(16, 13)
        Me.Label227.TabIndex = 0
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingUse1"))
        Me.Label226.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label226.Location = New System.Drawing.Point(56, 680)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(16, 13)
        Me.Label226.TabIndex = 0
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "MainUseClass3"))
        Me.Label219.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label219.Location = New System.Drawing.Point(80, 560)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(16, 13)
        Me.Label219.TabIndex = 0
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label218
        '
        Me.Label218.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "MainUseClass2"))
        Me.Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label218.Location = New System.Drawing.Point(56, 560)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(16, 13)
        Me.Label218.TabIndex = 0
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "MainUseClass1"))
        Me.Label217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label217.Location = New System.Drawing.Point(32, 560)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(16, 13)
        Me.Label217.TabIndex = 0
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label216
        '
        Me.Label216.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "MainUseNum"))
        Me.Label216.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label216.Location = New System.Drawing.Point(8, 536)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(16, 13)
        Me.Label216.TabIndex = 0
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Me.Label215.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "ConstClass"))
        Me.Label215.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label215.Location = New System.Drawing.Point(8, 504)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(16, 13)
        Me.Label215.TabIndex = 0
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "CityPlan"))
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label206.Location = New System.Drawing.Point(32, 344)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(16, 13)
        Me.Label206.TabIndex = 0
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "OwnerType"))
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label202.Location = New System.Drawing.Point(32, 112)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(16, 13)
        Me.Label202.TabIndex = 0
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label201
        '
        Me.Label201.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "OwnerClass"))
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label201.Location = New System.Drawing.Point(32, 64)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(16, 13)
        Me.Label201.TabIndex = 0
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label289
        '
        Me.Label289.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label289.Location = New System.Drawing.Point(360, 1098)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(16, 20)
        Me.Label289.TabIndex = 0
        Me.Label289.Text = "㎡"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label286
        '
        Me.Label286.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label286.Location = New System.Drawing.Point(448, 1066)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(14, 20)
        Me.Label286.TabIndex = 0
        Me.Label286.Text = "（"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label287
        '
        Me.Label287.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label287.Location = New System.Drawing.Point(568, 1066)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(8, 20)
        Me.Label287.TabIndex = 0
        Me.Label287.Text = "）"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox243.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox243.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingLayerUnder3"))
        Me.TextBox243.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox243.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox243.Location = New System.Drawing.Point(464, 1066)
        Me.TextBox243.MaxLength = 2
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(80, 20)
        Me.TextBox243.TabIndex = 243
        Me.TextBox243.Text = ""
        Me.TextBox243.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label284
        '
        Me.Label284.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label284.Location = New System.Drawing.Point(320, 1066)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(14, 20)
        Me.Label284.TabIndex = 0
        Me.Label284.Text = "（"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label285
        '
        Me.Label285.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label285.Location = New System.Drawing.Point(440, 1066)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(8, 20)
        Me.Label285.TabIndex = 0
        Me.Label285.Text = "）"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox242.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox242.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingLayerUnder2"))
        Me.TextBox242.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox242.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox242.Location = New System.Drawing.Point(336, 1066)
        Me.TextBox242.MaxLength = 2
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(80, 20)
        Me.TextBox242.TabIndex = 242
        Me.TextBox242.Text = ""
        Me.TextBox242.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label282
        '
        Me.Label282.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label282.Location = New System.Drawing.Point(192, 1066)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(14, 20)
        Me.Label282.TabIndex = 0
        Me.Label282.Text = "（"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label283
        '
        Me.Label283.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label283.Location = New System.Drawing.Point(312, 1066)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(8, 20)
        Me.Label283.TabIndex = 0
        Me.Label283.Text = "）"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox241.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox241.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingLayerUnder1"))
        Me.TextBox241.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox241.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox241.Location = New System.Drawing.Point(208, 1066)
        Me.TextBox241.MaxLength = 2
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(80, 20)
        Me.TextBox241.TabIndex = 241
        Me.TextBox241.Text = ""
        Me.TextBox241.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label281
        '
        Me.Label281.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label281.Location = New System.Drawing.Point(56, 1066)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(96, 20)
        Me.Label281.TabIndex = 0
        Me.Label281.Text = "【ﾄ.地下の階数】"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label279
        '
        Me.Label279.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label279.Location = New System.Drawing.Point(448, 1046)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(14, 20)
        Me.Label279.TabIndex = 0
        Me.Label279.Text = "（"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label280
        '
        Me.Label280.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label280.Location = New System.Drawing.Point(568, 1046)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(8, 20)
        Me.Label280.TabIndex = 0
        Me.Label280.Text = "）"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox240.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox240.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingLayer3"))
        Me.TextBox240.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox240.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox240.Location = New System.Drawing.Point(464, 1046)
        Me.TextBox240.MaxLength = 3
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(80, 20)
        Me.TextBox240.TabIndex = 240
        Me.TextBox240.Text = ""
        Me.TextBox240.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label277.Location = New System.Drawing.Point(320, 1046)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(14, 20)
        Me.Label277.TabIndex = 0
        Me.Label277.Text = "（"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label278
        '
        Me.Label278.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label278.Location = New System.Drawing.Point(440, 1046)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(8, 20)
        Me.Label278.TabIndex = 0
        Me.Label278.Text = "）"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox239.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox239.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingLayer2"))
        Me.TextBox239.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox239.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox239.Location = New System.Drawing.Point(336, 1046)
        Me.TextBox239.MaxLength = 3
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(80, 20)
        Me.TextBox239.TabIndex = 239
        Me.TextBox239.Text = ""
        Me.TextBox239.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label275
        '
        Me.Label275.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label275.Location = New System.Drawing.Point(192, 1046)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(14, 20)
        Me.Label275.TabIndex = 0
        Me.Label275.Text = "（"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label276
        '
        Me.Label276.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label276.Location = New System.Drawing.Point(312, 1046)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(8, 20)
        Me.Label276.TabIndex = 0
        Me.Label276.Text = "）"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox238.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox238.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView27, "BuildingLayer1"))
        Me.TextBox238.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox238.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox238.Location = New System.Drawing.Point(208, 1046)
        Me.TextBox238.MaxLength = 3
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(80, 20)
        Me.TextBox238.TabIndex = 238
        Me.TextBox238.Text = ""
        Me.TextBox238.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label274
        '
        Me.Label274.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label274.Location = New System.Drawing.Point(56, 1046)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(96, 20)
        Me.Label274.TabIndex = 0
        Me.Label274.Text = "【ﾍ.地上の階数】"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label272
        '
        Me.Label272.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label272.Location = New System.Drawing.Point(448, 1026)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(14, 20)
        Me.Label272.TabIndex = 0
        Me.Label272.Text = "（"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label273
        '
        Me.Label273.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label273.Location = New System.Drawing.Point(544, 1026)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(40, 20)
        Me.Label273.TabIndex = 0
        Me.Label273.Text = "万円）"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label270
        '
        Me.Label270.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label270.Location = New System.Drawing.Point(320, 1026)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(14, 20)
        Me.Label270.TabIndex = 0
        Me.Label270.Text = "（"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label271
        '
        Me.Label271.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label271.Location = New System.Drawing.Point(416, 1026)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(40, 20)
        Me.Label271.TabIndex = 0
        Me.Label271.Text = "万円）"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label268
        '
        Me.Label268.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.Location = New System.Drawing.Point(192, 1026)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(14, 20)
        Me.Label268.TabIndex = 0
        Me.Label268.Text = "（"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label269
        '
        Me.Label269.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.Location = New System.Drawing.Point(288, 1026)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(40, 20)
        Me.Label269.TabIndex = 0
        Me.Label269.Text = "万円）"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label267
        '
        Me.Label267.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.Location = New System.Drawing.Point(56, 1026)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(144, 20)
        Me.Label267.TabIndex = 0
        Me.Label267.Text = "【ﾎ.建築工事費予定額】"

    End Sub

End Class
