Imports EasyAppli.PublicModule
Imports EasyAppli.MemberChoiceList
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Math
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Input
Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart19()
        Me.Label529.Text = "ｍ"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label527
        '
        Me.Label527.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label527.Location = New System.Drawing.Point(324, 464)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(16, 20)
        Me.Label527.TabIndex = 0
        Me.Label527.Text = "ｍ"
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox518
        '
        Me.PictureBox518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox518.Location = New System.Drawing.Point(32, 1200)
        Me.PictureBox518.Name = "PictureBox518"
        Me.PictureBox518.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox518.TabIndex = 645
        Me.PictureBox518.TabStop = False
        '
        'TextBox4084
        '
        Me.TextBox4084.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4084.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4084.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "Note"))
        Me.TextBox4084.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4084.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox4084.Location = New System.Drawing.Point(216, 1176)
        Me.TextBox4084.MaxLength = 40
        Me.TextBox4084.Name = "TextBox4084"
        Me.TextBox4084.Size = New System.Drawing.Size(376, 20)
        Me.TextBox4084.TabIndex = 4084
        Me.TextBox4084.Text = ""
        '
        'Label585
        '
        Me.Label585.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label585.Location = New System.Drawing.Point(32, 1176)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(80, 20)
        Me.Label585.TabIndex = 0
        Me.Label585.Text = "【17.備　　考】"
        Me.Label585.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox517
        '
        Me.PictureBox517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox517.Location = New System.Drawing.Point(32, 1172)
        Me.PictureBox517.Name = "PictureBox517"
        Me.PictureBox517.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox517.TabIndex = 644
        Me.PictureBox517.TabStop = False
        '
        'TextBox4083
        '
        Me.TextBox4083.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4083.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4083.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "Other"))
        Me.TextBox4083.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4083.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox4083.Location = New System.Drawing.Point(216, 1148)
        Me.TextBox4083.MaxLength = 40
        Me.TextBox4083.Name = "TextBox4083"
        Me.TextBox4083.Size = New System.Drawing.Size(376, 20)
        Me.TextBox4083.TabIndex = 4083
        Me.TextBox4083.Text = ""
        '
        'Label584
        '
        Me.Label584.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label584.Location = New System.Drawing.Point(32, 1148)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(136, 20)
        Me.Label584.TabIndex = 0
        Me.Label584.Text = "【16.その他必要な事項】"
        Me.Label584.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox516
        '
        Me.PictureBox516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox516.Location = New System.Drawing.Point(32, 1144)
        Me.PictureBox516.Name = "PictureBox516"
        Me.PictureBox516.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox516.TabIndex = 643
        Me.PictureBox516.TabStop = False
        '
        'ComboBox4082
        '
        Me.ComboBox4082.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox4082.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4082.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "RestRoom"))
        Me.ComboBox4082.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox4082.Location = New System.Drawing.Point(216, 1120)
        Me.ComboBox4082.MaxLength = 8
        Me.ComboBox4082.Name = "ComboBox4082"
        Me.ComboBox4082.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox4082.TabIndex = 4082
        '
        'Label583
        '
        Me.Label583.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label583.Location = New System.Drawing.Point(32, 1120)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(104, 20)
        Me.Label583.TabIndex = 0
        Me.Label583.Text = "【15.便所の種類】"
        Me.Label583.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label582
        '
        Me.Label582.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label582.Location = New System.Drawing.Point(268, 1092)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(28, 20)
        Me.Label582.TabIndex = 0
        Me.Label582.Text = "mm"
        Me.Label582.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox515
        '
        Me.PictureBox515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox515.Location = New System.Drawing.Point(32, 1116)
        Me.PictureBox515.Name = "PictureBox515"
        Me.PictureBox515.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox515.TabIndex = 635
        Me.PictureBox515.TabStop = False
        '
        'TextBox4081
        '
        Me.TextBox4081.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4081.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4081.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorHeight"))
        Me.TextBox4081.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4081.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4081.Location = New System.Drawing.Point(216, 1092)
        Me.TextBox4081.MaxLength = 5
        Me.TextBox4081.Name = "TextBox4081"
        Me.TextBox4081.Size = New System.Drawing.Size(48, 20)
        Me.TextBox4081.TabIndex = 4081
        Me.TextBox4081.Text = ""
        Me.TextBox4081.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label581
        '
        Me.Label581.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label581.Location = New System.Drawing.Point(32, 1092)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(120, 20)
        Me.Label581.TabIndex = 0
        Me.Label581.Text = "【14.居室の床の高さ】"
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox514
        '
        Me.PictureBox514.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox514.Location = New System.Drawing.Point(32, 1088)
        Me.PictureBox514.Name = "PictureBox514"
        Me.PictureBox514.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox514.TabIndex = 632
        Me.PictureBox514.TabStop = False
        '
        'TextBox4080
        '
        Me.TextBox4080.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4080.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4080.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "Eaves"))
        Me.TextBox4080.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4080.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox4080.Location = New System.Drawing.Point(216, 1064)
        Me.TextBox4080.MaxLength = 40
        Me.TextBox4080.Name = "TextBox4080"
        Me.TextBox4080.Size = New System.Drawing.Size(376, 20)
        Me.TextBox4080.TabIndex = 4080
        Me.TextBox4080.Text = ""
        '
        'Button4004
        '
        Me.Button4004.BackColor = System.Drawing.Color.Silver
        Me.Button4004.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4004.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4004.Location = New System.Drawing.Point(168, 1064)
        Me.Button4004.Name = "Button4004"
        Me.Button4004.Size = New System.Drawing.Size(40, 20)
        Me.Button4004.TabIndex = 0
        Me.Button4004.TabStop = False
        Me.Button4004.Text = "選択"
        '
        'Label580
        '
        Me.Label580.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label580.Location = New System.Drawing.Point(32, 1064)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(80, 20)
        Me.Label580.TabIndex = 0
        Me.Label580.Text = "【13.軒　　裏】"
        Me.Label580.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox513
        '
        Me.PictureBox513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox513.Location = New System.Drawing.Point(32, 1060)
        Me.PictureBox513.Name = "PictureBox513"
        Me.PictureBox513.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox513.TabIndex = 628
        Me.PictureBox513.TabStop = False
        '
        'PictureBox512
        '
        Me.PictureBox512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox512.Location = New System.Drawing.Point(32, 1032)
        Me.PictureBox512.Name = "PictureBox512"
        Me.PictureBox512.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox512.TabIndex = 627
        Me.PictureBox512.TabStop = False
        '
        'TextBox4079
        '
        Me.TextBox4079.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4079.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4079.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "Wall"))
        Me.TextBox4079.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4079.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox4079.Location = New System.Drawing.Point(216, 1036)
        Me.TextBox4079.MaxLength = 40
        Me.TextBox4079.Name = "TextBox4079"
        Me.TextBox4079.Size = New System.Drawing.Size(376, 20)
        Me.TextBox4079.TabIndex = 4079
        Me.TextBox4079.Text = ""
        '
        'Button4003
        '
        Me.Button4003.BackColor = System.Drawing.Color.Silver
        Me.Button4003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4003.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4003.Location = New System.Drawing.Point(168, 1036)
        Me.Button4003.Name = "Button4003"
        Me.Button4003.Size = New System.Drawing.Size(40, 20)
        Me.Button4003.TabIndex = 0
        Me.Button4003.TabStop = False
        Me.Button4003.Text = "選択"
        '
        'Label579
        '
        Me.Label579.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label579.Location = New System.Drawing.Point(32, 1036)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(80, 20)
        Me.Label579.TabIndex = 0
        Me.Label579.Text = "【12.外　　壁】"
        Me.Label579.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4078
        '
        Me.TextBox4078.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4078.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4078.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "Roof"))
        Me.TextBox4078.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4078.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox4078.Location = New System.Drawing.Point(216, 1008)
        Me.TextBox4078.MaxLength = 40
        Me.TextBox4078.Name = "TextBox4078"
        Me.TextBox4078.Size = New System.Drawing.Size(376, 20)
        Me.TextBox4078.TabIndex = 4078
        Me.TextBox4078.Text = ""
        '
        'Button4002
        '
        Me.Button4002.BackColor = System.Drawing.Color.Silver
        Me.Button4002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4002.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4002.Location = New System.Drawing.Point(168, 1008)
        Me.Button4002.Name = "Button4002"
        Me.Button4002.Size = New System.Drawing.Size(40, 20)
        Me.Button4002.TabIndex = 0
        Me.Button4002.TabStop = False
        Me.Button4002.Text = "選択"
        '
        'Button4001
        '
        Me.Button4001.BackColor = System.Drawing.Color.Silver
        Me.Button4001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4001.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4001.Location = New System.Drawing.Point(504, 264)
        Me.Button4001.Name = "Button4001"
        Me.Button4001.Size = New System.Drawing.Size(40, 20)
        Me.Button4001.TabIndex = 0
        Me.Button4001.TabStop = False
        Me.Button4001.Text = "選択"
        '
        'TextBox4029
        '
        Me.TextBox4029.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4029.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4029.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "EquipmentKind2"))
        Me.TextBox4029.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4029.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox4029.Location = New System.Drawing.Point(204, 532)
        Me.TextBox4029.MaxLength = 30
        Me.TextBox4029.Name = "TextBox4029"
        Me.TextBox4029.Size = New System.Drawing.Size(236, 20)
        Me.TextBox4029.TabIndex = 4029
        Me.TextBox4029.Text = ""
        '
        'Label578
        '
        Me.Label578.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label578.Location = New System.Drawing.Point(32, 1008)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(80, 20)
        Me.Label578.TabIndex = 0
        Me.Label578.Text = "【11.屋　　根】"
        Me.Label578.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox511
        '
        Me.PictureBox511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox511.Location = New System.Drawing.Point(32, 1004)
        Me.PictureBox511.Name = "PictureBox511"
        Me.PictureBox511.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox511.TabIndex = 617
        Me.PictureBox511.TabStop = False
        '
        'Label574
        '
        Me.Label574.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label574.Location = New System.Drawing.Point(200, 980)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(8, 20)
        Me.Label574.TabIndex = 0
        Me.Label574.Text = "（"
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label577
        '
        Me.Label577.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label577.Location = New System.Drawing.Point(526, 980)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(30, 20)
        Me.Label577.TabIndex = 0
        Me.Label577.Text = "） ㎡"
        Me.Label577.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label576
        '
        Me.Label576.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label576.Location = New System.Drawing.Point(412, 980)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(32, 20)
        Me.Label576.TabIndex = 0
        Me.Label576.Text = "）　 （"
        Me.Label576.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label575
        '
        Me.Label575.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label575.Location = New System.Drawing.Point(298, 980)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(32, 20)
        Me.Label575.TabIndex = 0
        Me.Label575.Text = "）　 （"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label573
        '
        Me.Label573.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label573.Location = New System.Drawing.Point(56, 980)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(56, 20)
        Me.Label573.TabIndex = 0
        Me.Label573.Text = "【ﾛ.合計】"
        Me.Label573.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label564
        '
        Me.Label564.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label564.Location = New System.Drawing.Point(172, 860)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(44, 20)
        Me.Label564.TabIndex = 0
        Me.Label564.Text = "階）  （"
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4055
        '
        Me.TextBox4055.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4055.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4055.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorArea0601"))
        Me.TextBox4055.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4055.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4055.Location = New System.Drawing.Point(136, 880)
        Me.TextBox4055.MaxLength = 2
        Me.TextBox4055.Name = "TextBox4055"
        Me.TextBox4055.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4055.TabIndex = 4055
        Me.TextBox4055.Text = ""
        Me.TextBox4055.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label572
        '
        Me.Label572.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label572.Location = New System.Drawing.Point(526, 880)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(30, 20)
        Me.Label572.TabIndex = 0
        Me.Label572.Text = "） ㎡"
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label571
        '
        Me.Label571.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label571.Location = New System.Drawing.Point(412, 880)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(32, 20)
        Me.Label571.TabIndex = 0
        Me.Label571.Text = "）　 （"
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label570
        '
        Me.Label570.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label570.Location = New System.Drawing.Point(298, 880)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(32, 20)
        Me.Label570.TabIndex = 0
        Me.Label570.Text = "）　 （"
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label568
        '
        Me.Label568.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label568.Location = New System.Drawing.Point(124, 880)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(16, 20)
        Me.Label568.TabIndex = 0
        Me.Label568.Text = "（"
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label569
        '
        Me.Label569.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label569.Location = New System.Drawing.Point(172, 880)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(44, 20)
        Me.Label569.TabIndex = 0
        Me.Label569.Text = "階）  （"
        Me.Label569.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4051
        '
        Me.TextBox4051.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4051.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4051.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorArea0501"))
        Me.TextBox4051.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4051.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4051.Location = New System.Drawing.Point(136, 860)
        Me.TextBox4051.MaxLength = 2
        Me.TextBox4051.Name = "TextBox4051"
        Me.TextBox4051.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4051.TabIndex = 4051
        Me.TextBox4051.Text = ""
        Me.TextBox4051.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label567
        '
        Me.Label567.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label567.Location = New System.Drawing.Point(526, 860)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(30, 20)
        Me.Label567.TabIndex = 0
        Me.Label567.Text = "） ㎡"
        Me.Label567.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label566
        '
        Me.Label566.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label566.Location = New System.Drawing.Point(412, 860)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(32, 20)
        Me.Label566.TabIndex = 0
        Me.Label566.Text = "）　 （"
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label565
        '
        Me.Label565.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label565.Location = New System.Drawing.Point(298, 860)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(32, 20)
        Me.Label565.TabIndex = 0
        Me.Label565.Text = "）　 （"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label563
        '
        Me.Label563.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label563.Location = New System.Drawing.Point(124, 860)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(16, 20)
        Me.Label563.TabIndex = 0
        Me.Label563.Text = "（"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label559
        '
        Me.Label559.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label559.Location = New System.Drawing.Point(172, 840)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(44, 20)
        Me.Label559.TabIndex = 0
        Me.Label559.Text = "階）  （"
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4047
        '
        Me.TextBox4047.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4047.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4047.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorArea0401"))
        Me.TextBox4047.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4047.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4047.Location = New System.Drawing.Point(136, 840)
        Me.TextBox4047.MaxLength = 2
        Me.TextBox4047.Name = "TextBox4047"
        Me.TextBox4047.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4047.TabIndex = 4047
        Me.TextBox4047.Text = ""
        Me.TextBox4047.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label562
        '
        Me.Label562.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label562.Location = New System.Drawing.Point(526, 840)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(30, 20)
        Me.Label562.TabIndex = 0
        Me.Label562.Text = "） ㎡"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label561
        '
        Me.Label561.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label561.Location = New System.Drawing.Point(412, 840)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(32, 20)
        Me.Label561.TabIndex = 0
        Me.Label561.Text = "）　 （"
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label560
        '
        Me.Label560.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label560.Location = New System.Drawing.Point(298, 840)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(32, 20)
        Me.Label560.TabIndex = 0
        Me.Label560.Text = "）　 （"
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label558
        '
        Me.Label558.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label558.Location = New System.Drawing.Point(124, 840)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(16, 20)
        Me.Label558.TabIndex = 0
        Me.Label558.Text = "（"
        Me.Label558.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label554
        '
        Me.Label554.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label554.Location = New System.Drawing.Point(172, 820)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(44, 20)
        Me.Label554.TabIndex = 0
        Me.Label554.Text = "階）  （"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4043
        '
        Me.TextBox4043.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4043.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4043.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorArea0301"))
        Me.TextBox4043.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4043.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4043.Location = New System.Drawing.Point(136, 820)
        Me.TextBox4043.MaxLength = 2
        Me.TextBox4043.Name = "TextBox4043"
        Me.TextBox4043.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4043.TabIndex = 4043
        Me.TextBox4043.Text = ""
        Me.TextBox4043.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label557
        '
        Me.Label557.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label557.Location = New System.Drawing.Point(526, 820)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(30, 20)
        Me.Label557.TabIndex = 0
        Me.Label557.Text = "） ㎡"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label556
        '
        Me.Label556.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label556.Location = New System.Drawing.Point(412, 820)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(32, 20)
        Me.Label556.TabIndex = 0
        Me.Label556.Text = "）　 （"
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label555
        '
        Me.Label555.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label555.Location = New System.Drawing.Point(298, 820)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(32, 20)
        Me.Label555.TabIndex = 0
        Me.Label555.Text = "）　 （"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label553
        '
        Me.Label553.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label553.Location = New System.Drawing.Point(124, 820)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(16, 20)
        Me.Label553.TabIndex = 0
        Me.Label553.Text = "（"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label549
        '
        Me.Label549.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label549.Location = New System.Drawing.Point(172, 800)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(44, 20)
        Me.Label549.TabIndex = 0
        Me.Label549.Text = "階）  （"
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4039
        '
        Me.TextBox4039.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4039.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4039.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorArea0201"))
        Me.TextBox4039.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4039.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4039.Location = New System.Drawing.Point(136, 800)
        Me.TextBox4039.MaxLength = 2
        Me.TextBox4039.Name = "TextBox4039"
        Me.TextBox4039.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4039.TabIndex = 4039
        Me.TextBox4039.Text = ""
        Me.TextBox4039.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label552
        '
        Me.Label552.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label552.Location = New System.Drawing.Point(526, 800)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(30, 20)
        Me.Label552.TabIndex = 0
        Me.Label552.Text = "） ㎡"
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label551
        '
        Me.Label551.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label551.Location = New System.Drawing.Point(412, 800)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(32, 20)
        Me.Label551.TabIndex = 0
        Me.Label551.Text = "）　 （"
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label550
        '
        Me.Label550.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label550.Location = New System.Drawing.Point(298, 800)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(32, 20)
        Me.Label550.TabIndex = 0
        Me.Label550.Text = "）　 （"
        Me.Label550.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label548
        '
        Me.Label548.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label548.Location = New System.Drawing.Point(124, 800)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(16, 20)
        Me.Label548.TabIndex = 0
        Me.Label548.Text = "（"
        Me.Label548.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label541
        '
        Me.Label541.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label541.Location = New System.Drawing.Point(200, 760)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(72, 20)
        Me.Label541.TabIndex = 0
        Me.Label541.Text = "（申請部分"
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label544
        '
        Me.Label544.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label544.Location = New System.Drawing.Point(172, 780)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(44, 20)
        Me.Label544.TabIndex = 0
        Me.Label544.Text = "階）  （"
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4035
        '
        Me.TextBox4035.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4035.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4035.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView4, "FloorArea0101"))
        Me.TextBox4035.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4035.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4035.Location = New System.Drawing.Point(136, 780)
        Me.TextBox4035.MaxLength = 2
        Me.TextBox4035.Name = "TextBox4035"
        Me.TextBox4035.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4035.TabIndex = 4035
        Me.TextBox4035.Text = ""
        Me.TextBox4035.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label547
        '
        Me.Label547.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label547.Location = New System.Drawing.Point(526, 780)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(30, 20)
        Me.Label547.TabIndex = 0
        Me.Label547.Text = "） ㎡"
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label546
        '
        Me.Label546.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
#End Region

End Class
