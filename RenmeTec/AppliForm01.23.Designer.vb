Partial Class AppliForm01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'Label327
        '
        Me.Label327.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label327.Location = New System.Drawing.Point(498, 408)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(30, 20)
        Me.Label327.TabIndex = 0
        Me.Label327.Text = "）　（"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label322
        '
        Me.Label322.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label322.Location = New System.Drawing.Point(492, 388)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(32, 20)
        Me.Label322.TabIndex = 0
        Me.Label322.Text = "）　 （"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label326
        '
        Me.Label326.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label326.Location = New System.Drawing.Point(380, 408)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(30, 20)
        Me.Label326.TabIndex = 0
        Me.Label326.Text = "）　（"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label321
        '
        Me.Label321.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label321.Location = New System.Drawing.Point(374, 388)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(32, 20)
        Me.Label321.TabIndex = 0
        Me.Label321.Text = "）　 （"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label325
        '
        Me.Label325.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label325.Location = New System.Drawing.Point(262, 408)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(30, 20)
        Me.Label325.TabIndex = 0
        Me.Label325.Text = "）　（"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label320
        '
        Me.Label320.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label320.Location = New System.Drawing.Point(258, 388)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(32, 20)
        Me.Label320.TabIndex = 0
        Me.Label320.Text = "）　 （"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label324
        '
        Me.Label324.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label324.Location = New System.Drawing.Point(56, 408)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(120, 20)
        Me.Label324.TabIndex = 0
        Me.Label324.Text = "【ﾛ.用途地域等】    （"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label318
        '
        Me.Label318.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.Location = New System.Drawing.Point(610, 368)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(30, 20)
        Me.Label318.TabIndex = 0
        Me.Label318.Text = "） ㎡"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label317
        '
        Me.Label317.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label317.Location = New System.Drawing.Point(492, 368)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(32, 20)
        Me.Label317.TabIndex = 0
        Me.Label317.Text = "）　 （"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label316
        '
        Me.Label316.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.Location = New System.Drawing.Point(374, 368)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(32, 20)
        Me.Label316.TabIndex = 0
        Me.Label316.Text = "）　 （"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label315
        '
        Me.Label315.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label315.Location = New System.Drawing.Point(258, 368)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(32, 20)
        Me.Label315.TabIndex = 0
        Me.Label315.Text = "）　 （"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label319
        '
        Me.Label319.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label319.Location = New System.Drawing.Point(136, 388)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(40, 20)
        Me.Label319.TabIndex = 0
        Me.Label319.Text = "（2） （"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label314
        '
        Me.Label314.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.Location = New System.Drawing.Point(56, 368)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(120, 20)
        Me.Label314.TabIndex = 0
        Me.Label314.Text = "【ｲ.敷地面積】 （1） （"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label313
        '
        Me.Label313.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label313.Location = New System.Drawing.Point(32, 344)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(88, 20)
        Me.Label313.TabIndex = 0
        Me.Label313.Text = "【7.敷地面積】"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox307
        '
        Me.PictureBox307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox307.Location = New System.Drawing.Point(32, 336)
        Me.PictureBox307.Name = "PictureBox307"
        Me.PictureBox307.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox307.TabIndex = 240
        Me.PictureBox307.TabStop = False
        '
        'Label312
        '
        Me.Label312.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label312.Location = New System.Drawing.Point(340, 312)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(16, 20)
        Me.Label312.TabIndex = 0
        Me.Label312.Text = "ｍ"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label310
        '
        Me.Label310.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label310.Location = New System.Drawing.Point(340, 292)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(16, 20)
        Me.Label310.TabIndex = 0
        Me.Label310.Text = "ｍ"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label430
        '
        Me.Label430.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label430.Location = New System.Drawing.Point(56, 312)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(184, 20)
        Me.Label430.TabIndex = 0
        Me.Label430.Text = "【ﾛ.敷地と接している部分の長さ】"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label308
        '
        Me.Label308.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label308.Location = New System.Drawing.Point(32, 268)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(72, 20)
        Me.Label308.TabIndex = 0
        Me.Label308.Text = "【6.道　　路】"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox306
        '
        Me.PictureBox306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox306.Location = New System.Drawing.Point(32, 260)
        Me.PictureBox306.Name = "PictureBox306"
        Me.PictureBox306.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox306.TabIndex = 233
        Me.PictureBox306.TabStop = False
        '
        'TextBox3015
        '
        Me.TextBox3015.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3015.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3015.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "OtherAddress"))
        Me.TextBox3015.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3015.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3015.Location = New System.Drawing.Point(280, 236)
        Me.TextBox3015.MaxLength = 20
        Me.TextBox3015.Name = "TextBox3015"
        Me.TextBox3015.Size = New System.Drawing.Size(232, 20)
        Me.TextBox3015.TabIndex = 3015
        Me.TextBox3015.Text = ""
        '
        'Label307
        '
        Me.Label307.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label307.Location = New System.Drawing.Point(32, 236)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(224, 20)
        Me.Label307.TabIndex = 0
        Me.Label307.Text = "【5.その他の区域、地域、地区又は街区】"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox305
        '
        Me.PictureBox305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox305.Location = New System.Drawing.Point(33, 228)
        Me.PictureBox305.Name = "PictureBox305"
        Me.PictureBox305.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox305.TabIndex = 230
        Me.PictureBox305.TabStop = False
        '
        'CheckBox3013
        '
        Me.CheckBox3013.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3013.Location = New System.Drawing.Point(328, 204)
        Me.CheckBox3013.Name = "CheckBox3013"
        Me.CheckBox3013.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox3013.TabIndex = 3013
        Me.CheckBox3013.TabStop = False
        Me.CheckBox3013.Text = "指定なし"
        '
        'CheckBox3012
        '
        Me.CheckBox3012.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3012.Location = New System.Drawing.Point(224, 204)
        Me.CheckBox3012.Name = "CheckBox3012"
        Me.CheckBox3012.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox3012.TabIndex = 3012
        Me.CheckBox3012.TabStop = False
        Me.CheckBox3012.Text = "準防火地域"
        '
        'CheckBox3011
        '
        Me.CheckBox3011.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3011.Location = New System.Drawing.Point(136, 204)
        Me.CheckBox3011.Name = "CheckBox3011"
        Me.CheckBox3011.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox3011.TabIndex = 3011
        Me.CheckBox3011.TabStop = False
        Me.CheckBox3011.Text = "防火地域"
        '
        'Label306
        '
        Me.Label306.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.Location = New System.Drawing.Point(32, 204)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(96, 20)
        Me.Label306.TabIndex = 0
        Me.Label306.Text = "【4.防火地域等】"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox304
        '
        Me.PictureBox304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox304.Location = New System.Drawing.Point(33, 196)
        Me.PictureBox304.Name = "PictureBox304"
        Me.PictureBox304.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox304.TabIndex = 225
        Me.PictureBox304.TabStop = False
        '
        'CheckBox3010
        '
        Me.CheckBox3010.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3010.Location = New System.Drawing.Point(232, 172)
        Me.CheckBox3010.Name = "CheckBox3010"
        Me.CheckBox3010.Size = New System.Drawing.Size(240, 20)
        Me.CheckBox3010.TabIndex = 3010
        Me.CheckBox3010.TabStop = False
        Me.CheckBox3010.Text = "都市計画区域及び準都市計画区域外"
        '
        'CheckBox3009
        '
        Me.CheckBox3009.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3009.Location = New System.Drawing.Point(48, 172)
        Me.CheckBox3009.Name = "CheckBox3009"
        Me.CheckBox3009.Size = New System.Drawing.Size(136, 20)
        Me.CheckBox3009.TabIndex = 3009
        Me.CheckBox3009.TabStop = False
        Me.CheckBox3009.Text = "準都市計画区域内"
        '
        'CheckBox3008
        '
        Me.CheckBox3008.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3008.Location = New System.Drawing.Point(424, 152)
        Me.CheckBox3008.Name = "CheckBox3008"
        Me.CheckBox3008.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox3008.TabIndex = 3008
        Me.CheckBox3008.TabStop = False
        Me.CheckBox3008.Text = "区域区分非設定）"
        '
        'CheckBox3007
        '
        Me.CheckBox3007.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3007.Location = New System.Drawing.Point(296, 152)
        Me.CheckBox3007.Name = "CheckBox3007"
        Me.CheckBox3007.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox3007.TabIndex = 3007
        Me.CheckBox3007.TabStop = False
        Me.CheckBox3007.Text = "市街化調整区域"
        '
        'CheckBox3006
        '
        Me.CheckBox3006.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3006.Location = New System.Drawing.Point(192, 152)
        Me.CheckBox3006.Name = "CheckBox3006"
        Me.CheckBox3006.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox3006.TabIndex = 3006
        Me.CheckBox3006.TabStop = False
        Me.CheckBox3006.Text = "市街化区域"
        '
        'Label429
        '
        Me.Label429.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label429.Location = New System.Drawing.Point(32, 128)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(304, 20)
        Me.Label429.TabIndex = 0
        Me.Label429.Text = "【3.都市計画区域及び準都市計画区域の内外の別等】"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox303
        '
        Me.PictureBox303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox303.Location = New System.Drawing.Point(33, 120)
        Me.PictureBox303.Name = "PictureBox303"
        Me.PictureBox303.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox303.TabIndex = 215
        Me.PictureBox303.TabStop = False
        '
        'TextBox3004
        '
        Me.TextBox3004.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3004.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Address0202"))
        Me.TextBox3004.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3004.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3004.Location = New System.Drawing.Point(296, 96)
        Me.TextBox3004.MaxLength = 50
        Me.TextBox3004.Name = "TextBox3004"
        Me.TextBox3004.Size = New System.Drawing.Size(320, 20)
        Me.TextBox3004.TabIndex = 3004
        Me.TextBox3004.Text = ""
        '
        'Button3002
        '
        Me.Button3002.BackColor = System.Drawing.Color.Silver
        Me.Button3002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3002.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3002.Location = New System.Drawing.Point(160, 96)
        Me.Button3002.Name = "Button3002"
        Me.Button3002.Size = New System.Drawing.Size(40, 20)
        Me.Button3002.TabIndex = 0
        Me.Button3002.TabStop = False
        Me.Button3002.Text = "選択"
        '
        'PictureBox302
        '
        Me.PictureBox302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox302.Location = New System.Drawing.Point(33, 88)
        Me.PictureBox302.Name = "PictureBox302"
        Me.PictureBox302.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox302.TabIndex = 212
        Me.PictureBox302.TabStop = False
        '
        'Label304
        '
        Me.Label304.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label304.Location = New System.Drawing.Point(32, 96)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(88, 20)
        Me.Label304.TabIndex = 0
        Me.Label304.Text = "【2.住居表示】"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3002
        '
        Me.TextBox3002.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3002.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "Address0102"))
        Me.TextBox3002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3002.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3002.Location = New System.Drawing.Point(296, 64)
        Me.TextBox3002.MaxLength = 50
        Me.TextBox3002.Name = "TextBox3002"
        Me.TextBox3002.Size = New System.Drawing.Size(320, 20)
        Me.TextBox3002.TabIndex = 3002
        Me.TextBox3002.Text = ""
        '
        'Button3001
        '
        Me.Button3001.BackColor = System.Drawing.Color.Silver
        Me.Button3001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3001.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3001.Location = New System.Drawing.Point(160, 64)
        Me.Button3001.Name = "Button3001"
        Me.Button3001.Size = New System.Drawing.Size(40, 20)
        Me.Button3001.TabIndex = 0
        Me.Button3001.TabStop = False
        Me.Button3001.Text = "選択"
        '
        'Label309
        '
        Me.Label309.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label309.Location = New System.Drawing.Point(56, 292)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(80, 20)
        Me.Label309.TabIndex = 0
        Me.Label309.Text = "【ｲ.幅　　員】"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox301
        '
        Me.PictureBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox301.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox301.Name = "PictureBox301"
        Me.PictureBox301.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox301.TabIndex = 207
        Me.PictureBox301.TabStop = False
        '
        'Label303
        '
        Me.Label303.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.Location = New System.Drawing.Point(32, 64)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(88, 20)
        Me.Label303.TabIndex = 0
        Me.Label303.Text = "【1.地名地番】"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label302
        '
        Me.Label302.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.Location = New System.Drawing.Point(40, 32)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(192, 20)
        Me.Label302.TabIndex = 0
        Me.Label302.Text = "建築物及びその敷地に関する事項"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.Location = New System.Drawing.Point(320, 8)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(61, 18)
        Me.Label301.TabIndex = 0
        Me.Label301.Text = "(第三面)"
        '
        'Label3000idx
        '
        Me.Label3000idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "HousingID"))
        Me.Label3000idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3000idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3000idx.Location = New System.Drawing.Point(24, 8)
        Me.Label3000idx.Name = "Label3000idx"
        Me.Label3000idx.Size = New System.Drawing.Size(24, 13)
        Me.Label3000idx.TabIndex = 0
        Me.Label3000idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel40
        '
        Me.Panel40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel40.AutoScroll = True
        Me.Panel40.AutoScrollMinSize = New System.Drawing.Size(0, 1224)
        Me.Panel40.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.Button4005)
        Me.Panel40.Controls.Add(Me.ListBox4105)
        Me.Panel40.Controls.Add(Me.TextBox4028)
        Me.Panel40.Controls.Add(Me.Number4074)
        Me.Panel40.Controls.Add(Me.Number4073)
        Me.Panel40.Controls.Add(Me.Number4072)
        Me.Panel40.Controls.Add(Me.TextBox4071)
        Me.Panel40.Controls.Add(Me.Label152)
        Me.Panel40.Controls.Add(Me.Label153)
        Me.Panel40.Controls.Add(Me.Label154)
        Me.Panel40.Controls.Add(Me.Label155)
        Me.Panel40.Controls.Add(Me.Label156)
        Me.Panel40.Controls.Add(Me.Number4070)
        Me.Panel40.Controls.Add(Me.Number4069)
        Me.Panel40.Controls.Add(Me.Number4068)
        Me.Panel40.Controls.Add(Me.TextBox4067)
        Me.Panel40.Controls.Add(Me.Label147)
        Me.Panel40.Controls.Add(Me.Label148)
        Me.Panel40.Controls.Add(Me.Label149)
        Me.Panel40.Controls.Add(Me.Label150)
        Me.Panel40.Controls.Add(Me.Label151)
        Me.Panel40.Controls.Add(Me.Number4066)
        Me.Panel40.Controls.Add(Me.Number4065)
        Me.Panel40.Controls.Add(Me.Number4064)
        Me.Panel40.Controls.Add(Me.TextBox4063)
        Me.Panel40.Controls.Add(Me.Label142)
        Me.Panel40.Controls.Add(Me.Label143)
        Me.Panel40.Controls.Add(Me.Label144)
        Me.Panel40.Controls.Add(Me.Label145)
        Me.Panel40.Controls.Add(Me.Label146)
        Me.Panel40.Controls.Add(Me.Number4062)
        Me.Panel40.Controls.Add(Me.Number4061)
        Me.Panel40.Controls.Add(Me.Number4060)
        Me.Panel40.Controls.Add(Me.TextBox4059)
        Me.Panel40.Controls.Add(Me.Label137)
        Me.Panel40.Controls.Add(Me.Label138)
        Me.Panel40.Controls.Add(Me.Label139)
        Me.Panel40.Controls.Add(Me.Label140)
        Me.Panel40.Controls.Add(Me.Label141)
        Me.Panel40.Controls.Add(Me.Number4027)
        Me.Panel40.Controls.Add(Me.Number4026)
        Me.Panel40.Controls.Add(Me.Number4077)
        Me.Panel40.Controls.Add(Me.Number4076)
        Me.Panel40.Controls.Add(Me.Number4075)
        Me.Panel40.Controls.Add(Me.Number4058)
        Me.Panel40.Controls.Add(Me.Number4054)
        Me.Panel40.Controls.Add(Me.Number4050)
        Me.Panel40.Controls.Add(Me.Number4046)
        Me.Panel40.Controls.Add(Me.Number4042)
        Me.Panel40.Controls.Add(Me.Number4038)
        Me.Panel40.Controls.Add(Me.Number4057)
        Me.Panel40.Controls.Add(Me.Number4056)
        Me.Panel40.Controls.Add(Me.Number4053)
        Me.Panel40.Controls.Add(Me.Number4052)
        Me.Panel40.Controls.Add(Me.Number4049)
        Me.Panel40.Controls.Add(Me.Number4048)
        Me.Panel40.Controls.Add(Me.Number4045)
        Me.Panel40.Controls.Add(Me.Number4044)
        Me.Panel40.Controls.Add(Me.Number4041)
        Me.Panel40.Controls.Add(Me.Number4040)
        Me.Panel40.Controls.Add(Me.Number4037)
        Me.Panel40.Controls.Add(Me.Number4036)
        Me.Panel40.Controls.Add(Me.TextBox4034)
        Me.Panel40.Controls.Add(Me.Label4030)
        Me.Panel40.Controls.Add(Me.Label4012)
        Me.Panel40.Controls.Add(Me.Label587)
        Me.Panel40.Controls.Add(Me.ListBox4101)
        Me.Panel40.Controls.Add(Me.ComboBox4020)
        Me.Panel40.Controls.Add(Me.Label653)
        Me.Panel40.Controls.Add(Me.Label652)
        Me.Panel40.Controls.Add(Me.Label651)
        Me.Panel40.Controls.Add(Me.Label650)
        Me.Panel40.Controls.Add(Me.ListBox4103)
        Me.Panel40.Controls.Add(Me.ListBox4102)
        Me.Panel40.Controls.Add(Me.Label542)
        Me.Panel40.Controls.Add(Me.Label586)
        Me.Panel40.Controls.Add(Me.Label529)
        Me.Panel40.Controls.Add(Me.Label527)
        Me.Panel40.Controls.Add(Me.PictureBox518)
        Me.Panel40.Controls.Add(Me.TextBox4084)
        Me.Panel40.Controls.Add(Me.Label585)
        Me.Panel40.Controls.Add(Me.PictureBox517)
        Me.Panel40.Controls.Add(Me.TextBox4083)
        Me.Panel40.Controls.Add(Me.Label584)
        Me.Panel40.Controls.Add(Me.PictureBox516)
        Me.Panel40.Controls.Add(Me.ComboBox4082)
        Me.Panel40.Controls.Add(Me.Label583)
        Me.Panel40.Controls.Add(Me.Label582)
        Me.Panel40.Controls.Add(Me.PictureBox515)
        Me.Panel40.Controls.Add(Me.TextBox4081)
        Me.Panel40.Controls.Add(Me.Label581)
        Me.Panel40.Controls.Add(Me.PictureBox514)
        Me.Panel40.Controls.Add(Me.TextBox4080)
        Me.Panel40.Controls.Add(Me.Button4004)
        Me.Panel40.Controls.Add(Me.Label580)
        Me.Panel40.Controls.Add(Me.PictureBox513)
        Me.Panel40.Controls.Add(Me.PictureBox512)
        Me.Panel40.Controls.Add(Me.TextBox4079)
        Me.Panel40.Controls.Add(Me.Button4003)
        Me.Panel40.Controls.Add(Me.Label579)
        Me.Panel40.Controls.Add(Me.TextBox4078)
        Me.Panel40.Controls.Add(Me.Button4002)
        Me.Panel40.Controls.Add(Me.Button4001)
        Me.Panel40.Controls.Add(Me.TextBox4029)
        Me.Panel40.Controls.Add(Me.Label578)
        Me.Panel40.Controls.Add(Me.PictureBox511)
        Me.Panel40.Controls.Add(Me.Label574)
        Me.Panel40.Controls.Add(Me.Label577)
        Me.Panel40.Controls.Add(Me.Label576)
        Me.Panel40.Controls.Add(Me.Label575)
        Me.Panel40.Controls.Add(Me.Label573)
        Me.Panel40.Controls.Add(Me.Label564)
        Me.Panel40.Controls.Add(Me.TextBox4055)
        Me.Panel40.Controls.Add(Me.Label572)
        Me.Panel40.Controls.Add(Me.Label571)
        Me.Panel40.Controls.Add(Me.Label570)
        Me.Panel40.Controls.Add(Me.Label568)
        Me.Panel40.Controls.Add(Me.Label569)
        Me.Panel40.Controls.Add(Me.TextBox4051)
        Me.Panel40.Controls.Add(Me.Label567)
        Me.Panel40.Controls.Add(Me.Label566)
        Me.Panel40.Controls.Add(Me.Label565)
        Me.Panel40.Controls.Add(Me.Label563)
        Me.Panel40.Controls.Add(Me.Label559)
        Me.Panel40.Controls.Add(Me.TextBox4047)
        Me.Panel40.Controls.Add(Me.Label562)
        Me.Panel40.Controls.Add(Me.Label561)
        Me.Panel40.Controls.Add(Me.Label560)
        Me.Panel40.Controls.Add(Me.Label558)
        Me.Panel40.Controls.Add(Me.Label554)
        Me.Panel40.Controls.Add(Me.TextBox4043)
        Me.Panel40.Controls.Add(Me.Label557)
        Me.Panel40.Controls.Add(Me.Label556)
        Me.Panel40.Controls.Add(Me.Label555)
        Me.Panel40.Controls.Add(Me.Label553)
        Me.Panel40.Controls.Add(Me.Label549)
        Me.Panel40.Controls.Add(Me.TextBox4039)
        Me.Panel40.Controls.Add(Me.Label552)
        Me.Panel40.Controls.Add(Me.Label551)
        Me.Panel40.Controls.Add(Me.Label550)
        Me.Panel40.Controls.Add(Me.Label548)
        Me.Panel40.Controls.Add(Me.Label541)
        Me.Panel40.Controls.Add(Me.Label544)
        Me.Panel40.Controls.Add(Me.TextBox4035)
        Me.Panel40.Controls.Add(Me.Label547)
        Me.Panel40.Controls.Add(Me.Label546)
        Me.Panel40.Controls.Add(Me.Label545)
        Me.Panel40.Controls.Add(Me.Label543)
        Me.Panel40.Controls.Add(Me.Label540)
        Me.Panel40.Controls.Add(Me.PictureBox510)
        Me.Panel40.Controls.Add(Me.TextBox4033)
        Me.Panel40.Controls.Add(Me.Label539)
        Me.Panel40.Controls.Add(Me.Label538)
        Me.Panel40.Controls.Add(Me.Label537)
        Me.Panel40.Controls.Add(Me.Label536)
        Me.Panel40.Controls.Add(Me.ComboBox4032)
        Me.Panel40.Controls.Add(Me.Label535)
        Me.Panel40.Controls.Add(Me.Label534)
        Me.Panel40.Controls.Add(Me.Label533)
        Me.Panel40.Controls.Add(Me.CheckBox4031)
        Me.Panel40.Controls.Add(Me.CheckBox4030)
        Me.Panel40.Controls.Add(Me.Label532)
        Me.Panel40.Controls.Add(Me.Label531)
        Me.Panel40.Controls.Add(Me.PictureBox509)
        Me.Panel40.Controls.Add(Me.Label655)
        Me.Panel40.Controls.Add(Me.PictureBox508)
        Me.Panel40.Controls.Add(Me.Label528)
        Me.Panel40.Controls.Add(Me.Label525)
        Me.Panel40.Controls.Add(Me.Label526)
        Me.Panel40.Controls.Add(Me.PictureBox507)
        Me.Panel40.Controls.Add(Me.TextBox4025)
        Me.Panel40.Controls.Add(Me.TextBox4024)
        Me.Panel40.Controls.Add(Me.Label524)
        Me.Panel40.Controls.Add(Me.Label523)
        Me.Panel40.Controls.Add(Me.TextBox4023)
        Me.Panel40.Controls.Add(Me.TextBox4022)
        Me.Panel40.Controls.Add(Me.Label522)
        Me.Panel40.Controls.Add(Me.Label520)
        Me.Panel40.Controls.Add(Me.Label521)
        Me.Panel40.Controls.Add(Me.PictureBox506)
        Me.Panel40.Controls.Add(Me.ComboBox4021)
        Me.Panel40.Controls.Add(Me.Label519)
        Me.Panel40.Controls.Add(Me.PictureBox505)
        Me.Panel40.Controls.Add(Me.ComboBox4019)
        Me.Panel40.Controls.Add(Me.Label517)
        Me.Panel40.Controls.Add(Me.Label516)
        Me.Panel40.Controls.Add(Me.PictureBox504)
        Me.Panel40.Controls.Add(Me.CheckBox4018)
        Me.Panel40.Controls.Add(Me.CheckBox4017)
        Me.Panel40.Controls.Add(Me.CheckBox4016)
        Me.Panel40.Controls.Add(Me.CheckBox4012)
        Me.Panel40.Controls.Add(Me.CheckBox4015)
        Me.Panel40.Controls.Add(Me.CheckBox4014)
        Me.Panel40.Controls.Add(Me.CheckBox4013)
        Me.Panel40.Controls.Add(Me.Label515)
        Me.Panel40.Controls.Add(Me.PictureBox503)
        Me.Panel40.Controls.Add(Me.ComboBox4011)
        Me.Panel40.Controls.Add(Me.TextBox4010)
        Me.Panel40.Controls.Add(Me.Label514)
        Me.Panel40.Controls.Add(Me.Label513)
        Me.Panel40.Controls.Add(Me.ComboBox4009)
        Me.Panel40.Controls.Add(Me.TextBox4008)
        Me.Panel40.Controls.Add(Me.Label654)
        Me.Panel40.Controls.Add(Me.Label511)
    End Sub

End Class
