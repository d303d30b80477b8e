Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(56, 1560)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(168, 20)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(48, 1396)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(144, 20)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "(その他の工事監理者１) "
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2092
        '
        Me.Mask2092.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2092.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2092.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Mail"))
        Me.Mask2092.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2092.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2092.Location = New System.Drawing.Point(208, 1500)
        Me.Mask2092.Name = "Mask2092"
        Me.Mask2092.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2092.Size = New System.Drawing.Size(72, 20)
        Me.Mask2092.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2092.TabIndex = 2092
        Me.Mask2092.Value = ""
        '
        'TextBox2095
        '
        Me.TextBox2095.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2095.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2095.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Tel"))
        Me.TextBox2095.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2095.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2095.Location = New System.Drawing.Point(208, 1540)
        Me.TextBox2095.MaxLength = 15
        Me.TextBox2095.Name = "TextBox2095"
        Me.TextBox2095.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2095.TabIndex = 2095
        Me.TextBox2095.Text = ""
        '
        'TextBox2091
        '
        Me.TextBox2091.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2091.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2091.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2OfficeName"))
        Me.TextBox2091.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2091.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2091.Location = New System.Drawing.Point(208, 1480)
        Me.TextBox2091.MaxLength = 30
        Me.TextBox2091.Name = "TextBox2091"
        Me.TextBox2091.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2091.TabIndex = 2091
        Me.TextBox2091.Text = ""
        '
        'TextBox2087
        '
        Me.TextBox2087.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2087.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2087.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Name"))
        Me.TextBox2087.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2087.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2087.Location = New System.Drawing.Point(208, 1440)
        Me.TextBox2087.MaxLength = 10
        Me.TextBox2087.Name = "TextBox2087"
        Me.TextBox2087.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2087.TabIndex = 2087
        Me.TextBox2087.Text = ""
        '
        'ComboBox2089
        '
        Me.ComboBox2089.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2089.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2089.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Regist2"))
        Me.ComboBox2089.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2089.Location = New System.Drawing.Point(360, 1460)
        Me.ComboBox2089.MaxLength = 4
        Me.ComboBox2089.Name = "ComboBox2089"
        Me.ComboBox2089.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2089.TabIndex = 2089
        '
        'ComboBox2085
        '
        Me.ComboBox2085.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2085.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2085.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Regist1"))
        Me.ComboBox2085.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2085.Location = New System.Drawing.Point(360, 1420)
        Me.ComboBox2085.MaxLength = 6
        Me.ComboBox2085.Name = "ComboBox2085"
        Me.ComboBox2085.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2085.TabIndex = 2085
        '
        'ComboBox2088
        '
        Me.ComboBox2088.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2088.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2088.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Office"))
        Me.ComboBox2088.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2088.Location = New System.Drawing.Point(208, 1460)
        Me.ComboBox2088.MaxLength = 2
        Me.ComboBox2088.Name = "ComboBox2088"
        Me.ComboBox2088.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2088.TabIndex = 2088
        '
        'ComboBox2084
        '
        Me.ComboBox2084.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2084.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2084.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Quolification"))
        Me.ComboBox2084.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2084.Location = New System.Drawing.Point(208, 1420)
        Me.ComboBox2084.MaxLength = 2
        Me.ComboBox2084.Name = "ComboBox2084"
        Me.ComboBox2084.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2084.TabIndex = 2084
        '
        'ComboBox2093
        '
        Me.ComboBox2093.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2093.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2093.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Address1"))
        Me.ComboBox2093.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2093.Location = New System.Drawing.Point(208, 1520)
        Me.ComboBox2093.MaxLength = 4
        Me.ComboBox2093.Name = "ComboBox2093"
        Me.ComboBox2093.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2093.TabIndex = 2093
        '
        'TextBox2094
        '
        Me.TextBox2094.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2094.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2094.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Address2"))
        Me.TextBox2094.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2094.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2094.Location = New System.Drawing.Point(296, 1520)
        Me.TextBox2094.MaxLength = 50
        Me.TextBox2094.Name = "TextBox2094"
        Me.TextBox2094.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2094.TabIndex = 2094
        Me.TextBox2094.Text = ""
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(596, 1460)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 20)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "号"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2090
        '
        Me.TextBox2090.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2090.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2090.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Num2"))
        Me.TextBox2090.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2090.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2090.Location = New System.Drawing.Point(512, 1460)
        Me.TextBox2090.MaxLength = 10
        Me.TextBox2090.Name = "TextBox2090"
        Me.TextBox2090.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2090.TabIndex = 2090
        Me.TextBox2090.Text = ""
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(440, 1460)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(72, 20)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "知事登録第"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(268, 1460)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(88, 20)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "建築士事務所"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(596, 1420)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 20)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "号"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2086
        '
        Me.TextBox2086.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2086.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2086.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Num1"))
        Me.TextBox2086.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2086.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2086.Location = New System.Drawing.Point(512, 1420)
        Me.TextBox2086.MaxLength = 10
        Me.TextBox2086.Name = "TextBox2086"
        Me.TextBox2086.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2086.TabIndex = 2086
        Me.TextBox2086.Text = ""
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(466, 1420)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(48, 20)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "登録第"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(268, 1420)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(48, 20)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "建築士"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2312
        '
        Me.Button2312.BackColor = System.Drawing.Color.Silver
        Me.Button2312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2312.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2312.Location = New System.Drawing.Point(208, 1396)
        Me.Button2312.Name = "Button2312"
        Me.Button2312.Size = New System.Drawing.Size(40, 20)
        Me.Button2312.TabIndex = 2312
        Me.Button2312.TabStop = False
        Me.Button2312.Text = "選択"
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(32, 1584)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox8.TabIndex = 490
        Me.PictureBox8.TabStop = False
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(56, 1460)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(128, 20)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "【ﾊ.建築士事務所名】"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(56, 1540)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(88, 20)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "【ﾍ.電話番号】"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(56, 1520)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(72, 20)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "【ﾎ.所在地】"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(56, 1500)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(88, 20)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "【ﾆ.郵便番号】"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(56, 1440)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(80, 20)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "【ﾛ.氏　　名】"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(56, 1420)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(80, 20)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "【ｲ.資　　格】"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2083
        '
        Me.TextBox2083.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2083.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2083.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super1Books"))
        Me.TextBox2083.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2083.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2083.Location = New System.Drawing.Point(220, 1364)
        Me.TextBox2083.MaxLength = 40
        Me.TextBox2083.Name = "TextBox2083"
        Me.TextBox2083.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2083.TabIndex = 2083
        Me.TextBox2083.Text = ""
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(56, 1364)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(168, 20)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(48, 1200)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(144, 20)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "(代表となる工事監理者) "
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2310
        '
        Me.Button2310.BackColor = System.Drawing.Color.Silver
        Me.Button2310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2310.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2310.Location = New System.Drawing.Point(328, 2532)
        Me.Button2310.Name = "Button2310"
        Me.Button2310.Size = New System.Drawing.Size(40, 20)
        Me.Button2310.TabIndex = 2310
        Me.Button2310.TabStop = False
        Me.Button2310.Text = "選択"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(48, 2532)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(288, 20)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "(その他の建築設備の設計に関し意見を聴いた者３) "
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2154
        '
        Me.TextBox2154.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2154.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2154.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip4Books"))
        Me.TextBox2154.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2154.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2154.Location = New System.Drawing.Point(208, 2676)
        Me.TextBox2154.MaxLength = 40
        Me.TextBox2154.Name = "TextBox2154"
        Me.TextBox2154.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2154.TabIndex = 2154
        Me.TextBox2154.Text = ""
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(56, 2676)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(160, 20)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "【ﾄ.意見を聞いた設計図書】"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(56, 2656)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(88, 20)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "【ﾍ.登録番号】"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2149
        '
        Me.Mask2149.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2149.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2149.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip4Mail"))
        Me.Mask2149.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2149.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2149.Location = New System.Drawing.Point(208, 2596)
        Me.Mask2149.Name = "Mask2149"
        Me.Mask2149.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2149.Size = New System.Drawing.Size(72, 20)
        Me.Mask2149.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2149.TabIndex = 2149
        Me.Mask2149.Value = ""
        '
        'TextBox2152
        '
        Me.TextBox2152.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2152.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2152.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip4Tel"))
        Me.TextBox2152.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2152.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2152.Location = New System.Drawing.Point(208, 2636)
        Me.TextBox2152.MaxLength = 15
        Me.TextBox2152.Name = "TextBox2152"
        Me.TextBox2152.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2152.TabIndex = 2152
        Me.TextBox2152.Text = ""
        '
        'ComboBox2150
        '
        Me.ComboBox2150.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2150.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2150.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip4Address1"))
        Me.ComboBox2150.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2150.Location = New System.Drawing.Point(208, 2616)
        Me.ComboBox2150.MaxLength = 4
        Me.ComboBox2150.Name = "ComboBox2150"
        Me.ComboBox2150.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2150.TabIndex = 2150
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(32, 2700)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox7.TabIndex = 457
        Me.PictureBox7.TabStop = False
        '
        'TextBox2151
        '
        Me.TextBox2151.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2151.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2151.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip4Address2"))
        Me.TextBox2151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2151.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2151.Location = New System.Drawing.Point(296, 2616)
        Me.TextBox2151.MaxLength = 50
        Me.TextBox2151.Name = "TextBox2151"
        Me.TextBox2151.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2151.TabIndex = 2151
        Me.TextBox2151.Text = ""
        '
        'TextBox2148
        '
        Me.TextBox2148.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2148.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2148.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip4OfficeName"))
        Me.TextBox2148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2148.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2148.Location = New System.Drawing.Point(208, 2576)
        Me.TextBox2148.MaxLength = 30
        Me.TextBox2148.Name = "TextBox2148"
        Me.TextBox2148.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2148.TabIndex = 2148
        Me.TextBox2148.Text = ""
        '
        'TextBox2147
        '
        Me.TextBox2147.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2147.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2147.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip4Name"))
        Me.TextBox2147.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2147.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2147.Location = New System.Drawing.Point(208, 2556)
        Me.TextBox2147.MaxLength = 10
        Me.TextBox2147.Name = "TextBox2147"
        Me.TextBox2147.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2147.TabIndex = 2147
        Me.TextBox2147.Text = ""
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(56, 2636)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(88, 20)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "【ﾎ.電話番号】"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(56, 2616)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(80, 20)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "【ﾆ.住　　所】"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(56, 2596)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(88, 20)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "【ﾊ.郵便番号】"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(56, 2576)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(72, 20)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "【ﾛ.勤務先】"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(56, 2556)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(80, 20)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "【ｲ.氏　　名】"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2153
        '
        Me.TextBox2153.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2153.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2153.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip4Num"))
        Me.TextBox2153.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2153.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2153.Location = New System.Drawing.Point(208, 2656)
        Me.TextBox2153.MaxLength = 20
        Me.TextBox2153.Name = "TextBox2153"
        Me.TextBox2153.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2153.TabIndex = 2153
        Me.TextBox2153.Text = ""
        '
        'Button2309
        '
        Me.Button2309.BackColor = System.Drawing.Color.Silver
        Me.Button2309.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2309.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2309.Location = New System.Drawing.Point(328, 2356)
        Me.Button2309.Name = "Button2309"
        Me.Button2309.Size = New System.Drawing.Size(40, 20)
        Me.Button2309.TabIndex = 2309
        Me.Button2309.TabStop = False
        Me.Button2309.Text = "選択"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(48, 2356)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(288, 20)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "(その他の建築設備の設計に関し意見を聴いた者２) "
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2146
        '
        Me.TextBox2146.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2146.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2146.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip3Books"))
        Me.TextBox2146.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2146.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2146.Location = New System.Drawing.Point(208, 2500)
        Me.TextBox2146.MaxLength = 40
        Me.TextBox2146.Name = "TextBox2146"
        Me.TextBox2146.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2146.TabIndex = 2146
        Me.TextBox2146.Text = ""
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(56, 2500)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(160, 20)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "【ﾄ.意見を聞いた設計図書】"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(56, 2480)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(88, 20)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "【ﾍ.登録番号】"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2141
        '
        Me.Mask2141.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2141.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2141.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip3Mail"))
        Me.Mask2141.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2141.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2141.Location = New System.Drawing.Point(208, 2420)
        Me.Mask2141.Name = "Mask2141"
        Me.Mask2141.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2141.Size = New System.Drawing.Size(72, 20)
        Me.Mask2141.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2141.TabIndex = 2141
        Me.Mask2141.Value = ""
        '
        'TextBox2144
        '
        Me.TextBox2144.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2144.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2144.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip3Tel"))
        Me.TextBox2144.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2144.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2144.Location = New System.Drawing.Point(208, 2460)
        Me.TextBox2144.MaxLength = 15
        Me.TextBox2144.Name = "TextBox2144"
        Me.TextBox2144.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2144.TabIndex = 2144
        Me.TextBox2144.Text = ""
        '
        'ComboBox2142
        '
        Me.ComboBox2142.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2142.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2142.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip3Address1"))
        Me.ComboBox2142.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2142.Location = New System.Drawing.Point(208, 2440)
        Me.ComboBox2142.MaxLength = 4
        Me.ComboBox2142.Name = "ComboBox2142"
        Me.ComboBox2142.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2142.TabIndex = 2142
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(32, 2524)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox6.TabIndex = 439
        Me.PictureBox6.TabStop = False
        '
        'TextBox2143
        '
        Me.TextBox2143.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2143.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2143.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip3Address2"))
        Me.TextBox2143.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2143.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2143.Location = New System.Drawing.Point(296, 2440)
        Me.TextBox2143.MaxLength = 50
        Me.TextBox2143.Name = "TextBox2143"
        Me.TextBox2143.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2143.TabIndex = 2143
        Me.TextBox2143.Text = ""
        '
        'TextBox2140
        '
        Me.TextBox2140.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2140.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip3OfficeName"))
        Me.TextBox2140.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2140.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2140.Location = New System.Drawing.Point(208, 2400)
        Me.TextBox2140.MaxLength = 30
        Me.TextBox2140.Name = "TextBox2140"
        Me.TextBox2140.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2140.TabIndex = 2140
        Me.TextBox2140.Text = ""
        '
        'TextBox2139
        '
        Me.TextBox2139.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2139.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_2, "Equip3Name"))
        Me.TextBox2139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2139.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2139.Location = New System.Drawing.Point(208, 2380)
        Me.TextBox2139.MaxLength = 10
        Me.TextBox2139.Name = "TextBox2139"
    End Sub

End Class
