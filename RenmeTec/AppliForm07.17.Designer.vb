Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        '
        'Label2000_2idx
        '
        Me.Label2000_2idx.Location = New System.Drawing.Point(200, 8)
        Me.Label2000_2idx.Name = "Label2000_2idx"
        Me.Label2000_2idx.Size = New System.Drawing.Size(24, 13)
        Me.Label2000_2idx.TabIndex = 0
        Me.Label2000_2idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2000_1idx
        '
        Me.Label2000_1idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "HousingID"))
        Me.Label2000_1idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2000_1idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label2000_1idx.Location = New System.Drawing.Point(120, 8)
        Me.Label2000_1idx.Name = "Label2000_1idx"
        Me.Label2000_1idx.Size = New System.Drawing.Size(24, 13)
        Me.Label2000_1idx.TabIndex = 0
        Me.Label2000_1idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2000idx
        '
        Me.Label2000idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "HousingID"))
        Me.Label2000idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2000idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label2000idx.Location = New System.Drawing.Point(40, 8)
        Me.Label2000idx.Name = "Label2000idx"
        Me.Label2000idx.Size = New System.Drawing.Size(24, 13)
        Me.Label2000idx.TabIndex = 0
        Me.Label2000idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2122
        '
        Me.TextBox2122.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2122.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2122.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Books"))
        Me.TextBox2122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2122.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2122.Location = New System.Drawing.Point(224, 1952)
        Me.TextBox2122.MaxLength = 40
        Me.TextBox2122.Name = "TextBox2122"
        Me.TextBox2122.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2122.TabIndex = 2122
        Me.TextBox2122.Text = ""
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(56, 1952)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(168, 20)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(48, 1788)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(144, 20)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "(その他の工事監理者３) "
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2118
        '
        Me.Mask2118.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2118.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2118.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Mail"))
        Me.Mask2118.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2118.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2118.Location = New System.Drawing.Point(208, 1892)
        Me.Mask2118.Name = "Mask2118"
        Me.Mask2118.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2118.Size = New System.Drawing.Size(72, 20)
        Me.Mask2118.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.Mask2118.TabIndex = 2118
        Me.Mask2118.Value = ""
        '
        'TextBox2121
        '
        Me.TextBox2121.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2121.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2121.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Tel"))
        Me.TextBox2121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2121.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2121.Location = New System.Drawing.Point(208, 1932)
        Me.TextBox2121.MaxLength = 15
        Me.TextBox2121.Name = "TextBox2121"
        Me.TextBox2121.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2121.TabIndex = 2121
        Me.TextBox2121.Text = ""
        '
        'TextBox2117
        '
        Me.TextBox2117.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2117.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2117.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4OfficeName"))
        Me.TextBox2117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2117.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2117.Location = New System.Drawing.Point(208, 1872)
        Me.TextBox2117.MaxLength = 30
        Me.TextBox2117.Name = "TextBox2117"
        Me.TextBox2117.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2117.TabIndex = 2117
        Me.TextBox2117.Text = ""
        '
        'TextBox2113
        '
        Me.TextBox2113.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2113.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Name"))
        Me.TextBox2113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2113.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2113.Location = New System.Drawing.Point(208, 1832)
        Me.TextBox2113.MaxLength = 10
        Me.TextBox2113.Name = "TextBox2113"
        Me.TextBox2113.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2113.TabIndex = 2113
        Me.TextBox2113.Text = ""
        '
        'ComboBox2115
        '
        Me.ComboBox2115.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2115.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Regist2"))
        Me.ComboBox2115.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2115.Location = New System.Drawing.Point(360, 1852)
        Me.ComboBox2115.MaxLength = 4
        Me.ComboBox2115.Name = "ComboBox2115"
        Me.ComboBox2115.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2115.TabIndex = 2115
        '
        'ComboBox2111
        '
        Me.ComboBox2111.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2111.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Regist1"))
        Me.ComboBox2111.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2111.Location = New System.Drawing.Point(360, 1812)
        Me.ComboBox2111.MaxLength = 6
        Me.ComboBox2111.Name = "ComboBox2111"
        Me.ComboBox2111.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2111.TabIndex = 2111
        '
        'ComboBox2114
        '
        Me.ComboBox2114.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2114.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2114.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Office"))
        Me.ComboBox2114.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2114.Location = New System.Drawing.Point(208, 1852)
        Me.ComboBox2114.MaxLength = 2
        Me.ComboBox2114.Name = "ComboBox2114"
        Me.ComboBox2114.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2114.TabIndex = 2114
        '
        'ComboBox2110
        '
        Me.ComboBox2110.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2110.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Quolification"))
        Me.ComboBox2110.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2110.Location = New System.Drawing.Point(208, 1812)
        Me.ComboBox2110.MaxLength = 2
        Me.ComboBox2110.Name = "ComboBox2110"
        Me.ComboBox2110.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2110.TabIndex = 2110
        '
        'ComboBox2119
        '
        Me.ComboBox2119.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2119.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2119.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Address1"))
        Me.ComboBox2119.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2119.Location = New System.Drawing.Point(208, 1912)
        Me.ComboBox2119.MaxLength = 4
        Me.ComboBox2119.Name = "ComboBox2119"
        Me.ComboBox2119.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2119.TabIndex = 2119
        '
        'TextBox2120
        '
        Me.TextBox2120.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2120.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2120.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Address2"))
        Me.TextBox2120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2120.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2120.Location = New System.Drawing.Point(296, 1912)
        Me.TextBox2120.MaxLength = 50
        Me.TextBox2120.Name = "TextBox2120"
        Me.TextBox2120.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2120.TabIndex = 2120
        Me.TextBox2120.Text = ""
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(600, 1852)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(16, 20)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "号"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2116
        '
        Me.TextBox2116.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2116.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Num2"))
        Me.TextBox2116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2116.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2116.Location = New System.Drawing.Point(512, 1852)
        Me.TextBox2116.MaxLength = 10
        Me.TextBox2116.Name = "TextBox2116"
        Me.TextBox2116.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2116.TabIndex = 2116
        Me.TextBox2116.Text = ""
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(440, 1852)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(72, 20)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "知事登録第"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(272, 1852)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(88, 20)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "建築士事務所"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(600, 1812)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(16, 20)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "号"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2112
        '
        Me.TextBox2112.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super4Num1"))
        Me.TextBox2112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2112.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2112.Location = New System.Drawing.Point(512, 1812)
        Me.TextBox2112.MaxLength = 10
        Me.TextBox2112.Name = "TextBox2112"
        Me.TextBox2112.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2112.TabIndex = 2112
        Me.TextBox2112.Text = ""
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(464, 1812)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(48, 20)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "登録第"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(272, 1812)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(48, 20)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "建築士"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2314
        '
        Me.Button2314.BackColor = System.Drawing.Color.Silver
        Me.Button2314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2314.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2314.Location = New System.Drawing.Point(208, 1788)
        Me.Button2314.Name = "Button2314"
        Me.Button2314.Size = New System.Drawing.Size(40, 20)
        Me.Button2314.TabIndex = 2314
        Me.Button2314.TabStop = False
        Me.Button2314.Text = "選択"
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(32, 1976)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox10.TabIndex = 548
        Me.PictureBox10.TabStop = False
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(56, 1852)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(128, 20)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "【ﾊ.建築士事務所名】"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(56, 1932)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(88, 20)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "【ﾍ.電話番号】"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(56, 1912)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(72, 20)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "【ﾎ.所在地】"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(56, 1892)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(88, 20)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "【ﾆ.郵便番号】"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(56, 1832)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(80, 20)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "【ﾛ.氏　　名】"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(56, 1812)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(80, 20)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "【ｲ.資　　格】"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2109
        '
        Me.TextBox2109.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Books"))
        Me.TextBox2109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2109.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2109.Location = New System.Drawing.Point(224, 1756)
        Me.TextBox2109.MaxLength = 40
        Me.TextBox2109.Name = "TextBox2109"
        Me.TextBox2109.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2109.TabIndex = 2109
        Me.TextBox2109.Text = ""
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(56, 1756)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(168, 20)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(48, 1592)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(144, 20)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "(その他の工事監理者２) "
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2105
        '
        Me.Mask2105.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Mail"))
        Me.Mask2105.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2105.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2105.Location = New System.Drawing.Point(208, 1696)
        Me.Mask2105.Name = "Mask2105"
        Me.Mask2105.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2105.Size = New System.Drawing.Size(72, 20)
        Me.Mask2105.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.Mask2105.TabIndex = 2105
        Me.Mask2105.Value = ""
        '
        'TextBox2108
        '
        Me.TextBox2108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Tel"))
        Me.TextBox2108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2108.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2108.Location = New System.Drawing.Point(208, 1736)
        Me.TextBox2108.MaxLength = 15
        Me.TextBox2108.Name = "TextBox2108"
        Me.TextBox2108.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2108.TabIndex = 2108
        Me.TextBox2108.Text = ""
        '
        'TextBox2104
        '
        Me.TextBox2104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3OfficeName"))
        Me.TextBox2104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2104.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2104.Location = New System.Drawing.Point(208, 1676)
        Me.TextBox2104.MaxLength = 30
        Me.TextBox2104.Name = "TextBox2104"
        Me.TextBox2104.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2104.TabIndex = 2104
        Me.TextBox2104.Text = ""
        '
        'TextBox2100
        '
        Me.TextBox2100.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Name"))
        Me.TextBox2100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2100.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2100.Location = New System.Drawing.Point(208, 1636)
        Me.TextBox2100.MaxLength = 10
        Me.TextBox2100.Name = "TextBox2100"
        Me.TextBox2100.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2100.TabIndex = 2100
        Me.TextBox2100.Text = ""
        '
        'ComboBox2102
        '
        Me.ComboBox2102.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2102.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Regist2"))
        Me.ComboBox2102.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2102.Location = New System.Drawing.Point(360, 1656)
        Me.ComboBox2102.MaxLength = 4
        Me.ComboBox2102.Name = "ComboBox2102"
        Me.ComboBox2102.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2102.TabIndex = 2102
        '
        'ComboBox2098
        '
        Me.ComboBox2098.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2098.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2098.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Regist1"))
        Me.ComboBox2098.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2098.Location = New System.Drawing.Point(360, 1616)
        Me.ComboBox2098.MaxLength = 6
        Me.ComboBox2098.Name = "ComboBox2098"
        Me.ComboBox2098.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2098.TabIndex = 2098
        '
        'ComboBox2101
        '
        Me.ComboBox2101.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2101.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Office"))
        Me.ComboBox2101.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2101.Location = New System.Drawing.Point(208, 1656)
        Me.ComboBox2101.MaxLength = 2
        Me.ComboBox2101.Name = "ComboBox2101"
        Me.ComboBox2101.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2101.TabIndex = 2101
        '
        'ComboBox2097
        '
        Me.ComboBox2097.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2097.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2097.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Quolification"))
        Me.ComboBox2097.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2097.Location = New System.Drawing.Point(208, 1616)
        Me.ComboBox2097.MaxLength = 2
        Me.ComboBox2097.Name = "ComboBox2097"
        Me.ComboBox2097.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2097.TabIndex = 2097
        '
        'ComboBox2106
        '
        Me.ComboBox2106.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2106.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Address1"))
        Me.ComboBox2106.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2106.Location = New System.Drawing.Point(208, 1716)
        Me.ComboBox2106.MaxLength = 4
        Me.ComboBox2106.Name = "ComboBox2106"
        Me.ComboBox2106.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2106.TabIndex = 2106
        '
        'TextBox2107
        '
        Me.TextBox2107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Address2"))
        Me.TextBox2107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2107.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2107.Location = New System.Drawing.Point(296, 1716)
        Me.TextBox2107.MaxLength = 50
        Me.TextBox2107.Name = "TextBox2107"
        Me.TextBox2107.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2107.TabIndex = 2107
        Me.TextBox2107.Text = ""
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(600, 1656)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 20)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "号"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2103
        '
        Me.TextBox2103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Num2"))
        Me.TextBox2103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2103.Location = New System.Drawing.Point(512, 1656)
        Me.TextBox2103.MaxLength = 10
        Me.TextBox2103.Name = "TextBox2103"
        Me.TextBox2103.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2103.TabIndex = 2103
        Me.TextBox2103.Text = ""
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(440, 1656)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(72, 20)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "知事登録第"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(272, 1656)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(88, 20)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "建築士事務所"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(600, 1616)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 20)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "号"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2099
        '
        Me.TextBox2099.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2099.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2099.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super3Num1"))
        Me.TextBox2099.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2099.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2099.Location = New System.Drawing.Point(512, 1616)
        Me.TextBox2099.MaxLength = 10
        Me.TextBox2099.Name = "TextBox2099"
        Me.TextBox2099.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2099.TabIndex = 2099
        Me.TextBox2099.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(464, 1616)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "登録第"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(272, 1616)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "建築士"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2313
        '
        Me.Button2313.BackColor = System.Drawing.Color.Silver
        Me.Button2313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2313.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2313.Location = New System.Drawing.Point(208, 1592)
        Me.Button2313.Name = "Button2313"
        Me.Button2313.Size = New System.Drawing.Size(40, 20)
        Me.Button2313.TabIndex = 2313
        Me.Button2313.TabStop = False
        Me.Button2313.Text = "選択"
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(32, 1780)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox9.TabIndex = 519
        Me.PictureBox9.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(56, 1656)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "【ﾊ.建築士事務所名】"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(56, 1736)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(88, 20)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "【ﾍ.電話番号】"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(56, 1716)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(72, 20)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "【ﾎ.所在地】"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(56, 1696)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(88, 20)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "【ﾆ.郵便番号】"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(56, 1636)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(80, 20)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "【ﾛ.氏　　名】"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(56, 1616)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(80, 20)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "【ｲ.資　　格】"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2096
        '
        Me.TextBox2096.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2096.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2096.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Super2Books"))
        Me.TextBox2096.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2096.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2096.Location = New System.Drawing.Point(220, 1560)
        Me.TextBox2096.MaxLength = 40
        Me.TextBox2096.Name = "TextBox2096"
        Me.TextBox2096.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2096.TabIndex = 2096
        Me.TextBox2096.Text = ""

    End Sub


End Class
