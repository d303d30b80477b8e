Partial Public Class AppliForm15
    Inherits System.Windows.Forms.Form

    'メモ:以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
Label100idx.Size = New System.Drawing.Size(24, 13)
Label100idx.TabIndex = 0
Label100idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Button102.BackColor = System.Drawing.Color.Silver
Button102.Cursor = System.Windows.Forms.Cursors.Hand
Button102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Button102.Location = New System.Drawing.Point(240, 252)
Button102.Name = "Button102"
Button102.Size = New System.Drawing.Size(40, 20)
Button102.TabIndex = 0
Button102.TabStop = False
Button102.Text = "選択"
TextBox106.BackColor = System.Drawing.Color.LightCyan
TextBox106.Cursor = System.Windows.Forms.Cursors.IBeam
TextBox106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "Applicant"))
TextBox106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
TextBox106.ImeMode = System.Windows.Forms.ImeMode.On
TextBox106.Location = New System.Drawing.Point(240, 272)
TextBox106.MaxLength = 32
TextBox106.Name = "TextBox106"
TextBox106.Size = New System.Drawing.Size(320, 20)
TextBox106.TabIndex = 106
TextBox106.Text = ""
Label514.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Label514.Location = New System.Drawing.Point(584, 272)
Label514.Name = "Label514"
Label514.Size = New System.Drawing.Size(16, 20)
Label514.TabIndex = 0
Label514.Text = "印"
Label514.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
TextBox102.BackColor = System.Drawing.Color.LightCyan
TextBox102.Cursor = System.Windows.Forms.Cursors.IBeam
TextBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView74, "Director"))
TextBox102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
TextBox102.ImeMode = System.Windows.Forms.ImeMode.On
TextBox102.Location = New System.Drawing.Point(128, 184)
TextBox102.MaxLength = 10
TextBox102.Name = "TextBox102"
TextBox102.Size = New System.Drawing.Size(104, 20)
TextBox102.TabIndex = 102
TextBox102.Text = ""
PictureBox501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
PictureBox501.Location = New System.Drawing.Point(32, 324)
PictureBox501.Name = "PictureBox501"
PictureBox501.Size = New System.Drawing.Size(576, 1)
PictureBox501.TabIndex = 2
PictureBox501.TabStop = False
Label513.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Label513.Location = New System.Drawing.Point(160, 272)
Label513.Name = "Label513"
Label513.Size = New System.Drawing.Size(72, 20)
Label513.TabIndex = 0
Label513.Text = "申請者氏名"
Label513.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Label509.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Label509.Location = New System.Drawing.Point(390, 216)
Label509.Name = "Label509"
Label509.Size = New System.Drawing.Size(32, 20)
Label509.TabIndex = 0
Label509.Text = "平成"
Label509.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Label508.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Label508.Location = New System.Drawing.Point(240, 184)
Label508.Name = "Label508"
Label508.Size = New System.Drawing.Size(18, 20)
Label508.TabIndex = 0
Label508.Text = "様"
Label508.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Label507.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Label507.Location = New System.Drawing.Point(52, 184)
Label507.Name = "Label507"
Label507.Size = New System.Drawing.Size(72, 20)
Label507.TabIndex = 0
Label507.Text = "特定行政庁"
Label507.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Label504.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Label504.Location = New System.Drawing.Point(52, 112)
Label504.Name = "Label504"
Label504.Size = New System.Drawing.Size(124, 20)
Label504.TabIndex = 0
Label504.Text = "建築基準法第８５条"
Label504.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Label503.AutoSize = True
Label503.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Label503.Location = New System.Drawing.Point(320, 80)
Label503.Name = "Label503"
Label503.Size = New System.Drawing.Size(61, 18)
Label503.TabIndex = 0
Label503.Text = "(第一面)"
Label502.AutoSize = True
Label502.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Label502.Location = New System.Drawing.Point(224, 46)
Label502.Name = "Label502"
Label502.Size = New System.Drawing.Size(246, 24)
Label502.TabIndex = 0
Label502.Text = "許可申請書（仮設建築物）"
Panel20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Panel20.AutoScroll = True
Panel20.AutoScrollMinSize = New System.Drawing.Size(0, 743)
Panel20.BackColor = System.Drawing.Color.PapayaWhip
Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Panel20.Controls.Add(Me.Number216)
Panel20.Controls.Add(Me.Number224)
Panel20.Controls.Add(Me.Number220)
Panel20.Controls.Add(Me.Number223)
Panel20.Controls.Add(Me.Number222)
Panel20.Controls.Add(Me.Number221)
Panel20.Controls.Add(Me.Number219)
Panel20.Controls.Add(Me.Number218)
Panel20.Controls.Add(Me.Number217)
Panel20.Controls.Add(Me.Number215)
Panel20.Controls.Add(Me.Number214)
Panel20.Controls.Add(Me.Button204)
Panel20.Controls.Add(Me.TextBox227)
Panel20.Controls.Add(Me.TextBox226)
Panel20.Controls.Add(Me.TextBox225)
Panel20.Controls.Add(Me.TextBox207)
Panel20.Controls.Add(Me.TextBox229)
Panel20.Controls.Add(Me.TextBox228)
Panel20.Controls.Add(Me.TextBox213)
Panel20.Controls.Add(Me.TextBox212)
Panel20.Controls.Add(Me.TextBox206)
Panel20.Controls.Add(Me.TextBox204)
Panel20.Controls.Add(Me.TextBox202)
Panel20.Controls.Add(Me.Label601)
Panel20.Controls.Add(Me.MonthCalendar2)
Panel20.Controls.Add(Me.ListBox2511)
Panel20.Controls.Add(Me.ListBox2521)
Panel20.Controls.Add(Me.PictureBox614)
Panel20.Controls.Add(Me.Label643)
Panel20.Controls.Add(Me.Label646)
Panel20.Controls.Add(Me.Label645)
Panel20.Controls.Add(Me.Label644)
Panel20.Controls.Add(Me.Label642)
Panel20.Controls.Add(Me.PictureBox613)
Panel20.Controls.Add(Me.Label636)
Panel20.Controls.Add(Me.PictureBox612)
Panel20.Controls.Add(Me.Label626)
Panel20.Controls.Add(Me.Label618)
Panel20.Controls.Add(Me.Label616)
Panel20.Controls.Add(Me.Label623)
Panel20.Controls.Add(Me.Label621)
Panel20.Controls.Add(Me.Label622)
Panel20.Controls.Add(Me.Label619)
Panel20.Controls.Add(Me.Label620)
Panel20.Controls.Add(Me.ComboBox211)
Panel20.Controls.Add(Me.Button203)
Panel20.Controls.Add(Me.ComboBox210)
Panel20.Controls.Add(Me.Label613)
Panel20.Controls.Add(Me.Label612)
Panel20.Controls.Add(Me.Label209)
Panel20.Controls.Add(Me.Label205)
Panel20.Controls.Add(Me.Label200idx)
Panel20.Controls.Add(Me.Label641)
Panel20.Controls.Add(Me.Label633)
Panel20.Controls.Add(Me.ComboBox208)
Panel20.Controls.Add(Me.ComboBox203)
Panel20.Controls.Add(Me.ComboBox201)
Panel20.Controls.Add(Me.Label648)
Panel20.Controls.Add(Me.Label647)
Panel20.Controls.Add(Me.PictureBox616)
Panel20.Controls.Add(Me.PictureBox615)
Panel20.Controls.Add(Me.Label614)
Panel20.Controls.Add(Me.PictureBox611)
Panel20.Controls.Add(Me.Label640)
Panel20.Controls.Add(Me.Label628)
Panel20.Controls.Add(Me.Label639)
Panel20.Controls.Add(Me.Label638)
Panel20.Controls.Add(Me.Label637)
Panel20.Controls.Add(Me.Label635)
Panel20.Controls.Add(Me.Label617)
Panel20.Controls.Add(Me.Label615)
Panel20.Controls.Add(Me.Label634)
Panel20.Controls.Add(Me.PictureBox610)
Panel20.Controls.Add(Me.Label632)
Panel20.Controls.Add(Me.Label631)
Panel20.Controls.Add(Me.Label630)
Panel20.Controls.Add(Me.Label629)
Panel20.Controls.Add(Me.Label627)
Panel20.Controls.Add(Me.PictureBox609)
Panel20.Controls.Add(Me.CheckBox1641)
Panel20.Controls.Add(Me.CheckBox1644)
Panel20.Controls.Add(Me.CheckBox1643)
Panel20.Controls.Add(Me.CheckBox1642)
Panel20.Controls.Add(Me.Label611)
Panel20.Controls.Add(Me.PictureBox607)
Panel20.Controls.Add(Me.Label610)
Panel20.Controls.Add(Me.Label608)
Panel20.Controls.Add(Me.Label607)
Panel20.Controls.Add(Me.PictureBox606)
Panel20.Controls.Add(Me.Label625)
Panel20.Controls.Add(Me.Label624)
Panel20.Controls.Add(Me.PictureBox608)
Panel20.Controls.Add(Me.Label606)
Panel20.Controls.Add(Me.PictureBox605)
Panel20.Controls.Add(Me.CheckBox1633)
Panel20.Controls.Add(Me.CheckBox1632)
Panel20.Controls.Add(Me.CheckBox1631)
Panel20.Controls.Add(Me.Label604)
Panel20.Controls.Add(Me.PictureBox604)
Panel20.Controls.Add(Me.PictureBox603)
Panel20.Controls.Add(Me.Button202)
Panel20.Controls.Add(Me.PictureBox602)
Panel20.Controls.Add(Me.Label603)
Panel20.Controls.Add(Me.Button201)
Panel20.Controls.Add(Me.PictureBox601)
Panel20.Controls.Add(Me.Label602)
Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Panel20.Location = New System.Drawing.Point(0, 60)
Panel20.Name = "Panel20"
Panel20.Size = New System.Drawing.Size(672, 492)
Panel20.TabIndex = 20000
Number216.BackColor = System.Drawing.Color.LightCyan
Number216.Cursor = System.Windows.Forms.Cursors.IBeam
Number216.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView75, "SiteArea"))
Number216.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number216.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number216.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number216.ImeMode = System.Windows.Forms.ImeMode.Off
Number216.Location = New System.Drawing.Point(224, 372)
Number216.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
Number216.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number216.Name = "Number216"
Number216.Size = New System.Drawing.Size(80, 20)
Number216.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number216.TabIndex = 216
Number216.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number216.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number216.Value = Nothing
DataView75.Table = Me.dsShinseikun.Table75
Number224.BackColor = System.Drawing.Color.LightCyan
Number224.Cursor = System.Windows.Forms.Cursors.IBeam
Number224.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView75, "TotalAreaCapacity"))
Number224.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number224.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number224.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number224.ImeMode = System.Windows.Forms.ImeMode.Off
Number224.Location = New System.Drawing.Point(224, 524)
Number224.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
Number224.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number224.Name = "Number224"
Number224.Size = New System.Drawing.Size(80, 20)
Number224.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number224.TabIndex = 224
Number224.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number224.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number224.Value = Nothing
Number220.BackColor = System.Drawing.Color.LightCyan
Number220.Cursor = System.Windows.Forms.Cursors.IBeam
Number220.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView75, "ConstAreaRatio"))
Number220.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number220.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number220.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number220.ImeMode = System.Windows.Forms.ImeMode.Off
Number220.Location = New System.Drawing.Point(224, 448)
Number220.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
Number220.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number220.Name = "Number220"
Number220.Size = New System.Drawing.Size(80, 20)
Number220.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number220.TabIndex = 220
Number220.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number220.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number220.Value = Nothing
Number223.BackColor = System.Drawing.Color.White
Number223.Cursor = System.Windows.Forms.Cursors.IBeam
Number223.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number223.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number223.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number223.ImeMode = System.Windows.Forms.ImeMode.Off
Number223.Location = New System.Drawing.Point(456, 504)
Number223.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
Number223.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number223.Name = "Number223"
Number223.ReadOnly = True
Number223.Size = New System.Drawing.Size(80, 20)
Number223.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number223.TabIndex = 0
Number223.TabStop = False
Number223.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number223.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number223.Value = Nothing
Number222.BackColor = System.Drawing.Color.LightCyan
Number222.Cursor = System.Windows.Forms.Cursors.IBeam
Number222.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView75, "TotalArea2"))
Number222.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number222.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number222.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number222.ImeMode = System.Windows.Forms.ImeMode.Off
Number222.Location = New System.Drawing.Point(340, 504)
Number222.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
Number222.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number222.Name = "Number222"
Number222.Size = New System.Drawing.Size(80, 20)
Number222.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number222.TabIndex = 222
Number222.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number222.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number222.Value = Nothing
Number221.BackColor = System.Drawing.Color.LightCyan
Number221.Cursor = System.Windows.Forms.Cursors.IBeam
Number221.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView75, "TotalArea1"))
Number221.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number221.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number221.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number221.ImeMode = System.Windows.Forms.ImeMode.Off
Number221.Location = New System.Drawing.Point(224, 504)
Number221.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
Number221.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number221.Name = "Number221"
Number221.Size = New System.Drawing.Size(80, 20)
Number221.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number221.TabIndex = 221
Number221.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number221.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number221.Value = Nothing
Number219.BackColor = System.Drawing.Color.White
Number219.Cursor = System.Windows.Forms.Cursors.IBeam
Number219.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number219.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number219.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number219.ImeMode = System.Windows.Forms.ImeMode.Off
Number219.Location = New System.Drawing.Point(456, 428)
Number219.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
Number219.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number219.Name = "Number219"
Number219.ReadOnly = True
Number219.Size = New System.Drawing.Size(80, 20)
Number219.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number219.TabIndex = 0
Number219.TabStop = False
Number219.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number219.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number219.Value = Nothing
Number218.BackColor = System.Drawing.Color.LightCyan
Number218.Cursor = System.Windows.Forms.Cursors.IBeam
Number218.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView75, "ConstArea2"))
Number218.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number218.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number218.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number218.ImeMode = System.Windows.Forms.ImeMode.Off
Number218.Location = New System.Drawing.Point(340, 428)
Number218.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
Number218.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number218.Name = "Number218"
Number218.Size = New System.Drawing.Size(80, 20)
Number218.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number218.TabIndex = 218
Number218.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number218.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number218.Value = Nothing
Number217.BackColor = System.Drawing.Color.LightCyan
Number217.Cursor = System.Windows.Forms.Cursors.IBeam
Number217.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView75, "ConstArea1"))
Number217.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number217.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number217.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
Number217.ImeMode = System.Windows.Forms.ImeMode.Off
Number217.Location = New System.Drawing.Point(224, 428)
Number217.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
Number217.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number217.Name = "Number217"
Number217.Size = New System.Drawing.Size(80, 20)
Number217.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number217.TabIndex = 217
Number217.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number217.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number217.Value = Nothing
Number215.BackColor = System.Drawing.Color.LightCyan
Number215.Cursor = System.Windows.Forms.Cursors.IBeam
Number215.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView75, "HeightEavesMax"))
Number215.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
Number215.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number215.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
Number215.ImeMode = System.Windows.Forms.ImeMode.Off
Number215.Location = New System.Drawing.Point(224, 340)
Number215.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
Number215.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number215.Name = "Number215"
Number215.Size = New System.Drawing.Size(64, 20)
Number215.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number215.TabIndex = 215
Number215.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number215.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number215.Value = Nothing
Number214.BackColor = System.Drawing.Color.LightCyan
Number214.Cursor = System.Windows.Forms.Cursors.IBeam
Number214.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView75, "HeightMax"))
Number214.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
Number214.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number214.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
Number214.ImeMode = System.Windows.Forms.ImeMode.Off
Number214.Location = New System.Drawing.Point(224, 320)
Number214.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
Number214.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
Number214.Name = "Number214"
Number214.Size = New System.Drawing.Size(64, 20)
Number214.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
Number214.TabIndex = 214
Number214.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
Number214.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
Number214.Value = Nothing
Button204.BackColor = System.Drawing.Color.Silver
Button204.Cursor = System.Windows.Forms.Cursors.Hand
Button204.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Button204.Location = New System.Drawing.Point(208, 560)
Button204.Name = "Button204"
Button204.Size = New System.Drawing.Size(37, 20)
Button204.TabIndex = 0
Button204.TabStop = False
Button204.Text = "選択"
TextBox227.BackColor = System.Drawing.Color.LightCyan
TextBox227.Cursor = System.Windows.Forms.Cursors.IBeam
TextBox227.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView75, "ContiDateDay"))
TextBox227.ImeMode = System.Windows.Forms.ImeMode.Off
TextBox227.Location = New System.Drawing.Point(374, 560)
TextBox227.Name = "TextBox227"
TextBox227.Size = New System.Drawing.Size(24, 20)
TextBox227.TabIndex = 227
TextBox227.Text = ""
TextBox227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
TextBox226.BackColor = System.Drawing.Color.LightCyan
TextBox226.Cursor = System.Windows.Forms.Cursors.IBeam
TextBox226.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView75, "ContiDateMonth"))
TextBox226.ImeMode = System.Windows.Forms.ImeMode.Off
TextBox226.Location = New System.Drawing.Point(328, 560)
TextBox226.Name = "TextBox226"
TextBox226.Size = New System.Drawing.Size(24, 20)
TextBox226.TabIndex = 226
TextBox226.Text = ""
TextBox226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
TextBox225.BackColor = System.Drawing.Color.LightCyan
TextBox225.Cursor = System.Windows.Forms.Cursors.IBeam
TextBox225.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView75, "ContiDateYear"))
TextBox225.ImeMode = System.Windows.Forms.ImeMode.Off
TextBox225.Location = New System.Drawing.Point(282, 560)
TextBox225.Name = "TextBox225"
TextBox225.Size = New System.Drawing.Size(24, 20)
TextBox225.TabIndex = 225
TextBox225.Text = ""
TextBox225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
TextBox207.BackColor = System.Drawing.Color.White
TextBox207.Cursor = System.Windows.Forms.Cursors.IBeam
TextBox207.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView75, "MainUseClass"))
TextBox207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
TextBox207.ImeMode = System.Windows.Forms.ImeMode.Off
TextBox207.Location = New System.Drawing.Point(184, 168)
TextBox207.MaxLength = 5
TextBox207.Name = "TextBox207"
TextBox207.ReadOnly = True
TextBox207.Size = New System.Drawing.Size(48, 20)
TextBox207.TabIndex = 0
TextBox207.TabStop = False
TextBox207.Text = ""
TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
TextBox229.BackColor = System.Drawing.Color.LightCyan
TextBox229.Cursor = System.Windows.Forms.Cursors.IBeam
TextBox229.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView75, "Note"))
TextBox229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
TextBox229.ImeMode = System.Windows.Forms.ImeMode.On
TextBox229.Location = New System.Drawing.Point(225, 624)
TextBox229.MaxLength = 40
TextBox229.Name = "TextBox229"
TextBox229.Size = New System.Drawing.Size(376, 20)
TextBox229.TabIndex = 229
TextBox229.Text = ""
TextBox228.BackColor = System.Drawing.Color.LightCyan
TextBox228.Cursor = System.Windows.Forms.Cursors.IBeam
TextBox228.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView75, "Reason"))
TextBox228.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
TextBox228.ImeMode = System.Windows.Forms.ImeMode.On
TextBox228.Location = New System.Drawing.Point(224, 592)
TextBox228.MaxLength = 30
TextBox228.Name = "TextBox228"
TextBox228.Size = New System.Drawing.Size(376, 20)
TextBox228.TabIndex = 228
TextBox228.Text = ""
TextBox213.BackColor = System.Drawing.Color.LightCyan
TextBox213.Cursor = System.Windows.Forms.Cursors.IBeam
TextBox213.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView75, "LayerNum2"))
TextBox213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
TextBox213.ImeMode = System.Windows.Forms.ImeMode.Off
TextBox213.Location = New System.Drawing.Point(328, 264)
TextBox213.MaxLength = 2
TextBox213.Name = "TextBox213"
TextBox213.Size = New System.Drawing.Size(40, 20)
TextBox213.TabIndex = 213
TextBox213.Text = ""
TextBox213.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
TextBox212.BackColor = System.Drawing.Color.LightCyan
TextBox212.Cursor = System.Windows.Forms.Cursors.IBeam
TextBox212.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView75, "LayerNum1"))
TextBox212.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
TextBox212.ImeMode = System.Windows.Forms.ImeMode.Off
TextBox212.Location = New System.Drawing.Point(192, 264)
TextBox212.MaxLength = 2
    End Sub

End Class
