Partial Class AppliForm22
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'PictureBox205
        '
        Me.PictureBox205.Location = New System.Drawing.Point(32, 612)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox205.TabIndex = 278
        Me.PictureBox205.TabStop = False
        '
        'PictureBox204
        '
        Me.PictureBox204.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox204.Location = New System.Drawing.Point(32, 580)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox204.TabIndex = 245
        Me.PictureBox204.TabStop = False
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox218.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox218.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "RepreTel"))
        Me.TextBox218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox218.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox218.Location = New System.Drawing.Point(208, 320)
        Me.TextBox218.MaxLength = 15
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(120, 20)
        Me.TextBox218.TabIndex = 218
        Me.TextBox218.Text = ""
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox217.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox217.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "RepreAddress2"))
        Me.TextBox217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox217.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox217.Location = New System.Drawing.Point(296, 300)
        Me.TextBox217.MaxLength = 50
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(312, 20)
        Me.TextBox217.TabIndex = 217
        Me.TextBox217.Text = ""
        '
        'TextBox214
        '
        Me.TextBox214.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox214.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox214.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "RepreOfficeName"))
        Me.TextBox214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox214.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox214.Location = New System.Drawing.Point(208, 260)
        Me.TextBox214.MaxLength = 30
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(400, 20)
        Me.TextBox214.TabIndex = 214
        Me.TextBox214.Text = ""
        '
        'TextBox213
        '
        Me.TextBox213.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox213.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox213.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "RepreNum2"))
        Me.TextBox213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox213.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox213.Location = New System.Drawing.Point(512, 240)
        Me.TextBox213.MaxLength = 10
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(80, 20)
        Me.TextBox213.TabIndex = 213
        Me.TextBox213.Text = ""
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox210.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "RepreName"))
        Me.TextBox210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox210.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox210.Location = New System.Drawing.Point(208, 220)
        Me.TextBox210.MaxLength = 10
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(104, 20)
        Me.TextBox210.TabIndex = 210
        Me.TextBox210.Text = ""
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox209.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox209.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "RepreNum1"))
        Me.TextBox209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox209.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox209.Location = New System.Drawing.Point(512, 200)
        Me.TextBox209.MaxLength = 10
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(80, 20)
        Me.TextBox209.TabIndex = 209
        Me.TextBox209.Text = ""
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.Color.Silver
        Me.Button202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button202.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button202.Location = New System.Drawing.Point(208, 176)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(40, 20)
        Me.Button202.TabIndex = 0
        Me.Button202.TabStop = False
        Me.Button202.Text = "選択"
        '
        'PictureBox203
        '
        Me.PictureBox203.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox203.Location = New System.Drawing.Point(32, 344)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox203.TabIndex = 215
        Me.PictureBox203.TabStop = False
        '
        'PictureBox202
        '
        Me.PictureBox202.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox202.Location = New System.Drawing.Point(32, 168)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox202.TabIndex = 206
        Me.PictureBox202.TabStop = False
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox206.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox206.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "OwnerTel"))
        Me.TextBox206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox206.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox206.Location = New System.Drawing.Point(208, 144)
        Me.TextBox206.MaxLength = 15
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(120, 20)
        Me.TextBox206.TabIndex = 206
        Me.TextBox206.Text = ""
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox205.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox205.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "OwnerAddress2"))
        Me.TextBox205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox205.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox205.Location = New System.Drawing.Point(296, 124)
        Me.TextBox205.MaxLength = 50
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(312, 20)
        Me.TextBox205.TabIndex = 205
        Me.TextBox205.Text = ""
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox202.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox202.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "OwnerKana"))
        Me.TextBox202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox202.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox202.Location = New System.Drawing.Point(208, 84)
        Me.TextBox202.MaxLength = 32
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(320, 20)
        Me.TextBox202.TabIndex = 202
        Me.TextBox202.Text = ""
        '
        'Button201
        '
        Me.Button201.BackColor = System.Drawing.Color.Silver
        Me.Button201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button201.Location = New System.Drawing.Point(208, 40)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(40, 20)
        Me.Button201.TabIndex = 0
        Me.Button201.TabStop = False
        Me.Button201.Text = "選択"
        '
        'PictureBox201
        '
        Me.PictureBox201.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox201.Location = New System.Drawing.Point(32, 32)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox201.TabIndex = 9
        Me.PictureBox201.TabStop = False
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel20.AutoScroll = True
        Me.Panel20.AutoScrollMinSize = New System.Drawing.Size(0, 1000)
        Me.Panel20.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Number231)
        Me.Panel20.Controls.Add(Me.Number230)
        Me.Panel20.Controls.Add(Me.Number229)
        Me.Panel20.Controls.Add(Me.Mask215)
        Me.Panel20.Controls.Add(Me.Mask203)
        Me.Panel20.Controls.Add(Me.Edit221)
        Me.Panel20.Controls.Add(Me.Edit201)
        Me.Panel20.Controls.Add(Me.Button210)
        Me.Panel20.Controls.Add(Me.Button209)
        Me.Panel20.Controls.Add(Me.Button208)
        Me.Panel20.Controls.Add(Me.Label3)
        Me.Panel20.Controls.Add(Me.Button207)
        Me.Panel20.Controls.Add(Me.Button206)
        Me.Panel20.Controls.Add(Me.Button205)
        Me.Panel20.Controls.Add(Me.Label2)
        Me.Panel20.Controls.Add(Me.Label1)
        Me.Panel20.Controls.Add(Me.MonthCalendar2)
        Me.Panel20.Controls.Add(Me.TextBox252)
        Me.Panel20.Controls.Add(Me.TextBox251)
        Me.Panel20.Controls.Add(Me.TextBox250)
        Me.Panel20.Controls.Add(Me.TextBox247)
        Me.Panel20.Controls.Add(Me.TextBox246)
        Me.Panel20.Controls.Add(Me.TextBox245)
        Me.Panel20.Controls.Add(Me.TextBox243)
        Me.Panel20.Controls.Add(Me.TextBox242)
        Me.Panel20.Controls.Add(Me.TextBox241)
        Me.Panel20.Controls.Add(Me.TextBox240)
        Me.Panel20.Controls.Add(Me.TextBox239)
        Me.Panel20.Controls.Add(Me.TextBox238)
        Me.Panel20.Controls.Add(Me.TextBox237)
        Me.Panel20.Controls.Add(Me.TextBox236)
        Me.Panel20.Controls.Add(Me.TextBox235)
        Me.Panel20.Controls.Add(Me.TextBox234)
        Me.Panel20.Controls.Add(Me.TextBox233)
        Me.Panel20.Controls.Add(Me.TextBox232)
        Me.Panel20.Controls.Add(Me.ListBox1203)
        Me.Panel20.Controls.Add(Me.ListBox1204)
        Me.Panel20.Controls.Add(Me.ListBox1202)
        Me.Panel20.Controls.Add(Me.ListBox1201)
        Me.Panel20.Controls.Add(Me.TextBox218)
        Me.Panel20.Controls.Add(Me.TextBox214)
        Me.Panel20.Controls.Add(Me.TextBox206)
        Me.Panel20.Controls.Add(Me.TextBox224)
        Me.Panel20.Controls.Add(Me.TextBox223)
        Me.Panel20.Controls.Add(Me.TextBox249)
        Me.Panel20.Controls.Add(Me.TextBox244)
        Me.Panel20.Controls.Add(Me.TextBox228)
        Me.Panel20.Controls.Add(Me.TextBox227)
        Me.Panel20.Controls.Add(Me.TextBox213)
        Me.Panel20.Controls.Add(Me.TextBox209)
        Me.Panel20.Controls.Add(Me.TextBox210)
        Me.Panel20.Controls.Add(Me.TextBox222)
        Me.Panel20.Controls.Add(Me.TextBox220)
        Me.Panel20.Controls.Add(Me.TextBox253)
        Me.Panel20.Controls.Add(Me.TextBox217)
        Me.Panel20.Controls.Add(Me.TextBox205)
        Me.Panel20.Controls.Add(Me.TextBox202)
        Me.Panel20.Controls.Add(Me.ComboBox248)
        Me.Panel20.Controls.Add(Me.Label247)
        Me.Panel20.Controls.Add(Me.Label254)
        Me.Panel20.Controls.Add(Me.Label251)
        Me.Panel20.Controls.Add(Me.Label246)
        Me.Panel20.Controls.Add(Me.Label253)
        Me.Panel20.Controls.Add(Me.Label250)
        Me.Panel20.Controls.Add(Me.Label245)
        Me.Panel20.Controls.Add(Me.Label243)
        Me.Panel20.Controls.Add(Me.Label242)
        Me.Panel20.Controls.Add(Me.Label241)
        Me.Panel20.Controls.Add(Me.Label255)
        Me.Panel20.Controls.Add(Me.Label252)
        Me.Panel20.Controls.Add(Me.Label249)
        Me.Panel20.Controls.Add(Me.Label248)
        Me.Panel20.Controls.Add(Me.Label244)
        Me.Panel20.Controls.Add(Me.Label240)
        Me.Panel20.Controls.Add(Me.ComboBox226)
        Me.Panel20.Controls.Add(Me.ComboBox225)
        Me.Panel20.Controls.Add(Me.ComboBox208)
        Me.Panel20.Controls.Add(Me.ComboBox212)
        Me.Panel20.Controls.Add(Me.ComboBox211)
        Me.Panel20.Controls.Add(Me.ComboBox207)
        Me.Panel20.Controls.Add(Me.Label239)
        Me.Panel20.Controls.Add(Me.Label237)
        Me.Panel20.Controls.Add(Me.Label235)
        Me.Panel20.Controls.Add(Me.Label233)
        Me.Panel20.Controls.Add(Me.Label232)
        Me.Panel20.Controls.Add(Me.Label231)
        Me.Panel20.Controls.Add(Me.Label228)
        Me.Panel20.Controls.Add(Me.Label238)
        Me.Panel20.Controls.Add(Me.Label236)
        Me.Panel20.Controls.Add(Me.Label234)
        Me.Panel20.Controls.Add(Me.Label225)
        Me.Panel20.Controls.Add(Me.Label230)
        Me.Panel20.Controls.Add(Me.Label227)
        Me.Panel20.Controls.Add(Me.Label226)
        Me.Panel20.Controls.Add(Me.Label224)
        Me.Panel20.Controls.Add(Me.Label223)
        Me.Panel20.Controls.Add(Me.Label222)
        Me.Panel20.Controls.Add(Me.Label221)
        Me.Panel20.Controls.Add(Me.Label217)
        Me.Panel20.Controls.Add(Me.Label216)
        Me.Panel20.Controls.Add(Me.Label215)
        Me.Panel20.Controls.Add(Me.Label212)
        Me.Panel20.Controls.Add(Me.Label211)
        Me.Panel20.Controls.Add(Me.Label210)
        Me.Panel20.Controls.Add(Me.Label220)
        Me.Panel20.Controls.Add(Me.Label219)
        Me.Panel20.Controls.Add(Me.Label218)
        Me.Panel20.Controls.Add(Me.Label214)
        Me.Panel20.Controls.Add(Me.Label213)
        Me.Panel20.Controls.Add(Me.Label209)
        Me.Panel20.Controls.Add(Me.Label208)
        Me.Panel20.Controls.Add(Me.Label202)
        Me.Panel20.Controls.Add(Me.Label207)
        Me.Panel20.Controls.Add(Me.Label206)
        Me.Panel20.Controls.Add(Me.Label205)
        Me.Panel20.Controls.Add(Me.Label204)
        Me.Panel20.Controls.Add(Me.Label203)
        Me.Panel20.Controls.Add(Me.Label200idx)
        Me.Panel20.Controls.Add(Me.Label201)
        Me.Panel20.Controls.Add(Me.Label275)
        Me.Panel20.Controls.Add(Me.PictureBox209)
        Me.Panel20.Controls.Add(Me.Label269)
        Me.Panel20.Controls.Add(Me.Label268)
        Me.Panel20.Controls.Add(Me.Label271)
        Me.Panel20.Controls.Add(Me.Label274)
        Me.Panel20.Controls.Add(Me.Label273)
        Me.Panel20.Controls.Add(Me.Label272)
        Me.Panel20.Controls.Add(Me.Label270)
        Me.Panel20.Controls.Add(Me.Label267)
        Me.Panel20.Controls.Add(Me.Label266)
        Me.Panel20.Controls.Add(Me.PictureBox208)
        Me.Panel20.Controls.Add(Me.Label259)
        Me.Panel20.Controls.Add(Me.Label258)
        Me.Panel20.Controls.Add(Me.Label261)
        Me.Panel20.Controls.Add(Me.Label264)
        Me.Panel20.Controls.Add(Me.Label263)
        Me.Panel20.Controls.Add(Me.Label262)
        Me.Panel20.Controls.Add(Me.Label260)
        Me.Panel20.Controls.Add(Me.Label265)
        Me.Panel20.Controls.Add(Me.Label257)
        Me.Panel20.Controls.Add(Me.Label256)
        Me.Panel20.Controls.Add(Me.Button204)
        Me.Panel20.Controls.Add(Me.ComboBox219)
        Me.Panel20.Controls.Add(Me.Button203)
        Me.Panel20.Controls.Add(Me.ComboBox216)
        Me.Panel20.Controls.Add(Me.ComboBox204)
        Me.Panel20.Controls.Add(Me.PictureBox210)
        Me.Panel20.Controls.Add(Me.PictureBox207)
        Me.Panel20.Controls.Add(Me.PictureBox206)
        Me.Panel20.Controls.Add(Me.PictureBox205)
        Me.Panel20.Controls.Add(Me.PictureBox204)
        Me.Panel20.Controls.Add(Me.Button202)
        Me.Panel20.Controls.Add(Me.PictureBox203)
        Me.Panel20.Controls.Add(Me.PictureBox202)
        Me.Panel20.Controls.Add(Me.Button201)
        Me.Panel20.Controls.Add(Me.PictureBox201)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        '
        'Number231
        '
        Me.Number231.BackColor = System.Drawing.Color.LightCyan
        Me.Number231.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number231.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView62, "TotalArea"))
        Me.Number231.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number231.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number231.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number231.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number231.Location = New System.Drawing.Point(208, 556)
        Me.Number231.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number231.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number231.Name = "Number231"
        Me.Number231.Size = New System.Drawing.Size(80, 20)
        Me.Number231.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number231.TabIndex = 231
        Me.Number231.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number231.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number231.Value = Nothing
        '
        'Number230
        '
        Me.Number230.BackColor = System.Drawing.Color.LightCyan
        Me.Number230.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number230.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView62, "ConstAreaArea"))
        Me.Number230.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number230.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number230.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number230.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number230.Location = New System.Drawing.Point(208, 536)
        Me.Number230.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number230.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number230.Name = "Number230"
        Me.Number230.Size = New System.Drawing.Size(80, 20)
        Me.Number230.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number230.TabIndex = 230
        Me.Number230.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number230.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number230.Value = Nothing
        '
        'Number229
        '
        Me.Number229.BackColor = System.Drawing.Color.LightCyan
        Me.Number229.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number229.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView62, "SiteArea"))
        Me.Number229.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number229.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number229.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.Number229.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Number229.Location = New System.Drawing.Point(208, 516)
        Me.Number229.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Number229.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number229.Name = "Number229"
        Me.Number229.Size = New System.Drawing.Size(80, 20)
        Me.Number229.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number229.TabIndex = 229
        Me.Number229.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number229.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number229.Value = Nothing
        '
        'Mask215
        '
        Me.Mask215.BackColor = System.Drawing.Color.LightCyan
        Me.Mask215.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask215.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "RepreMail"))
        Me.Mask215.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask215.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask215.Location = New System.Drawing.Point(208, 280)
        Me.Mask215.Name = "Mask215"
        Me.Mask215.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask215.Size = New System.Drawing.Size(72, 20)
        Me.Mask215.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask215.TabIndex = 215
        Me.Mask215.Value = ""
        '
        'Mask203
        '
        Me.Mask203.BackColor = System.Drawing.Color.LightCyan
        Me.Mask203.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask203.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "OwnerMail"))
        Me.Mask203.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask203.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask203.Location = New System.Drawing.Point(208, 104)
        Me.Mask203.Name = "Mask203"
        Me.Mask203.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask203.Size = New System.Drawing.Size(72, 20)
        Me.Mask203.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask203.TabIndex = 203
        Me.Mask203.Value = ""
        '
        'Edit221
        '
        Me.Edit221.BackColor = System.Drawing.Color.LightCyan
        Me.Edit221.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit221.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "InstallationName"))
        Me.Edit221.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit221.Location = New System.Drawing.Point(208, 396)
        Me.Edit221.MaxLength = 30
        Me.Edit221.Name = "Edit221"
        Me.Edit221.Size = New System.Drawing.Size(320, 20)
        Me.Edit221.TabIndex = 221
        '
        'Edit201
        '
        Me.Edit201.BackColor = System.Drawing.Color.LightCyan
        Me.Edit201.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit201.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "OwnerName"))
        Me.Edit201.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit201.Location = New System.Drawing.Point(208, 64)
        Me.Edit201.MaxLength = 32
        Me.Edit201.Name = "Edit201"
        Me.Edit201.Size = New System.Drawing.Size(320, 20)
        Me.Edit201.TabIndex = 201
        '
        'Button210
        '
        Me.Button210.BackColor = System.Drawing.Color.Silver
        Me.Button210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button210.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button210.Location = New System.Drawing.Point(224, 820)
        Me.Button210.Name = "Button210"
        Me.Button210.Size = New System.Drawing.Size(37, 20)
        Me.Button210.TabIndex = 0
        Me.Button210.TabStop = False
        Me.Button210.Text = "選択"
        '
        'Button209
        '
        Me.Button209.BackColor = System.Drawing.Color.Silver
        Me.Button209.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button209.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button209.Location = New System.Drawing.Point(224, 724)
        Me.Button209.Name = "Button209"
        Me.Button209.Size = New System.Drawing.Size(37, 20)
        Me.Button209.TabIndex = 0
        Me.Button209.TabStop = False
        Me.Button209.Text = "選択"
        '
        'Button208
        '
        Me.Button208.BackColor = System.Drawing.Color.Silver
        Me.Button208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button208.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button208.Location = New System.Drawing.Point(400, 652)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(37, 20)
        Me.Button208.TabIndex = 0
        Me.Button208.TabStop = False
        Me.Button208.Text = "選択"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(440, 652)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "平成"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button207
        '
        Me.Button207.BackColor = System.Drawing.Color.Silver
        Me.Button207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button207.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button207.Location = New System.Drawing.Point(144, 652)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(37, 20)
        Me.Button207.TabIndex = 0
        Me.Button207.TabStop = False
        Me.Button207.Text = "選択"
        '
        'Button206
        '
        Me.Button206.BackColor = System.Drawing.Color.Silver
        Me.Button206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button206.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button206.Location = New System.Drawing.Point(208, 620)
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
        Me.Button205.Location = New System.Drawing.Point(208, 588)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(37, 20)
        Me.Button205.TabIndex = 0
        Me.Button205.TabStop = False
        Me.Button205.Text = "選択"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(248, 620)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "平成"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(248, 588)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "平成"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2.Location = New System.Drawing.Point(496, 688)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.ScrollChange = 1
        Me.MonthCalendar2.TabIndex = 0
        Me.MonthCalendar2.TabStop = False
        Me.MonthCalendar2.Visible = False
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox252.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox252.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "TemporaryUseDay"))
        Me.TextBox252.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox252.Location = New System.Drawing.Point(398, 820)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(26, 20)
        Me.TextBox252.TabIndex = 252
        Me.TextBox252.Text = ""
        Me.TextBox252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox251.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox251.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "TemporaryUseMonth"))
        Me.TextBox251.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox251.Location = New System.Drawing.Point(352, 820)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(26, 20)
        Me.TextBox251.TabIndex = 251
        Me.TextBox251.Text = ""
        Me.TextBox251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox250.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox250.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "TemporaryUseYear"))
        Me.TextBox250.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox250.Location = New System.Drawing.Point(306, 820)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(26, 20)
        Me.TextBox250.TabIndex = 250
        Me.TextBox250.Text = ""
        Me.TextBox250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
    End Sub

End Class
