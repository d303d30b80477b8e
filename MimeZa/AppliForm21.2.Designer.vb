Partial Public Class AppliForm21
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Me.Panel20.Controls.Add(Me.PictureBox410)
        Me.Panel20.Controls.Add(Me.Label434)
        Me.Panel20.Controls.Add(Me.Button204)
        Me.Panel20.Controls.Add(Me.Button203)
        Me.Panel20.Controls.Add(Me.Label433)
        Me.Panel20.Controls.Add(Me.ComboBox226)
        Me.Panel20.Controls.Add(Me.Label432)
        Me.Panel20.Controls.Add(Me.ComboBox224)
        Me.Panel20.Controls.Add(Me.Button201)
        Me.Panel20.Controls.Add(Me.ComboBox223)
        Me.Panel20.Controls.Add(Me.Label445)
        Me.Panel20.Controls.Add(Me.Label442)
        Me.Panel20.Controls.Add(Me.Label444)
        Me.Panel20.Controls.Add(Me.Label441)
        Me.Panel20.Controls.Add(Me.Label446)
        Me.Panel20.Controls.Add(Me.Label443)
        Me.Panel20.Controls.Add(Me.Label440)
        Me.Panel20.Controls.Add(Me.Label439)
        Me.Panel20.Controls.Add(Me.ComboBox208)
        Me.Panel20.Controls.Add(Me.ComboBox212)
        Me.Panel20.Controls.Add(Me.ComboBox211)
        Me.Panel20.Controls.Add(Me.ComboBox207)
        Me.Panel20.Controls.Add(Me.Label438)
        Me.Panel20.Controls.Add(Me.Label437)
        Me.Panel20.Controls.Add(Me.Label436)
        Me.Panel20.Controls.Add(Me.Label435)
        Me.Panel20.Controls.Add(Me.Label431)
        Me.Panel20.Controls.Add(Me.Label417)
        Me.Panel20.Controls.Add(Me.Label416)
        Me.Panel20.Controls.Add(Me.Label415)
        Me.Panel20.Controls.Add(Me.Label412)
        Me.Panel20.Controls.Add(Me.Label411)
        Me.Panel20.Controls.Add(Me.Label410)
        Me.Panel20.Controls.Add(Me.Label420)
        Me.Panel20.Controls.Add(Me.Label419)
        Me.Panel20.Controls.Add(Me.Label418)
        Me.Panel20.Controls.Add(Me.Label414)
        Me.Panel20.Controls.Add(Me.Label413)
        Me.Panel20.Controls.Add(Me.Label409)
        Me.Panel20.Controls.Add(Me.Label408)
        Me.Panel20.Controls.Add(Me.Label402)
        Me.Panel20.Controls.Add(Me.Label407)
        Me.Panel20.Controls.Add(Me.Label406)
        Me.Panel20.Controls.Add(Me.Label405)
        Me.Panel20.Controls.Add(Me.Label404)
        Me.Panel20.Controls.Add(Me.Label403)
        Me.Panel20.Controls.Add(Me.Label200idx)
        Me.Panel20.Controls.Add(Me.Label401)
        Me.Panel20.Controls.Add(Me.Label448)
        Me.Panel20.Controls.Add(Me.PictureBox408)
        Me.Panel20.Controls.Add(Me.Label447)
        Me.Panel20.Controls.Add(Me.Label424)
        Me.Panel20.Controls.Add(Me.Label423)
        Me.Panel20.Controls.Add(Me.Label426)
        Me.Panel20.Controls.Add(Me.Label429)
        Me.Panel20.Controls.Add(Me.Label428)
        Me.Panel20.Controls.Add(Me.Label427)
        Me.Panel20.Controls.Add(Me.Label425)
        Me.Panel20.Controls.Add(Me.Label430)
        Me.Panel20.Controls.Add(Me.Label422)
        Me.Panel20.Controls.Add(Me.Label421)
        Me.Panel20.Controls.Add(Me.ComboBox228)
        Me.Panel20.Controls.Add(Me.Button205)
        Me.Panel20.Controls.Add(Me.ComboBox216)
        Me.Panel20.Controls.Add(Me.ComboBox204)
        Me.Panel20.Controls.Add(Me.PictureBox409)
        Me.Panel20.Controls.Add(Me.PictureBox407)
        Me.Panel20.Controls.Add(Me.PictureBox406)
        Me.Panel20.Controls.Add(Me.PictureBox405)
        Me.Panel20.Controls.Add(Me.PictureBox404)
        Me.Panel20.Controls.Add(Me.Button202)
        Me.Panel20.Controls.Add(Me.PictureBox403)
        Me.Panel20.Controls.Add(Me.PictureBox402)
        Me.Panel20.Controls.Add(Me.PictureBox401)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        '
        'Edit230
        '
        Me.Edit230.BackColor = System.Drawing.Color.LightCyan
        Me.Edit230.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit230.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "InstallationName"))
        Me.Edit230.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit230.Location = New System.Drawing.Point(208, 564)
        Me.Edit230.MaxLength = 30
        Me.Edit230.Name = "Edit230"
        Me.Edit230.Size = New System.Drawing.Size(320, 20)
        Me.Edit230.TabIndex = 230
        '
        'DataView56
        '
        Me.DataView56.Table = Me.dsShinseikun.Table56
        '
        'Mask215
        '
        Me.Mask215.BackColor = System.Drawing.Color.LightCyan
        Me.Mask215.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask215.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreMail"))
        Me.Mask215.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask215.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask215.Location = New System.Drawing.Point(208, 280)
        Me.Mask215.Name = "Mask215"
        Me.Mask215.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask215.Size = New System.Drawing.Size(72, 20)
        Me.Mask215.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Mask215.TabIndex = 215
        Me.Mask215.Value = ""
        '
        'Mask203
        '
        Me.Mask203.BackColor = System.Drawing.Color.LightCyan
        Me.Mask203.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask203.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "OwnerMail"))
        Me.Mask203.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask203.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask203.Location = New System.Drawing.Point(208, 104)
        Me.Mask203.Name = "Mask203"
        Me.Mask203.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask203.Size = New System.Drawing.Size(72, 20)
        Me.Mask203.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Mask203.TabIndex = 203
        Me.Mask203.Value = ""
        '
        'Edit201
        '
        Me.Edit201.BackColor = System.Drawing.Color.LightCyan
        Me.Edit201.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit201.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "OwnerName"))
        Me.Edit201.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit201.Location = New System.Drawing.Point(208, 64)
        Me.Edit201.MaxLength = 32
        Me.Edit201.Name = "Edit201"
        Me.Edit201.Size = New System.Drawing.Size(320, 20)
        Me.Edit201.TabIndex = 201
        '
        'Button208
        '
        Me.Button208.BackColor = System.Drawing.Color.Silver
        Me.Button208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button208.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button208.Location = New System.Drawing.Point(394, 648)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(37, 20)
        Me.Button208.TabIndex = 0
        Me.Button208.TabStop = False
        Me.Button208.Text = "選択"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(434, 648)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "平成"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button207
        '
        Me.Button207.BackColor = System.Drawing.Color.Silver
        Me.Button207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button207.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button207.Location = New System.Drawing.Point(144, 648)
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
        Me.Button206.Location = New System.Drawing.Point(224, 396)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(37, 20)
        Me.Button206.TabIndex = 0
        Me.Button206.TabStop = False
        Me.Button206.Text = "選択"
        '
        'MonthCalendar4
        '
        Me.MonthCalendar4.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar4.Location = New System.Drawing.Point(-120, 480)
        Me.MonthCalendar4.Name = "MonthCalendar4"
        Me.MonthCalendar4.ScrollChange = 1
        Me.MonthCalendar4.TabIndex = 0
        Me.MonthCalendar4.TabStop = False
        Me.MonthCalendar4.Visible = False
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox244.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox244.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "UsePeriodDay2"))
        Me.TextBox244.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox244.Location = New System.Drawing.Point(566, 648)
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
        Me.TextBox243.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "UsePeriodmonth2"))
        Me.TextBox243.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox243.Location = New System.Drawing.Point(520, 648)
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
        Me.TextBox242.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "UsePeriodYear2"))
        Me.TextBox242.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox242.Location = New System.Drawing.Point(468, 648)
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
        Me.TextBox241.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "UsePeriodDay1"))
        Me.TextBox241.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox241.Location = New System.Drawing.Point(310, 648)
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
        Me.TextBox240.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "UsePeriodmonth1"))
        Me.TextBox240.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox240.Location = New System.Drawing.Point(264, 648)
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
        Me.TextBox239.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "UsePeriodYear1"))
        Me.TextBox239.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox239.Location = New System.Drawing.Point(218, 648)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(24, 20)
        Me.TextBox239.TabIndex = 239
        Me.TextBox239.Text = ""
        Me.TextBox239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox222.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox222.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "BondDateDay"))
        Me.TextBox222.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox222.Location = New System.Drawing.Point(404, 396)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(24, 20)
        Me.TextBox222.TabIndex = 222
        Me.TextBox222.Text = ""
        Me.TextBox222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox221.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox221.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "BondDateMonth"))
        Me.TextBox221.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox221.Location = New System.Drawing.Point(352, 396)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(24, 20)
        Me.TextBox221.TabIndex = 221
        Me.TextBox221.Text = ""
        Me.TextBox221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox220.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox220.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "BondDateYear"))
        Me.TextBox220.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox220.Location = New System.Drawing.Point(300, 396)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(24, 20)
        Me.TextBox220.TabIndex = 220
        Me.TextBox220.Text = ""
        Me.TextBox220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListBox1203
        '
        Me.ListBox1203.ContextMenu = Me.ContextMenu2
        Me.ListBox1203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1203.Location = New System.Drawing.Point(640, 472)
        Me.ListBox1203.Name = "ListBox1203"
        Me.ListBox1203.Size = New System.Drawing.Size(200, 134)
        Me.ListBox1203.TabIndex = 0
        Me.ListBox1203.TabStop = False
        Me.ListBox1203.Visible = False
        '
        'ListBox1202
        '
        Me.ListBox1202.ContextMenu = Me.ContextMenu2
        Me.ListBox1202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1202.DataSource = Me.dsShinsei
        Me.ListBox1202.DisplayMember = "ShareTBL2.Name"
        Me.ListBox1202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1202.Location = New System.Drawing.Point(640, 184)
        Me.ListBox1202.Name = "ListBox1202"
        Me.ListBox1202.Size = New System.Drawing.Size(136, 134)
        Me.ListBox1202.TabIndex = 0
        Me.ListBox1202.TabStop = False
        Me.ListBox1202.Visible = False
        '
        'ListBox1201
        '
        Me.ListBox1201.ContextMenu = Me.ContextMenu2
        Me.ListBox1201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1201.DataSource = Me.dsShinsei
        Me.ListBox1201.DisplayMember = "ShareTBL1.Name"
        Me.ListBox1201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1201.Location = New System.Drawing.Point(640, 32)
        Me.ListBox1201.Name = "ListBox1201"
        Me.ListBox1201.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1201.TabIndex = 0
        Me.ListBox1201.TabStop = False
        Me.ListBox1201.Visible = False
        '
        'Label200item
        '
        Me.Label200item.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "Item"))
        Me.Label200item.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200item.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label200item.Location = New System.Drawing.Point(72, 8)
        Me.Label200item.Name = "Label200item"
        Me.Label200item.Size = New System.Drawing.Size(16, 13)
        Me.Label200item.TabIndex = 0
        Me.Label200item.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox218.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox218.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreTel"))
        Me.TextBox218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox218.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox218.Location = New System.Drawing.Point(208, 320)
        Me.TextBox218.MaxLength = 15
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(120, 20)
        Me.TextBox218.TabIndex = 218
        Me.TextBox218.Text = ""
        '
        'TextBox214
        '
        Me.TextBox214.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox214.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox214.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreOfficeName"))
        Me.TextBox214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox214.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox214.Location = New System.Drawing.Point(208, 260)
        Me.TextBox214.MaxLength = 30
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(400, 20)
        Me.TextBox214.TabIndex = 214
        Me.TextBox214.Text = ""
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox206.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox206.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "OwnerTel"))
        Me.TextBox206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox206.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox206.Location = New System.Drawing.Point(208, 144)
        Me.TextBox206.MaxLength = 15
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(120, 20)
        Me.TextBox206.TabIndex = 206
        Me.TextBox206.Text = ""
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox245.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox245.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "Reason"))
        Me.TextBox245.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox245.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox245.Location = New System.Drawing.Point(208, 680)
        Me.TextBox245.MaxLength = 30
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(320, 20)
        Me.TextBox245.TabIndex = 245
        Me.TextBox245.Text = ""
        '
        'TextBox227
        '
        Me.TextBox227.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox227.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox227.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "Address0202"))
        Me.TextBox227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox227.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox227.Location = New System.Drawing.Point(296, 492)
        Me.TextBox227.MaxLength = 50
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(312, 20)
        Me.TextBox227.TabIndex = 227
        Me.TextBox227.Text = ""
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox225.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox225.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "Address0102"))
        Me.TextBox225.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox225.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox225.Location = New System.Drawing.Point(296, 472)
        Me.TextBox225.MaxLength = 50
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(312, 20)
        Me.TextBox225.TabIndex = 225
        Me.TextBox225.Text = ""
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox232.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox232.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "Use"))
        Me.TextBox232.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox232.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox232.Location = New System.Drawing.Point(208, 616)
        Me.TextBox232.MaxLength = 30
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(320, 20)
        Me.TextBox232.TabIndex = 232
        Me.TextBox232.Text = ""
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox219.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox219.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "BondNumber"))
        Me.TextBox219.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox219.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox219.Location = New System.Drawing.Point(248, 376)
        Me.TextBox219.MaxLength = 9
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(104, 20)
        Me.TextBox219.TabIndex = 219
        Me.TextBox219.Text = ""
        '
        'TextBox213
        '
        Me.TextBox213.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox213.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox213.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreNum2"))
        Me.TextBox213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox213.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox213.Location = New System.Drawing.Point(512, 240)
        Me.TextBox213.MaxLength = 10
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(80, 20)
        Me.TextBox213.TabIndex = 213
        Me.TextBox213.Text = ""
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox209.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox209.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreNum1"))
        Me.TextBox209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox209.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox209.Location = New System.Drawing.Point(512, 200)
        Me.TextBox209.MaxLength = 10
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(80, 20)
        Me.TextBox209.TabIndex = 209
        Me.TextBox209.Text = ""
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox210.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreName"))
        Me.TextBox210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox210.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox210.Location = New System.Drawing.Point(208, 220)
        Me.TextBox210.MaxLength = 10
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(104, 20)
        Me.TextBox210.TabIndex = 210
        Me.TextBox210.Text = ""
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox231.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox231.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "InstallationKana"))
        Me.TextBox231.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox231.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox231.Location = New System.Drawing.Point(208, 584)
        Me.TextBox231.MaxLength = 40
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(320, 20)
        Me.TextBox231.TabIndex = 231
        Me.TextBox231.Text = ""
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox229.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox229.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "InstallationAddress2"))
        Me.TextBox229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox229.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox229.Location = New System.Drawing.Point(296, 544)
        Me.TextBox229.MaxLength = 50
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(312, 20)
        Me.TextBox229.TabIndex = 229
        Me.TextBox229.Text = ""
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox246.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox246.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "Note"))
        Me.TextBox246.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox246.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox246.Location = New System.Drawing.Point(208, 712)
        Me.TextBox246.MaxLength = 40
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(376, 20)
        Me.TextBox246.TabIndex = 246
        Me.TextBox246.Text = ""
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox217.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox217.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "RepreAddress2"))
        Me.TextBox217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox217.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox217.Location = New System.Drawing.Point(296, 300)
        Me.TextBox217.MaxLength = 50
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(312, 20)
        Me.TextBox217.TabIndex = 217
        Me.TextBox217.Text = ""
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox205.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox205.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "OwnerAddress2"))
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
        Me.TextBox202.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "OwnerKana"))
        Me.TextBox202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox202.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox202.Location = New System.Drawing.Point(208, 84)
        Me.TextBox202.MaxLength = 32
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(320, 20)
        Me.TextBox202.TabIndex = 202
        Me.TextBox202.Text = ""
        '
        'PictureBox410
        '
        Me.PictureBox410.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox410.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox410.Location = New System.Drawing.Point(32, 736)
        Me.PictureBox410.Name = "PictureBox410"
        Me.PictureBox410.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox410.TabIndex = 551
        Me.PictureBox410.TabStop = False
        '
        'Label434
        '
        Me.Label434.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label434.Location = New System.Drawing.Point(32, 524)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(184, 20)
        Me.Label434.TabIndex = 0
        Me.Label434.Text = "【5.設置する建築物又は工作物】"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button204
        '
        Me.Button204.BackColor = System.Drawing.Color.Silver
        Me.Button204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button204.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button204.Location = New System.Drawing.Point(168, 492)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(40, 20)
        Me.Button204.TabIndex = 0
        Me.Button204.TabStop = False
        Me.Button204.Text = "選択"
        '
        'Button203
        '
        Me.Button203.BackColor = System.Drawing.Color.Silver
        Me.Button203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button203.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button203.Location = New System.Drawing.Point(168, 472)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(40, 20)
        Me.Button203.TabIndex = 0
        Me.Button203.TabStop = False
        Me.Button203.Text = "選択"
        '
        'Label433
        '
        Me.Label433.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label433.Location = New System.Drawing.Point(56, 492)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(88, 20)
        Me.Label433.TabIndex = 0
        Me.Label433.Text = "【ﾛ.住居表示】"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox226
        '
        Me.ComboBox226.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox226.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox226.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView56, "Address0201"))
    End Sub

End Class
