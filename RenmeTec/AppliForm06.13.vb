Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.Label3045.Location = New System.Drawing.Point(8, 656)
        Me.Label3045.Name = "Label3045"
        Me.Label3045.Size = New System.Drawing.Size(16, 13)
        Me.Label3045.TabIndex = 0
        Me.Label3045.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label3011.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "Fire"))
        Me.Label3011.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3011.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3011.Location = New System.Drawing.Point(8, 208)
        Me.Label3011.Name = "Label3011"
        Me.Label3011.Size = New System.Drawing.Size(16, 13)
        Me.Label3011.TabIndex = 0
        Me.Label3011.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label3005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "CityPlan"))
        Me.Label3005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3005.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3005.Location = New System.Drawing.Point(8, 136)
        Me.Label3005.Name = "Label3005"
        Me.Label3005.Size = New System.Drawing.Size(16, 13)
        Me.Label3005.TabIndex = 0
        Me.Label3005.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.CheckBox3005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3005.Location = New System.Drawing.Point(48, 152)
        Me.CheckBox3005.Name = "CheckBox3005"
        Me.CheckBox3005.Size = New System.Drawing.Size(144, 20)
        Me.CheckBox3005.TabIndex = 3005
        Me.CheckBox3005.TabStop = False
        Me.CheckBox3005.Text = "都市計画区域内　　（"

        Me.ComboBox3082.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3082.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3082.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "BuildingStructure2"))
        Me.ComboBox3082.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3082.Location = New System.Drawing.Point(436, 1124)
        Me.ComboBox3082.MaxLength = 13
        Me.ComboBox3082.Name = "ComboBox3082"
        Me.ComboBox3082.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox3082.TabIndex = 3082

        Me.ComboBox3106.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3106.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate03Num"))
        Me.ComboBox3106.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox3106.Location = New System.Drawing.Point(80, 1380)
        Me.ComboBox3106.MaxLength = 2
        Me.ComboBox3106.Name = "ComboBox3106"
        Me.ComboBox3106.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox3106.TabIndex = 3106

        Me.ComboBox3101.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3101.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate02Num"))
        Me.ComboBox3101.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox3101.Location = New System.Drawing.Point(80, 1360)
        Me.ComboBox3101.MaxLength = 2
        Me.ComboBox3101.Name = "ComboBox3101"
        Me.ComboBox3101.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox3101.TabIndex = 3101

        Me.ComboBox3096.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3096.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3096.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate01Num"))
        Me.ComboBox3096.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox3096.Location = New System.Drawing.Point(80, 1340)
        Me.ComboBox3096.MaxLength = 2
        Me.ComboBox3096.Name = "ComboBox3096"
        Me.ComboBox3096.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox3096.TabIndex = 3096

        Me.ComboBox3029.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3029.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3029.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SiteAreaUse04"))
        Me.ComboBox3029.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3029.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3029.Location = New System.Drawing.Point(526, 408)
        Me.ComboBox3029.MaxLength = 6
        Me.ComboBox3029.Name = "ComboBox3029"
        Me.ComboBox3029.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox3029.TabIndex = 3029

        Me.ComboBox3028.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3028.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3028.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SiteAreaUse03"))
        Me.ComboBox3028.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3028.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3028.Location = New System.Drawing.Point(408, 408)
        Me.ComboBox3028.MaxLength = 6
        Me.ComboBox3028.Name = "ComboBox3028"
        Me.ComboBox3028.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox3028.TabIndex = 3028

        Me.ComboBox3027.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3027.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3027.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SiteAreaUse02"))
        Me.ComboBox3027.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3027.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3027.Location = New System.Drawing.Point(290, 408)
        Me.ComboBox3027.MaxLength = 6
        Me.ComboBox3027.Name = "ComboBox3027"
        Me.ComboBox3027.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox3027.TabIndex = 3027

        Me.ComboBox3026.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3026.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3026.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SiteAreaUse01"))
        Me.ComboBox3026.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3026.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3026.Location = New System.Drawing.Point(174, 408)
        Me.ComboBox3026.MaxLength = 6
        Me.ComboBox3026.Name = "ComboBox3026"
        Me.ComboBox3026.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox3026.TabIndex = 3026

        Me.Label594.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label594.Location = New System.Drawing.Point(306, 940)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(14, 20)
        Me.Label594.TabIndex = 0
        Me.Label594.Text = "％"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label593.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label593.Location = New System.Drawing.Point(306, 920)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(16, 20)
        Me.Label593.TabIndex = 0
        Me.Label593.Text = "㎡"
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label592.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label592.Location = New System.Drawing.Point(324, 1012)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(20, 20)
        Me.Label592.TabIndex = 0
        Me.Label592.Text = "棟"
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label591.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label591.Location = New System.Drawing.Point(324, 992)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(20, 20)
        Me.Label591.TabIndex = 0
        Me.Label591.Text = "棟"
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label588.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label588.Location = New System.Drawing.Point(266, 748)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(14, 20)
        Me.Label588.TabIndex = 0
        Me.Label588.Text = "％"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(348, 528)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 20)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "㎡"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label589.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label589.Location = New System.Drawing.Point(348, 508)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(16, 20)
        Me.Label589.TabIndex = 0
        Me.Label589.Text = "㎡"
        Me.Label589.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Button3005.BackColor = System.Drawing.Color.Silver
        Me.Button3005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3005.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3005.Location = New System.Drawing.Point(576, 1124)
        Me.Button3005.Name = "Button3005"
        Me.Button3005.Size = New System.Drawing.Size(40, 20)
        Me.Button3005.TabIndex = 0
        Me.Button3005.TabStop = False
        Me.Button3005.Text = "選択"

        Me.ComboBox3044.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3044.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3044.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "MainUseName"))
        Me.ComboBox3044.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3044.Location = New System.Drawing.Point(256, 620)
        Me.ComboBox3044.MaxLength = 19
        Me.ComboBox3044.Name = "ComboBox3044"
        Me.ComboBox3044.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox3044.TabIndex = 3044

        Me.TextBox3043.BackColor = System.Drawing.Color.White
        Me.TextBox3043.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3043.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "MainUseClass"))
        Me.TextBox3043.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3043.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3043.Location = New System.Drawing.Point(184, 620)
        Me.TextBox3043.MaxLength = 5
        Me.TextBox3043.Name = "TextBox3043"
        Me.TextBox3043.ReadOnly = True
        Me.TextBox3043.Size = New System.Drawing.Size(48, 20)
        Me.TextBox3043.TabIndex = 0
        Me.TextBox3043.TabStop = False
        Me.TextBox3043.Text = ""
        Me.TextBox3043.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.ComboBox3003.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3003.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3003.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "Address0201"))
        Me.ComboBox3003.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3003.Location = New System.Drawing.Point(208, 96)
        Me.ComboBox3003.MaxLength = 4
        Me.ComboBox3003.Name = "ComboBox3003"
        Me.ComboBox3003.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox3003.TabIndex = 3003

        Me.ComboBox3001.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3001.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3001.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "Address0101"))
        Me.ComboBox3001.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3001.Location = New System.Drawing.Point(208, 64)
        Me.ComboBox3001.MaxLength = 4
        Me.ComboBox3001.Name = "ComboBox3001"
        Me.ComboBox3001.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox3001.TabIndex = 3001

        Me.Button3014.BackColor = System.Drawing.Color.Silver
        Me.Button3014.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3014.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3014.Location = New System.Drawing.Point(584, 1380)
        Me.Button3014.Name = "Button3014"
        Me.Button3014.Size = New System.Drawing.Size(40, 20)
        Me.Button3014.TabIndex = 0
        Me.Button3014.TabStop = False
        Me.Button3014.Text = "選択"

        Me.Button3012.BackColor = System.Drawing.Color.Silver
        Me.Button3012.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3012.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3012.Location = New System.Drawing.Point(584, 1360)
        Me.Button3012.Name = "Button3012"
        Me.Button3012.Size = New System.Drawing.Size(40, 20)
        Me.Button3012.TabIndex = 0
        Me.Button3012.TabStop = False
        Me.Button3012.Text = "選択"

        Me.Button3010.BackColor = System.Drawing.Color.Silver
        Me.Button3010.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3010.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3010.Location = New System.Drawing.Point(584, 1340)
        Me.Button3010.Name = "Button3010"
        Me.Button3010.Size = New System.Drawing.Size(40, 20)
        Me.Button3010.TabIndex = 0
        Me.Button3010.TabStop = False
        Me.Button3010.Text = "選択"

        Me.Button3006.BackColor = System.Drawing.Color.Silver
        Me.Button3006.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3006.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3006.Location = New System.Drawing.Point(176, 1212)
        Me.Button3006.Name = "Button3006"
        Me.Button3006.Size = New System.Drawing.Size(40, 20)
        Me.Button3006.TabIndex = 0
        Me.Button3006.TabStop = False
        Me.Button3006.Text = "選択"

        Me.ComboBox3081.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox3081.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3081.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "BuildingStructure1"))
        Me.ComboBox3081.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox3081.Location = New System.Drawing.Point(224, 1124)
        Me.ComboBox3081.MaxLength = 13
        Me.ComboBox3081.Name = "ComboBox3081"
        Me.ComboBox3081.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox3081.TabIndex = 3081

        PictureBox319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox319.Location = New System.Drawing.Point(32, 1432)
        PictureBox319.Name = "PictureBox319"
        PictureBox319.Size = New System.Drawing.Size(588, 1)
        PictureBox319.TabIndex = 464
        PictureBox319.TabStop = False

        Me.TextBox3111.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "Other"))
        Me.TextBox3111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3111.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3111.Location = New System.Drawing.Point(224, 1408)
        Me.TextBox3111.MaxLength = 40
        Me.TextBox3111.Name = "TextBox3111"
        Me.TextBox3111.Size = New System.Drawing.Size(376, 20)
        Me.TextBox3111.TabIndex = 3111
        Me.TextBox3111.Text = ""

        Me.Label427.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label427.Location = New System.Drawing.Point(32, 1408)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(136, 20)
        Me.Label427.TabIndex = 0
        Me.Label427.Text = "【18.その他必要な事項】"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        PictureBox318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox318.Location = New System.Drawing.Point(32, 1404)
        PictureBox318.Name = "PictureBox318"
        PictureBox318.Size = New System.Drawing.Size(588, 1)
        PictureBox318.TabIndex = 461
        PictureBox318.TabStop = False

        Me.Label426.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label426.Location = New System.Drawing.Point(572, 1380)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(8, 20)
        Me.Label426.TabIndex = 0
        Me.Label426.Text = "）"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.TextBox3110.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate03Name"))
        Me.TextBox3110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3110.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3110.Location = New System.Drawing.Point(372, 1380)
        Me.TextBox3110.MaxLength = 20
        Me.TextBox3110.Name = "TextBox3110"
        Me.TextBox3110.Size = New System.Drawing.Size(200, 20)
        Me.TextBox3110.TabIndex = 3110
        Me.TextBox3110.Text = ""

        Me.Label422.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label422.Location = New System.Drawing.Point(120, 1380)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(32, 20)
        Me.Label422.TabIndex = 0
        Me.Label422.Text = "回）"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label425.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label425.Location = New System.Drawing.Point(340, 1380)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(34, 20)
        Me.Label425.TabIndex = 0
        Me.Label425.Text = "日　（"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label424.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label424.Location = New System.Drawing.Point(294, 1380)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(16, 20)
        Me.Label424.TabIndex = 0
        Me.Label424.Text = "月"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label423.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label423.Location = New System.Drawing.Point(248, 1380)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(16, 20)
        Me.Label423.TabIndex = 0
        Me.Label423.Text = "年"
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label421.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label421.Location = New System.Drawing.Point(56, 1380)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(26, 20)
        Me.Label421.TabIndex = 0
        Me.Label421.Text = "（第"
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label420.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label420.Location = New System.Drawing.Point(572, 1360)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(8, 20)
        Me.Label420.TabIndex = 0
        Me.Label420.Text = "）"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.TextBox3105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate02Name"))
        Me.TextBox3105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3105.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3105.Location = New System.Drawing.Point(372, 1360)
        Me.TextBox3105.MaxLength = 20
        Me.TextBox3105.Name = "TextBox3105"
        Me.TextBox3105.Size = New System.Drawing.Size(200, 20)
        Me.TextBox3105.TabIndex = 3105
        Me.TextBox3105.Text = ""

        Me.Label416.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label416.Location = New System.Drawing.Point(120, 1360)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(32, 20)
        Me.Label416.TabIndex = 0
        Me.Label416.Text = "回）"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label419.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label419.Location = New System.Drawing.Point(340, 1360)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(34, 20)
        Me.Label419.TabIndex = 0
        Me.Label419.Text = "日　（"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label418.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label418.Location = New System.Drawing.Point(294, 1360)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(16, 20)
        Me.Label418.TabIndex = 0
        Me.Label418.Text = "月"
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label417.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label417.Location = New System.Drawing.Point(248, 1360)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(16, 20)
        Me.Label417.TabIndex = 0
        Me.Label417.Text = "年"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label415.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label415.Location = New System.Drawing.Point(56, 1360)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(26, 20)
        Me.Label415.TabIndex = 0
        Me.Label415.Text = "（第"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label414.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label414.Location = New System.Drawing.Point(572, 1340)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(8, 20)
        Me.Label414.TabIndex = 0
        Me.Label414.Text = "）"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.TextBox3100.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "SpecDate01Name"))
        Me.TextBox3100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3100.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3100.Location = New System.Drawing.Point(372, 1340)
        Me.TextBox3100.MaxLength = 20
        Me.TextBox3100.Name = "TextBox3100"
        Me.TextBox3100.Size = New System.Drawing.Size(200, 20)
        Me.TextBox3100.TabIndex = 3100
        Me.TextBox3100.Text = ""

        Me.Label410.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label410.Location = New System.Drawing.Point(120, 1340)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(32, 20)
        Me.Label410.TabIndex = 0
        Me.Label410.Text = "回）"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label413.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label413.Location = New System.Drawing.Point(340, 1340)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(34, 20)
        Me.Label413.TabIndex = 0
        Me.Label413.Text = "日　（"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label412.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label412.Location = New System.Drawing.Point(294, 1340)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(16, 20)
        Me.Label412.TabIndex = 0
        Me.Label412.Text = "月"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label411.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label411.Location = New System.Drawing.Point(248, 1340)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(16, 20)
        Me.Label411.TabIndex = 0
        Me.Label411.Text = "年"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label409.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label409.Location = New System.Drawing.Point(56, 1340)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(26, 20)
        Me.Label409.TabIndex = 0
        Me.Label409.Text = "（第"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label408.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label408.Location = New System.Drawing.Point(32, 1316)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(208, 20)
        Me.Label408.TabIndex = 0
        Me.Label408.Text = "【17.特定工程工事終了予定年月日】"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        PictureBox317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox317.Location = New System.Drawing.Point(32, 1312)
        PictureBox317.Name = "PictureBox317"
        PictureBox317.Size = New System.Drawing.Size(588, 1)
        PictureBox317.TabIndex = 426
        PictureBox317.TabStop = False

        Me.Label407.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label407.Location = New System.Drawing.Point(400, 1288)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(16, 20)
        Me.Label407.TabIndex = 0
        Me.Label407.Text = "日"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(354, 1288)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 20)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "月"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(308, 1288)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 20)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "年"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(32, 1288)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(160, 20)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "【16.工事完了予定年月日】"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        PictureBox316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox316.Location = New System.Drawing.Point(32, 1284)
        PictureBox316.Name = "PictureBox316"
        PictureBox316.Size = New System.Drawing.Size(588, 1)
        PictureBox316.TabIndex = 418
        PictureBox316.TabStop = False

        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(400, 1260)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 20)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "日"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(354, 1260)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(16, 20)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "月"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(308, 1260)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(16, 20)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "年"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.Label400.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label400.Location = New System.Drawing.Point(32, 1260)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(160, 20)
        Me.Label400.TabIndex = 0
        Me.Label400.Text = "【15.工事着手予定年月日】"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        PictureBox315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox315.Location = New System.Drawing.Point(32, 1256)
        PictureBox315.Name = "PictureBox315"
        PictureBox315.Size = New System.Drawing.Size(588, 1)
        PictureBox315.TabIndex = 410
        PictureBox315.TabStop = False

        Me.TextBox3088.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3088.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox3088.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "Permission"))
        Me.TextBox3088.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3088.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3088.Location = New System.Drawing.Point(224, 1212)
        Me.TextBox3088.MaxLength = 40
        Me.TextBox3088.Name = "TextBox3088"
        Me.TextBox3088.Size = New System.Drawing.Size(384, 20)
        Me.TextBox3088.TabIndex = 3088

    End Sub

End Class
