Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'TextBox2101
        '
        Me.TextBox2101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "SpecDate01Name"))
        Me.TextBox2101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2101.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2101.Location = New System.Drawing.Point(370, 1676)
        Me.TextBox2101.MaxLength = 20
        Me.TextBox2101.Name = "TextBox2101"
        Me.TextBox2101.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2101.TabIndex = 2101
        Me.TextBox2101.Text = ""
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(432, 1652)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(72, 20)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "（特定工程）"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(248, 1620)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(32, 20)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "平成"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(248, 1588)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(32, 20)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "平成"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(32, 1720)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox6.TabIndex = 2395
        Me.PictureBox6.TabStop = False
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(572, 1696)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(8, 20)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "）"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(572, 1676)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(8, 20)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "）"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2102
        '
        Me.ComboBox2102.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2102.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "SpecDate02Num"))
        Me.ComboBox2102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox2102.Location = New System.Drawing.Point(78, 1696)
        Me.ComboBox2102.MaxLength = 2
        Me.ComboBox2102.Name = "ComboBox2102"
        Me.ComboBox2102.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox2102.TabIndex = 2102
        '
        'ComboBox2097
        '
        Me.ComboBox2097.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2097.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2097.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "SpecDate01Num"))
        Me.ComboBox2097.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox2097.Location = New System.Drawing.Point(78, 1676)
        Me.ComboBox2097.MaxLength = 2
        Me.ComboBox2097.Name = "ComboBox2097"
        Me.ComboBox2097.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox2097.TabIndex = 2097
        '
        'Button2315
        '
        Me.Button2315.BackColor = System.Drawing.Color.Silver
        Me.Button2315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2315.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2315.Location = New System.Drawing.Point(584, 1696)
        Me.Button2315.Name = "Button2315"
        Me.Button2315.Size = New System.Drawing.Size(40, 20)
        Me.Button2315.TabIndex = 2315
        Me.Button2315.TabStop = False
        Me.Button2315.Text = "選択"
        '
        'Button2313
        '
        Me.Button2313.BackColor = System.Drawing.Color.Silver
        Me.Button2313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2313.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2313.Location = New System.Drawing.Point(584, 1676)
        Me.Button2313.Name = "Button2313"
        Me.Button2313.Size = New System.Drawing.Size(40, 20)
        Me.Button2313.TabIndex = 2313
        Me.Button2313.TabStop = False
        Me.Button2313.Text = "選択"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(118, 1696)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(26, 20)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "回）"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(338, 1696)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(34, 20)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "日　（"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(294, 1696)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 20)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "月"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(248, 1696)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 20)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "年"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(54, 1696)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(26, 20)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "（第"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(118, 1676)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(26, 20)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "回）"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(338, 1676)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(34, 20)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "日　（"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(294, 1676)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 20)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "月"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(248, 1676)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 20)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "年"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(54, 1676)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(26, 20)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "（第"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(32, 1652)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(208, 20)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "【9.特定工程工事終了予定年月日】"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(32, 1644)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox7.TabIndex = 2377
        Me.PictureBox7.TabStop = False
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(400, 1620)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(16, 20)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "日"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(354, 1620)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(16, 20)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "月"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(308, 1620)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 20)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "年"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(32, 1620)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(152, 20)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "【8.工事完了予定年月日】"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(32, 1612)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox8.TabIndex = 2376
        Me.PictureBox8.TabStop = False
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(400, 1588)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 20)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "日"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(354, 1588)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 20)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "月"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(308, 1588)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(16, 20)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "年"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(32, 1588)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(152, 20)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "【7.工事着手予定年月日】"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(32, 1752)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox9.TabIndex = 2375
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(32, 1580)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox10.TabIndex = 2374
        Me.PictureBox10.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(32, 1424)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox5.TabIndex = 2326
        Me.PictureBox5.TabStop = False
        '
        'Label2000_1idx
        '
        Me.Label2000_1idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "HousingID"))
        Me.Label2000_1idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2000_1idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label2000_1idx.Location = New System.Drawing.Point(64, 8)
        Me.Label2000_1idx.Name = "Label2000_1idx"
        Me.Label2000_1idx.Size = New System.Drawing.Size(24, 13)
        Me.Label2000_1idx.TabIndex = 0
        Me.Label2000_1idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2000idx
        '
        Me.Label2000idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "HousingID"))
        Me.Label2000idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2000idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label2000idx.Location = New System.Drawing.Point(32, 8)
        Me.Label2000idx.Name = "Label2000idx"
        Me.Label2000idx.Size = New System.Drawing.Size(24, 13)
        Me.Label2000idx.TabIndex = 0
        Me.Label2000idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataView65
        '
        Me.DataView65.Table = Me.dsShinseikun.Table65
        '
        'Button2306
        '
        Me.Button2306.BackColor = System.Drawing.Color.Silver
        Me.Button2306.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2306.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2306.Location = New System.Drawing.Point(208, 964)
        Me.Button2306.Name = "Button2306"
        Me.Button2306.Size = New System.Drawing.Size(40, 20)
        Me.Button2306.TabIndex = 2306
        Me.Button2306.TabStop = False
        Me.Button2306.Text = "選択"
        '
        'Button2305
        '
        Me.Button2305.BackColor = System.Drawing.Color.Silver
        Me.Button2305.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2305.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2305.Location = New System.Drawing.Point(208, 768)
        Me.Button2305.Name = "Button2305"
        Me.Button2305.Size = New System.Drawing.Size(40, 20)
        Me.Button2305.TabIndex = 2305
        Me.Button2305.TabStop = False
        Me.Button2305.Text = "選択"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(48, 768)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 20)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "(その他の設計者２) "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(48, 964)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(112, 20)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "(その他の設計者３) "
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2304
        '
        Me.Button2304.BackColor = System.Drawing.Color.Silver
        Me.Button2304.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2304.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2304.Location = New System.Drawing.Point(208, 572)
        Me.Button2304.Name = "Button2304"
        Me.Button2304.Size = New System.Drawing.Size(40, 20)
        Me.Button2304.TabIndex = 2304
        Me.Button2304.TabStop = False
        Me.Button2304.Text = "選択"
        '
        'Mask2066
        '
        Me.Mask2066.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2066.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2066.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Mail"))
        Me.Mask2066.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2066.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2066.Location = New System.Drawing.Point(208, 1068)
        Me.Mask2066.Name = "Mask2066"
        Me.Mask2066.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2066.Size = New System.Drawing.Size(72, 20)
        Me.Mask2066.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Mask2066.TabIndex = 2066
        Me.Mask2066.Value = ""
        '
        'TextBox2068
        '
        Me.TextBox2068.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2068.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2068.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Address2"))
        Me.TextBox2068.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2068.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2068.Location = New System.Drawing.Point(304, 1088)
        Me.TextBox2068.MaxLength = 50
        Me.TextBox2068.Name = "TextBox2068"
        Me.TextBox2068.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2068.TabIndex = 2068
        Me.TextBox2068.Text = ""
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(596, 1028)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 20)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "号"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2064
        '
        Me.TextBox2064.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2064.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2064.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Num2"))
        Me.TextBox2064.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2064.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2064.Location = New System.Drawing.Point(512, 1028)
        Me.TextBox2064.MaxLength = 10
        Me.TextBox2064.Name = "TextBox2064"
        Me.TextBox2064.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2064.TabIndex = 2064
        Me.TextBox2064.Text = ""
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(440, 1028)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 20)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "知事登録第"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(268, 1028)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(88, 20)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "建築士事務所"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2061
        '
        Me.TextBox2061.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2061.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2061.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Name"))
        Me.TextBox2061.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2061.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2061.Location = New System.Drawing.Point(208, 1008)
        Me.TextBox2061.MaxLength = 10
        Me.TextBox2061.Name = "TextBox2061"
        Me.TextBox2061.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2061.TabIndex = 2061
        Me.TextBox2061.Text = ""
        '
        'TextBox2060
        '
        Me.TextBox2060.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2060.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2060.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Num1"))
        Me.TextBox2060.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2060.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2060.Location = New System.Drawing.Point(512, 988)
        Me.TextBox2060.MaxLength = 10
        Me.TextBox2060.Name = "TextBox2060"
        Me.TextBox2060.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2060.TabIndex = 2060
        Me.TextBox2060.Text = ""
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(466, 988)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 20)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "登録第"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(268, 988)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 20)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "建築士"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(32, 1152)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox4.TabIndex = 395
        Me.PictureBox4.TabStop = False
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(56, 1028)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(128, 20)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "【ﾊ.建築士事務所名】"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(56, 1108)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(88, 20)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "【ﾍ.電話番号】"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(56, 1088)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 20)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "【ﾎ.所在地】"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(56, 1068)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(88, 20)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "【ﾆ.郵便番号】"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(56, 1008)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 20)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "【ﾛ.氏　　名】"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(56, 988)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 20)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "【ｲ.資　　格】"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2065
        '
        Me.TextBox2065.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2065.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2065.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4OfficeName"))
        Me.TextBox2065.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2065.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2065.Location = New System.Drawing.Point(208, 1048)
        Me.TextBox2065.MaxLength = 30
        Me.TextBox2065.Name = "TextBox2065"
        Me.TextBox2065.Size = New System.Drawing.Size(408, 20)
        Me.TextBox2065.TabIndex = 2065
        Me.TextBox2065.Text = ""
        '
        'ComboBox2063
        '
        Me.ComboBox2063.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2063.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2063.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Regist2"))
        Me.ComboBox2063.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2063.Location = New System.Drawing.Point(360, 1028)
        Me.ComboBox2063.MaxLength = 4
        Me.ComboBox2063.Name = "ComboBox2063"
        Me.ComboBox2063.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2063.TabIndex = 2063
        '
        'ComboBox2059
        '
        Me.ComboBox2059.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2059.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2059.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Regist1"))
        Me.ComboBox2059.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2059.Location = New System.Drawing.Point(360, 988)
        Me.ComboBox2059.MaxLength = 6
        Me.ComboBox2059.Name = "ComboBox2059"
        Me.ComboBox2059.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2059.TabIndex = 2059
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(596, 988)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 20)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "号"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2062
        '
        Me.ComboBox2062.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2062.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2062.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Office"))
        Me.ComboBox2062.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2062.Location = New System.Drawing.Point(208, 1028)
        Me.ComboBox2062.MaxLength = 2
        Me.ComboBox2062.Name = "ComboBox2062"
        Me.ComboBox2062.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2062.TabIndex = 2062
        '
        'TextBox2070
        '
        Me.TextBox2070.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2070.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2070.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Books"))
        Me.TextBox2070.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2070.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2070.Location = New System.Drawing.Point(208, 1128)
        Me.TextBox2070.MaxLength = 40
        Me.TextBox2070.Name = "TextBox2070"
        Me.TextBox2070.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2070.TabIndex = 2070
        Me.TextBox2070.Text = ""
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(56, 1128)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(128, 20)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "【ﾄ.作成した設計図書】"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2058
        '
        Me.ComboBox2058.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2058.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2058.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Quolification"))
        Me.ComboBox2058.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2058.Location = New System.Drawing.Point(208, 988)
        Me.ComboBox2058.MaxLength = 2
        Me.ComboBox2058.Name = "ComboBox2058"
        Me.ComboBox2058.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2058.TabIndex = 2058
        '
        'TextBox2069
        '
        Me.TextBox2069.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2069.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2069.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Tel"))
        Me.TextBox2069.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2069.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2069.Location = New System.Drawing.Point(208, 1108)

    End Sub
End Class
