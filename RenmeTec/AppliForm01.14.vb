Option Explicit On

Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Input

Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '// windiwフォームデザイナーで上書き（編集）しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart21()

        '
        'Label506
        '
        Me.Label506.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label506.Location = New System.Drawing.Point(196, 96)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(8, 20)
        Me.Label506.TabIndex = 0
        Me.Label506.Text = "）"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label505
        '
        Me.Label505.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label505.Location = New System.Drawing.Point(104, 96)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(40, 20)
        Me.Label505.TabIndex = 0
        Me.Label505.Text = "（区分"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label504
        '
        Me.Label504.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label504.Location = New System.Drawing.Point(32, 96)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(64, 20)
        Me.Label504.TabIndex = 0
        Me.Label504.Text = "【2.用　途】"
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox502
        '
        Me.PictureBox502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox502.Location = New System.Drawing.Point(32, 88)
        Me.PictureBox502.Name = "PictureBox502"
        Me.PictureBox502.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox502.TabIndex = 319
        Me.PictureBox502.TabStop = False
        '
        'TextBox4001
        '
        Me.TextBox4001.BackColor = System.Drawing.Color.White
        Me.TextBox4001.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "Number"))
        Me.TextBox4001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4001.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4001.Location = New System.Drawing.Point(144, 64)
        Me.TextBox4001.MaxLength = 2
        Me.TextBox4001.Name = "TextBox4001"
        Me.TextBox4001.ReadOnly = True
        Me.TextBox4001.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4001.TabIndex = 4001
        Me.TextBox4001.TabStop = False
        Me.TextBox4001.Text = ""
        Me.TextBox4001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox501
        '
        Me.PictureBox501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox501.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox501.Name = "PictureBox501"
        Me.PictureBox501.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox501.TabIndex = 318
        Me.PictureBox501.TabStop = False
        '
        'Label503
        '
        Me.Label503.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label503.Location = New System.Drawing.Point(32, 64)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(72, 20)
        Me.Label503.TabIndex = 0
        Me.Label503.Text = "【1.番　号】"
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label502
        '
        Me.Label502.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label502.Location = New System.Drawing.Point(40, 32)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(88, 20)
        Me.Label502.TabIndex = 0
        Me.Label502.Text = "建築物別概要"
        Me.Label502.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label501.Location = New System.Drawing.Point(320, 8)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(61, 18)
        Me.Label501.TabIndex = 0
        Me.Label501.Text = "(第四面)"
        '
        'Label4000idx
        '
        Me.Label4000idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "HousingID"))
        Me.Label4000idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4000idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label4000idx.Location = New System.Drawing.Point(32, 8)
        Me.Label4000idx.Name = "Label4000idx"
        Me.Label4000idx.Size = New System.Drawing.Size(32, 13)
        Me.Label4000idx.TabIndex = 0
        Me.Label4000idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel50
        '
        Me.Panel50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel50.AutoScroll = True
        Me.Panel50.AutoScrollMinSize = New System.Drawing.Size(0, 512)
        Me.Panel50.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel50.Controls.Add(Me.Number5024)
        Me.Panel50.Controls.Add(Me.Number5021)
        Me.Panel50.Controls.Add(Me.Number5018)
        Me.Panel50.Controls.Add(Me.Number5015)
        Me.Panel50.Controls.Add(Me.Number5012)
        Me.Panel50.Controls.Add(Me.Number5009)
        Me.Panel50.Controls.Add(Me.Label648)
        Me.Panel50.Controls.Add(Me.Label649)
        Me.Panel50.Controls.Add(Me.TextBox5026)
        Me.Panel50.Controls.Add(Me.TextBox5025)
        Me.Panel50.Controls.Add(Me.TextBox5022)
        Me.Panel50.Controls.Add(Me.TextBox5019)
        Me.Panel50.Controls.Add(Me.TextBox5016)
        Me.Panel50.Controls.Add(Me.TextBox5013)
        Me.Panel50.Controls.Add(Me.TextBox5010)
        Me.Panel50.Controls.Add(Me.TextBox5007)
        Me.Panel50.Controls.Add(Me.TextBox5006)
        Me.Panel50.Controls.Add(Me.TextBox5005)
        Me.Panel50.Controls.Add(Me.TextBox5004)
        Me.Panel50.Controls.Add(Me.TextBox5003)
        Me.Panel50.Controls.Add(Me.TextBox5002)
        Me.Panel50.Controls.Add(Me.TextBox5001)
        Me.Panel50.Controls.Add(Me.Label600)
        Me.Panel50.Controls.Add(Me.Label642)
        Me.Panel50.Controls.Add(Me.Label637)
        Me.Panel50.Controls.Add(Me.Label632)
        Me.Panel50.Controls.Add(Me.Label627)
        Me.Panel50.Controls.Add(Me.Label622)
        Me.Panel50.Controls.Add(Me.Label645)
        Me.Panel50.Controls.Add(Me.Label640)
        Me.Panel50.Controls.Add(Me.Label635)
        Me.Panel50.Controls.Add(Me.Label630)
        Me.Panel50.Controls.Add(Me.Label625)
        Me.Panel50.Controls.Add(Me.Label620)
        Me.Panel50.Controls.Add(Me.PictureBox610)
        Me.Panel50.Controls.Add(Me.Label647)
        Me.Panel50.Controls.Add(Me.PictureBox609)
        Me.Panel50.Controls.Add(Me.Label646)
        Me.Panel50.Controls.Add(Me.PictureBox608)
        Me.Panel50.Controls.Add(Me.Label617)
        Me.Panel50.Controls.Add(Me.Label644)
        Me.Panel50.Controls.Add(Me.ComboBox5023)
        Me.Panel50.Controls.Add(Me.Label643)
        Me.Panel50.Controls.Add(Me.Label641)
        Me.Panel50.Controls.Add(Me.Label639)
        Me.Panel50.Controls.Add(Me.ComboBox5020)
        Me.Panel50.Controls.Add(Me.Label638)
        Me.Panel50.Controls.Add(Me.Label636)
        Me.Panel50.Controls.Add(Me.Label634)
        Me.Panel50.Controls.Add(Me.ComboBox5017)
        Me.Panel50.Controls.Add(Me.Label633)
        Me.Panel50.Controls.Add(Me.Label631)
        Me.Panel50.Controls.Add(Me.Label629)
        Me.Panel50.Controls.Add(Me.ComboBox5014)
        Me.Panel50.Controls.Add(Me.Label628)
        Me.Panel50.Controls.Add(Me.Label626)
        Me.Panel50.Controls.Add(Me.Label624)
        Me.Panel50.Controls.Add(Me.ComboBox5011)
        Me.Panel50.Controls.Add(Me.Label623)
        Me.Panel50.Controls.Add(Me.Label621)
        Me.Panel50.Controls.Add(Me.Label615)
        Me.Panel50.Controls.Add(Me.Label614)
        Me.Panel50.Controls.Add(Me.Label619)
        Me.Panel50.Controls.Add(Me.ComboBox5008)
        Me.Panel50.Controls.Add(Me.Label618)
        Me.Panel50.Controls.Add(Me.Label616)
        Me.Panel50.Controls.Add(Me.Label613)
        Me.Panel50.Controls.Add(Me.Label612)
        Me.Panel50.Controls.Add(Me.Label611)
        Me.Panel50.Controls.Add(Me.PictureBox607)
        Me.Panel50.Controls.Add(Me.Label610)
        Me.Panel50.Controls.Add(Me.Label609)
        Me.Panel50.Controls.Add(Me.PictureBox606)
        Me.Panel50.Controls.Add(Me.Label608)
        Me.Panel50.Controls.Add(Me.Label607)
        Me.Panel50.Controls.Add(Me.PictureBox605)
        Me.Panel50.Controls.Add(Me.Label606)
        Me.Panel50.Controls.Add(Me.Label605)
        Me.Panel50.Controls.Add(Me.PictureBox604)
        Me.Panel50.Controls.Add(Me.Label604)
        Me.Panel50.Controls.Add(Me.PictureBox603)
        Me.Panel50.Controls.Add(Me.Label603)
        Me.Panel50.Controls.Add(Me.PictureBox602)
        Me.Panel50.Controls.Add(Me.PictureBox601)
        Me.Panel50.Controls.Add(Me.Label602)
        Me.Panel50.Controls.Add(Me.Label601)
        Me.Panel50.Controls.Add(Me.Label5000idx)
        Me.Panel50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel50.Location = New System.Drawing.Point(0, 60)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(672, 492)
        Me.Panel50.TabIndex = 0
        '
        'Number5024
        '
        Me.Number5024.BackColor = System.Drawing.Color.LightCyan
        Me.Number5024.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number5024.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView5, "UseArea6"))
        Me.Number5024.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5024.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5024.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5024.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number5024.Location = New System.Drawing.Point(500, 400)
        Me.Number5024.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number5024.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number5024.Name = "Number5024"
        Me.Number5024.Size = New System.Drawing.Size(84, 20)
        Me.Number5024.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5024.TabIndex = 5024
        Me.Number5024.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number5024.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number5024.Value = Nothing
        '
        'DataView5
        '
        Me.DataView5.Table = Me.dsShinseikun.Table5
        '
        'Number5021
        '
        Me.Number5021.BackColor = System.Drawing.Color.LightCyan
        Me.Number5021.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number5021.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView5, "UseArea5"))
        Me.Number5021.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5021.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5021.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5021.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number5021.Location = New System.Drawing.Point(500, 380)
        Me.Number5021.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number5021.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number5021.Name = "Number5021"
        Me.Number5021.Size = New System.Drawing.Size(84, 20)
        Me.Number5021.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5021.TabIndex = 5021
        Me.Number5021.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number5021.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number5021.Value = Nothing
        '
        'Number5018
        '
        Me.Number5018.BackColor = System.Drawing.Color.LightCyan
        Me.Number5018.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number5018.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView5, "UseArea4"))
        Me.Number5018.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5018.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5018.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5018.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number5018.Location = New System.Drawing.Point(500, 360)
        Me.Number5018.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number5018.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number5018.Name = "Number5018"
        Me.Number5018.Size = New System.Drawing.Size(84, 20)
        Me.Number5018.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5018.TabIndex = 5018
        Me.Number5018.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number5018.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number5018.Value = Nothing
        '
        'Number5015
        '
        Me.Number5015.BackColor = System.Drawing.Color.LightCyan
        Me.Number5015.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number5015.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView5, "UseArea3"))
        Me.Number5015.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5015.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5015.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5015.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number5015.Location = New System.Drawing.Point(500, 340)
        Me.Number5015.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number5015.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number5015.Name = "Number5015"
        Me.Number5015.Size = New System.Drawing.Size(84, 20)
        Me.Number5015.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5015.TabIndex = 5015
        Me.Number5015.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number5015.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number5015.Value = Nothing
        '
        'Number5012
        '
        Me.Number5012.BackColor = System.Drawing.Color.LightCyan
        Me.Number5012.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number5012.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView5, "UseArea2"))
        Me.Number5012.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5012.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5012.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5012.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number5012.Location = New System.Drawing.Point(500, 320)
        Me.Number5012.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number5012.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number5012.Name = "Number5012"
        Me.Number5012.Size = New System.Drawing.Size(84, 20)
        Me.Number5012.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5012.TabIndex = 5012
        Me.Number5012.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number5012.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number5012.Value = Nothing
        '
        'Number5009
        '
        Me.Number5009.BackColor = System.Drawing.Color.LightCyan
        Me.Number5009.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number5009.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView5, "UseArea1"))
        Me.Number5009.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5009.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5009.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number5009.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number5009.Location = New System.Drawing.Point(500, 300)
        Me.Number5009.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number5009.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number5009.Name = "Number5009"
        Me.Number5009.Size = New System.Drawing.Size(84, 20)
        Me.Number5009.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5009.TabIndex = 5009
        Me.Number5009.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number5009.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number5009.Value = Nothing
        '
        'Label648
        '
        Me.Label648.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label648.Location = New System.Drawing.Point(260, 64)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(24, 20)
        Me.Label648.TabIndex = 0
        Me.Label648.Text = "棟"
        Me.Label648.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label649
        '
        Me.Label649.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label649.Location = New System.Drawing.Point(260, 96)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(24, 20)
        Me.Label649.TabIndex = 0
        Me.Label649.Text = "階"
        Me.Label649.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox5026
        '
        Me.TextBox5026.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox5026.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5026.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "Note"))
        Me.TextBox5026.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5026.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox5026.Location = New System.Drawing.Point(200, 464)
        Me.TextBox5026.MaxLength = 40
        Me.TextBox5026.Name = "TextBox5026"
        Me.TextBox5026.Size = New System.Drawing.Size(376, 20)
        Me.TextBox5026.TabIndex = 5026
        Me.TextBox5026.Text = ""
        '
        'TextBox5025
        '
        Me.TextBox5025.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox5025.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5025.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "Other"))
        Me.TextBox5025.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5025.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox5025.Location = New System.Drawing.Point(200, 432)
        Me.TextBox5025.MaxLength = 40
        Me.TextBox5025.Name = "TextBox5025"
        Me.TextBox5025.Size = New System.Drawing.Size(376, 20)
        Me.TextBox5025.TabIndex = 5025
        Me.TextBox5025.Text = ""
        '
        'TextBox5022
        '
        Me.TextBox5022.BackColor = System.Drawing.Color.White
        Me.TextBox5022.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5022.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseClass6"))
        Me.TextBox5022.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5022.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5022.Location = New System.Drawing.Point(116, 400)
        Me.TextBox5022.MaxLength = 5
        Me.TextBox5022.Name = "TextBox5022"
        Me.TextBox5022.ReadOnly = True
        Me.TextBox5022.Size = New System.Drawing.Size(48, 20)
        Me.TextBox5022.TabIndex = 5022
        Me.TextBox5022.TabStop = False
        Me.TextBox5022.Text = ""
        Me.TextBox5022.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5019
        '
        Me.TextBox5019.BackColor = System.Drawing.Color.White
        Me.TextBox5019.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5019.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseClass5"))
        Me.TextBox5019.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5019.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5019.Location = New System.Drawing.Point(116, 380)
        Me.TextBox5019.MaxLength = 5
        Me.TextBox5019.Name = "TextBox5019"
        Me.TextBox5019.ReadOnly = True
        Me.TextBox5019.Size = New System.Drawing.Size(48, 20)
        Me.TextBox5019.TabIndex = 5019
        Me.TextBox5019.TabStop = False
        Me.TextBox5019.Text = ""
        Me.TextBox5019.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5016
        '
        Me.TextBox5016.BackColor = System.Drawing.Color.White
        Me.TextBox5016.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5016.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseClass4"))
        Me.TextBox5016.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5016.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5016.Location = New System.Drawing.Point(116, 360)
        Me.TextBox5016.MaxLength = 5
        Me.TextBox5016.Name = "TextBox5016"
        Me.TextBox5016.ReadOnly = True
        Me.TextBox5016.Size = New System.Drawing.Size(48, 20)
        Me.TextBox5016.TabIndex = 5016
        Me.TextBox5016.TabStop = False
        Me.TextBox5016.Text = ""
        Me.TextBox5016.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5013
        '
        Me.TextBox5013.BackColor = System.Drawing.Color.White
        Me.TextBox5013.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5013.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseClass3"))
        Me.TextBox5013.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5013.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5013.Location = New System.Drawing.Point(116, 340)
        Me.TextBox5013.MaxLength = 5
        Me.TextBox5013.Name = "TextBox5013"
        Me.TextBox5013.ReadOnly = True
        Me.TextBox5013.Size = New System.Drawing.Size(48, 20)
        Me.TextBox5013.TabIndex = 5013
        Me.TextBox5013.TabStop = False
        Me.TextBox5013.Text = ""
        Me.TextBox5013.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5010
        '
        Me.TextBox5010.BackColor = System.Drawing.Color.White
        Me.TextBox5010.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5010.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseClass2"))
        Me.TextBox5010.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5010.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5010.Location = New System.Drawing.Point(116, 320)
        Me.TextBox5010.MaxLength = 5
        Me.TextBox5010.Name = "TextBox5010"
        Me.TextBox5010.ReadOnly = True
        Me.TextBox5010.Size = New System.Drawing.Size(48, 20)
        Me.TextBox5010.TabIndex = 5010
        Me.TextBox5010.TabStop = False
        Me.TextBox5010.Text = ""
        Me.TextBox5010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5007
        '
        Me.TextBox5007.BackColor = System.Drawing.Color.White
        Me.TextBox5007.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5007.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "UseClass1"))
        Me.TextBox5007.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5007.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5007.Location = New System.Drawing.Point(116, 300)
        Me.TextBox5007.MaxLength = 5
        Me.TextBox5007.Name = "TextBox5007"
        Me.TextBox5007.ReadOnly = True
        Me.TextBox5007.Size = New System.Drawing.Size(48, 20)
        Me.TextBox5007.TabIndex = 5007
        Me.TextBox5007.TabStop = False
        Me.TextBox5007.Text = ""
        Me.TextBox5007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5006
        '
        Me.TextBox5006.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox5006.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5006.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "CeilingHeight"))
        Me.TextBox5006.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5006.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5006.Location = New System.Drawing.Point(200, 224)
        Me.TextBox5006.MaxLength = 6
        Me.TextBox5006.Name = "TextBox5006"
        Me.TextBox5006.Size = New System.Drawing.Size(56, 20)
        Me.TextBox5006.TabIndex = 5006
        Me.TextBox5006.Text = ""
        Me.TextBox5006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5005
        '
        Me.TextBox5005.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox5005.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "FloorHeight"))
        Me.TextBox5005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5005.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5005.Location = New System.Drawing.Point(200, 192)
        Me.TextBox5005.MaxLength = 6
        Me.TextBox5005.Name = "TextBox5005"
        Me.TextBox5005.Size = New System.Drawing.Size(56, 20)
        Me.TextBox5005.TabIndex = 5005
        Me.TextBox5005.Text = ""
        Me.TextBox5005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5004
        '
        Me.TextBox5004.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox5004.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "Vdistance"))
        Me.TextBox5004.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5004.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5004.Location = New System.Drawing.Point(200, 160)
        Me.TextBox5004.MaxLength = 6
        Me.TextBox5004.Name = "TextBox5004"
        Me.TextBox5004.Size = New System.Drawing.Size(56, 20)
        Me.TextBox5004.TabIndex = 5004
        Me.TextBox5004.Text = ""
        Me.TextBox5004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5003
        '
        Me.TextBox5003.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox5003.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "Diameter"))
        Me.TextBox5003.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5003.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5003.Location = New System.Drawing.Point(200, 128)
        Me.TextBox5003.MaxLength = 5
        Me.TextBox5003.Name = "TextBox5003"
        Me.TextBox5003.Size = New System.Drawing.Size(56, 20)
        Me.TextBox5003.TabIndex = 5003
        Me.TextBox5003.Text = ""
        Me.TextBox5003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5002
        '
        Me.TextBox5002.BackColor = System.Drawing.Color.White
        Me.TextBox5002.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "Floor"))
        Me.TextBox5002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5002.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5002.Location = New System.Drawing.Point(224, 96)
        Me.TextBox5002.MaxLength = 2
        Me.TextBox5002.Name = "TextBox5002"
        Me.TextBox5002.ReadOnly = True
        Me.TextBox5002.Size = New System.Drawing.Size(32, 20)
        Me.TextBox5002.TabIndex = 5002
        Me.TextBox5002.TabStop = False
        Me.TextBox5002.Text = ""
        Me.TextBox5002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5001
        '
        Me.TextBox5001.BackColor = System.Drawing.Color.White
        Me.TextBox5001.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView5, "Numb"))
        Me.TextBox5001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5001.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5001.Location = New System.Drawing.Point(224, 64)
        Me.TextBox5001.MaxLength = 2
        Me.TextBox5001.Name = "TextBox5001"
        Me.TextBox5001.ReadOnly = True
        Me.TextBox5001.Size = New System.Drawing.Size(32, 20)
        Me.TextBox5001.TabIndex = 5001
        Me.TextBox5001.TabStop = False
        Me.TextBox5001.Text = ""
        Me.TextBox5001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label600
        '
        Me.Label600.AutoSize = True
        Me.Label600.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label600.Location = New System.Drawing.Point(320, 8)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(61, 18)
        Me.Label600.TabIndex = 0
        Me.Label600.Text = "(第五面)"
        '
        'Label642
        '
        Me.Label642.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label642.Location = New System.Drawing.Point(100, 400)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(16, 20)
        Me.Label642.TabIndex = 0
        Me.Label642.Text = "（"
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label637
        '
        Me.Label637.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label637.Location = New System.Drawing.Point(100, 380)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(16, 20)
        Me.Label637.TabIndex = 0
        Me.Label637.Text = "（"
        Me.Label637.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label632
        '
        Me.Label632.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label632.Location = New System.Drawing.Point(100, 360)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(16, 20)
        Me.Label632.TabIndex = 0
        Me.Label632.Text = "（"
        Me.Label632.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label627
        '
        Me.Label627.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label627.Location = New System.Drawing.Point(100, 340)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(16, 20)
        Me.Label627.TabIndex = 0
        Me.Label627.Text = "（"
        Me.Label627.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label622
        '
        Me.Label622.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label622.Location = New System.Drawing.Point(100, 320)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(16, 20)
        Me.Label622.TabIndex = 0
        Me.Label622.Text = "（"
        Me.Label622.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label645
        '
        Me.Label645.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label645.Location = New System.Drawing.Point(588, 400)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(30, 20)
        Me.Label645.TabIndex = 0
        Me.Label645.Text = "） ㎡"
        Me.Label645.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label640
        '
        Me.Label640.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label640.Location = New System.Drawing.Point(588, 380)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(30, 20)
        Me.Label640.TabIndex = 0
        Me.Label640.Text = "） ㎡"
        Me.Label640.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
    End Sub

#End Region

End Class
