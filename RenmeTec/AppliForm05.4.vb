Option Strict Off
Option Explicit On

Partial Public Class AppliForm05
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		'
		'TextBox2115
		'
		Me.TextBox2115.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SpecDate02Name"))
		Me.TextBox2115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2115.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2115.Location = New System.Drawing.Point(370, 1716)
		Me.TextBox2115.MaxLength = 20
		Me.TextBox2115.Name = "TextBox2115"
		Me.TextBox2115.Size = New System.Drawing.Size(200, 20)
		Me.TextBox2115.TabIndex = 2115
		Me.TextBox2115.Text = ""
		'
		'TextBox2110
		'
		Me.TextBox2110.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2110.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SpecDate01Name"))
		Me.TextBox2110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2110.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2110.Location = New System.Drawing.Point(370, 1696)
		Me.TextBox2110.MaxLength = 20
		Me.TextBox2110.Name = "TextBox2110"
		Me.TextBox2110.Size = New System.Drawing.Size(200, 20)
		Me.TextBox2110.TabIndex = 2110
		Me.TextBox2110.Text = ""
		'
		'Label65
		'
		Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label65.Location = New System.Drawing.Point(432, 1672)
		Me.Label65.Name = "Label65"
		Me.Label65.Size = New System.Drawing.Size(72, 20)
		Me.Label65.TabIndex = 0
		Me.Label65.Text = "（特定工程）"
		Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label66
		'
		Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label66.Location = New System.Drawing.Point(248, 1640)
		Me.Label66.Name = "Label66"
		Me.Label66.Size = New System.Drawing.Size(32, 20)
		Me.Label66.TabIndex = 0
		Me.Label66.Text = "平成"
		Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label67
		'
		Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label67.Location = New System.Drawing.Point(248, 1608)
		Me.Label67.Name = "Label67"
		Me.Label67.Size = New System.Drawing.Size(32, 20)
		Me.Label67.TabIndex = 0
		Me.Label67.Text = "平成"
		Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox6
		'
		Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox6.Location = New System.Drawing.Point(32, 1740)
		Me.PictureBox6.Name = "PictureBox6"
		Me.PictureBox6.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox6.TabIndex = 2395
		Me.PictureBox6.TabStop = False
		'
		'Label68
		'
		Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label68.Location = New System.Drawing.Point(572, 1716)
		Me.Label68.Name = "Label68"
		Me.Label68.Size = New System.Drawing.Size(8, 20)
		Me.Label68.TabIndex = 0
		Me.Label68.Text = "）"
		Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label69
		'
		Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label69.Location = New System.Drawing.Point(572, 1696)
		Me.Label69.Name = "Label69"
		Me.Label69.Size = New System.Drawing.Size(8, 20)
		Me.Label69.TabIndex = 0
		Me.Label69.Text = "）"
		Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ComboBox2111
		'
		Me.ComboBox2111.BackColor = System.Drawing.Color.PaleGreen
		Me.ComboBox2111.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox2111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SpecDate02Num"))
		Me.ComboBox2111.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.ComboBox2111.Location = New System.Drawing.Point(78, 1716)
		Me.ComboBox2111.MaxLength = 2
		Me.ComboBox2111.Name = "ComboBox2111"
		Me.ComboBox2111.Size = New System.Drawing.Size(40, 21)
		Me.ComboBox2111.TabIndex = 2111
		'
		'ComboBox2106
		'
		Me.ComboBox2106.BackColor = System.Drawing.Color.PaleGreen
		Me.ComboBox2106.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox2106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SpecDate01Num"))
		Me.ComboBox2106.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.ComboBox2106.Location = New System.Drawing.Point(78, 1696)
		Me.ComboBox2106.MaxLength = 2
		Me.ComboBox2106.Name = "ComboBox2106"
		Me.ComboBox2106.Size = New System.Drawing.Size(40, 21)
		Me.ComboBox2106.TabIndex = 2106
		'
		'Button2316
		'
		Me.Button2316.BackColor = System.Drawing.Color.Silver
		Me.Button2316.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button2316.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button2316.Location = New System.Drawing.Point(584, 1716)
		Me.Button2316.Name = "Button2316"
		Me.Button2316.Size = New System.Drawing.Size(40, 20)
		Me.Button2316.TabIndex = 2316
		Me.Button2316.TabStop = False
		Me.Button2316.Text = "選択"
		'
		'Button2314
		'
		Me.Button2314.BackColor = System.Drawing.Color.Silver
		Me.Button2314.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button2314.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button2314.Location = New System.Drawing.Point(584, 1696)
		Me.Button2314.Name = "Button2314"
		Me.Button2314.Size = New System.Drawing.Size(40, 20)
		Me.Button2314.TabIndex = 2314
		Me.Button2314.TabStop = False
		Me.Button2314.Text = "選択"
		'
		'Label70
		'
		Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label70.Location = New System.Drawing.Point(118, 1716)
		Me.Label70.Name = "Label70"
		Me.Label70.Size = New System.Drawing.Size(26, 20)
		Me.Label70.TabIndex = 0
		Me.Label70.Text = "回）"
		Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label71
		'
		Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label71.Location = New System.Drawing.Point(338, 1716)
		Me.Label71.Name = "Label71"
		Me.Label71.Size = New System.Drawing.Size(34, 20)
		Me.Label71.TabIndex = 0
		Me.Label71.Text = "日　（"
		Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label72
		'
		Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label72.Location = New System.Drawing.Point(294, 1716)
		Me.Label72.Name = "Label72"
		Me.Label72.Size = New System.Drawing.Size(16, 20)
		Me.Label72.TabIndex = 0
		Me.Label72.Text = "月"
		Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label73
		'
		Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label73.Location = New System.Drawing.Point(248, 1716)
		Me.Label73.Name = "Label73"
		Me.Label73.Size = New System.Drawing.Size(16, 20)
		Me.Label73.TabIndex = 0
		Me.Label73.Text = "年"
		Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label74
		'
		Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label74.Location = New System.Drawing.Point(54, 1716)
		Me.Label74.Name = "Label74"
		Me.Label74.Size = New System.Drawing.Size(26, 20)
		Me.Label74.TabIndex = 0
		Me.Label74.Text = "（第"
		Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label75
		'
		Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label75.Location = New System.Drawing.Point(118, 1696)
		Me.Label75.Name = "Label75"
		Me.Label75.Size = New System.Drawing.Size(26, 20)
		Me.Label75.TabIndex = 0
		Me.Label75.Text = "回）"
		Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label76
		'
		Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label76.Location = New System.Drawing.Point(338, 1696)
		Me.Label76.Name = "Label76"
		Me.Label76.Size = New System.Drawing.Size(34, 20)
		Me.Label76.TabIndex = 0
		Me.Label76.Text = "日　（"
		Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label77
		'
		Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label77.Location = New System.Drawing.Point(294, 1696)
		Me.Label77.Name = "Label77"
		Me.Label77.Size = New System.Drawing.Size(16, 20)
		Me.Label77.TabIndex = 0
		Me.Label77.Text = "月"
		Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label78
		'
		Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label78.Location = New System.Drawing.Point(248, 1696)
		Me.Label78.Name = "Label78"
		Me.Label78.Size = New System.Drawing.Size(16, 20)
		Me.Label78.TabIndex = 0
		Me.Label78.Text = "年"
		Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label79
		'
		Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label79.Location = New System.Drawing.Point(54, 1696)
		Me.Label79.Name = "Label79"
		Me.Label79.Size = New System.Drawing.Size(26, 20)
		Me.Label79.TabIndex = 0
		Me.Label79.Text = "（第"
		Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label80
		'
		Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label80.Location = New System.Drawing.Point(32, 1672)
		Me.Label80.Name = "Label80"
		Me.Label80.Size = New System.Drawing.Size(208, 20)
		Me.Label80.TabIndex = 0
		Me.Label80.Text = "【9.特定工程工事終了予定年月日】"
		Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox7
		'
		Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox7.Location = New System.Drawing.Point(32, 1664)
		Me.PictureBox7.Name = "PictureBox7"
		Me.PictureBox7.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox7.TabIndex = 2377
		Me.PictureBox7.TabStop = False
		'
		'Label81
		'
		Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label81.Location = New System.Drawing.Point(400, 1640)
		Me.Label81.Name = "Label81"
		Me.Label81.Size = New System.Drawing.Size(16, 20)
		Me.Label81.TabIndex = 0
		Me.Label81.Text = "日"
		Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label82
		'
		Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label82.Location = New System.Drawing.Point(354, 1640)
		Me.Label82.Name = "Label82"
		Me.Label82.Size = New System.Drawing.Size(16, 20)
		Me.Label82.TabIndex = 0
		Me.Label82.Text = "月"
		Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label83
		'
		Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label83.Location = New System.Drawing.Point(308, 1640)
		Me.Label83.Name = "Label83"
		Me.Label83.Size = New System.Drawing.Size(16, 20)
		Me.Label83.TabIndex = 0
		Me.Label83.Text = "年"
		Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label84
		'
		Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label84.Location = New System.Drawing.Point(32, 1640)
		Me.Label84.Name = "Label84"
		Me.Label84.Size = New System.Drawing.Size(152, 20)
		Me.Label84.TabIndex = 0
		Me.Label84.Text = "【8.工事完了予定年月日】"
		Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox8
		'
		Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox8.Location = New System.Drawing.Point(32, 1632)
		Me.PictureBox8.Name = "PictureBox8"
		Me.PictureBox8.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox8.TabIndex = 2376
		Me.PictureBox8.TabStop = False
		'
		'Label85
		'
		Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label85.Location = New System.Drawing.Point(400, 1608)
		Me.Label85.Name = "Label85"
		Me.Label85.Size = New System.Drawing.Size(16, 20)
		Me.Label85.TabIndex = 0
		Me.Label85.Text = "日"
		Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label86
		'
		Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label86.Location = New System.Drawing.Point(354, 1608)
		Me.Label86.Name = "Label86"
		Me.Label86.Size = New System.Drawing.Size(16, 20)
		Me.Label86.TabIndex = 0
		Me.Label86.Text = "月"
		Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label87
		'
		Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label87.Location = New System.Drawing.Point(308, 1608)
		Me.Label87.Name = "Label87"
		Me.Label87.Size = New System.Drawing.Size(16, 20)
		Me.Label87.TabIndex = 0
		Me.Label87.Text = "年"
		Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label88
		'
		Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label88.Location = New System.Drawing.Point(32, 1608)
		Me.Label88.Name = "Label88"
		Me.Label88.Size = New System.Drawing.Size(152, 20)
		Me.Label88.TabIndex = 0
		Me.Label88.Text = "【7.工事着手予定年月日】"
		Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox9
		'
		Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox9.Location = New System.Drawing.Point(32, 1772)
		Me.PictureBox9.Name = "PictureBox9"
		Me.PictureBox9.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox9.TabIndex = 2375
		Me.PictureBox9.TabStop = False
		'
		'Label89
		'
		Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label89.Location = New System.Drawing.Point(32, 1748)
		Me.Label89.Name = "Label89"
		Me.Label89.Size = New System.Drawing.Size(80, 20)
		Me.Label89.TabIndex = 0
		Me.Label89.Text = "【10.許可等】"
		Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox10
		'
		Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox10.Location = New System.Drawing.Point(32, 1600)
		Me.PictureBox10.Name = "PictureBox10"
		Me.PictureBox10.Size = New System.Drawing.Size(588, 1)
		Me.PictureBox10.TabIndex = 2374
		Me.PictureBox10.TabStop = False
		'
		'Number2087
		'
		Me.Number2087.BackColor = System.Drawing.Color.LightCyan
		Me.Number2087.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Number2087.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView14_1, "StructureHeight"))
		Me.Number2087.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
		Me.Number2087.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number2087.Format = New GrapeCity.Win.Input.NumberFormat("##,##0", "", "", "-", "", "", "")
		Me.Number2087.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.Number2087.Location = New System.Drawing.Point(208, 1476)
		Me.Number2087.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
		Me.Number2087.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.Number2087.Name = "Number2087"
		Me.Number2087.Size = New System.Drawing.Size(64, 20)
		Me.Number2087.TabIndex = 2087
		Me.Number2087.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number2087.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.Number2087.Value = Nothing
		'
		'TextBox2092
		'
		Me.TextBox2092.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2092.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2092.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "StructureConst2"))
		Me.TextBox2092.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2092.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2092.Location = New System.Drawing.Point(442, 1496)
		Me.TextBox2092.MaxLength = 10
		Me.TextBox2092.Name = "TextBox2092"
		Me.TextBox2092.Size = New System.Drawing.Size(104, 20)
		Me.TextBox2092.TabIndex = 2092
		Me.TextBox2092.Text = ""
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.Location = New System.Drawing.Point(550, 1496)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(8, 20)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "）"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'CheckBox2091
		'
		Me.CheckBox2091.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox2091.Location = New System.Drawing.Point(376, 1496)
		Me.CheckBox2091.Name = "CheckBox2091"
		Me.CheckBox2091.Size = New System.Drawing.Size(66, 20)
		Me.CheckBox2091.TabIndex = 2091
		Me.CheckBox2091.TabStop = False
		Me.CheckBox2091.Text = "その他 ("
		'
		'CheckBox2090
		'
		Me.CheckBox2090.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox2090.Location = New System.Drawing.Point(320, 1496)
		Me.CheckBox2090.Name = "CheckBox2090"
		Me.CheckBox2090.Size = New System.Drawing.Size(56, 20)
		Me.CheckBox2090.TabIndex = 2090
		Me.CheckBox2090.TabStop = False
		Me.CheckBox2090.Text = "改築"
		'
		'CheckBox2089
		'
		Me.CheckBox2089.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox2089.Location = New System.Drawing.Point(264, 1496)
		Me.CheckBox2089.Name = "CheckBox2089"
		Me.CheckBox2089.Size = New System.Drawing.Size(56, 20)
		Me.CheckBox2089.TabIndex = 2089
		Me.CheckBox2089.TabStop = False
		Me.CheckBox2089.Text = "増築"
		'
		'CheckBox2088
		'
		Me.CheckBox2088.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CheckBox2088.Location = New System.Drawing.Point(208, 1496)
		Me.CheckBox2088.Name = "CheckBox2088"
		Me.CheckBox2088.Size = New System.Drawing.Size(56, 20)
		Me.CheckBox2088.TabIndex = 2088
		Me.CheckBox2088.TabStop = False
		Me.CheckBox2088.Text = "新築"
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label2.Location = New System.Drawing.Point(56, 1496)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(88, 20)
		Me.Label2.TabIndex = 0
		Me.Label2.Text = "【ﾊ.工事種別】"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label5
		'
		Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label5.Location = New System.Drawing.Point(56, 1476)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(80, 20)
		Me.Label5.TabIndex = 0
		Me.Label5.Text = "【ﾛ.高　　さ】"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox2085
		'
		Me.TextBox2085.BackColor = System.Drawing.Color.White
		Me.TextBox2085.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2085.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "StructureClass"))
		Me.TextBox2085.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2085.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox2085.Location = New System.Drawing.Point(208, 1456)
		Me.TextBox2085.MaxLength = 5
		Me.TextBox2085.Name = "TextBox2085"
		Me.TextBox2085.ReadOnly = True
		Me.TextBox2085.Size = New System.Drawing.Size(64, 20)
		Me.TextBox2085.TabIndex = 2085
		Me.TextBox2085.Text = ""
		Me.TextBox2085.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label51
		'
		Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label51.Location = New System.Drawing.Point(276, 1456)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(8, 20)
		Me.Label51.TabIndex = 0
		Me.Label51.Text = "）"
		Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ComboBox2086
		'
		Me.ComboBox2086.BackColor = System.Drawing.Color.PaleGreen
		Me.ComboBox2086.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox2086.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "StructureClassName"))
		Me.ComboBox2086.ImeMode = System.Windows.Forms.ImeMode.On
		Me.ComboBox2086.Location = New System.Drawing.Point(296, 1456)
		Me.ComboBox2086.MaxLength = 22
		Me.ComboBox2086.Name = "ComboBox2086"
		Me.ComboBox2086.Size = New System.Drawing.Size(232, 21)
		Me.ComboBox2086.TabIndex = 2086
		'
		'Label52
		'
		Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label52.Location = New System.Drawing.Point(168, 1456)
		Me.Label52.Name = "Label52"
		Me.Label52.Size = New System.Drawing.Size(40, 20)
		Me.Label52.TabIndex = 0
		Me.Label52.Text = "（区分"
		Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label55
		'
		Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label55.Location = New System.Drawing.Point(56, 1456)
		Me.Label55.Name = "Label55"
		Me.Label55.Size = New System.Drawing.Size(80, 20)
		Me.Label55.TabIndex = 0
		Me.Label55.Text = "【ｲ.用　　途】"
		Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox2082
		'
		Me.TextBox2082.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2082.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2082.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SiteAddress22"))
		Me.TextBox2082.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2082.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2082.Location = New System.Drawing.Point(296, 1360)
		Me.TextBox2082.MaxLength = 50
		Me.TextBox2082.Name = "TextBox2082"
		Me.TextBox2082.Size = New System.Drawing.Size(312, 20)
		Me.TextBox2082.TabIndex = 2082
		Me.TextBox2082.Text = ""
		'
		'Button2310
		'
		Me.Button2310.BackColor = System.Drawing.Color.Silver
		Me.Button2310.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button2310.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button2310.Location = New System.Drawing.Point(168, 1360)
		Me.Button2310.Name = "Button2310"
		Me.Button2310.Size = New System.Drawing.Size(40, 20)
		Me.Button2310.TabIndex = 2310
		Me.Button2310.TabStop = False
		Me.Button2310.Text = "選択"
		'
		'ComboBox2081
		'
		Me.ComboBox2081.BackColor = System.Drawing.Color.PaleGreen
		Me.ComboBox2081.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox2081.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SiteAddress21"))
		Me.ComboBox2081.ImeMode = System.Windows.Forms.ImeMode.On
		Me.ComboBox2081.Location = New System.Drawing.Point(208, 1360)
		Me.ComboBox2081.MaxLength = 4
		Me.ComboBox2081.Name = "ComboBox2081"
		Me.ComboBox2081.Size = New System.Drawing.Size(80, 21)
		Me.ComboBox2081.TabIndex = 2081
		'
		'TextBox2099
		'
		Me.TextBox2099.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2099.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2099.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "StructureOther"))
		Me.TextBox2099.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2099.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2099.Location = New System.Drawing.Point(208, 1576)
		Me.TextBox2099.MaxLength = 30
		Me.TextBox2099.Name = "TextBox2099"
		Me.TextBox2099.Size = New System.Drawing.Size(280, 20)
		Me.TextBox2099.TabIndex = 2099
		Me.TextBox2099.Text = ""
		'
		'TextBox2080
		'
		Me.TextBox2080.BackColor = System.Drawing.Color.LightCyan
		Me.TextBox2080.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2080.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SiteAddress12"))
		Me.TextBox2080.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2080.ImeMode = System.Windows.Forms.ImeMode.On
		Me.TextBox2080.Location = New System.Drawing.Point(296, 1340)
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
		'Label56
		'
		Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label56.Location = New System.Drawing.Point(56, 1576)
		Me.Label56.Name = "Label56"
		Me.Label56.Size = New System.Drawing.Size(136, 20)
		Me.Label56.TabIndex = 0
		Me.Label56.Text = "【ﾍ.その他必要な事項】"
		Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label59
		'
		Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label59.Location = New System.Drawing.Point(32, 1432)
		Me.Label59.Name = "Label59"
		Me.Label59.Size = New System.Drawing.Size(112, 20)
		Me.Label59.TabIndex = 0
		Me.Label59.Text = "【6.工作物の概要】"
		Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ComboBox2079
		'
		Me.ComboBox2079.BackColor = System.Drawing.Color.PaleGreen
		Me.ComboBox2079.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox2079.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "SiteAddress11"))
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
		Me.Label60.Location = New System.Drawing.Point(56, 1360)
		Me.Label60.Name = "Label60"
		Me.Label60.Size = New System.Drawing.Size(88, 20)
		Me.Label60.TabIndex = 0
		Me.Label60.Text = "【ﾛ.住居表示】"
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label61
		'
		Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label61.Location = New System.Drawing.Point(56, 1340)
		Me.Label61.Name = "Label61"
		Me.Label61.Size = New System.Drawing.Size(88, 20)
		Me.Label61.TabIndex = 0
		Me.Label61.Text = "【ｲ.地名地番】"
		Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label62
		'
		Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label62.Location = New System.Drawing.Point(32, 1316)
		Me.Label62.Name = "Label62"
		Me.Label62.Size = New System.Drawing.Size(96, 20)
		Me.Label62.TabIndex = 0
		Me.Label62.Text = "【5.敷地の位置】"
		Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
		Me.Label2000_1idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14_1, "HousingID"))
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
		Me.Label2000idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView14, "HousingID"))
		Me.Label2000idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label2000idx.ForeColor = System.Drawing.Color.PapayaWhip
		Me.Label2000idx.Location = New System.Drawing.Point(32, 8)
		Me.Label2000idx.Name = "Label2000idx"
		Me.Label2000idx.Size = New System.Drawing.Size(24, 13)
		Me.Label2000idx.TabIndex = 0
		Me.Label2000idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DataView14
		'
		Me.DataView14.Table = Me.dsShinseikun.Table14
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
	End Sub
End Class
