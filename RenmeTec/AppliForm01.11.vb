Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Input


Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Me.Panel40.Controls.Add(Me.ComboBox4007)
        Me.Panel40.Controls.Add(Me.TextBox4006)
        Me.Panel40.Controls.Add(Me.Label510)
        Me.Panel40.Controls.Add(Me.Label509)
        Me.Panel40.Controls.Add(Me.ComboBox4005)
        Me.Panel40.Controls.Add(Me.TextBox4004)
        Me.Panel40.Controls.Add(Me.Label508)
        Me.Panel40.Controls.Add(Me.Label507)
        Me.Panel40.Controls.Add(Me.ComboBox4003)
        Me.Panel40.Controls.Add(Me.TextBox4002)
        Me.Panel40.Controls.Add(Me.Label506)
        Me.Panel40.Controls.Add(Me.Label505)
        Me.Panel40.Controls.Add(Me.Label504)
        Me.Panel40.Controls.Add(Me.PictureBox502)
        Me.Panel40.Controls.Add(Me.TextBox4001)
        Me.Panel40.Controls.Add(Me.PictureBox501)
        Me.Panel40.Controls.Add(Me.Label503)
        Me.Panel40.Controls.Add(Me.Label502)
        Me.Panel40.Controls.Add(Me.Label501)
        Me.Panel40.Controls.Add(Me.Label4000idx)
        Me.Panel40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel40.Location = New System.Drawing.Point(0, 60)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(672, 492)
        Me.Panel40.TabIndex = 40000
        '
        'Button4005
        '
        Me.Button4005.BackColor = System.Drawing.Color.Silver
        Me.Button4005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4005.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4005.Location = New System.Drawing.Point(160, 512)
        Me.Button4005.Name = "Button4005"
        Me.Button4005.Size = New System.Drawing.Size(40, 20)
        Me.Button4005.TabIndex = 0
        Me.Button4005.TabStop = False
        Me.Button4005.Text = "選択"
        '
        'ListBox4105
        '
        Me.ListBox4105.ContextMenu = Me.ContextMenu2
        Me.ListBox4105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox4105.DataSource = Me.dsShinsei
        Me.ListBox4105.DisplayMember = "ShareTBL12.EquipmentKind1"
        Me.ListBox4105.Location = New System.Drawing.Point(640, 504)
        Me.ListBox4105.Name = "ListBox4105"
        Me.ListBox4105.Size = New System.Drawing.Size(184, 134)
        Me.ListBox4105.TabIndex = 0
        Me.ListBox4105.TabStop = False
        Me.ListBox4105.Visible = False
        '
        'TextBox4028
        '
        Me.TextBox4028.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4028.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4028.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "EquipmentKind1"))
        Me.TextBox4028.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4028.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox4028.Location = New System.Drawing.Point(204, 512)
        Me.TextBox4028.MaxLength = 20
        Me.TextBox4028.Name = "TextBox4028"
        Me.TextBox4028.Size = New System.Drawing.Size(236, 20)
        Me.TextBox4028.TabIndex = 4028
        Me.TextBox4028.Text = ""
        '
        'DataView4
        '
        Me.DataView4.Table = Me.dsShinseikun.Table4
        '
        'Number4074
        '
        Me.Number4074.BackColor = System.Drawing.Color.White
        Me.Number4074.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4074.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4074.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4074.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4074.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4074.Location = New System.Drawing.Point(444, 960)
        Me.Number4074.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4074.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4074.Name = "Number4074"
        Me.Number4074.ReadOnly = True
        Me.Number4074.Size = New System.Drawing.Size(80, 20)
        Me.Number4074.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4074.TabIndex = 0
        Me.Number4074.TabStop = False
        Me.Number4074.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4074.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4074.Value = Nothing
        '
        'Number4073
        '
        Me.Number4073.BackColor = System.Drawing.Color.LightCyan
        Me.Number4073.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4073.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView4, "FloorArea1003"))
        Me.Number4073.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4073.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4073.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4073.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4073.Location = New System.Drawing.Point(328, 960)
        Me.Number4073.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4073.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4073.Name = "Number4073"
        Me.Number4073.Size = New System.Drawing.Size(80, 20)
        Me.Number4073.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4073.TabIndex = 4073
        Me.Number4073.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4073.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4073.Value = Nothing
        '
        'Number4072
        '
        Me.Number4072.BackColor = System.Drawing.Color.LightCyan
        Me.Number4072.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4072.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView4, "FloorArea1002"))
        Me.Number4072.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4072.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4072.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4072.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4072.Location = New System.Drawing.Point(216, 960)
        Me.Number4072.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4072.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4072.Name = "Number4072"
        Me.Number4072.Size = New System.Drawing.Size(80, 20)
        Me.Number4072.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4072.TabIndex = 4072
        Me.Number4072.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4072.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4072.Value = Nothing
        '
        'TextBox4071
        '
        Me.TextBox4071.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4071.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4071.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorArea1001"))
        Me.TextBox4071.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4071.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4071.Location = New System.Drawing.Point(136, 960)
        Me.TextBox4071.MaxLength = 2
        Me.TextBox4071.Name = "TextBox4071"
        Me.TextBox4071.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4071.TabIndex = 4071
        Me.TextBox4071.Text = ""
        Me.TextBox4071.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.Location = New System.Drawing.Point(526, 960)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(30, 20)
        Me.Label152.TabIndex = 0
        Me.Label152.Text = "） ㎡"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.Location = New System.Drawing.Point(412, 960)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(32, 20)
        Me.Label153.TabIndex = 0
        Me.Label153.Text = "）　 （"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.Location = New System.Drawing.Point(298, 960)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(32, 20)
        Me.Label154.TabIndex = 0
        Me.Label154.Text = "）　 （"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.Location = New System.Drawing.Point(124, 960)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(16, 20)
        Me.Label155.TabIndex = 0
        Me.Label155.Text = "（"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(172, 960)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(44, 20)
        Me.Label156.TabIndex = 0
        Me.Label156.Text = "階）  （"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number4070
        '
        Me.Number4070.BackColor = System.Drawing.Color.White
        Me.Number4070.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4070.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4070.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4070.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4070.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4070.Location = New System.Drawing.Point(444, 940)
        Me.Number4070.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4070.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4070.Name = "Number4070"
        Me.Number4070.ReadOnly = True
        Me.Number4070.Size = New System.Drawing.Size(80, 20)
        Me.Number4070.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4070.TabIndex = 0
        Me.Number4070.TabStop = False
        Me.Number4070.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4070.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4070.Value = Nothing
        '
        'Number4069
        '
        Me.Number4069.BackColor = System.Drawing.Color.LightCyan
        Me.Number4069.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4069.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView4, "FloorArea0903"))
        Me.Number4069.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4069.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4069.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4069.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4069.Location = New System.Drawing.Point(328, 940)
        Me.Number4069.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4069.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4069.Name = "Number4069"
        Me.Number4069.Size = New System.Drawing.Size(80, 20)
        Me.Number4069.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4069.TabIndex = 4069
        Me.Number4069.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4069.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4069.Value = Nothing
        '
        'Number4068
        '
        Me.Number4068.BackColor = System.Drawing.Color.LightCyan
        Me.Number4068.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4068.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView4, "FloorArea0902"))
        Me.Number4068.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4068.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4068.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4068.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4068.Location = New System.Drawing.Point(216, 940)
        Me.Number4068.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4068.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4068.Name = "Number4068"
        Me.Number4068.Size = New System.Drawing.Size(80, 20)
        Me.Number4068.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4068.TabIndex = 4068
        Me.Number4068.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4068.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4068.Value = Nothing
        '
        'TextBox4067
        '
        Me.TextBox4067.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4067.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4067.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorArea0901"))
        Me.TextBox4067.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4067.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4067.Location = New System.Drawing.Point(136, 940)
        Me.TextBox4067.MaxLength = 2
        Me.TextBox4067.Name = "TextBox4067"
        Me.TextBox4067.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4067.TabIndex = 4067
        Me.TextBox4067.Text = ""
        Me.TextBox4067.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(526, 940)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(30, 20)
        Me.Label147.TabIndex = 0
        Me.Label147.Text = "） ㎡"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(412, 940)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(32, 20)
        Me.Label148.TabIndex = 0
        Me.Label148.Text = "）　 （"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.Location = New System.Drawing.Point(298, 940)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(32, 20)
        Me.Label149.TabIndex = 0
        Me.Label149.Text = "）　 （"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.Location = New System.Drawing.Point(124, 940)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(16, 20)
        Me.Label150.TabIndex = 0
        Me.Label150.Text = "（"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.Location = New System.Drawing.Point(172, 940)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(44, 20)
        Me.Label151.TabIndex = 0
        Me.Label151.Text = "階）  （"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number4066
        '
        Me.Number4066.BackColor = System.Drawing.Color.White
        Me.Number4066.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4066.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4066.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4066.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4066.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4066.Location = New System.Drawing.Point(444, 920)
        Me.Number4066.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4066.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4066.Name = "Number4066"
        Me.Number4066.ReadOnly = True
        Me.Number4066.Size = New System.Drawing.Size(80, 20)
        Me.Number4066.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4066.TabIndex = 0
        Me.Number4066.TabStop = False
        Me.Number4066.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4066.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4066.Value = Nothing
        '
        'Number4065
        '
        Me.Number4065.BackColor = System.Drawing.Color.LightCyan
        Me.Number4065.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4065.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView4, "FloorArea0803"))
        Me.Number4065.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4065.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4065.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4065.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4065.Location = New System.Drawing.Point(328, 920)
        Me.Number4065.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4065.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4065.Name = "Number4065"
        Me.Number4065.Size = New System.Drawing.Size(80, 20)
        Me.Number4065.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4065.TabIndex = 4065
        Me.Number4065.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4065.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4065.Value = Nothing
        '
        'Number4064
        '
        Me.Number4064.BackColor = System.Drawing.Color.LightCyan
        Me.Number4064.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4064.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView4, "FloorArea0802"))
        Me.Number4064.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4064.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4064.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4064.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4064.Location = New System.Drawing.Point(216, 920)
        Me.Number4064.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4064.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4064.Name = "Number4064"
        Me.Number4064.Size = New System.Drawing.Size(80, 20)
        Me.Number4064.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4064.TabIndex = 4064
        Me.Number4064.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4064.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4064.Value = Nothing
        '
        'TextBox4063
        '
        Me.TextBox4063.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4063.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4063.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorArea0801"))
        Me.TextBox4063.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4063.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4063.Location = New System.Drawing.Point(136, 920)
        Me.TextBox4063.MaxLength = 2
        Me.TextBox4063.Name = "TextBox4063"
        Me.TextBox4063.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4063.TabIndex = 4063
        Me.TextBox4063.Text = ""
        Me.TextBox4063.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(526, 920)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(30, 20)
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "） ㎡"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(412, 920)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(32, 20)
        Me.Label143.TabIndex = 0
        Me.Label143.Text = "）　 （"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(298, 920)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(32, 20)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "）　 （"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.Location = New System.Drawing.Point(124, 920)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(16, 20)
        Me.Label145.TabIndex = 0
        Me.Label145.Text = "（"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.Location = New System.Drawing.Point(172, 920)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(44, 20)
        Me.Label146.TabIndex = 0
        Me.Label146.Text = "階）  （"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number4062
        '
        Me.Number4062.BackColor = System.Drawing.Color.White
        Me.Number4062.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4062.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4062.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4062.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4062.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4062.Location = New System.Drawing.Point(444, 900)
        Me.Number4062.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4062.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4062.Name = "Number4062"
        Me.Number4062.ReadOnly = True
        Me.Number4062.Size = New System.Drawing.Size(80, 20)
        Me.Number4062.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4062.TabIndex = 0
        Me.Number4062.TabStop = False
        Me.Number4062.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4062.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4062.Value = Nothing
        '
        'Number4061
        '
        Me.Number4061.BackColor = System.Drawing.Color.LightCyan
        Me.Number4061.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4061.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView4, "FloorArea0703"))
        Me.Number4061.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4061.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4061.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4061.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4061.Location = New System.Drawing.Point(328, 900)
        Me.Number4061.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4061.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4061.Name = "Number4061"
        Me.Number4061.Size = New System.Drawing.Size(80, 20)
        Me.Number4061.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4061.TabIndex = 4061
        Me.Number4061.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4061.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4061.Value = Nothing
        '
        'Number4060
        '
        Me.Number4060.BackColor = System.Drawing.Color.LightCyan
        Me.Number4060.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4060.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView4, "FloorArea0702"))
        Me.Number4060.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4060.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4060.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4060.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4060.Location = New System.Drawing.Point(216, 900)
        Me.Number4060.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number4060.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4060.Name = "Number4060"
        Me.Number4060.Size = New System.Drawing.Size(80, 20)
        Me.Number4060.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4060.TabIndex = 4060
        Me.Number4060.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4060.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4060.Value = Nothing
        '
        'TextBox4059
        '
        Me.TextBox4059.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4059.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4059.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorArea0701"))
        Me.TextBox4059.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4059.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4059.Location = New System.Drawing.Point(136, 900)
        Me.TextBox4059.MaxLength = 2
        Me.TextBox4059.Name = "TextBox4059"
        Me.TextBox4059.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4059.TabIndex = 4059
        Me.TextBox4059.Text = ""
        Me.TextBox4059.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(526, 900)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(30, 20)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "） ㎡"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(412, 900)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(32, 20)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "）　 （"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(298, 900)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(32, 20)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "）　 （"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.Location = New System.Drawing.Point(124, 900)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(16, 20)
        Me.Label140.TabIndex = 0
        Me.Label140.Text = "（"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(172, 900)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(44, 20)
        Me.Label141.TabIndex = 0
        Me.Label141.Text = "階）  （"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number4027
        '
        Me.Number4027.BackColor = System.Drawing.Color.LightCyan
        Me.Number4027.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4027.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView4, "HeightEavesMax"))
        Me.Number4027.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number4027.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4027.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number4027.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4027.Location = New System.Drawing.Point(240, 484)
        Me.Number4027.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Number4027.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4027.Name = "Number4027"
        Me.Number4027.Size = New System.Drawing.Size(80, 20)
        Me.Number4027.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4027.TabIndex = 4027
        Me.Number4027.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4027.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4027.Value = Nothing
        '
        'Number4026
        '
        Me.Number4026.BackColor = System.Drawing.Color.LightCyan
        Me.Number4026.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4026.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView4, "HeightMax"))
        Me.Number4026.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number4026.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4026.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
        Me.Number4026.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4026.Location = New System.Drawing.Point(240, 464)
        Me.Number4026.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Number4026.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4026.Name = "Number4026"
        Me.Number4026.Size = New System.Drawing.Size(80, 20)
        Me.Number4026.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4026.TabIndex = 4026
        Me.Number4026.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4026.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4026.Value = Nothing
        '
        'Number4077
        '
        Me.Number4077.BackColor = System.Drawing.Color.White
        Me.Number4077.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number4077.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4077.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4077.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number4077.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number4077.Location = New System.Drawing.Point(444, 980)
    End Sub

End Class
