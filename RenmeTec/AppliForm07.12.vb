Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    'メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'TextBox2029
        '
        Me.TextBox2029.Location = New System.Drawing.Point(296, 520)
        Me.TextBox2029.MaxLength = 50
        Me.TextBox2029.Name = "TextBox2029"
        Me.TextBox2029.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2029.TabIndex = 2029
        Me.TextBox2029.Text = ""
        '
        'Label235
        '
        Me.Label235.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.Location = New System.Drawing.Point(596, 460)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(16, 20)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "号"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2025
        '
        Me.TextBox2025.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2025.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2025.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer1Num2"))
        Me.TextBox2025.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2025.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2025.Location = New System.Drawing.Point(512, 460)
        Me.TextBox2025.MaxLength = 10
        Me.TextBox2025.Name = "TextBox2025"
        Me.TextBox2025.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2025.TabIndex = 2025
        Me.TextBox2025.Text = ""
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label233.Location = New System.Drawing.Point(440, 460)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(72, 20)
        Me.Label233.TabIndex = 0
        Me.Label233.Text = "知事登録第"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label232
        '
        Me.Label232.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label232.Location = New System.Drawing.Point(268, 460)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(88, 20)
        Me.Label232.TabIndex = 0
        Me.Label232.Text = "建築士事務所"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.Location = New System.Drawing.Point(596, 420)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(16, 20)
        Me.Label229.TabIndex = 0
        Me.Label229.Text = "号"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2021
        '
        Me.TextBox2021.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2021.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2021.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer1Num1"))
        Me.TextBox2021.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2021.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2021.Location = New System.Drawing.Point(512, 420)
        Me.TextBox2021.MaxLength = 10
        Me.TextBox2021.Name = "TextBox2021"
        Me.TextBox2021.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2021.TabIndex = 2021
        Me.TextBox2021.Text = ""
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.Location = New System.Drawing.Point(466, 420)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(48, 20)
        Me.Label227.TabIndex = 0
        Me.Label227.Text = "登録第"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.Location = New System.Drawing.Point(268, 420)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(48, 20)
        Me.Label226.TabIndex = 0
        Me.Label226.Text = "建築士"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2303
        '
        Me.Button2303.BackColor = System.Drawing.Color.Silver
        Me.Button2303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2303.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2303.Location = New System.Drawing.Point(208, 396)
        Me.Button2303.Name = "Button2303"
        Me.Button2303.Size = New System.Drawing.Size(40, 20)
        Me.Button2303.TabIndex = 2303
        Me.Button2303.TabStop = False
        Me.Button2303.Text = "選択"
        '
        'PictureBox204
        '
        Me.PictureBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox204.Location = New System.Drawing.Point(32, 584)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox204.TabIndex = 245
        Me.PictureBox204.TabStop = False
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.Location = New System.Drawing.Point(56, 460)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(128, 20)
        Me.Label231.TabIndex = 0
        Me.Label231.Text = "【ﾊ.建築士事務所名】"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.Location = New System.Drawing.Point(56, 540)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(88, 20)
        Me.Label238.TabIndex = 0
        Me.Label238.Text = "【ﾍ.電話番号】"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label237
        '
        Me.Label237.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.Location = New System.Drawing.Point(56, 520)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(72, 20)
        Me.Label237.TabIndex = 0
        Me.Label237.Text = "【ﾎ.所在地】"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label236
        '
        Me.Label236.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.Location = New System.Drawing.Point(56, 500)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(88, 20)
        Me.Label236.TabIndex = 0
        Me.Label236.Text = "【ﾆ.郵便番号】"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label230.Location = New System.Drawing.Point(56, 440)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(80, 20)
        Me.Label230.TabIndex = 0
        Me.Label230.Text = "【ﾛ.氏　　名】"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.Location = New System.Drawing.Point(56, 420)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(80, 20)
        Me.Label225.TabIndex = 0
        Me.Label225.Text = "【ｲ.資　　格】"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.Location = New System.Drawing.Point(32, 376)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(72, 20)
        Me.Label224.TabIndex = 0
        Me.Label224.Text = "【3.設計者】"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2017
        '
        Me.TextBox2017.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2017.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2017.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "RepreAddress2"))
        Me.TextBox2017.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2017.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2017.Location = New System.Drawing.Point(296, 324)
        Me.TextBox2017.MaxLength = 50
        Me.TextBox2017.Name = "TextBox2017"
        Me.TextBox2017.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2017.TabIndex = 2017
        Me.TextBox2017.Text = ""
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.Location = New System.Drawing.Point(596, 264)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(16, 20)
        Me.Label220.TabIndex = 0
        Me.Label220.Text = "号"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2013
        '
        Me.TextBox2013.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2013.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2013.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "RepreNum2"))
        Me.TextBox2013.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2013.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2013.Location = New System.Drawing.Point(512, 264)
        Me.TextBox2013.MaxLength = 10
        Me.TextBox2013.Name = "TextBox2013"
        Me.TextBox2013.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2013.TabIndex = 2013
        Me.TextBox2013.Text = ""
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.Location = New System.Drawing.Point(440, 264)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(72, 20)
        Me.Label218.TabIndex = 0
        Me.Label218.Text = "知事登録第"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.Location = New System.Drawing.Point(268, 264)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(92, 20)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "建築士事務所"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label214
        '
        Me.Label214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label214.Location = New System.Drawing.Point(596, 224)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(16, 20)
        Me.Label214.TabIndex = 0
        Me.Label214.Text = "号"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2009
        '
        Me.TextBox2009.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2009.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2009.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "RepreNum1"))
        Me.TextBox2009.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2009.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2009.Location = New System.Drawing.Point(512, 224)
        Me.TextBox2009.MaxLength = 10
        Me.TextBox2009.Name = "TextBox2009"
        Me.TextBox2009.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2009.TabIndex = 2009
        Me.TextBox2009.Text = ""
        '
        'Label212
        '
        Me.Label212.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label212.Location = New System.Drawing.Point(466, 224)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(48, 20)
        Me.Label212.TabIndex = 0
        Me.Label212.Text = "登録第"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label211
        '
        Me.Label211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label211.Location = New System.Drawing.Point(268, 224)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(52, 20)
        Me.Label211.TabIndex = 0
        Me.Label211.Text = "建築士"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2302
        '
        Me.Button2302.BackColor = System.Drawing.Color.Silver
        Me.Button2302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2302.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2302.Location = New System.Drawing.Point(208, 200)
        Me.Button2302.Name = "Button2302"
        Me.Button2302.Size = New System.Drawing.Size(40, 20)
        Me.Button2302.TabIndex = 2302
        Me.Button2302.TabStop = False
        Me.Button2302.Text = "選択"
        '
        'PictureBox203
        '
        Me.PictureBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox203.Location = New System.Drawing.Point(32, 368)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox203.TabIndex = 215
        Me.PictureBox203.TabStop = False
        '
        'Label216
        '
        Me.Label216.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label216.Location = New System.Drawing.Point(56, 264)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(128, 20)
        Me.Label216.TabIndex = 0
        Me.Label216.Text = "【ﾊ.建築士事務所名】"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.Location = New System.Drawing.Point(56, 344)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(88, 20)
        Me.Label223.TabIndex = 0
        Me.Label223.Text = "【ﾍ.電話番号】"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label222
        '
        Me.Label222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.Location = New System.Drawing.Point(56, 324)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(72, 20)
        Me.Label222.TabIndex = 0
        Me.Label222.Text = "【ﾎ.所在地】"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.Location = New System.Drawing.Point(56, 304)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(88, 20)
        Me.Label221.TabIndex = 0
        Me.Label221.Text = "【ﾆ.郵便番号】"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label215.Location = New System.Drawing.Point(56, 244)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(80, 20)
        Me.Label215.TabIndex = 0
        Me.Label215.Text = "【ﾛ.氏　　名】"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.Location = New System.Drawing.Point(56, 224)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(80, 20)
        Me.Label210.TabIndex = 0
        Me.Label210.Text = "【ｲ.資　　格】"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.Location = New System.Drawing.Point(32, 200)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(72, 20)
        Me.Label209.TabIndex = 0
        Me.Label209.Text = "【2.代理者】"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox202
        '
        Me.PictureBox202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox202.Location = New System.Drawing.Point(32, 192)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox202.TabIndex = 206
        Me.PictureBox202.TabStop = False
        '
        'TextBox2005
        '
        Me.TextBox2005.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2005.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "OwnerAddress2"))
        Me.TextBox2005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2005.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2005.Location = New System.Drawing.Point(296, 148)
        Me.TextBox2005.MaxLength = 50
        Me.TextBox2005.Name = "TextBox2005"
        Me.TextBox2005.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2005.TabIndex = 2005
        Me.TextBox2005.Text = ""
        '
        'TextBox2002
        '
        Me.TextBox2002.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2002.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2002.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "OwnerKana"))
        Me.TextBox2002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2002.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2002.Location = New System.Drawing.Point(208, 108)
        Me.TextBox2002.MaxLength = 32
        Me.TextBox2002.Name = "TextBox2002"
        Me.TextBox2002.Size = New System.Drawing.Size(320, 20)
        Me.TextBox2002.TabIndex = 2002
        Me.TextBox2002.Text = ""
        '
        'Button2301
        '
        Me.Button2301.BackColor = System.Drawing.Color.Silver
        Me.Button2301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2301.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2301.Location = New System.Drawing.Point(216, 64)
        Me.Button2301.Name = "Button2301"
        Me.Button2301.Size = New System.Drawing.Size(40, 20)
        Me.Button2301.TabIndex = 2301
        Me.Button2301.TabStop = False
        Me.Button2301.Text = "選択"
        '
        'Label208
        '
        Me.Label208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.Location = New System.Drawing.Point(56, 168)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(88, 20)
        Me.Label208.TabIndex = 0
        Me.Label208.Text = "【ﾎ.電話番号】"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(56, 148)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(80, 20)
        Me.Label207.TabIndex = 0
        Me.Label207.Text = "【ﾆ.住　　所】"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(56, 128)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(88, 20)
        Me.Label206.TabIndex = 0
        Me.Label206.Text = "【ﾊ.郵便番号】"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(56, 88)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(80, 20)
        Me.Label205.TabIndex = 0
        Me.Label205.Text = "【ﾛ.氏　　名】"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label204
        '
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(56, 108)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(112, 20)
        Me.Label204.TabIndex = 0
        Me.Label204.Text = "【ｲ.氏名のフリガナ】"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox201
        '
        Me.PictureBox201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox201.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox201.TabIndex = 9
        Me.PictureBox201.TabStop = False
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(32, 64)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(184, 20)
        Me.Label203.TabIndex = 0
        Me.Label203.Text = "【1.建築主、設置者又は築造主】"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(40, 32)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(216, 20)
        Me.Label202.TabIndex = 0
        Me.Label202.Text = "建築主、設置者又は築造主等の概要"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1201
        '
        Me.Label1201.AutoSize = True
        Me.Label1201.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1201.Location = New System.Drawing.Point(320, 8)
        Me.Label1201.Name = "Label1201"
        Me.Label1201.Size = New System.Drawing.Size(61, 18)
        Me.Label1201.TabIndex = 0
        Me.Label1201.Text = "(第二面)"
        '
        'Mask1
        '
        Me.Mask1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask1.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask1.Location = New System.Drawing.Point(208, 290)
        Me.Mask1.Name = "Mask1"
        Me.Mask1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask1.Size = New System.Drawing.Size(72, 20)
        Me.Mask1.TabIndex = 227
        Me.Mask1.Value = ""
        '
        'TextBox2042
        '
        Me.TextBox2042.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2042.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2042.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Address2"))
        Me.TextBox2042.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2042.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2042.Location = New System.Drawing.Point(304, 716)
        Me.TextBox2042.MaxLength = 50
        Me.TextBox2042.Name = "TextBox2042"
        Me.TextBox2042.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2042.TabIndex = 2042
        Me.TextBox2042.Text = ""
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(596, 656)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "号"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2038
        '
        Me.TextBox2038.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2038.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2038.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Num2"))
        Me.TextBox2038.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2038.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2038.Location = New System.Drawing.Point(512, 656)
        Me.TextBox2038.MaxLength = 10
        Me.TextBox2038.Name = "TextBox2038"
        Me.TextBox2038.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2038.TabIndex = 2038
        Me.TextBox2038.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(440, 656)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "知事登録第"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(268, 656)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "建築士事務所"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2035
        '
        Me.TextBox2035.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2035.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2035.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Name"))
        Me.TextBox2035.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2035.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2035.Location = New System.Drawing.Point(208, 636)
        Me.TextBox2035.MaxLength = 10
        Me.TextBox2035.Name = "TextBox2035"
        Me.TextBox2035.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2035.TabIndex = 2035
        Me.TextBox2035.Text = ""
        '
        'TextBox2034
        '
        Me.TextBox2034.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2034.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2034.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Num1"))
        Me.TextBox2034.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2034.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2034.Location = New System.Drawing.Point(512, 616)
        Me.TextBox2034.MaxLength = 10
        Me.TextBox2034.Name = "TextBox2034"
        Me.TextBox2034.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2034.TabIndex = 2034
        Me.TextBox2034.Text = ""
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(466, 616)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 20)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "登録第"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(268, 616)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "建築士"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(48, 592)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 20)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "(その他の設計者１) "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(32, 780)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox2.TabIndex = 245
        Me.PictureBox2.TabStop = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(56, 656)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "【ﾊ.建築士事務所名】"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(56, 736)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "【ﾍ.電話番号】"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(56, 716)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "【ﾎ.所在地】"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(56, 696)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "【ﾆ.郵便番号】"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(56, 636)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "【ﾛ.氏　　名】"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(56, 616)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "【ｲ.資　　格】"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2039
        '
        Me.TextBox2039.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2039.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2039.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2OfficeName"))
        Me.TextBox2039.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2039.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2039.Location = New System.Drawing.Point(208, 676)
        Me.TextBox2039.MaxLength = 30
        Me.TextBox2039.Name = "TextBox2039"
        Me.TextBox2039.Size = New System.Drawing.Size(408, 20)
        Me.TextBox2039.TabIndex = 2039
        Me.TextBox2039.Text = ""
        '
        'ComboBox2037
        '
        Me.ComboBox2037.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2037.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
