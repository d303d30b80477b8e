Partial Public Class AppliForm05
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Panel20.Controls.Add(Me.TextBox2021)
        Me.Panel20.Controls.Add(Me.Label227)
        Me.Panel20.Controls.Add(Me.Label226)
        Me.Panel20.Controls.Add(Me.Button2303)
        Me.Panel20.Controls.Add(Me.PictureBox204)
        Me.Panel20.Controls.Add(Me.Label231)
        Me.Panel20.Controls.Add(Me.Label238)
        Me.Panel20.Controls.Add(Me.Label237)
        Me.Panel20.Controls.Add(Me.Label236)
        Me.Panel20.Controls.Add(Me.Label230)
        Me.Panel20.Controls.Add(Me.Label225)
        Me.Panel20.Controls.Add(Me.Label224)
        Me.Panel20.Controls.Add(Me.TextBox2017)
        Me.Panel20.Controls.Add(Me.Label220)
        Me.Panel20.Controls.Add(Me.TextBox2013)
        Me.Panel20.Controls.Add(Me.Label218)
        Me.Panel20.Controls.Add(Me.Label217)
        Me.Panel20.Controls.Add(Me.Label214)
        Me.Panel20.Controls.Add(Me.TextBox2009)
        Me.Panel20.Controls.Add(Me.Label212)
        Me.Panel20.Controls.Add(Me.Label211)
        Me.Panel20.Controls.Add(Me.Button2302)
        Me.Panel20.Controls.Add(Me.PictureBox203)
        Me.Panel20.Controls.Add(Me.Label216)
        Me.Panel20.Controls.Add(Me.Label223)
        Me.Panel20.Controls.Add(Me.Label222)
        Me.Panel20.Controls.Add(Me.Label221)
        Me.Panel20.Controls.Add(Me.Label215)
        Me.Panel20.Controls.Add(Me.Label210)
        Me.Panel20.Controls.Add(Me.Label209)
        Me.Panel20.Controls.Add(Me.PictureBox202)
        Me.Panel20.Controls.Add(Me.TextBox2005)
        Me.Panel20.Controls.Add(Me.TextBox2002)
        Me.Panel20.Controls.Add(Me.Button2301)
        Me.Panel20.Controls.Add(Me.Label208)
        Me.Panel20.Controls.Add(Me.Label207)
        Me.Panel20.Controls.Add(Me.Label206)
        Me.Panel20.Controls.Add(Me.Label205)
        Me.Panel20.Controls.Add(Me.Label204)
        Me.Panel20.Controls.Add(Me.PictureBox201)
        Me.Panel20.Controls.Add(Me.Label203)
        Me.Panel20.Controls.Add(Me.Label1201)
        Me.Panel20.Controls.Add(Me.TextBox2042)
        Me.Panel20.Controls.Add(Me.Label8)
        Me.Panel20.Controls.Add(Me.TextBox2038)
        Me.Panel20.Controls.Add(Me.Label9)
        Me.Panel20.Controls.Add(Me.Label10)
        Me.Panel20.Controls.Add(Me.TextBox2035)
        Me.Panel20.Controls.Add(Me.TextBox2034)
        Me.Panel20.Controls.Add(Me.Label11)
        Me.Panel20.Controls.Add(Me.Label12)
        Me.Panel20.Controls.Add(Me.Label13)
        Me.Panel20.Controls.Add(Me.PictureBox11)
        Me.Panel20.Controls.Add(Me.Label14)
        Me.Panel20.Controls.Add(Me.Label15)
        Me.Panel20.Controls.Add(Me.Label16)
        Me.Panel20.Controls.Add(Me.Label17)
        Me.Panel20.Controls.Add(Me.Label18)
        Me.Panel20.Controls.Add(Me.Label19)
        Me.Panel20.Controls.Add(Me.TextBox2039)
        Me.Panel20.Controls.Add(Me.ComboBox2037)
        Me.Panel20.Controls.Add(Me.ComboBox2033)
        Me.Panel20.Controls.Add(Me.Label20)
        Me.Panel20.Controls.Add(Me.ComboBox2036)
        Me.Panel20.Controls.Add(Me.TextBox2044)
        Me.Panel20.Controls.Add(Me.Label21)
        Me.Panel20.Controls.Add(Me.ComboBox2032)
        Me.Panel20.Controls.Add(Me.TextBox2043)
        Me.Panel20.Controls.Add(Me.ComboBox2041)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        '
        'Number2098
        '
        Me.Number2098.BackColor = System.Drawing.Color.White
        Me.Number2098.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number2098.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.Number2098.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2098.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.Number2098.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number2098.Location = New System.Drawing.Point(432, 1556)
        Me.Number2098.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number2098.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number2098.Name = "Number2098"
        Me.Number2098.ReadOnly = True
        Me.Number2098.Size = New System.Drawing.Size(80, 20)
        Me.Number2098.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAction.Increment, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2098.TabIndex = 2098
        Me.Number2098.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number2098.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number2098.Value = Nothing
        '
        'Number2097
        '
        Me.Number2097.BackColor = System.Drawing.Color.LightCyan
        Me.Number2097.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number2097.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView14_1, "StructureNum2"))
        Me.Number2097.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.Number2097.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2097.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.Number2097.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number2097.Location = New System.Drawing.Point(320, 1556)
        Me.Number2097.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number2097.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number2097.Name = "Number2097"
        Me.Number2097.Size = New System.Drawing.Size(80, 20)
        Me.Number2097.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAction.Increment, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2097.TabIndex = 2097
        Me.Number2097.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number2097.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number2097.Value = Nothing
        '
        'DataView14_1
        '
        Me.DataView14_1.Table = Me.dsShinseikun._Table14_1
        '
        'Number2096
        '
        Me.Number2096.BackColor = System.Drawing.Color.LightCyan
        Me.Number2096.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number2096.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView14_1, "StructureNum1"))
        Me.Number2096.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.Number2096.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2096.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.Number2096.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number2096.Location = New System.Drawing.Point(208, 1556)
        Me.Number2096.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number2096.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number2096.Name = "Number2096"
        Me.Number2096.Size = New System.Drawing.Size(80, 20)
        Me.Number2096.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAction.Increment, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2096.TabIndex = 2096
        Me.Number2096.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number2096.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number2096.Value = Nothing
        '
        'TextBox2116
        '
        Me.TextBox2116.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2116.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "Permission"))
        Me.TextBox2116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2116.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2116.Location = New System.Drawing.Point(208, 1748)
        Me.TextBox2116.MaxLength = 20
        Me.TextBox2116.Name = "TextBox2116"
        Me.TextBox2116.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2116.TabIndex = 2116
        Me.TextBox2116.Text = ""
        '
        'Number2095
        '
        Me.Number2095.BackColor = System.Drawing.Color.White
        Me.Number2095.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number2095.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number2095.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2095.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number2095.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number2095.Location = New System.Drawing.Point(432, 1536)
        Me.Number2095.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number2095.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number2095.Name = "Number2095"
        Me.Number2095.ReadOnly = True
        Me.Number2095.Size = New System.Drawing.Size(80, 20)
        Me.Number2095.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAction.Increment, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2095.TabIndex = 2095
        Me.Number2095.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number2095.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number2095.Value = Nothing
        '
        'Number2094
        '
        Me.Number2094.BackColor = System.Drawing.Color.LightCyan
        Me.Number2094.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number2094.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView14_1, "StructureArea2"))
        Me.Number2094.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number2094.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2094.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number2094.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number2094.Location = New System.Drawing.Point(320, 1536)
        Me.Number2094.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number2094.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number2094.Name = "Number2094"
        Me.Number2094.Size = New System.Drawing.Size(80, 20)
        Me.Number2094.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAction.Increment, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2094.TabIndex = 2094
        Me.Number2094.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number2094.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number2094.Value = Nothing
        '
        'Number2093
        '
        Me.Number2093.BackColor = System.Drawing.Color.LightCyan
        Me.Number2093.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number2093.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView14_1, "StructureArea1"))
        Me.Number2093.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number2093.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2093.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number2093.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number2093.Location = New System.Drawing.Point(208, 1536)
        Me.Number2093.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number2093.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number2093.Name = "Number2093"
        Me.Number2093.Size = New System.Drawing.Size(80, 20)
        Me.Number2093.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAction.Increment, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.HideIfParentActive, System.Windows.Forms.FlatStyle.System)
        Me.Number2093.TabIndex = 2093
        Me.Number2093.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number2093.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number2093.Value = Nothing
        '
        'Label893
        '
        Me.Label893.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label893.Location = New System.Drawing.Point(400, 1556)
        Me.Label893.Name = "Label893"
        Me.Label893.Size = New System.Drawing.Size(32, 20)
        Me.Label893.TabIndex = 0
        Me.Label893.Text = "）　 （"
        Me.Label893.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label891
        '
        Me.Label891.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label891.Location = New System.Drawing.Point(192, 1556)
        Me.Label891.Name = "Label891"
        Me.Label891.Size = New System.Drawing.Size(8, 20)
        Me.Label891.TabIndex = 0
        Me.Label891.Text = "（"
        Me.Label891.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label886
        '
        Me.Label886.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label886.Location = New System.Drawing.Point(192, 1536)
        Me.Label886.Name = "Label886"
        Me.Label886.Size = New System.Drawing.Size(8, 20)
        Me.Label886.TabIndex = 0
        Me.Label886.Text = "（"
        Me.Label886.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label892
        '
        Me.Label892.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label892.Location = New System.Drawing.Point(288, 1556)
        Me.Label892.Name = "Label892"
        Me.Label892.Size = New System.Drawing.Size(32, 20)
        Me.Label892.TabIndex = 0
        Me.Label892.Text = "）　 （"
        Me.Label892.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label894
        '
        Me.Label894.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label894.Location = New System.Drawing.Point(520, 1556)
        Me.Label894.Name = "Label894"
        Me.Label894.Size = New System.Drawing.Size(16, 20)
        Me.Label894.TabIndex = 0
        Me.Label894.Text = "）"
        Me.Label894.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label890
        '
        Me.Label890.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label890.Location = New System.Drawing.Point(56, 1556)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(96, 20)
        Me.Label890.TabIndex = 0
        Me.Label890.Text = "【ﾎ.工作物の数】"
        Me.Label890.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label889
        '
        Me.Label889.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label889.Location = New System.Drawing.Point(520, 1536)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(30, 20)
        Me.Label889.TabIndex = 0
        Me.Label889.Text = "） ㎡"
        Me.Label889.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label888
        '
        Me.Label888.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label888.Location = New System.Drawing.Point(400, 1536)
        Me.Label888.Name = "Label888"
        Me.Label888.Size = New System.Drawing.Size(32, 20)
        Me.Label888.TabIndex = 0
        Me.Label888.Text = "）　 （"
        Me.Label888.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label887
        '
        Me.Label887.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label887.Location = New System.Drawing.Point(288, 1536)
        Me.Label887.Name = "Label887"
        Me.Label887.Size = New System.Drawing.Size(32, 20)
        Me.Label887.TabIndex = 0
        Me.Label887.Text = "）　 （"
        Me.Label887.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label851
        '
        Me.Label851.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label851.Location = New System.Drawing.Point(56, 1536)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(88, 20)
        Me.Label851.TabIndex = 0
        Me.Label851.Text = "【ﾆ.築造面積】"
        Me.Label851.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label849
        '
        Me.Label849.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label849.Location = New System.Drawing.Point(192, 1516)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(344, 20)
        Me.Label849.TabIndex = 0
        Me.Label849.Text = "（申請部分　　     ）　（申請以外の部分）　（合計　　　　　　　 ）"
        Me.Label849.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label856
        '
        Me.Label856.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label856.Location = New System.Drawing.Point(272, 1476)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(16, 20)
        Me.Label856.TabIndex = 0
        Me.Label856.Text = "ｍ"
        Me.Label856.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2084
        '
        Me.TextBox2084.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2084.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2084.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SiteAreaOtherAddress"))
        Me.TextBox2084.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2084.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2084.Location = New System.Drawing.Point(208, 1400)
        Me.TextBox2084.MaxLength = 20
        Me.TextBox2084.Name = "TextBox2084"
        Me.TextBox2084.Size = New System.Drawing.Size(232, 20)
        Me.TextBox2084.TabIndex = 2084
        Me.TextBox2084.Text = ""
        '
        'Label847
        '
        Me.Label847.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label847.Location = New System.Drawing.Point(56, 1400)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(160, 20)
        Me.Label847.TabIndex = 2397
        Me.Label847.Text = "【ﾆ.その他の区域又は地区】"
        Me.Label847.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2083
        '
        Me.ComboBox2083.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2083.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2083.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SiteAreaUse"))
        Me.ComboBox2083.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox2083.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2083.Location = New System.Drawing.Point(208, 1380)
        Me.ComboBox2083.MaxLength = 6
        Me.ComboBox2083.Name = "ComboBox2083"
        Me.ComboBox2083.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox2083.TabIndex = 2083
        '
        'Label846
        '
        Me.Label846.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label846.Location = New System.Drawing.Point(56, 1380)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(88, 20)
        Me.Label846.TabIndex = 2396
        Me.Label846.Text = "【ﾊ.用途地域】"
        Me.Label846.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonthCalendar2001
        '
        Me.MonthCalendar2001.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2001.Location = New System.Drawing.Point(-136, 1464)
        Me.MonthCalendar2001.Name = "MonthCalendar2001"
        Me.MonthCalendar2001.ScrollChange = 1
        Me.MonthCalendar2001.TabIndex = 0
        Me.MonthCalendar2001.TabStop = False
        Me.MonthCalendar2001.Visible = False
        '
        'ListBox2261
        '
        Me.ListBox2261.ContextMenu = Me.ContextMenu2
        Me.ListBox2261.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2261.Location = New System.Drawing.Point(640, 1316)
        Me.ListBox2261.Name = "ListBox2261"
        Me.ListBox2261.Size = New System.Drawing.Size(264, 121)
        Me.ListBox2261.TabIndex = 0
        Me.ListBox2261.TabStop = False
        Me.ListBox2261.Visible = False
        '
        'ListBox2271
        '
        Me.ListBox2271.ContextMenu = Me.ContextMenu2
        Me.ListBox2271.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2271.DataSource = Me.dsShinsei
        Me.ListBox2271.DisplayMember = "ShareTBL9.Process"
        Me.ListBox2271.Location = New System.Drawing.Point(640, 1652)
        Me.ListBox2271.Name = "ListBox2271"
        Me.ListBox2271.Size = New System.Drawing.Size(264, 121)
        Me.ListBox2271.TabIndex = 0
        Me.ListBox2271.TabStop = False
        Me.ListBox2271.Visible = False
        '
        'Label2088
        '
        Me.Label2088.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "StructureConst1"))
        Me.Label2088.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2088.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label2088.Location = New System.Drawing.Point(168, 1496)
        Me.Label2088.Name = "Label2088"
        Me.Label2088.Size = New System.Drawing.Size(24, 20)
        Me.Label2088.TabIndex = 0
        Me.Label2088.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2315
        '
        Me.Button2315.BackColor = System.Drawing.Color.Silver
        Me.Button2315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2315.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2315.Location = New System.Drawing.Point(148, 1716)
        Me.Button2315.Name = "Button2315"
        Me.Button2315.Size = New System.Drawing.Size(37, 20)
        Me.Button2315.TabIndex = 2315
        Me.Button2315.TabStop = False
        Me.Button2315.Text = "選択"
        '
        'Button2313
        '
        Me.Button2313.BackColor = System.Drawing.Color.Silver
        Me.Button2313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2313.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2313.Location = New System.Drawing.Point(148, 1696)
        Me.Button2313.Name = "Button2313"
        Me.Button2313.Size = New System.Drawing.Size(37, 20)
        Me.Button2313.TabIndex = 2313
        Me.Button2313.TabStop = False
        Me.Button2313.Text = "選択"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(188, 1716)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(32, 20)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "平成"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(188, 1696)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(32, 20)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "平成"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2312
        '
        Me.Button2312.BackColor = System.Drawing.Color.Silver
        Me.Button2312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2312.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2312.Location = New System.Drawing.Point(208, 1640)
        Me.Button2312.Name = "Button2312"
        Me.Button2312.Size = New System.Drawing.Size(37, 20)
        Me.Button2312.TabIndex = 2312
        Me.Button2312.TabStop = False
        Me.Button2312.Text = "選択"
        '
        'Button2311
        '
        Me.Button2311.BackColor = System.Drawing.Color.Silver
        Me.Button2311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2311.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2311.Location = New System.Drawing.Point(208, 1608)
        Me.Button2311.Name = "Button2311"
        Me.Button2311.Size = New System.Drawing.Size(37, 20)
        Me.Button2311.TabIndex = 2311
        Me.Button2311.TabStop = False
        Me.Button2311.Text = "選択"
        '
        'TextBox2114
        '
        Me.TextBox2114.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2114.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SpecDate02Day"))
        Me.TextBox2114.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2114.Location = New System.Drawing.Point(314, 1716)
        Me.TextBox2114.Name = "TextBox2114"
        Me.TextBox2114.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2114.TabIndex = 2114
        Me.TextBox2114.Text = ""
        Me.TextBox2114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2113
        '
        Me.TextBox2113.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2113.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SpecDate02Month"))
        Me.TextBox2113.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2113.Location = New System.Drawing.Point(268, 1716)
        Me.TextBox2113.Name = "TextBox2113"
        Me.TextBox2113.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2113.TabIndex = 2113
        Me.TextBox2113.Text = ""
        Me.TextBox2113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2112
        '
        Me.TextBox2112.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SpecDate02Year"))
        Me.TextBox2112.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2112.Location = New System.Drawing.Point(222, 1716)
        Me.TextBox2112.Name = "TextBox2112"
        Me.TextBox2112.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2112.TabIndex = 2112
        Me.TextBox2112.Text = ""
        Me.TextBox2112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2109
        '
        Me.TextBox2109.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SpecDate01Day"))
        Me.TextBox2109.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2109.Location = New System.Drawing.Point(314, 1696)
        Me.TextBox2109.Name = "TextBox2109"
        Me.TextBox2109.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2109.TabIndex = 2109
        Me.TextBox2109.Text = ""
        Me.TextBox2109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2108
        '
        Me.TextBox2108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SpecDate01Month"))
        Me.TextBox2108.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2108.Location = New System.Drawing.Point(268, 1696)
        Me.TextBox2108.Name = "TextBox2108"
        Me.TextBox2108.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2108.TabIndex = 2108
        Me.TextBox2108.Text = ""
        Me.TextBox2108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2107
        '
        Me.TextBox2107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SpecDate01Year"))
        Me.TextBox2107.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2107.Location = New System.Drawing.Point(222, 1696)
        Me.TextBox2107.Name = "TextBox2107"
        Me.TextBox2107.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2107.TabIndex = 2107
        Me.TextBox2107.Text = ""
        Me.TextBox2107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2105
        '
        Me.TextBox2105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "CompletDateDay"))
        Me.TextBox2105.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2105.Location = New System.Drawing.Point(374, 1640)
        Me.TextBox2105.Name = "TextBox2105"
        Me.TextBox2105.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2105.TabIndex = 2105
        Me.TextBox2105.Text = ""
        Me.TextBox2105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2104
        '
        Me.TextBox2104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "CompletDateMonth"))
        Me.TextBox2104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2104.Location = New System.Drawing.Point(328, 1640)
        Me.TextBox2104.Name = "TextBox2104"
        Me.TextBox2104.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2104.TabIndex = 2104
        Me.TextBox2104.Text = ""
        Me.TextBox2104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2103
        '
        Me.TextBox2103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "CompletDateYear"))
        Me.TextBox2103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2103.Location = New System.Drawing.Point(282, 1640)
        Me.TextBox2103.Name = "TextBox2103"
        Me.TextBox2103.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2103.TabIndex = 2103
        Me.TextBox2103.Text = ""
        Me.TextBox2103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2102
        '
        Me.TextBox2102.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "StartDateDay"))
        Me.TextBox2102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2102.Location = New System.Drawing.Point(374, 1608)
        Me.TextBox2102.Name = "TextBox2102"
        Me.TextBox2102.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2102.TabIndex = 2102
        Me.TextBox2102.Text = ""
        Me.TextBox2102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2101
        '
        Me.TextBox2101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "StartDateMonth"))
        Me.TextBox2101.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2101.Location = New System.Drawing.Point(328, 1608)
        Me.TextBox2101.Name = "TextBox2101"
        Me.TextBox2101.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2101.TabIndex = 2101
        Me.TextBox2101.Text = ""
        Me.TextBox2101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2100
        '
        Me.TextBox2100.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "StartDateYear"))
        Me.TextBox2100.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2100.Location = New System.Drawing.Point(282, 1608)
        Me.TextBox2100.Name = "TextBox2100"
        Me.TextBox2100.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2100.TabIndex = 2100
        Me.TextBox2100.Text = ""
        Me.TextBox2100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2115
        '
        Me.TextBox2115.BackColor = System.Drawing.Color.LightCyan
    End Sub

End Class
