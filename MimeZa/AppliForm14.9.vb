Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(160, 412)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(8, 20)
        Me.Label237.TabIndex = 0
        Me.Label237.Text = "（"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2993
        '
        Me.Label2993.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2993.Location = New System.Drawing.Point(56, 392)
        Me.Label2993.Name = "Label2993"
        Me.Label2993.Size = New System.Drawing.Size(352, 20)
        Me.Label2993.TabIndex = 0
        Me.Label2993.Text = "【ﾆ.建築基準法第５３条第１項の規定による建築物の建ぺい率】"
        Me.Label2993.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label235
        '
        Me.Label235.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.Location = New System.Drawing.Point(610, 372)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(30, 20)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "） ％"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label234
        '
        Me.Label234.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label234.Location = New System.Drawing.Point(492, 372)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(32, 20)
        Me.Label234.TabIndex = 0
        Me.Label234.Text = "）　 （"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label233.Location = New System.Drawing.Point(374, 372)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(32, 20)
        Me.Label233.TabIndex = 0
        Me.Label233.Text = "）　 （"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.Location = New System.Drawing.Point(258, 372)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(32, 20)
        Me.Label231.TabIndex = 0
        Me.Label231.Text = "）　 （"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label230.Location = New System.Drawing.Point(160, 372)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(8, 20)
        Me.Label230.TabIndex = 0
        Me.Label230.Text = "（"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.Location = New System.Drawing.Point(56, 352)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(400, 20)
        Me.Label229.TabIndex = 0
        Me.Label229.Text = "【ﾊ.建築基準法第５２条第１項及び第２項の規定による建築物の容積率】"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label228.Location = New System.Drawing.Point(614, 332)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(14, 20)
        Me.Label228.TabIndex = 0
        Me.Label228.Text = "）"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.Location = New System.Drawing.Point(610, 312)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(30, 20)
        Me.Label223.TabIndex = 0
        Me.Label223.Text = "） ㎡"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.Location = New System.Drawing.Point(498, 332)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(30, 20)
        Me.Label227.TabIndex = 0
        Me.Label227.Text = "）　（"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label222
        '
        Me.Label222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.Location = New System.Drawing.Point(492, 312)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(32, 20)
        Me.Label222.TabIndex = 0
        Me.Label222.Text = "）　 （"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.Location = New System.Drawing.Point(380, 332)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(30, 20)
        Me.Label226.TabIndex = 0
        Me.Label226.Text = "）　（"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.Location = New System.Drawing.Point(374, 312)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(32, 20)
        Me.Label221.TabIndex = 0
        Me.Label221.Text = "）　 （"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.Location = New System.Drawing.Point(262, 332)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(30, 20)
        Me.Label225.TabIndex = 0
        Me.Label225.Text = "）　（"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.Location = New System.Drawing.Point(258, 312)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(32, 20)
        Me.Label220.TabIndex = 0
        Me.Label220.Text = "）　 （"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.Location = New System.Drawing.Point(56, 332)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(120, 20)
        Me.Label224.TabIndex = 0
        Me.Label224.Text = "【ﾛ.用途地域等】    （"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.Location = New System.Drawing.Point(610, 292)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(30, 20)
        Me.Label218.TabIndex = 0
        Me.Label218.Text = "） ㎡"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.Location = New System.Drawing.Point(492, 292)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(32, 20)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "）　 （"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label216
        '
        Me.Label216.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label216.Location = New System.Drawing.Point(374, 292)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(32, 20)
        Me.Label216.TabIndex = 0
        Me.Label216.Text = "）　 （"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label215.Location = New System.Drawing.Point(258, 292)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(32, 20)
        Me.Label215.TabIndex = 0
        Me.Label215.Text = "）　 （"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.Location = New System.Drawing.Point(136, 312)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(40, 20)
        Me.Label219.TabIndex = 0
        Me.Label219.Text = "（2） （"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label214
        '
        Me.Label214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label214.Location = New System.Drawing.Point(56, 292)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(120, 20)
        Me.Label214.TabIndex = 0
        Me.Label214.Text = "【ｲ.敷地面積】 （1） （"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label213
        '
        Me.Label213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label213.Location = New System.Drawing.Point(32, 268)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(88, 20)
        Me.Label213.TabIndex = 0
        Me.Label213.Text = "【6.敷地面積】"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox207
        '
        Me.PictureBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox207.Location = New System.Drawing.Point(32, 536)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox207.TabIndex = 240
        Me.PictureBox207.TabStop = False
        '
        'Label212
        '
        Me.Label212.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label212.Location = New System.Drawing.Point(340, 236)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(16, 20)
        Me.Label212.TabIndex = 0
        Me.Label212.Text = "ｍ"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.Location = New System.Drawing.Point(340, 216)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(16, 20)
        Me.Label210.TabIndex = 0
        Me.Label210.Text = "ｍ"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label211
        '
        Me.Label211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label211.Location = New System.Drawing.Point(56, 236)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(184, 20)
        Me.Label211.TabIndex = 0
        Me.Label211.Text = "【ﾛ.敷地と接している部分の長さ】"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.Location = New System.Drawing.Point(32, 192)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(72, 20)
        Me.Label208.TabIndex = 0
        Me.Label208.Text = "【5.道　　路】"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox206
        '
        Me.PictureBox206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox206.Location = New System.Drawing.Point(32, 260)
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox206.TabIndex = 233
        Me.PictureBox206.TabStop = False
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox206.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox206.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "OtherAddress"))
        Me.TextBox206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox206.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox206.Location = New System.Drawing.Point(264, 160)
        Me.TextBox206.MaxLength = 20
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(232, 20)
        Me.TextBox206.TabIndex = 206
        Me.TextBox206.Text = ""
        '
        'Label207
        '
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(32, 160)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(224, 20)
        Me.Label207.TabIndex = 0
        Me.Label207.Text = "【※4.その他の区域、地域、地区、街区】"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox205
        '
        Me.PictureBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox205.Location = New System.Drawing.Point(32, 184)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox205.TabIndex = 230
        Me.PictureBox205.TabStop = False
        '
        'CheckBox1213
        '
        Me.CheckBox1213.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1213.Location = New System.Drawing.Point(328, 128)
        Me.CheckBox1213.Name = "CheckBox1213"
        Me.CheckBox1213.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox1213.TabIndex = 1213
        Me.CheckBox1213.TabStop = False
        Me.CheckBox1213.Text = "指定なし"
        '
        'CheckBox1212
        '
        Me.CheckBox1212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1212.Location = New System.Drawing.Point(224, 128)
        Me.CheckBox1212.Name = "CheckBox1212"
        Me.CheckBox1212.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox1212.TabIndex = 1212
        Me.CheckBox1212.TabStop = False
        Me.CheckBox1212.Text = "準防火地域"
        '
        'CheckBox1211
        '
        Me.CheckBox1211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1211.Location = New System.Drawing.Point(136, 128)
        Me.CheckBox1211.Name = "CheckBox1211"
        Me.CheckBox1211.Size = New System.Drawing.Size(80, 20)
        Me.CheckBox1211.TabIndex = 1211
        Me.CheckBox1211.TabStop = False
        Me.CheckBox1211.Text = "防火地域"
        '
        'Label206
        '
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(32, 128)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(88, 20)
        Me.Label206.TabIndex = 0
        Me.Label206.Text = "【3.防火地域】"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox204
        '
        Me.PictureBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox204.Location = New System.Drawing.Point(33, 152)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox204.TabIndex = 225
        Me.PictureBox204.TabStop = False
        '
        'PictureBox203
        '
        Me.PictureBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox203.Location = New System.Drawing.Point(33, 120)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox203.TabIndex = 215
        Me.PictureBox203.TabStop = False
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox204.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox204.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "Address0202"))
        Me.TextBox204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox204.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox204.Location = New System.Drawing.Point(296, 96)
        Me.TextBox204.MaxLength = 50
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(312, 20)
        Me.TextBox204.TabIndex = 204
        Me.TextBox204.Text = ""
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.Color.Silver
        Me.Button202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button202.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button202.Location = New System.Drawing.Point(160, 96)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(40, 20)
        Me.Button202.TabIndex = 0
        Me.Button202.TabStop = False
        Me.Button202.Text = "選択"
        '
        'PictureBox202
        '
        Me.PictureBox202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox202.Location = New System.Drawing.Point(33, 88)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox202.TabIndex = 212
        Me.PictureBox202.TabStop = False
        '
        'Label204
        '
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(32, 96)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(88, 20)
        Me.Label204.TabIndex = 0
        Me.Label204.Text = "【2.住居表示】"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox202.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox202.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView72, "Address0102"))
        Me.TextBox202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox202.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox202.Location = New System.Drawing.Point(296, 64)
        Me.TextBox202.MaxLength = 50
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(312, 20)
        Me.TextBox202.TabIndex = 202
        Me.TextBox202.Text = ""
        '
        'Button201
        '
        Me.Button201.BackColor = System.Drawing.Color.Silver
        Me.Button201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button201.Location = New System.Drawing.Point(160, 64)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(40, 20)
        Me.Button201.TabIndex = 0
        Me.Button201.TabStop = False
        Me.Button201.Text = "選択"
        '
        'Label209
        '
        Me.Label209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.Location = New System.Drawing.Point(56, 216)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(80, 20)
        Me.Label209.TabIndex = 0
        Me.Label209.Text = "【ｲ.幅　　員】"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox201
        '
        Me.PictureBox201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox201.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox201.TabIndex = 207
        Me.PictureBox201.TabStop = False
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(32, 64)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(88, 20)
        Me.Label203.TabIndex = 0
        Me.Label203.Text = "【1.地名地番】"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(40, 32)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(192, 20)
        Me.Label202.TabIndex = 0
        Me.Label202.Text = "建築物及びその敷地に関する事項"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(320, 8)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(61, 18)
        Me.Label201.TabIndex = 0
        Me.Label201.Text = "(第二面)"
        '
        'DataView3
        '
        Me.DataView3.Table = Me.dsShinseikun.Table3
        '
        'Panel30
        '
        Me.Panel30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel30.AutoScroll = True
        Me.Panel30.AutoScrollMinSize = New System.Drawing.Size(0, 970)
        Me.Panel30.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.ComboBox389)
        Me.Panel30.Controls.Add(Me.ComboBox385)
        Me.Panel30.Controls.Add(Me.ComboBox381)
        Me.Panel30.Controls.Add(Me.ComboBox377)
        Me.Panel30.Controls.Add(Me.ComboBox372)
        Me.Panel30.Controls.Add(Me.ComboBox368)
        Me.Panel30.Controls.Add(Me.ComboBox364)
        Me.Panel30.Controls.Add(Me.ComboBox360)
        Me.Panel30.Controls.Add(Me.ComboBox355)
        Me.Panel30.Controls.Add(Me.ComboBox351)
        Me.Panel30.Controls.Add(Me.ComboBox347)
        Me.Panel30.Controls.Add(Me.ComboBox343)
        Me.Panel30.Controls.Add(Me.ComboBox338)
        Me.Panel30.Controls.Add(Me.ComboBox334)
        Me.Panel30.Controls.Add(Me.ComboBox330)
        Me.Panel30.Controls.Add(Me.ComboBox326)
        Me.Panel30.Controls.Add(Me.ComboBox321)
        Me.Panel30.Controls.Add(Me.ComboBox317)
        Me.Panel30.Controls.Add(Me.ComboBox313)
        Me.Panel30.Controls.Add(Me.ComboBox309)
        Me.Panel30.Controls.Add(Me.Number1321)
        Me.Panel30.Controls.Add(Me.Number311)
        Me.Panel30.Controls.Add(Me.Number310)
        Me.Panel30.Controls.Add(Me.ComboBox307)
        Me.Panel30.Controls.Add(Me.TextBox308)
        Me.Panel30.Controls.Add(Me.Number1345)
        Me.Panel30.Controls.Add(Me.Number411)
        Me.Panel30.Controls.Add(Me.Number410)
        Me.Panel30.Controls.Add(Me.Number1344)
        Me.Panel30.Controls.Add(Me.Number407)
        Me.Panel30.Controls.Add(Me.Number406)
        Me.Panel30.Controls.Add(Me.Number1343)
        Me.Panel30.Controls.Add(Me.Number403)
        Me.Panel30.Controls.Add(Me.Number402)
        Me.Panel30.Controls.Add(Me.Number1342)
        Me.Panel30.Controls.Add(Me.Number399)
        Me.Panel30.Controls.Add(Me.Number398)
        Me.Panel30.Controls.Add(Me.Number1340)
        Me.Panel30.Controls.Add(Me.Number391)
        Me.Panel30.Controls.Add(Me.Number390)
        Me.Panel30.Controls.Add(Me.Number1339)
        Me.Panel30.Controls.Add(Me.Number387)
        Me.Panel30.Controls.Add(Me.Number386)
        Me.Panel30.Controls.Add(Me.Number1338)
        Me.Panel30.Controls.Add(Me.Number383)
        Me.Panel30.Controls.Add(Me.Number382)
        Me.Panel30.Controls.Add(Me.Number1337)
        Me.Panel30.Controls.Add(Me.Number379)
        Me.Panel30.Controls.Add(Me.Number378)
        Me.Panel30.Controls.Add(Me.Number1336)
        Me.Panel30.Controls.Add(Me.Number374)
        Me.Panel30.Controls.Add(Me.Number373)
        Me.Panel30.Controls.Add(Me.Number1335)
        Me.Panel30.Controls.Add(Me.Number370)
        Me.Panel30.Controls.Add(Me.Number369)
        Me.Panel30.Controls.Add(Me.Number1334)
        Me.Panel30.Controls.Add(Me.Number366)
        Me.Panel30.Controls.Add(Me.Number365)
        Me.Panel30.Controls.Add(Me.Number1333)
        Me.Panel30.Controls.Add(Me.Number362)
        Me.Panel30.Controls.Add(Me.Number361)
        Me.Panel30.Controls.Add(Me.Number1332)
        Me.Panel30.Controls.Add(Me.Number357)
        Me.Panel30.Controls.Add(Me.Number356)
        Me.Panel30.Controls.Add(Me.Number1331)
        Me.Panel30.Controls.Add(Me.Number353)
        Me.Panel30.Controls.Add(Me.Number352)
        Me.Panel30.Controls.Add(Me.Number1330)
        Me.Panel30.Controls.Add(Me.Number349)
        Me.Panel30.Controls.Add(Me.Number348)
        Me.Panel30.Controls.Add(Me.Number1329)
        Me.Panel30.Controls.Add(Me.Number345)
        Me.Panel30.Controls.Add(Me.Number344)
        Me.Panel30.Controls.Add(Me.Number1328)
        Me.Panel30.Controls.Add(Me.Number340)
        Me.Panel30.Controls.Add(Me.Number339)
        Me.Panel30.Controls.Add(Me.Number1327)
        Me.Panel30.Controls.Add(Me.Number336)
        Me.Panel30.Controls.Add(Me.Number335)
        Me.Panel30.Controls.Add(Me.Number1326)
        Me.Panel30.Controls.Add(Me.Number332)
        Me.Panel30.Controls.Add(Me.Number331)
        Me.Panel30.Controls.Add(Me.Number1325)
        Me.Panel30.Controls.Add(Me.Number328)
        Me.Panel30.Controls.Add(Me.Number327)
        Me.Panel30.Controls.Add(Me.Number1324)
        Me.Panel30.Controls.Add(Me.Number323)
        Me.Panel30.Controls.Add(Me.Number322)
        Me.Panel30.Controls.Add(Me.Number1323)
        Me.Panel30.Controls.Add(Me.Number319)
        Me.Panel30.Controls.Add(Me.Number318)
        Me.Panel30.Controls.Add(Me.Number1322)
        Me.Panel30.Controls.Add(Me.Number315)
        Me.Panel30.Controls.Add(Me.Number314)
        Me.Panel30.Controls.Add(Me.Number1341)
        Me.Panel30.Controls.Add(Me.Number395)
        Me.Panel30.Controls.Add(Me.Number394)
        Me.Panel30.Controls.Add(Me.Number306)
        Me.Panel30.Controls.Add(Me.Number305)
        Me.Panel30.Controls.Add(Me.ListBox1301)
        Me.Panel30.Controls.Add(Me.CheckBox1315)
        Me.Panel30.Controls.Add(Me.CheckBox1311)
        Me.Panel30.Controls.Add(Me.CheckBox1314)
        Me.Panel30.Controls.Add(Me.CheckBox1313)
        Me.Panel30.Controls.Add(Me.CheckBox1312)
        Me.Panel30.Controls.Add(Me.ComboBox409)
        Me.Panel30.Controls.Add(Me.ComboBox405)
        Me.Panel30.Controls.Add(Me.ComboBox401)
        Me.Panel30.Controls.Add(Me.ComboBox397)
        Me.Panel30.Controls.Add(Me.ComboBox393)
        Me.Panel30.Controls.Add(Me.ComboBox375)
        Me.Panel30.Controls.Add(Me.ComboBox358)
        Me.Panel30.Controls.Add(Me.ComboBox341)
        Me.Panel30.Controls.Add(Me.ComboBox324)
        Me.Panel30.Controls.Add(Me.Label400number)
        Me.Panel30.Controls.Add(Me.Label400idx)
        Me.Panel30.Controls.Add(Me.Label475)
        Me.Panel30.Controls.Add(Me.Label474)
        Me.Panel30.Controls.Add(Me.TextBox408)
        Me.Panel30.Controls.Add(Me.Label473)
        Me.Panel30.Controls.Add(Me.Label478)
        Me.Panel30.Controls.Add(Me.Label477)
        Me.Panel30.Controls.Add(Me.Label476)
        Me.Panel30.Controls.Add(Me.Label469)
        Me.Panel30.Controls.Add(Me.Label468)
        Me.Panel30.Controls.Add(Me.TextBox404)
        Me.Panel30.Controls.Add(Me.Label467)
        Me.Panel30.Controls.Add(Me.Label472)
        Me.Panel30.Controls.Add(Me.Label471)
        Me.Panel30.Controls.Add(Me.Label470)
        Me.Panel30.Controls.Add(Me.Label463)
        Me.Panel30.Controls.Add(Me.Label462)
        Me.Panel30.Controls.Add(Me.TextBox400)
        Me.Panel30.Controls.Add(Me.Label461)
        Me.Panel30.Controls.Add(Me.Label466)
        Me.Panel30.Controls.Add(Me.Label465)
        Me.Panel30.Controls.Add(Me.Label464)
        Me.Panel30.Controls.Add(Me.Label457)
        Me.Panel30.Controls.Add(Me.Label456)
        Me.Panel30.Controls.Add(Me.TextBox396)
        Me.Panel30.Controls.Add(Me.Label455)
        Me.Panel30.Controls.Add(Me.Label460)
        Me.Panel30.Controls.Add(Me.Label459)
        Me.Panel30.Controls.Add(Me.Label458)
        Me.Panel30.Controls.Add(Me.Label451)
        Me.Panel30.Controls.Add(Me.Label450)
        Me.Panel30.Controls.Add(Me.TextBox392)
        Me.Panel30.Controls.Add(Me.Label449)
        Me.Panel30.Controls.Add(Me.Label454)
        Me.Panel30.Controls.Add(Me.Label453)
        Me.Panel30.Controls.Add(Me.Label452)
        Me.Panel30.Controls.Add(Me.Label447)
        Me.Panel30.Controls.Add(Me.Label446)
        Me.Panel30.Controls.Add(Me.Label448)
        Me.Panel30.Controls.Add(Me.Label441)
        Me.Panel30.Controls.Add(Me.Label440)
        Me.Panel30.Controls.Add(Me.TextBox388)
        Me.Panel30.Controls.Add(Me.Label439)
        Me.Panel30.Controls.Add(Me.Label444)
        Me.Panel30.Controls.Add(Me.Label443)
        Me.Panel30.Controls.Add(Me.Label442)
        Me.Panel30.Controls.Add(Me.Label435)
        Me.Panel30.Controls.Add(Me.Label434)
        Me.Panel30.Controls.Add(Me.TextBox384)
        Me.Panel30.Controls.Add(Me.Label433)
        Me.Panel30.Controls.Add(Me.Label438)
        Me.Panel30.Controls.Add(Me.Label437)
        Me.Panel30.Controls.Add(Me.Label436)
        Me.Panel30.Controls.Add(Me.Label429)
        Me.Panel30.Controls.Add(Me.Label428)
        Me.Panel30.Controls.Add(Me.TextBox380)
        Me.Panel30.Controls.Add(Me.Label427)
        Me.Panel30.Controls.Add(Me.Label432)
        Me.Panel30.Controls.Add(Me.Label431)
        Me.Panel30.Controls.Add(Me.Label430)
        Me.Panel30.Controls.Add(Me.Label423)
        Me.Panel30.Controls.Add(Me.Label422)
    End Sub

End Class
