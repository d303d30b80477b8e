Partial Public Class AppliForm20

#Region "自動で作成されたコード"
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.ComboBox208.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox208.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox208.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreRegist1"))
        Me.ComboBox208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox208.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox208.ItemHeight = 13
        Me.ComboBox208.Location = New System.Drawing.Point(360, 200)
        Me.ComboBox208.MaxLength = 6
        Me.ComboBox208.Name = "ComboBox208"
        Me.ComboBox208.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox208.TabIndex = 208
        '
        'ComboBox211
        '
        Me.ComboBox211.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox211.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox211.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreOffice"))
        Me.ComboBox211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox211.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox211.ItemHeight = 13
        Me.ComboBox211.Location = New System.Drawing.Point(208, 240)
        Me.ComboBox211.MaxLength = 2
        Me.ComboBox211.Name = "ComboBox211"
        Me.ComboBox211.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox211.TabIndex = 211
        '
        'ComboBox207
        '
        Me.ComboBox207.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox207.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox207.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreQuolification"))
        Me.ComboBox207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox207.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox207.ItemHeight = 13
        Me.ComboBox207.Location = New System.Drawing.Point(208, 200)
        Me.ComboBox207.MaxLength = 2
        Me.ComboBox207.Name = "ComboBox207"
        Me.ComboBox207.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox207.TabIndex = 207
        '
        'ComboBox216
        '
        Me.ComboBox216.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox216.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox216.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreAddress1"))
        Me.ComboBox216.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox216.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox216.ItemHeight = 13
        Me.ComboBox216.Location = New System.Drawing.Point(208, 300)
        Me.ComboBox216.MaxLength = 4
        Me.ComboBox216.Name = "ComboBox216"
        Me.ComboBox216.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox216.TabIndex = 216
        '
        'ComboBox204
        '
        Me.ComboBox204.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox204.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox204.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "OwnerAddress1"))
        Me.ComboBox204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox204.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox204.ItemHeight = 13
        Me.ComboBox204.Location = New System.Drawing.Point(208, 124)
        Me.ComboBox204.MaxLength = 4
        Me.ComboBox204.Name = "ComboBox204"
        Me.ComboBox204.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox204.TabIndex = 204
        '
        'PictureBox210
        '
        Me.PictureBox210.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox210.Location = New System.Drawing.Point(32, 736)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox210.TabIndex = 340
        Me.PictureBox210.TabStop = False
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox246.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox246.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "Note"))
        Me.TextBox246.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox246.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox246.Location = New System.Drawing.Point(208, 776)
        Me.TextBox246.MaxLength = 40
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(376, 20)
        Me.TextBox246.TabIndex = 246
        Me.TextBox246.Text = ""
        '
        'PictureBox207
        '
        Me.PictureBox207.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox207.Location = New System.Drawing.Point(32, 640)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox207.TabIndex = 317
        Me.PictureBox207.TabStop = False
        '
        'PictureBox206
        '
        Me.PictureBox206.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox206.Location = New System.Drawing.Point(32, 608)
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox206.TabIndex = 288
        Me.PictureBox206.TabStop = False
        '
        'PictureBox205
        '
        Me.PictureBox205.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox205.Location = New System.Drawing.Point(32, 516)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox205.TabIndex = 278
        Me.PictureBox205.TabStop = False
        '
        'PictureBox204
        '
        Me.PictureBox204.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox204.Location = New System.Drawing.Point(32, 440)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox204.TabIndex = 245
        Me.PictureBox204.TabStop = False
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox218.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox218.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreTel"))
        Me.TextBox218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.TextBox217.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreAddress2"))
        Me.TextBox217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.TextBox214.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreOfficeName"))
        Me.TextBox214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.TextBox213.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreNum2"))
        Me.TextBox213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.TextBox210.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreName"))
        Me.TextBox210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.TextBox209.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreNum1"))
        Me.TextBox209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.Button202.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.PictureBox203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.PictureBox202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.TextBox206.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "OwnerTel"))
        Me.TextBox206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.TextBox205.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "OwnerAddress2"))
        Me.TextBox205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.TextBox202.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "OwnerKana"))
        Me.TextBox202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.Button201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.PictureBox201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox201.Location = New System.Drawing.Point(32, 32)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox201.TabIndex = 9
        Me.PictureBox201.TabStop = False
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel20.AutoScroll = True
        Me.Panel20.AutoScrollMinSize = New System.Drawing.Size(0, 895)
        Me.Panel20.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Edit230)
        Me.Panel20.Controls.Add(Me.Mask215)
        Me.Panel20.Controls.Add(Me.Mask203)
        Me.Panel20.Controls.Add(Me.Edit201)
        Me.Panel20.Controls.Add(Me.Button210)
        Me.Panel20.Controls.Add(Me.Button209)
        Me.Panel20.Controls.Add(Me.Label3)
        Me.Panel20.Controls.Add(Me.Button208)
        Me.Panel20.Controls.Add(Me.Button207)
        Me.Panel20.Controls.Add(Me.Label2)
        Me.Panel20.Controls.Add(Me.Label1)
        Me.Panel20.Controls.Add(Me.Button206)
        Me.Panel20.Controls.Add(Me.MonthCalendar2)
        Me.Panel20.Controls.Add(Me.TextBox244)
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
        Me.Panel20.Controls.Add(Me.TextBox222)
        Me.Panel20.Controls.Add(Me.TextBox221)
        Me.Panel20.Controls.Add(Me.TextBox220)
        Me.Panel20.Controls.Add(Me.ListBox1203)
        Me.Panel20.Controls.Add(Me.ListBox1202)
        Me.Panel20.Controls.Add(Me.ListBox1201)
        Me.Panel20.Controls.Add(Me.TextBox218)
        Me.Panel20.Controls.Add(Me.TextBox214)
        Me.Panel20.Controls.Add(Me.TextBox206)
        Me.Panel20.Controls.Add(Me.TextBox245)
        Me.Panel20.Controls.Add(Me.TextBox227)
        Me.Panel20.Controls.Add(Me.TextBox225)
        Me.Panel20.Controls.Add(Me.TextBox232)
        Me.Panel20.Controls.Add(Me.TextBox219)
        Me.Panel20.Controls.Add(Me.TextBox213)
        Me.Panel20.Controls.Add(Me.TextBox209)
        Me.Panel20.Controls.Add(Me.TextBox210)
        Me.Panel20.Controls.Add(Me.TextBox231)
        Me.Panel20.Controls.Add(Me.TextBox229)
        Me.Panel20.Controls.Add(Me.TextBox246)
        Me.Panel20.Controls.Add(Me.TextBox217)
        Me.Panel20.Controls.Add(Me.TextBox205)
        Me.Panel20.Controls.Add(Me.TextBox202)
        Me.Panel20.Controls.Add(Me.Label200item)
        Me.Panel20.Controls.Add(Me.PictureBox212)
        Me.Panel20.Controls.Add(Me.PictureBox211)
        Me.Panel20.Controls.Add(Me.Label234)
        Me.Panel20.Controls.Add(Me.Button204)
        Me.Panel20.Controls.Add(Me.Button203)
        Me.Panel20.Controls.Add(Me.Label233)
        Me.Panel20.Controls.Add(Me.ComboBox226)
        Me.Panel20.Controls.Add(Me.Label232)
        Me.Panel20.Controls.Add(Me.ComboBox224)
        Me.Panel20.Controls.Add(Me.Button201)
        Me.Panel20.Controls.Add(Me.ComboBox223)
        Me.Panel20.Controls.Add(Me.Label246)
        Me.Panel20.Controls.Add(Me.Label253)
        Me.Panel20.Controls.Add(Me.Label250)
        Me.Panel20.Controls.Add(Me.Label245)
        Me.Panel20.Controls.Add(Me.Label252)
        Me.Panel20.Controls.Add(Me.Label249)
        Me.Panel20.Controls.Add(Me.Label244)
        Me.Panel20.Controls.Add(Me.Label242)
        Me.Panel20.Controls.Add(Me.Label241)
        Me.Panel20.Controls.Add(Me.Label240)
        Me.Panel20.Controls.Add(Me.Label254)
        Me.Panel20.Controls.Add(Me.Label251)
        Me.Panel20.Controls.Add(Me.Label248)
        Me.Panel20.Controls.Add(Me.Label247)
        Me.Panel20.Controls.Add(Me.Label243)
        Me.Panel20.Controls.Add(Me.Label239)
        Me.Panel20.Controls.Add(Me.ComboBox208)
        Me.Panel20.Controls.Add(Me.ComboBox212)
        Me.Panel20.Controls.Add(Me.ComboBox211)
        Me.Panel20.Controls.Add(Me.ComboBox207)
        Me.Panel20.Controls.Add(Me.Label238)
        Me.Panel20.Controls.Add(Me.Label237)
        Me.Panel20.Controls.Add(Me.Label236)
        Me.Panel20.Controls.Add(Me.Label235)
        Me.Panel20.Controls.Add(Me.Label231)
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
        Me.Panel20.Controls.Add(Me.Label256)
        Me.Panel20.Controls.Add(Me.PictureBox209)
        Me.Panel20.Controls.Add(Me.Label255)
        Me.Panel20.Controls.Add(Me.PictureBox208)
        Me.Panel20.Controls.Add(Me.Label224)
        Me.Panel20.Controls.Add(Me.Label223)
        Me.Panel20.Controls.Add(Me.Label226)
        Me.Panel20.Controls.Add(Me.Label229)
        Me.Panel20.Controls.Add(Me.Label228)
        Me.Panel20.Controls.Add(Me.Label227)
        Me.Panel20.Controls.Add(Me.Label225)
        Me.Panel20.Controls.Add(Me.Label230)
        Me.Panel20.Controls.Add(Me.Label222)
        Me.Panel20.Controls.Add(Me.Label221)
        Me.Panel20.Controls.Add(Me.ComboBox228)
        Me.Panel20.Controls.Add(Me.Button205)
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
        Me.Panel20.Controls.Add(Me.PictureBox201)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        '
        'Edit230
        '
        Me.Edit230.BackColor = System.Drawing.Color.LightCyan
        Me.Edit230.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit230.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "InstallationName"))
        Me.Edit230.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit230.Location = New System.Drawing.Point(208, 564)
        Me.Edit230.MaxLength = 30
        Me.Edit230.Name = "Edit230"
        Me.Edit230.Size = New System.Drawing.Size(320, 20)
        Me.Edit230.TabIndex = 230
        '
        'Mask215
        '
        Me.Mask215.BackColor = System.Drawing.Color.LightCyan
        Me.Mask215.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask215.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "RepreMail"))
        Me.Mask215.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask215.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask215.Location = New System.Drawing.Point(208, 280)
        Me.Mask215.Name = "Mask215"
        Me.Mask215.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask215.Size = New System.Drawing.Size(72, 20)
        Me.Mask215.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.Mask215.TabIndex = 215
        Me.Mask215.Value = ""
        '
        'Mask203
        '
        Me.Mask203.BackColor = System.Drawing.Color.LightCyan
        Me.Mask203.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask203.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "OwnerMail"))
        Me.Mask203.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask203.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask203.Location = New System.Drawing.Point(208, 104)
        Me.Mask203.Name = "Mask203"
        Me.Mask203.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask203.Size = New System.Drawing.Size(72, 20)
        Me.Mask203.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.Mask203.TabIndex = 203
        Me.Mask203.Value = ""
        '
        'Edit201
        '
        Me.Edit201.BackColor = System.Drawing.Color.LightCyan
        Me.Edit201.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit201.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "OwnerName"))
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
        Me.Button210.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button210.Location = New System.Drawing.Point(400, 712)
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
        Me.Button209.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button209.Location = New System.Drawing.Point(144, 712)
        Me.Button209.Name = "Button209"
        Me.Button209.Size = New System.Drawing.Size(37, 20)
        Me.Button209.TabIndex = 0
        Me.Button209.TabStop = False
        Me.Button209.Text = "選択"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(440, 712)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 20)
        Me.Label3.TabIndex = 553
        Me.Label3.Text = "平成"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button208
        '
        Me.Button208.BackColor = System.Drawing.Color.Silver
        Me.Button208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button208.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button208.Location = New System.Drawing.Point(208, 680)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(37, 20)
        Me.Button208.TabIndex = 0
        Me.Button208.TabStop = False
        Me.Button208.Text = "選択"
        '
        'Button207
        '
        Me.Button207.BackColor = System.Drawing.Color.Silver
        Me.Button207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button207.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button207.Location = New System.Drawing.Point(208, 648)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(37, 20)
        Me.Button207.TabIndex = 0
        Me.Button207.TabStop = False
        Me.Button207.Text = "選択"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(248, 680)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "平成"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(248, 648)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "平成"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button206
        '
        Me.Button206.BackColor = System.Drawing.Color.Silver
        Me.Button206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button206.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button206.Location = New System.Drawing.Point(224, 396)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(37, 20)
        Me.Button206.TabIndex = 0
        Me.Button206.TabStop = False
        Me.Button206.Text = "選択"
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2.Location = New System.Drawing.Point(-128, 528)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.ScrollChange = 1
        Me.MonthCalendar2.TabIndex = 0
        Me.MonthCalendar2.TabStop = False
        Me.MonthCalendar2.Visible = False
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox244.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox244.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "UsePeriodDay2"))
        Me.TextBox244.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox244.Location = New System.Drawing.Point(566, 712)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(24, 20)
        Me.TextBox244.TabIndex = 244
        Me.TextBox244.Text = ""
        Me.TextBox244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox243.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox243.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "UsePeriodmonth2"))
        Me.TextBox243.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox243.Location = New System.Drawing.Point(520, 712)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(24, 20)
        Me.TextBox243.TabIndex = 243
        Me.TextBox243.Text = ""
        Me.TextBox243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox242.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox242.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView54, "UsePeriodYear2"))
        Me.TextBox242.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox242.Location = New System.Drawing.Point(474, 712)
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
    End Sub

#End Region

End Class
