Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()

        Me.Panel20.Controls.Add(Me.Label116)
        Me.Panel20.Controls.Add(Me.Label117)
        Me.Panel20.Controls.Add(Me.PictureBox13)
        Me.Panel20.Controls.Add(Me.TextBox2005)
        Me.Panel20.Controls.Add(Me.TextBox2002)
        Me.Panel20.Controls.Add(Me.Button2301)
        Me.Panel20.Controls.Add(Me.Label118)
        Me.Panel20.Controls.Add(Me.Label119)
        Me.Panel20.Controls.Add(Me.Label120)
        Me.Panel20.Controls.Add(Me.Label121)
        Me.Panel20.Controls.Add(Me.Label122)
        Me.Panel20.Controls.Add(Me.PictureBox14)
        Me.Panel20.Controls.Add(Me.Label123)
        Me.Panel20.Controls.Add(Me.Label1201)
        Me.Panel20.Controls.Add(Me.TextBox2042)
        Me.Panel20.Controls.Add(Me.Label124)
        Me.Panel20.Controls.Add(Me.TextBox2038)
        Me.Panel20.Controls.Add(Me.Label125)
        Me.Panel20.Controls.Add(Me.Label126)
        Me.Panel20.Controls.Add(Me.TextBox2035)
        Me.Panel20.Controls.Add(Me.TextBox2034)
        Me.Panel20.Controls.Add(Me.Label127)
        Me.Panel20.Controls.Add(Me.Label128)
        Me.Panel20.Controls.Add(Me.Label129)
        Me.Panel20.Controls.Add(Me.PictureBox15)
        Me.Panel20.Controls.Add(Me.Label130)
        Me.Panel20.Controls.Add(Me.Label131)
        Me.Panel20.Controls.Add(Me.Label132)
        Me.Panel20.Controls.Add(Me.Label133)
        Me.Panel20.Controls.Add(Me.Label134)
        Me.Panel20.Controls.Add(Me.Label135)
        Me.Panel20.Controls.Add(Me.TextBox2039)
        Me.Panel20.Controls.Add(Me.ComboBox2037)
        Me.Panel20.Controls.Add(Me.ComboBox2033)
        Me.Panel20.Controls.Add(Me.Label136)
        Me.Panel20.Controls.Add(Me.ComboBox2036)
        Me.Panel20.Controls.Add(Me.TextBox2044)
        Me.Panel20.Controls.Add(Me.Label137)
        Me.Panel20.Controls.Add(Me.ComboBox2032)
        Me.Panel20.Controls.Add(Me.TextBox2043)
        Me.Panel20.Controls.Add(Me.ComboBox2041)
        Me.Panel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(672, 492)
        Me.Panel20.TabIndex = 20000
        '
        'TextBox2107
        '
        Me.TextBox2107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "Note"))
        Me.TextBox2107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2107.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2107.Location = New System.Drawing.Point(208, 1728)
        Me.TextBox2107.MaxLength = 40
        Me.TextBox2107.Name = "TextBox2107"
        Me.TextBox2107.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2107.TabIndex = 2107
        Me.TextBox2107.Text = ""
        '
        'DataView65_1
        '
        Me.DataView65_1.Table = Me.dsShinseikun._Table65_1
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(32, 1728)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(88, 20)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "【10.備　　考】"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2087
        '
        Me.TextBox2087.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2087.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2087.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ElevatorLoad"))
        Me.TextBox2087.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2087.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2087.Location = New System.Drawing.Point(208, 1496)
        Me.TextBox2087.MaxLength = 7
        Me.TextBox2087.Name = "TextBox2087"
        Me.TextBox2087.Size = New System.Drawing.Size(64, 20)
        Me.TextBox2087.TabIndex = 2087
        Me.TextBox2087.Text = ""
        Me.TextBox2087.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2090
        '
        Me.TextBox2090.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2090.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2090.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ElevatorOther"))
        Me.TextBox2090.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2090.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2090.Location = New System.Drawing.Point(208, 1556)
        Me.TextBox2090.MaxLength = 30
        Me.TextBox2090.Name = "TextBox2090"
        Me.TextBox2090.Size = New System.Drawing.Size(280, 20)
        Me.TextBox2090.TabIndex = 2090
        Me.TextBox2090.Text = ""
        '
        'TextBox2089
        '
        Me.TextBox2089.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2089.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2089.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ElevatorSpeed"))
        Me.TextBox2089.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2089.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2089.Location = New System.Drawing.Point(208, 1536)
        Me.TextBox2089.MaxLength = 4
        Me.TextBox2089.Name = "TextBox2089"
        Me.TextBox2089.Size = New System.Drawing.Size(64, 20)
        Me.TextBox2089.TabIndex = 2089
        Me.TextBox2089.Text = ""
        Me.TextBox2089.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2088
        '
        Me.TextBox2088.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2088.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2088.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ElevatorCapacity"))
        Me.TextBox2088.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2088.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2088.Location = New System.Drawing.Point(208, 1516)
        Me.TextBox2088.MaxLength = 4
        Me.TextBox2088.Name = "TextBox2088"
        Me.TextBox2088.Size = New System.Drawing.Size(64, 20)
        Me.TextBox2088.TabIndex = 2088
        Me.TextBox2088.Text = ""
        Me.TextBox2088.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2084
        '
        Me.TextBox2084.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2084.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2084.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ElevatorNumber"))
        Me.TextBox2084.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2084.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2084.Location = New System.Drawing.Point(208, 1432)
        Me.TextBox2084.MaxLength = 3
        Me.TextBox2084.Name = "TextBox2084"
        Me.TextBox2084.Size = New System.Drawing.Size(40, 20)
        Me.TextBox2084.TabIndex = 2084
        Me.TextBox2084.Text = ""
        Me.TextBox2084.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(276, 1536)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "ｍ/分"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(276, 1516)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "人"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(276, 1496)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Ｎ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2086
        '
        Me.ComboBox2086.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2086.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2086.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ElevatorUse"))
        Me.ComboBox2086.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2086.Location = New System.Drawing.Point(208, 1476)
        Me.ComboBox2086.MaxLength = 6
        Me.ComboBox2086.Name = "ComboBox2086"
        Me.ComboBox2086.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox2086.TabIndex = 2086
        '
        'ComboBox2085
        '
        Me.ComboBox2085.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2085.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2085.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ElevatorKind"))
        Me.ComboBox2085.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2085.Location = New System.Drawing.Point(208, 1456)
        Me.ComboBox2085.MaxLength = 8
        Me.ComboBox2085.Name = "ComboBox2085"
        Me.ComboBox2085.Size = New System.Drawing.Size(136, 21)
        Me.ComboBox2085.TabIndex = 2085
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(56, 1556)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(128, 20)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "【ﾍ.その他必要な事項】"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(56, 1536)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(88, 20)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "【ﾎ.低格速度】"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(56, 1476)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 20)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "【ﾛ.用　　途】"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(56, 1516)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(88, 20)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "【ﾆ.最大定格】"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(56, 1496)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(88, 20)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "【ﾊ.積載荷重】"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.Location = New System.Drawing.Point(56, 1456)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(80, 20)
        Me.Label140.TabIndex = 0
        Me.Label140.Text = "【ｲ.種　　別】"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(252, 1432)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(8, 20)
        Me.Label141.TabIndex = 0
        Me.Label141.Text = "）"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(168, 1432)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(40, 20)
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "（番号"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(32, 1432)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(112, 20)
        Me.Label143.TabIndex = 0
        Me.Label143.Text = "【6.昇降機の概要】"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Edit2081
        '
        Me.Edit2081.BackColor = System.Drawing.Color.LightCyan
        Me.Edit2081.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "InstallationName"))
        Me.Edit2081.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit2081.Location = New System.Drawing.Point(208, 1360)
        Me.Edit2081.MaxLength = 30
        Me.Edit2081.Name = "Edit2081"
        Me.Edit2081.Size = New System.Drawing.Size(280, 20)
        Me.Edit2081.TabIndex = 2081
        Me.Edit2081.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit2081.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'TextBox2083
        '
        Me.TextBox2083.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2083.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2083.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "InstallationUse"))
        Me.TextBox2083.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2083.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2083.Location = New System.Drawing.Point(208, 1400)
        Me.TextBox2083.MaxLength = 30
        Me.TextBox2083.Name = "TextBox2083"
        Me.TextBox2083.Size = New System.Drawing.Size(280, 20)
        Me.TextBox2083.TabIndex = 2083
        Me.TextBox2083.Text = ""
        '
        'TextBox2082
        '
        Me.TextBox2082.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2082.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2082.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "InstallationKana"))
        Me.TextBox2082.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2082.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2082.Location = New System.Drawing.Point(208, 1380)
        Me.TextBox2082.MaxLength = 40
        Me.TextBox2082.Name = "TextBox2082"
        Me.TextBox2082.Size = New System.Drawing.Size(280, 20)
        Me.TextBox2082.TabIndex = 2082
        Me.TextBox2082.Text = ""
        '
        'TextBox2080
        '
        Me.TextBox2080.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2080.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2080.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "InstallationAddress2"))
        Me.TextBox2080.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2080.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2080.Location = New System.Drawing.Point(304, 1340)
        Me.TextBox2080.MaxLength = 50
        Me.TextBox2080.Name = "TextBox2080"
        Me.TextBox2080.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2080.TabIndex = 2080
        Me.TextBox2080.Text = ""
        '
        'Button2309
        '
        Me.Button2309.BackColor = System.Drawing.Color.Silver
        Me.Button2309.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2309.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2309.Location = New System.Drawing.Point(168, 1340)
        Me.Button2309.Name = "Button2309"
        Me.Button2309.Size = New System.Drawing.Size(40, 20)
        Me.Button2309.TabIndex = 2309
        Me.Button2309.TabStop = False
        Me.Button2309.Text = "選択"
        '
        'ComboBox2079
        '
        Me.ComboBox2079.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2079.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2079.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "InstallationAddress1"))
        Me.ComboBox2079.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2079.Location = New System.Drawing.Point(208, 1340)
        Me.ComboBox2079.MaxLength = 4
        Me.ComboBox2079.Name = "ComboBox2079"
        Me.ComboBox2079.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2079.TabIndex = 2079
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(56, 1380)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(104, 20)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "【ﾛ.名称のフリガナ】"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(56, 1400)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(80, 20)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "【ﾆ.用　　途】"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(56, 1360)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(80, 20)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "【ﾊ.名　　称】"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(56, 1340)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(72, 20)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "【ｲ.所在地】"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(32, 1316)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(184, 20)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "【5.設置する建築物又は工作物】"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonthCalendar2001
        '
        Me.MonthCalendar2001.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar2001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar2001.Location = New System.Drawing.Point(-120, 1448)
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
        'Button2314
        '
        Me.Button2314.BackColor = System.Drawing.Color.Silver
        Me.Button2314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2314.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2314.Location = New System.Drawing.Point(148, 1696)
        Me.Button2314.Name = "Button2314"
        Me.Button2314.Size = New System.Drawing.Size(37, 20)
        Me.Button2314.TabIndex = 2314
        Me.Button2314.TabStop = False
        Me.Button2314.Text = "選択"
        '
        'Button2312
        '
        Me.Button2312.BackColor = System.Drawing.Color.Silver
        Me.Button2312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2312.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2312.Location = New System.Drawing.Point(148, 1676)
        Me.Button2312.Name = "Button2312"
        Me.Button2312.Size = New System.Drawing.Size(37, 20)
        Me.Button2312.TabIndex = 2312
        Me.Button2312.TabStop = False
        Me.Button2312.Text = "選択"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(188, 1696)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(32, 20)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "平成"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(188, 1676)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(32, 20)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "平成"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2311
        '
        Me.Button2311.BackColor = System.Drawing.Color.Silver
        Me.Button2311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2311.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2311.Location = New System.Drawing.Point(208, 1620)
        Me.Button2311.Name = "Button2311"
        Me.Button2311.Size = New System.Drawing.Size(37, 20)
        Me.Button2311.TabIndex = 2311
        Me.Button2311.TabStop = False
        Me.Button2311.Text = "選択"
        '
        'Button2310
        '
        Me.Button2310.BackColor = System.Drawing.Color.Silver
        Me.Button2310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2310.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2310.Location = New System.Drawing.Point(208, 1588)
        Me.Button2310.Name = "Button2310"
        Me.Button2310.Size = New System.Drawing.Size(37, 20)
        Me.Button2310.TabIndex = 2310
        Me.Button2310.TabStop = False
        Me.Button2310.Text = "選択"
        '
        'TextBox2105
        '
        Me.TextBox2105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "SpecDate02Day"))
        Me.TextBox2105.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2105.Location = New System.Drawing.Point(314, 1696)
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
        Me.TextBox2104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "SpecDate02Month"))
        Me.TextBox2104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2104.Location = New System.Drawing.Point(268, 1696)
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
        Me.TextBox2103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "SpecDate02Year"))
        Me.TextBox2103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2103.Location = New System.Drawing.Point(222, 1696)
        Me.TextBox2103.Name = "TextBox2103"
        Me.TextBox2103.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2103.TabIndex = 2103
        Me.TextBox2103.Text = ""
        Me.TextBox2103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2100
        '
        Me.TextBox2100.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "SpecDate01Day"))
        Me.TextBox2100.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2100.Location = New System.Drawing.Point(314, 1676)
        Me.TextBox2100.Name = "TextBox2100"
        Me.TextBox2100.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2100.TabIndex = 2100
        Me.TextBox2100.Text = ""
        Me.TextBox2100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2099
        '
        Me.TextBox2099.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2099.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2099.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "SpecDate01Month"))
        Me.TextBox2099.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2099.Location = New System.Drawing.Point(268, 1676)
        Me.TextBox2099.Name = "TextBox2099"
        Me.TextBox2099.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2099.TabIndex = 2099
        Me.TextBox2099.Text = ""
        Me.TextBox2099.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2098
        '
        Me.TextBox2098.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2098.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2098.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "SpecDate01Year"))
        Me.TextBox2098.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2098.Location = New System.Drawing.Point(222, 1676)
        Me.TextBox2098.Name = "TextBox2098"
        Me.TextBox2098.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2098.TabIndex = 2098
        Me.TextBox2098.Text = ""
        Me.TextBox2098.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2096
        '
        Me.TextBox2096.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2096.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2096.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "CompletDateDay"))
        Me.TextBox2096.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2096.Location = New System.Drawing.Point(374, 1620)
        Me.TextBox2096.Name = "TextBox2096"
        Me.TextBox2096.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2096.TabIndex = 2096
        Me.TextBox2096.Text = ""
        Me.TextBox2096.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2095
        '
        Me.TextBox2095.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2095.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2095.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "CompletDateMonth"))
        Me.TextBox2095.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2095.Location = New System.Drawing.Point(328, 1620)
        Me.TextBox2095.Name = "TextBox2095"
        Me.TextBox2095.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2095.TabIndex = 2095
        Me.TextBox2095.Text = ""
        Me.TextBox2095.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2094
        '
        Me.TextBox2094.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2094.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2094.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "CompletDateYear"))
        Me.TextBox2094.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2094.Location = New System.Drawing.Point(282, 1620)
        Me.TextBox2094.Name = "TextBox2094"
        Me.TextBox2094.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2094.TabIndex = 2094
        Me.TextBox2094.Text = ""
        Me.TextBox2094.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2093
        '
        Me.TextBox2093.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2093.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2093.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "StartDateDay"))
        Me.TextBox2093.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2093.Location = New System.Drawing.Point(374, 1588)
        Me.TextBox2093.Name = "TextBox2093"
        Me.TextBox2093.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2093.TabIndex = 2093
        Me.TextBox2093.Text = ""
        Me.TextBox2093.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2092
        '
        Me.TextBox2092.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2092.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2092.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "StartDateMonth"))
        Me.TextBox2092.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2092.Location = New System.Drawing.Point(328, 1588)
        Me.TextBox2092.Name = "TextBox2092"
        Me.TextBox2092.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2092.TabIndex = 2092
        Me.TextBox2092.Text = ""
        Me.TextBox2092.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2091
        '
        Me.TextBox2091.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2091.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2091.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "StartDateYear"))
        Me.TextBox2091.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2091.Location = New System.Drawing.Point(282, 1588)
        Me.TextBox2091.Name = "TextBox2091"
        Me.TextBox2091.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2091.TabIndex = 2091
        Me.TextBox2091.Text = ""
        Me.TextBox2091.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2106
        '
        Me.TextBox2106.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "SpecDate02Name"))
        Me.TextBox2106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2106.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2106.Location = New System.Drawing.Point(370, 1696)
        Me.TextBox2106.MaxLength = 20
        Me.TextBox2106.Name = "TextBox2106"
        Me.TextBox2106.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2106.TabIndex = 2106
        Me.TextBox2106.Text = ""
        '
        'TextBox2101
        '
        Me.TextBox2101.BackColor = System.Drawing.Color.LightCyan
    End Sub

#End Region

End Class
