Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'TextBox2069
        '
        Me.TextBox2069.MaxLength = 15
        Me.TextBox2069.Name = "TextBox2069"
        Me.TextBox2069.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2069.TabIndex = 2069
        Me.TextBox2069.Text = ""
        '
        'ComboBox2067
        '
        Me.ComboBox2067.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2067.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2067.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer4Address1"))
        Me.ComboBox2067.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2067.Location = New System.Drawing.Point(208, 1088)
        Me.ComboBox2067.MaxLength = 4
        Me.ComboBox2067.Name = "ComboBox2067"
        Me.ComboBox2067.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2067.TabIndex = 2067
        '
        'Mask2053
        '
        Me.Mask2053.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2053.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2053.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Mail"))
        Me.Mask2053.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2053.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2053.Location = New System.Drawing.Point(208, 872)
        Me.Mask2053.Name = "Mask2053"
        Me.Mask2053.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2053.Size = New System.Drawing.Size(72, 20)
        Me.Mask2053.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2053.TabIndex = 2053
        Me.Mask2053.Value = ""
        '
        'TextBox2055
        '
        Me.TextBox2055.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2055.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2055.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Address2"))
        Me.TextBox2055.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2055.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2055.Location = New System.Drawing.Point(304, 892)
        Me.TextBox2055.MaxLength = 50
        Me.TextBox2055.Name = "TextBox2055"
        Me.TextBox2055.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2055.TabIndex = 2055
        Me.TextBox2055.Text = ""
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(596, 832)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 20)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "号"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2051
        '
        Me.TextBox2051.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2051.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2051.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Num2"))
        Me.TextBox2051.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2051.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2051.Location = New System.Drawing.Point(512, 832)
        Me.TextBox2051.MaxLength = 10
        Me.TextBox2051.Name = "TextBox2051"
        Me.TextBox2051.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2051.TabIndex = 2051
        Me.TextBox2051.Text = ""
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(440, 832)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 20)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "知事登録第"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(268, 832)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "建築士事務所"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2048
        '
        Me.TextBox2048.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2048.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2048.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Name"))
        Me.TextBox2048.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2048.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2048.Location = New System.Drawing.Point(208, 812)
        Me.TextBox2048.MaxLength = 10
        Me.TextBox2048.Name = "TextBox2048"
        Me.TextBox2048.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2048.TabIndex = 2048
        Me.TextBox2048.Text = ""
        '
        'TextBox2047
        '
        Me.TextBox2047.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2047.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2047.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Num1"))
        Me.TextBox2047.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2047.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2047.Location = New System.Drawing.Point(512, 792)
        Me.TextBox2047.MaxLength = 10
        Me.TextBox2047.Name = "TextBox2047"
        Me.TextBox2047.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2047.TabIndex = 2047
        Me.TextBox2047.Text = ""
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(466, 792)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "登録第"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(268, 792)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 20)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "建築士"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(32, 956)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox3.TabIndex = 368
        Me.PictureBox3.TabStop = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(56, 832)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(128, 20)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "【ﾊ.建築士事務所名】"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(56, 912)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 20)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "【ﾍ.電話番号】"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(56, 892)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 20)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "【ﾎ.所在地】"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(56, 872)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 20)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "【ﾆ.郵便番号】"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(56, 812)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 20)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "【ﾛ.氏　　名】"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(56, 792)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 20)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "【ｲ.資　　格】"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2052
        '
        Me.TextBox2052.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2052.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2052.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3OfficeName"))
        Me.TextBox2052.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2052.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2052.Location = New System.Drawing.Point(208, 852)
        Me.TextBox2052.MaxLength = 30
        Me.TextBox2052.Name = "TextBox2052"
        Me.TextBox2052.Size = New System.Drawing.Size(408, 20)
        Me.TextBox2052.TabIndex = 2052
        Me.TextBox2052.Text = ""
        '
        'ComboBox2050
        '
        Me.ComboBox2050.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2050.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2050.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Regist2"))
        Me.ComboBox2050.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2050.Location = New System.Drawing.Point(360, 832)
        Me.ComboBox2050.MaxLength = 4
        Me.ComboBox2050.Name = "ComboBox2050"
        Me.ComboBox2050.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2050.TabIndex = 2050
        '
        'ComboBox2046
        '
        Me.ComboBox2046.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2046.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2046.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Regist1"))
        Me.ComboBox2046.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2046.Location = New System.Drawing.Point(360, 792)
        Me.ComboBox2046.MaxLength = 6
        Me.ComboBox2046.Name = "ComboBox2046"
        Me.ComboBox2046.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2046.TabIndex = 2046
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(596, 792)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 20)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "号"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2049
        '
        Me.ComboBox2049.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2049.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2049.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Office"))
        Me.ComboBox2049.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2049.Location = New System.Drawing.Point(208, 832)
        Me.ComboBox2049.MaxLength = 2
        Me.ComboBox2049.Name = "ComboBox2049"
        Me.ComboBox2049.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2049.TabIndex = 2049
        '
        'TextBox2057
        '
        Me.TextBox2057.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2057.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2057.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Books"))
        Me.TextBox2057.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2057.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2057.Location = New System.Drawing.Point(208, 932)
        Me.TextBox2057.MaxLength = 40
        Me.TextBox2057.Name = "TextBox2057"
        Me.TextBox2057.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2057.TabIndex = 2057
        Me.TextBox2057.Text = ""
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(56, 932)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(128, 20)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "【ﾄ.作成した設計図書】"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2045
        '
        Me.ComboBox2045.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2045.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2045.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Quolification"))
        Me.ComboBox2045.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2045.Location = New System.Drawing.Point(208, 792)
        Me.ComboBox2045.MaxLength = 2
        Me.ComboBox2045.Name = "ComboBox2045"
        Me.ComboBox2045.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2045.TabIndex = 2045
        '
        'TextBox2056
        '
        Me.TextBox2056.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2056.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2056.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Tel"))
        Me.TextBox2056.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2056.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2056.Location = New System.Drawing.Point(208, 912)
        Me.TextBox2056.MaxLength = 15
        Me.TextBox2056.Name = "TextBox2056"
        Me.TextBox2056.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2056.TabIndex = 2056
        Me.TextBox2056.Text = ""
        '
        'ComboBox2054
        '
        Me.ComboBox2054.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2054.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2054.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer3Address1"))
        Me.ComboBox2054.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2054.Location = New System.Drawing.Point(208, 892)
        Me.ComboBox2054.MaxLength = 4
        Me.ComboBox2054.Name = "ComboBox2054"
        Me.ComboBox2054.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2054.TabIndex = 2054
        '
        'Mask2040
        '
        Me.Mask2040.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2040.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2040.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Mail"))
        Me.Mask2040.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2040.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2040.Location = New System.Drawing.Point(208, 676)
        Me.Mask2040.Name = "Mask2040"
        Me.Mask2040.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2040.Size = New System.Drawing.Size(72, 20)
        Me.Mask2040.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2040.TabIndex = 2040
        Me.Mask2040.Value = ""
        '
        'TextBox2031
        '
        Me.TextBox2031.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2031.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2031.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Books"))
        Me.TextBox2031.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2031.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2031.Location = New System.Drawing.Point(208, 540)
        Me.TextBox2031.MaxLength = 40
        Me.TextBox2031.Name = "TextBox2031"
        Me.TextBox2031.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2031.TabIndex = 2031
        Me.TextBox2031.Text = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(56, 540)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "【ﾄ.作成した設計図書】"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 376)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "(代表となる設計者) "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask2075
        '
        Me.Mask2075.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2075.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2075.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ConstMail"))
        Me.Mask2075.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2075.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2075.Location = New System.Drawing.Point(208, 1244)
        Me.Mask2075.Name = "Mask2075"
        Me.Mask2075.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2075.Size = New System.Drawing.Size(72, 20)
        Me.Mask2075.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2075.TabIndex = 2075
        Me.Mask2075.Value = ""
        '
        'Mask2027
        '
        Me.Mask2027.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2027.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2027.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Mail"))
        Me.Mask2027.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2027.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2027.Location = New System.Drawing.Point(208, 480)
        Me.Mask2027.Name = "Mask2027"
        Me.Mask2027.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2027.Size = New System.Drawing.Size(72, 20)
        Me.Mask2027.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2027.TabIndex = 2027
        Me.Mask2027.Value = ""
        '
        'Mask2015
        '
        Me.Mask2015.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2015.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2015.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreMail"))
        Me.Mask2015.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2015.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2015.Location = New System.Drawing.Point(208, 284)
        Me.Mask2015.Name = "Mask2015"
        Me.Mask2015.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2015.Size = New System.Drawing.Size(72, 20)
        Me.Mask2015.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2015.TabIndex = 2015
        Me.Mask2015.Value = ""
        '
        'Mask2003
        '
        Me.Mask2003.BackColor = System.Drawing.Color.LightCyan
        Me.Mask2003.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "OwnerMail"))
        Me.Mask2003.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2003.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2003.Location = New System.Drawing.Point(208, 108)
        Me.Mask2003.Name = "Mask2003"
        Me.Mask2003.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2003.Size = New System.Drawing.Size(72, 20)
        Me.Mask2003.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Mask2003.TabIndex = 2003
        Me.Mask2003.Value = ""
        '
        'Edit2001
        '
        Me.Edit2001.BackColor = System.Drawing.Color.LightCyan
        Me.Edit2001.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Edit2001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "OwnerName"))
        Me.Edit2001.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit2001.Location = New System.Drawing.Point(208, 68)
        Me.Edit2001.MaxLength = 32
        Me.Edit2001.Name = "Edit2001"
        Me.Edit2001.Size = New System.Drawing.Size(320, 20)
        Me.Edit2001.TabIndex = 2001
        '
        'ListBox2241
        '
        Me.ListBox2241.ContextMenu = Me.ContextMenu2
        Me.ListBox2241.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2241.DataSource = Me.dsShinsei
        Me.ListBox2241.DisplayMember = "ShareTBL4.Name"
        Me.ListBox2241.Location = New System.Drawing.Point(640, 1164)
        Me.ListBox2241.Name = "ListBox2241"
        Me.ListBox2241.Size = New System.Drawing.Size(136, 134)
        Me.ListBox2241.TabIndex = 0
        Me.ListBox2241.TabStop = False
        Me.ListBox2241.Visible = False
        '
        'ListBox2211
        '
        Me.ListBox2211.ContextMenu = Me.ContextMenu2
        Me.ListBox2211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2211.DataSource = Me.dsShinsei
        Me.ListBox2211.DisplayMember = "ShareTBL2.Name"
        Me.ListBox2211.Location = New System.Drawing.Point(640, 348)
        Me.ListBox2211.Name = "ListBox2211"
        Me.ListBox2211.Size = New System.Drawing.Size(136, 134)
        Me.ListBox2211.TabIndex = 0
        Me.ListBox2211.TabStop = False
        Me.ListBox2211.Visible = False
        '
        'ListBox2201
        '
        Me.ListBox2201.ContextMenu = Me.ContextMenu2
        Me.ListBox2201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2201.DataSource = Me.dsShinsei
        Me.ListBox2201.DisplayMember = "ShareTBL1.Name"
        Me.ListBox2201.Location = New System.Drawing.Point(640, 46)
        Me.ListBox2201.Name = "ListBox2201"
        Me.ListBox2201.Size = New System.Drawing.Size(320, 134)
        Me.ListBox2201.TabIndex = 0
        Me.ListBox2201.TabStop = False
        Me.ListBox2201.Visible = False
        '
        'Button2308
        '
        Me.Button2308.BackColor = System.Drawing.Color.Silver
        Me.Button2308.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2308.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2308.Location = New System.Drawing.Point(248, 1160)
        Me.Button2308.Name = "Button2308"
        Me.Button2308.Size = New System.Drawing.Size(40, 20)
        Me.Button2308.TabIndex = 2308
        Me.Button2308.TabStop = False
        Me.Button2308.Text = "未定"
        '
        'TextBox2078
        '
        Me.TextBox2078.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2078.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2078.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ConstTel"))
        Me.TextBox2078.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2078.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2078.Location = New System.Drawing.Point(208, 1284)
        Me.TextBox2078.MaxLength = 15
        Me.TextBox2078.Name = "TextBox2078"
        Me.TextBox2078.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2078.TabIndex = 2078
        Me.TextBox2078.Text = ""
        '
        'TextBox2074
        '
        Me.TextBox2074.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2074.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2074.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ConstOfficeName"))
        Me.TextBox2074.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2074.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2074.Location = New System.Drawing.Point(208, 1224)
        Me.TextBox2074.MaxLength = 30
        Me.TextBox2074.Name = "TextBox2074"
        Me.TextBox2074.Size = New System.Drawing.Size(408, 20)
        Me.TextBox2074.TabIndex = 2074
        Me.TextBox2074.Text = ""
        '
        'TextBox2030
        '
        Me.TextBox2030.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2030.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2030.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Tel"))
        Me.TextBox2030.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2030.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2030.Location = New System.Drawing.Point(208, 520)
        Me.TextBox2030.MaxLength = 15
        Me.TextBox2030.Name = "TextBox2030"
        Me.TextBox2030.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2030.TabIndex = 2030
        Me.TextBox2030.Text = ""
        '
        'TextBox2026
        '
        Me.TextBox2026.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2026.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2026.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1OfficeName"))
        Me.TextBox2026.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2026.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2026.Location = New System.Drawing.Point(208, 460)
        Me.TextBox2026.MaxLength = 30
        Me.TextBox2026.Name = "TextBox2026"
        Me.TextBox2026.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2026.TabIndex = 2026
        Me.TextBox2026.Text = ""
        '
        'TextBox2022
        '
        Me.TextBox2022.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2022.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2022.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Name"))
        Me.TextBox2022.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2022.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2022.Location = New System.Drawing.Point(208, 420)
        Me.TextBox2022.MaxLength = 10
        Me.TextBox2022.Name = "TextBox2022"
        Me.TextBox2022.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2022.TabIndex = 2022
        Me.TextBox2022.Text = ""
        '
        'TextBox2018
        '
        Me.TextBox2018.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2018.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2018.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreTel"))
        Me.TextBox2018.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2018.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2018.Location = New System.Drawing.Point(208, 324)
        Me.TextBox2018.MaxLength = 15
        Me.TextBox2018.Name = "TextBox2018"
        Me.TextBox2018.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2018.TabIndex = 2018
        Me.TextBox2018.Text = ""
        '
        'TextBox2014
        '
        Me.TextBox2014.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2014.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2014.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreOfficeName"))
        Me.TextBox2014.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2014.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2014.Location = New System.Drawing.Point(208, 264)
        Me.TextBox2014.MaxLength = 30
        Me.TextBox2014.Name = "TextBox2014"
        Me.TextBox2014.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2014.TabIndex = 2014
        Me.TextBox2014.Text = ""
        '
        'TextBox2010
        '
        Me.TextBox2010.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2010.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2010.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreName"))
        Me.TextBox2010.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2010.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2010.Location = New System.Drawing.Point(208, 224)
        Me.TextBox2010.MaxLength = 10
        Me.TextBox2010.Name = "TextBox2010"
        Me.TextBox2010.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2010.TabIndex = 2010
        Me.TextBox2010.Text = ""
        '
        'TextBox2006
        '
        Me.TextBox2006.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2006.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2006.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "OwnerTel"))
        Me.TextBox2006.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2006.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2006.Location = New System.Drawing.Point(208, 148)
        Me.TextBox2006.MaxLength = 15
        Me.TextBox2006.Name = "TextBox2006"
        Me.TextBox2006.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2006.TabIndex = 2006
        Me.TextBox2006.Text = ""
        '
        'ComboBox2072
        '
        Me.ComboBox2072.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2072.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2072.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65_1, "ConstRegist"))
        Me.ComboBox2072.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2072.Location = New System.Drawing.Point(328, 1204)
        Me.ComboBox2072.MaxLength = 6
        Me.ComboBox2072.Name = "ComboBox2072"
        Me.ComboBox2072.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2072.TabIndex = 2072
        '
        'ComboBox2024
        '
        Me.ComboBox2024.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2024.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2024.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Regist2"))
        Me.ComboBox2024.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2024.Location = New System.Drawing.Point(360, 440)
        Me.ComboBox2024.MaxLength = 4
        Me.ComboBox2024.Name = "ComboBox2024"
        Me.ComboBox2024.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2024.TabIndex = 2024
        '
        'ComboBox2012
        '
        Me.ComboBox2012.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2012.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2012.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreRegist2"))
        Me.ComboBox2012.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2012.Location = New System.Drawing.Point(360, 244)
        Me.ComboBox2012.MaxLength = 4
        Me.ComboBox2012.Name = "ComboBox2012"
        Me.ComboBox2012.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2012.TabIndex = 2012
        '
        'ComboBox2020
        '
        Me.ComboBox2020.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2020.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2020.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Regist1"))
        Me.ComboBox2020.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2020.Location = New System.Drawing.Point(360, 400)
        Me.ComboBox2020.MaxLength = 6
        Me.ComboBox2020.Name = "ComboBox2020"
        Me.ComboBox2020.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2020.TabIndex = 2020
        '
        'ComboBox2008
        '
        Me.ComboBox2008.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2008.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2008.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "RepreRegist1"))
        Me.ComboBox2008.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2008.Location = New System.Drawing.Point(360, 204)
        Me.ComboBox2008.MaxLength = 6
        Me.ComboBox2008.Name = "ComboBox2008"
        Me.ComboBox2008.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2008.TabIndex = 2008
        '
        'ComboBox2023
        '
        Me.ComboBox2023.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2023.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2023.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer1Office"))
        Me.ComboBox2023.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2023.Location = New System.Drawing.Point(208, 440)
        Me.ComboBox2023.MaxLength = 2
        Me.ComboBox2023.Name = "ComboBox2023"
        Me.ComboBox2023.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2023.TabIndex = 2023
        '
        'ComboBox2011
        '
        Me.ComboBox2011.BackColor = System.Drawing.Color.PaleGreen
    End Sub

End Class
