Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart25()
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(56, 568)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(320, 20)
        Me.Label155.TabIndex = 0
        Me.Label155.Text = "【ﾄ.敷地に建築可能な建築面積を敷地面積で除した数値】"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(56, 548)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(320, 20)
        Me.Label156.TabIndex = 0
        Me.Label156.Text = "【ﾍ.敷地に建築可能な延べ面積を敷地面積で除した数値】"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.Location = New System.Drawing.Point(176, 528)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(32, 20)
        Me.Label157.TabIndex = 0
        Me.Label157.Text = "（2）"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.Location = New System.Drawing.Point(56, 508)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(152, 20)
        Me.Label158.TabIndex = 0
        Me.Label158.Text = "【ﾎ.敷地面積の合計】 （1）"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.Location = New System.Drawing.Point(610, 488)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(30, 20)
        Me.Label159.TabIndex = 0
        Me.Label159.Text = "） ％"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.Location = New System.Drawing.Point(492, 488)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(32, 20)
        Me.Label160.TabIndex = 0
        Me.Label160.Text = "）　 （"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.Location = New System.Drawing.Point(374, 488)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(32, 20)
        Me.Label161.TabIndex = 0
        Me.Label161.Text = "）　 （"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.Location = New System.Drawing.Point(258, 488)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(32, 20)
        Me.Label162.TabIndex = 0
        Me.Label162.Text = "）　 （"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.Location = New System.Drawing.Point(160, 488)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(8, 20)
        Me.Label163.TabIndex = 0
        Me.Label163.Text = "（"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.Location = New System.Drawing.Point(56, 468)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(352, 20)
        Me.Label164.TabIndex = 0
        Me.Label164.Text = "【ﾆ.建築基準法第５３条第１項の規定による建築物の建ぺい率】"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Me.Label165.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.Location = New System.Drawing.Point(610, 448)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(30, 20)
        Me.Label165.TabIndex = 0
        Me.Label165.Text = "） ％"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label396
        '
        Me.Label396.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label396.Location = New System.Drawing.Point(492, 448)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(32, 20)
        Me.Label396.TabIndex = 0
        Me.Label396.Text = "）　 （"
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label429
        '
        Me.Label429.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label429.Location = New System.Drawing.Point(374, 448)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(32, 20)
        Me.Label429.TabIndex = 0
        Me.Label429.Text = "）　 （"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label430
        '
        Me.Label430.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label430.Location = New System.Drawing.Point(258, 448)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(32, 20)
        Me.Label430.TabIndex = 0
        Me.Label430.Text = "）　 （"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label434
        '
        Me.Label434.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label434.Location = New System.Drawing.Point(160, 448)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(8, 20)
        Me.Label434.TabIndex = 0
        Me.Label434.Text = "（"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label435
        '
        Me.Label435.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label435.Location = New System.Drawing.Point(56, 428)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(400, 20)
        Me.Label435.TabIndex = 0
        Me.Label435.Text = "【ﾊ.建築基準法第５２条第１項及び第２項の規定による建築物の容積率】"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label436
        '
        Me.Label436.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label436.Location = New System.Drawing.Point(614, 408)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(14, 20)
        Me.Label436.TabIndex = 0
        Me.Label436.Text = "）"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label437
        '
        Me.Label437.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label437.Location = New System.Drawing.Point(610, 388)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(30, 20)
        Me.Label437.TabIndex = 0
        Me.Label437.Text = "） ㎡"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label438
        '
        Me.Label438.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label438.Location = New System.Drawing.Point(498, 408)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(30, 20)
        Me.Label438.TabIndex = 0
        Me.Label438.Text = "）　（"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label439
        '
        Me.Label439.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label439.Location = New System.Drawing.Point(492, 388)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(32, 20)
        Me.Label439.TabIndex = 0
        Me.Label439.Text = "）　 （"
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label440
        '
        Me.Label440.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label440.Location = New System.Drawing.Point(380, 408)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(30, 20)
        Me.Label440.TabIndex = 0
        Me.Label440.Text = "）　（"
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label441
        '
        Me.Label441.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label441.Location = New System.Drawing.Point(374, 388)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(32, 20)
        Me.Label441.TabIndex = 0
        Me.Label441.Text = "）　 （"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label442
        '
        Me.Label442.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label442.Location = New System.Drawing.Point(262, 408)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(30, 20)
        Me.Label442.TabIndex = 0
        Me.Label442.Text = "）　（"
        Me.Label442.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label443
        '
        Me.Label443.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label443.Location = New System.Drawing.Point(258, 388)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(32, 20)
        Me.Label443.TabIndex = 0
        Me.Label443.Text = "）　 （"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label444
        '
        Me.Label444.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label444.Location = New System.Drawing.Point(56, 408)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(120, 20)
        Me.Label444.TabIndex = 0
        Me.Label444.Text = "【ﾛ.用途地域等】    （"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label445
        '
        Me.Label445.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label445.Location = New System.Drawing.Point(610, 368)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(30, 20)
        Me.Label445.TabIndex = 0
        Me.Label445.Text = "） ㎡"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label446
        '
        Me.Label446.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label446.Location = New System.Drawing.Point(492, 368)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(32, 20)
        Me.Label446.TabIndex = 0
        Me.Label446.Text = "）　 （"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label447
        '
        Me.Label447.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label447.Location = New System.Drawing.Point(374, 368)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(32, 20)
        Me.Label447.TabIndex = 0
        Me.Label447.Text = "）　 （"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label448
        '
        Me.Label448.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label448.Location = New System.Drawing.Point(258, 368)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(32, 20)
        Me.Label448.TabIndex = 0
        Me.Label448.Text = "）　 （"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label449
        '
        Me.Label449.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label449.Location = New System.Drawing.Point(136, 388)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(40, 20)
        Me.Label449.TabIndex = 0
        Me.Label449.Text = "（2） （"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label450
        '
        Me.Label450.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label450.Location = New System.Drawing.Point(56, 368)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(120, 20)
        Me.Label450.TabIndex = 0
        Me.Label450.Text = "【ｲ.敷地面積】 （1） （"
        Me.Label450.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label451
        '
        Me.Label451.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label451.Location = New System.Drawing.Point(32, 344)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(88, 20)
        Me.Label451.TabIndex = 0
        Me.Label451.Text = "【7.敷地面積】"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label452
        '
        Me.Label452.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label452.Location = New System.Drawing.Point(340, 312)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(16, 20)
        Me.Label452.TabIndex = 0
        Me.Label452.Text = "ｍ"
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label453
        '
        Me.Label453.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label453.Location = New System.Drawing.Point(340, 292)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(16, 20)
        Me.Label453.TabIndex = 0
        Me.Label453.Text = "ｍ"
        Me.Label453.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label454
        '
        Me.Label454.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label454.Location = New System.Drawing.Point(56, 312)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(184, 20)
        Me.Label454.TabIndex = 0
        Me.Label454.Text = "【ﾛ.敷地と接している部分の長さ】"
        Me.Label454.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label455
        '
        Me.Label455.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label455.Location = New System.Drawing.Point(32, 268)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(72, 20)
        Me.Label455.TabIndex = 0
        Me.Label455.Text = "【6.道　　路】"
        Me.Label455.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.TextBox3015.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "OtherAddress"))
        Me.TextBox3015.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3015.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox3015.Location = New System.Drawing.Point(280, 236)
        Me.TextBox3015.MaxLength = 20
        Me.TextBox3015.Name = "TextBox3015"
        Me.TextBox3015.Size = New System.Drawing.Size(232, 20)
        Me.TextBox3015.TabIndex = 3015
        Me.TextBox3015.Text = ""
        '
        'Label456
        '
        Me.Label456.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label456.Location = New System.Drawing.Point(32, 236)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(224, 20)
        Me.Label456.TabIndex = 0
        Me.Label456.Text = "【5.その他の区域、地域、地区又は街区】"
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label457
        '
        Me.Label457.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label457.Location = New System.Drawing.Point(32, 204)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(96, 20)
        Me.Label457.TabIndex = 0
        Me.Label457.Text = "【4.防火地域等】"
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label458
        '
        Me.Label458.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label458.Location = New System.Drawing.Point(32, 128)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(304, 20)
        Me.Label458.TabIndex = 0
        Me.Label458.Text = "【3.都市計画区域及び準都市計画区域の内外の別等】"
        Me.Label458.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.TextBox3004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "Address0202"))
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
        'Label459
        '
        Me.Label459.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label459.Location = New System.Drawing.Point(32, 96)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(88, 20)
        Me.Label459.TabIndex = 0
        Me.Label459.Text = "【2.住居表示】"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3002
        '
        Me.TextBox3002.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3002.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "Address0102"))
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
        'Label460
        '
        Me.Label460.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label460.Location = New System.Drawing.Point(56, 292)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(80, 20)
        Me.Label460.TabIndex = 0
        Me.Label460.Text = "【ｲ.幅　　員】"
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label461
        '
        Me.Label461.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label461.Location = New System.Drawing.Point(32, 64)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(88, 20)
        Me.Label461.TabIndex = 0
        Me.Label461.Text = "【1.地名地番】"
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label462
        '
        Me.Label462.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label462.Location = New System.Drawing.Point(40, 32)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(192, 20)
        Me.Label462.TabIndex = 0
        Me.Label462.Text = "建築物及びその敷地に関する事項"
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3000idx
        '
        Me.Label3000idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView22, "HousingID"))
        Me.Label3000idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3000idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3000idx.Location = New System.Drawing.Point(32, 8)
        Me.Label3000idx.Name = "Label3000idx"
        Me.Label3000idx.Size = New System.Drawing.Size(24, 13)
        Me.Label3000idx.TabIndex = 0
        Me.Label3000idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odaShinseikun23
        '
        Me.odaShinseikun23.DeleteCommand = Me.OleDbDeleteCommand15
        Me.odaShinseikun23.InsertCommand = Me.OleDbInsertCommand15
        Me.odaShinseikun23.SelectCommand = Me.OleDbSelectCommand15
        Me.odaShinseikun23.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table23", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Picture1", "Picture1"), New System.Data.Common.DataColumnMapping("Picture2", "Picture2")})})
        Me.odaShinseikun23.UpdateCommand = Me.OleDbUpdateCommand15
        '
        'OleDbDeleteCommand15
        '
        Me.OleDbDeleteCommand15.CommandText = "DELETE FROM Table23 WHERE (ID = ?) AND (HousingID = ? OR ? IS NULL AND HousingID" & _
        " IS NULL) AND (Picture1 = ? OR ? IS NULL AND Picture1 IS NULL) AND (Picture2 = ?" & _
        " OR ? IS NULL AND Picture2 IS NULL)"
        Me.OleDbDeleteCommand15.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Picture1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Picture1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Picture11", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Picture1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Picture2", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Picture2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Picture21", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Picture2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand15
        '
        Me.OleDbInsertCommand15.CommandText = "INSERT INTO Table23(HousingID, Picture1, Picture2) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand15.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Picture1", System.Data.OleDb.OleDbType.VarWChar, 80, "Picture1"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Picture2", System.Data.OleDb.OleDbType.VarWChar, 80, "Picture2"))
        '
        'OleDbSelectCommand15
        '
        Me.OleDbSelectCommand15.CommandText = "SELECT ID, HousingID, Picture1, Picture2 FROM Table23 ORDER BY HousingID"
        Me.OleDbSelectCommand15.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand15
        '
        Me.OleDbUpdateCommand15.CommandText = "UPDATE Table23 SET HousingID = ?, Picture1 = ?, Picture2 = ? WHERE (ID = ?) AND (" & _
        "HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Picture1 = ? OR ? IS NULL" & _
        " AND Picture1 IS NULL) AND (Picture2 = ? OR ? IS NULL AND Picture2 IS NULL)"
        Me.OleDbUpdateCommand15.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Picture1", System.Data.OleDb.OleDbType.VarWChar, 80, "Picture1"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Picture2", System.Data.OleDb.OleDbType.VarWChar, 80, "Picture2"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Picture1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Picture1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Picture11", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Picture1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Picture2", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Picture2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Picture21", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Picture2", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun2
        '
        Me.odaShinseikun2.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaShinseikun2.InsertCommand = Me.OleDbInsertCommand1
        Me.odaShinseikun2.SelectCommand = Me.OleDbSelectCommand1
    End Sub

#End Region

End Class
