Partial Public Class AppliForm16
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Panel20.Controls.Add(Me.TextBox224)
        Me.Panel20.Controls.Add(Me.Label825)
        Me.Panel20.Controls.Add(Me.ComboBox223)
        Me.Panel20.Controls.Add(Me.Label824)
        Me.Panel20.Controls.Add(Me.TextBox222)
        Me.Panel20.Controls.Add(Me.Button204)
        Me.Panel20.Controls.Add(Me.ComboBox221)
        Me.Panel20.Controls.Add(Me.TextBox220)
        Me.Panel20.Controls.Add(Me.Button203)
        Me.Panel20.Controls.Add(Me.ComboBox219)
        Me.Panel20.Controls.Add(Me.Label823)
        Me.Panel20.Controls.Add(Me.Label822)
        Me.Panel20.Controls.Add(Me.Label821)
        Me.Panel20.Controls.Add(Me.PictureBox804)
        Me.Panel20.Controls.Add(Me.PictureBox803)
        Me.Panel20.Controls.Add(Me.TextBox218)
        Me.Panel20.Controls.Add(Me.TextBox214)
        Me.Panel20.Controls.Add(Me.TextBox210)
        Me.Panel20.Controls.Add(Me.ComboBox212)
        Me.Panel20.Controls.Add(Me.ComboBox208)
        Me.Panel20.Controls.Add(Me.ComboBox211)
        Me.Panel20.Controls.Add(Me.ComboBox207)
        Me.Panel20.Controls.Add(Me.ComboBox216)
        Me.Panel20.Controls.Add(Me.TextBox217)
        Me.Panel20.Controls.Add(Me.Label817)
        Me.Panel20.Controls.Add(Me.TextBox213)
        Me.Panel20.Controls.Add(Me.Label816)
        Me.Panel20.Controls.Add(Me.Label815)
        Me.Panel20.Controls.Add(Me.Label812)
        Me.Panel20.Controls.Add(Me.TextBox209)
        Me.Panel20.Controls.Add(Me.Label811)
        Me.Panel20.Controls.Add(Me.Label810)
        Me.Panel20.Controls.Add(Me.Button202)
        Me.Panel20.Controls.Add(Me.Label814)
        Me.Panel20.Controls.Add(Me.Label820)
        Me.Panel20.Controls.Add(Me.Label819)
        Me.Panel20.Controls.Add(Me.Label818)
        Me.Panel20.Controls.Add(Me.Label813)
        Me.Panel20.Controls.Add(Me.Label809)
        Me.Panel20.Controls.Add(Me.Label808)
        Me.Panel20.Controls.Add(Me.PictureBox802)
        Me.Panel20.Controls.Add(Me.TextBox206)
        Me.Panel20.Controls.Add(Me.ComboBox204)
        Me.Panel20.Controls.Add(Me.TextBox205)
        Me.Panel20.Controls.Add(Me.TextBox202)
        Me.Panel20.Controls.Add(Me.Button201)
        Me.Panel20.Controls.Add(Me.Label807)
        Me.Panel20.Controls.Add(Me.Label806)
        Me.Panel20.Controls.Add(Me.Label805)
        Me.Panel20.Controls.Add(Me.Label804)
        Me.Panel20.Controls.Add(Me.Label803)
        Me.Panel20.Controls.Add(Me.Label802)
        Me.Panel20.Controls.Add(Me.Label200idx)
        Me.Panel20.Controls.Add(Me.PictureBox801)
        Me.Panel20.Controls.Add(Me.Label801)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        '
        'TextBox235
        '
        Me.TextBox235.BackColor = System.Drawing.Color.White
        Me.TextBox235.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox235.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox235.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox235.Location = New System.Drawing.Point(440, 592)
        Me.TextBox235.MaxLength = 3
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.ReadOnly = True
        Me.TextBox235.Size = New System.Drawing.Size(80, 20)
        Me.TextBox235.TabIndex = 0
        Me.TextBox235.TabStop = False
        Me.TextBox235.Text = ""
        Me.TextBox235.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox234.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox234.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "StructureNum2"))
        Me.TextBox234.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox234.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox234.Location = New System.Drawing.Point(320, 592)
        Me.TextBox234.MaxLength = 3
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(80, 20)
        Me.TextBox234.TabIndex = 234
        Me.TextBox234.Text = ""
        Me.TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataView77
        '
        Me.DataView77.Table = Me.dsShinseikun.Table77
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox233.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox233.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "StructureNum1"))
        Me.TextBox233.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox233.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox233.Location = New System.Drawing.Point(208, 592)
        Me.TextBox233.MaxLength = 3
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(80, 20)
        Me.TextBox233.TabIndex = 233
        Me.TextBox233.Text = ""
        Me.TextBox233.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Number232
        '
        Me.Number232.BackColor = System.Drawing.Color.White
        Me.Number232.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number232.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number232.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number232.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number232.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number232.Location = New System.Drawing.Point(440, 572)
        Me.Number232.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number232.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number232.Name = "Number232"
        Me.Number232.ReadOnly = True
        Me.Number232.Size = New System.Drawing.Size(80, 20)
        Me.Number232.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number232.TabIndex = 0
        Me.Number232.TabStop = False
        Me.Number232.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number232.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number232.Value = Nothing
        '
        'Number231
        '
        Me.Number231.BackColor = System.Drawing.Color.LightCyan
        Me.Number231.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number231.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView77, "StructureArea2"))
        Me.Number231.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number231.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number231.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number231.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number231.Location = New System.Drawing.Point(320, 572)
        Me.Number231.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number231.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number231.Name = "Number231"
        Me.Number231.Size = New System.Drawing.Size(80, 20)
        Me.Number231.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number231.TabIndex = 231
        Me.Number231.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number231.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number231.Value = Nothing
        '
        'Number230
        '
        Me.Number230.BackColor = System.Drawing.Color.LightCyan
        Me.Number230.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number230.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView77, "StructureArea1"))
        Me.Number230.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number230.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number230.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number230.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number230.Location = New System.Drawing.Point(208, 572)
        Me.Number230.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number230.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number230.Name = "Number230"
        Me.Number230.Size = New System.Drawing.Size(80, 20)
        Me.Number230.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number230.TabIndex = 230
        Me.Number230.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number230.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number230.Value = Nothing
        '
        'Number227
        '
        Me.Number227.BackColor = System.Drawing.Color.LightCyan
        Me.Number227.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number227.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView77, "StructureHeight"))
        Me.Number227.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number227.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number227.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number227.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number227.Location = New System.Drawing.Point(208, 512)
        Me.Number227.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Number227.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number227.Name = "Number227"
        Me.Number227.Size = New System.Drawing.Size(64, 20)
        Me.Number227.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number227.TabIndex = 227
        Me.Number227.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number227.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number227.Value = Nothing
        '
        'Mask215
        '
        Me.Mask215.BackColor = System.Drawing.Color.LightCyan
        Me.Mask215.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask215.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "DesignerMail"))
        Me.Mask215.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask215.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask215.Location = New System.Drawing.Point(208, 280)
        Me.Mask215.Name = "Mask215"
        Me.Mask215.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask215.Size = New System.Drawing.Size(72, 20)
        Me.Mask215.TabIndex = 215
        Me.Mask215.Value = ""
        '
        'Mask203
        '
        Me.Mask203.BackColor = System.Drawing.Color.LightCyan
        Me.Mask203.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask203.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "ApplicantMail"))
        Me.Mask203.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask203.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask203.Location = New System.Drawing.Point(208, 104)
        Me.Mask203.Name = "Mask203"
        Me.Mask203.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask203.Size = New System.Drawing.Size(72, 20)
        Me.Mask203.TabIndex = 203
        Me.Mask203.Value = ""
        '
        'Edit201
        '
        Me.Edit201.BackColor = System.Drawing.Color.LightCyan
        Me.Edit201.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit201.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "ApplicantName"))
        Me.Edit201.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit201.Location = New System.Drawing.Point(208, 64)
        Me.Edit201.MaxLength = 32
        Me.Edit201.Name = "Edit201"
        Me.Edit201.Size = New System.Drawing.Size(320, 20)
        Me.Edit201.TabIndex = 201
        '
        'Button206
        '
        Me.Button206.BackColor = System.Drawing.Color.Silver
        Me.Button206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button206.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button206.Location = New System.Drawing.Point(208, 676)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(37, 20)
        Me.Button206.TabIndex = 0
        Me.Button206.TabStop = False
        Me.Button206.Text = "選択"
        '
        'Button205
        '
        Me.Button205.BackColor = System.Drawing.Color.Silver
        Me.Button205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button205.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button205.Location = New System.Drawing.Point(208, 644)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(37, 20)
        Me.Button205.TabIndex = 0
        Me.Button205.TabStop = False
        Me.Button205.Text = "選択"
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox242.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox242.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "CompletDateDay"))
        Me.TextBox242.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox242.Location = New System.Drawing.Point(374, 676)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(24, 20)
        Me.TextBox242.TabIndex = 242
        Me.TextBox242.Text = ""
        Me.TextBox242.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox241.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox241.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "CompletDateMonth"))
        Me.TextBox241.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox241.Location = New System.Drawing.Point(328, 676)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(24, 20)
        Me.TextBox241.TabIndex = 241
        Me.TextBox241.Text = ""
        Me.TextBox241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox240.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox240.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "CompletDateYear"))
        Me.TextBox240.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox240.Location = New System.Drawing.Point(282, 676)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(24, 20)
        Me.TextBox240.TabIndex = 240
        Me.TextBox240.Text = ""
        Me.TextBox240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox239.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox239.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "StartDateDay"))
        Me.TextBox239.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox239.Location = New System.Drawing.Point(374, 644)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(24, 20)
        Me.TextBox239.TabIndex = 239
        Me.TextBox239.Text = ""
        Me.TextBox239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox238.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox238.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "StartDateMonth"))
        Me.TextBox238.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox238.Location = New System.Drawing.Point(328, 644)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(24, 20)
        Me.TextBox238.TabIndex = 238
        Me.TextBox238.Text = ""
        Me.TextBox238.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox237
        '
        Me.TextBox237.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox237.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox237.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "StartDateYear"))
        Me.TextBox237.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox237.Location = New System.Drawing.Point(282, 644)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(24, 20)
        Me.TextBox237.TabIndex = 237
        Me.TextBox237.Text = ""
        Me.TextBox237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2.Location = New System.Drawing.Point(-112, 496)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.ScrollChange = 1
        Me.MonthCalendar2.TabIndex = 0
        Me.MonthCalendar2.TabStop = False
        Me.MonthCalendar2.Visible = False
        '
        'ListBox2531
        '
        Me.ListBox2531.ContextMenu = Me.ContextMenu2
        Me.ListBox2531.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2531.Location = New System.Drawing.Point(640, 344)
        Me.ListBox2531.Name = "ListBox2531"
        Me.ListBox2531.Size = New System.Drawing.Size(200, 134)
        Me.ListBox2531.TabIndex = 0
        Me.ListBox2531.TabStop = False
        Me.ListBox2531.Visible = False
        '
        'ListBox2521
        '
        Me.ListBox2521.ContextMenu = Me.ContextMenu2
        Me.ListBox2521.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2521.DataSource = Me.dsShinsei
        Me.ListBox2521.DisplayMember = "ShareTBL2.Name"
        Me.ListBox2521.Location = New System.Drawing.Point(640, 176)
        Me.ListBox2521.Name = "ListBox2521"
        Me.ListBox2521.Size = New System.Drawing.Size(136, 134)
        Me.ListBox2521.TabIndex = 0
        Me.ListBox2521.TabStop = False
        Me.ListBox2521.Visible = False
        '
        'ListBox2511
        '
        Me.ListBox2511.ContextMenu = Me.ContextMenu2
        Me.ListBox2511.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2511.DataSource = Me.dsShinsei
        Me.ListBox2511.DisplayMember = "ShareTBL1.Name"
        Me.ListBox2511.Location = New System.Drawing.Point(640, 32)
        Me.ListBox2511.Name = "ListBox2511"
        Me.ListBox2511.Size = New System.Drawing.Size(320, 134)
        Me.ListBox2511.TabIndex = 0
        Me.ListBox2511.TabStop = False
        Me.ListBox2511.Visible = False
        '
        'Label853
        '
        Me.Label853.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label853.Location = New System.Drawing.Point(248, 676)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(32, 20)
        Me.Label853.TabIndex = 0
        Me.Label853.Text = "平成"
        Me.Label853.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label856
        '
        Me.Label856.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label856.Location = New System.Drawing.Point(400, 676)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(16, 20)
        Me.Label856.TabIndex = 0
        Me.Label856.Text = "日"
        Me.Label856.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label855
        '
        Me.Label855.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label855.Location = New System.Drawing.Point(354, 676)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(16, 20)
        Me.Label855.TabIndex = 0
        Me.Label855.Text = "月"
        Me.Label855.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label854
        '
        Me.Label854.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label854.Location = New System.Drawing.Point(308, 676)
        Me.Label854.Name = "Label854"
        Me.Label854.Size = New System.Drawing.Size(16, 20)
        Me.Label854.TabIndex = 0
        Me.Label854.Text = "年"
        Me.Label854.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label852
        '
        Me.Label852.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label852.Location = New System.Drawing.Point(32, 676)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(152, 20)
        Me.Label852.TabIndex = 0
        Me.Label852.Text = "【6.工事完了予定年月日】"
        Me.Label852.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox807
        '
        Me.PictureBox807.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox807.Location = New System.Drawing.Point(32, 700)
        Me.PictureBox807.Name = "PictureBox807"
        Me.PictureBox807.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox807.TabIndex = 1874
        Me.PictureBox807.TabStop = False
        '
        'PictureBox808
        '
        Me.PictureBox808.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox808.Location = New System.Drawing.Point(32, 732)
        Me.PictureBox808.Name = "PictureBox808"
        Me.PictureBox808.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox808.TabIndex = 1873
        Me.PictureBox808.TabStop = False
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox243.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox243.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "Note"))
        Me.TextBox243.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox243.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox243.Location = New System.Drawing.Point(208, 708)
        Me.TextBox243.MaxLength = 40
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(376, 20)
        Me.TextBox243.TabIndex = 243
        Me.TextBox243.Text = ""
        '
        'Label848
        '
        Me.Label848.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label848.Location = New System.Drawing.Point(248, 644)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(32, 20)
        Me.Label848.TabIndex = 0
        Me.Label848.Text = "平成"
        Me.Label848.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox806
        '
        Me.PictureBox806.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox806.Location = New System.Drawing.Point(32, 668)
        Me.PictureBox806.Name = "PictureBox806"
        Me.PictureBox806.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox806.TabIndex = 1868
        Me.PictureBox806.TabStop = False
        '
        'Label851
        '
        Me.Label851.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label851.Location = New System.Drawing.Point(400, 644)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(16, 20)
        Me.Label851.TabIndex = 0
        Me.Label851.Text = "日"
        Me.Label851.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label850
        '
        Me.Label850.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label850.Location = New System.Drawing.Point(354, 644)
        Me.Label850.Name = "Label850"
        Me.Label850.Size = New System.Drawing.Size(16, 20)
        Me.Label850.TabIndex = 0
        Me.Label850.Text = "月"
        Me.Label850.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label849
        '
        Me.Label849.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label849.Location = New System.Drawing.Point(308, 644)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(16, 20)
        Me.Label849.TabIndex = 0
        Me.Label849.Text = "年"
        Me.Label849.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label847
        '
        Me.Label847.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label847.Location = New System.Drawing.Point(32, 644)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(152, 20)
        Me.Label847.TabIndex = 0
        Me.Label847.Text = "【5.工事着手予定年月日】"
        Me.Label847.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label857
        '
        Me.Label857.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label857.Location = New System.Drawing.Point(32, 708)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(80, 20)
        Me.Label857.TabIndex = 0
        Me.Label857.Text = "【7.備　　考】"
        Me.Label857.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label844
        '
        Me.Label844.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label844.Location = New System.Drawing.Point(404, 592)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(32, 20)
        Me.Label844.TabIndex = 0
        Me.Label844.Text = "）　 （"
        Me.Label844.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label842
        '
        Me.Label842.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label842.Location = New System.Drawing.Point(192, 592)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(8, 20)
        Me.Label842.TabIndex = 0
        Me.Label842.Text = "（"
        Me.Label842.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label837
        '
        Me.Label837.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label837.Location = New System.Drawing.Point(192, 572)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(8, 20)
        Me.Label837.TabIndex = 0
        Me.Label837.Text = "（"
        Me.Label837.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label838
        '
        Me.Label838.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label838.Location = New System.Drawing.Point(288, 572)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(32, 20)
        Me.Label838.TabIndex = 0
        Me.Label838.Text = "）　 （"
        Me.Label838.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label845
        '
        Me.Label845.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label845.Location = New System.Drawing.Point(524, 592)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(16, 20)
        Me.Label845.TabIndex = 0
        Me.Label845.Text = "）"
        Me.Label845.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label841
        '
        Me.Label841.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label841.Location = New System.Drawing.Point(56, 592)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(96, 20)
        Me.Label841.TabIndex = 0
        Me.Label841.Text = "【ﾎ.工作物の数】"
        Me.Label841.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label840
        '
        Me.Label840.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label840.Location = New System.Drawing.Point(524, 572)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(30, 20)
        Me.Label840.TabIndex = 0
        Me.Label840.Text = "） ㎡"
        Me.Label840.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label839
        '
        Me.Label839.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label839.Location = New System.Drawing.Point(404, 572)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(32, 20)
        Me.Label839.TabIndex = 0
        Me.Label839.Text = "）　 （"
        Me.Label839.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label843
        '
        Me.Label843.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label843.Location = New System.Drawing.Point(288, 592)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(32, 20)
        Me.Label843.TabIndex = 0
        Me.Label843.Text = "）　 （"
        Me.Label843.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label836
        '
        Me.Label836.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label836.Location = New System.Drawing.Point(56, 572)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(88, 20)
        Me.Label836.TabIndex = 0
        Me.Label836.Text = "【ﾆ.築造面積】"
        Me.Label836.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label835
        '
        Me.Label835.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label835.Location = New System.Drawing.Point(192, 552)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(344, 20)
        Me.Label835.TabIndex = 0
        Me.Label835.Text = "（申請部分　　     ）　（申請以外の部分）　（合計　　　　　　　 ）"
        Me.Label835.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox229.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox229.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "StructureConst2"))
        Me.TextBox229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox229.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox229.Location = New System.Drawing.Point(440, 532)
        Me.TextBox229.MaxLength = 10
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(104, 20)
        Me.TextBox229.TabIndex = 229
        Me.TextBox229.Text = ""
        '
        'Label228
        '
        Me.Label228.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "StructureConst1"))
        Me.Label228.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label228.Location = New System.Drawing.Point(176, 532)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(24, 20)
        Me.Label228.TabIndex = 0
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label834
        '
        Me.Label834.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label834.Location = New System.Drawing.Point(552, 532)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(8, 20)
        Me.Label834.TabIndex = 0
        Me.Label834.Text = "）"
        Me.Label834.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox2604
        '
        Me.CheckBox2604.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2604.Location = New System.Drawing.Point(376, 532)
    End Sub

End Class
