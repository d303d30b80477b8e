Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Label320.Size = New System.Drawing.Size(16, 20)
        Label320.TabIndex = 0
        Label320.Text = "日"
        Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label319.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label319.Location = New System.Drawing.Point(364, 300)
        Label319.Name = "Label319"
        Label319.Size = New System.Drawing.Size(16, 20)
        Label319.TabIndex = 0
        Label319.Text = "月"
        Label319.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label318.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label318.Location = New System.Drawing.Point(318, 300)
        Label318.Name = "Label318"
        Label318.Size = New System.Drawing.Size(16, 20)
        Label318.TabIndex = 0
        Label318.Text = "年"
        Label318.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label316.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label316.Location = New System.Drawing.Point(32, 300)
        Label316.Name = "Label316"
        Label316.Size = New System.Drawing.Size(152, 20)
        Label316.TabIndex = 0
        Label316.Text = "【4.確認済証交付年月日】"
        Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label321.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label321.Location = New System.Drawing.Point(32, 332)
        Label321.Name = "Label321"
        Label321.Size = New System.Drawing.Size(128, 20)
        Label321.TabIndex = 0
        Label321.Text = "【5.確認済証交付者】"
        Label321.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label313.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label313.Location = New System.Drawing.Point(32, 268)
        Label313.Name = "Label313"
        Label313.Size = New System.Drawing.Size(112, 20)
        Label313.TabIndex = 0
        Label313.Text = "【3.確認済証番号】"
        Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label312.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label312.Location = New System.Drawing.Point(56, 216)
        Label312.Name = "Label312"
        Label312.Size = New System.Drawing.Size(376, 20)
        Label312.TabIndex = 0
        Label312.Text = "【ﾊ.建築基準法第６８条の２０第２項の検査の特例に係る認証番号】"
        Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label310.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label310.Location = New System.Drawing.Point(520, 156)
        Label310.Name = "Label310"
        Label310.Size = New System.Drawing.Size(14, 20)
        Label310.TabIndex = 0
        Label310.Text = "号"
        Label310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label309.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label309.Location = New System.Drawing.Point(444, 156)
        Label309.Name = "Label309"
        Label309.Size = New System.Drawing.Size(14, 20)
        Label309.TabIndex = 0
        Label309.Text = "第"
        Label309.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ComboBox305.BackColor = System.Drawing.Color.PaleGreen
        ComboBox305.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox305.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "CheckExistenceNum1"))
        ComboBox305.ImeMode = System.Windows.Forms.ImeMode.Off
        ComboBox305.Location = New System.Drawing.Point(464, 156)
        ComboBox305.MaxLength = 1
        ComboBox305.Name = "ComboBox305"
        ComboBox305.Size = New System.Drawing.Size(56, 21)
        ComboBox305.TabIndex = 305
        Label308.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label308.Location = New System.Drawing.Point(56, 156)
        Label308.Name = "Label308"
        Label308.Size = New System.Drawing.Size(336, 20)
        Label308.TabIndex = 0
        Label308.Text = "【ｲ.建築基準法施工令第１０条各号に掲げる建築物の区分】"
        Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label300idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "HousingID"))
        Label300idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label300idx.ForeColor = System.Drawing.Color.PapayaWhip
        Label300idx.Location = New System.Drawing.Point(40, 8)
        Label300idx.Name = "Label300idx"
        Label300idx.Size = New System.Drawing.Size(24, 13)
        Label300idx.TabIndex = 0
        Label300idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ComboBox303.BackColor = System.Drawing.Color.PaleGreen
        ComboBox303.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox303.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Address0201"))
        ComboBox303.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox303.Location = New System.Drawing.Point(208, 104)
        ComboBox303.MaxLength = 4
        ComboBox303.Name = "ComboBox303"
        ComboBox303.Size = New System.Drawing.Size(80, 21)
        ComboBox303.TabIndex = 303
        ComboBox301.BackColor = System.Drawing.Color.PaleGreen
        ComboBox301.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox301.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView33, "Address0101"))
        ComboBox301.ImeMode = System.Windows.Forms.ImeMode.On
        ComboBox301.Location = New System.Drawing.Point(208, 84)
        ComboBox301.MaxLength = 4
        ComboBox301.Name = "ComboBox301"
        ComboBox301.Size = New System.Drawing.Size(80, 21)
        ComboBox301.TabIndex = 301
        Button305.BackColor = System.Drawing.Color.Silver
        Button305.Cursor = System.Windows.Forms.Cursors.Hand
        Button305.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button305.Location = New System.Drawing.Point(408, 540)
        Button305.Name = "Button305"
        Button305.Size = New System.Drawing.Size(40, 20)
        Button305.TabIndex = 0
        Button305.TabStop = False
        Button305.Text = "選択"
        Button304.BackColor = System.Drawing.Color.Silver
        Button304.Cursor = System.Windows.Forms.Cursors.Hand
        Button304.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button304.Location = New System.Drawing.Point(168, 540)
        Button304.Name = "Button304"
        Button304.Size = New System.Drawing.Size(40, 20)
        Button304.TabIndex = 0
        Button304.TabStop = False
        Button304.Text = "選択"
        Button303.BackColor = System.Drawing.Color.Silver
        Button303.Cursor = System.Windows.Forms.Cursors.Hand
        Button303.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button303.Location = New System.Drawing.Point(168, 448)
        Button303.Name = "Button303"
        Button303.Size = New System.Drawing.Size(40, 20)
        Button303.TabIndex = 0
        Button303.TabStop = False
        Button303.Text = "選択"
        PictureBox312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox312.Location = New System.Drawing.Point(32, 784)
        PictureBox312.Name = "PictureBox312"
        PictureBox312.Size = New System.Drawing.Size(588, 1)
        PictureBox312.TabIndex = 426
        PictureBox312.TabStop = False
        Label331.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label331.Location = New System.Drawing.Point(410, 396)
        Label331.Name = "Label331"
        Label331.Size = New System.Drawing.Size(16, 20)
        Label331.TabIndex = 0
        Label331.Text = "日"
        Label331.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label330.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label330.Location = New System.Drawing.Point(364, 396)
        Label330.Name = "Label330"
        Label330.Size = New System.Drawing.Size(16, 20)
        Label330.TabIndex = 0
        Label330.Text = "月"
        Label330.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label329.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label329.Location = New System.Drawing.Point(318, 396)
        Label329.Name = "Label329"
        Label329.Size = New System.Drawing.Size(16, 20)
        Label329.TabIndex = 0
        Label329.Text = "年"
        Label329.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label327.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label327.Location = New System.Drawing.Point(32, 396)
        Label327.Name = "Label327"
        Label327.Size = New System.Drawing.Size(152, 20)
        Label327.TabIndex = 0
        Label327.Text = "【7.工事完了予定年月日】"
        Label327.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        PictureBox307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox307.Location = New System.Drawing.Point(32, 388)
        PictureBox307.Name = "PictureBox307"
        PictureBox307.Size = New System.Drawing.Size(588, 1)
        PictureBox307.TabIndex = 418
        PictureBox307.TabStop = False
        Label326.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label326.Location = New System.Drawing.Point(410, 364)
        Label326.Name = "Label326"
        Label326.Size = New System.Drawing.Size(16, 20)
        Label326.TabIndex = 0
        Label326.Text = "日"
        Label326.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label325.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label325.Location = New System.Drawing.Point(364, 364)
        Label325.Name = "Label325"
        Label325.Size = New System.Drawing.Size(16, 20)
        Label325.TabIndex = 0
        Label325.Text = "月"
        Label325.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label324.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label324.Location = New System.Drawing.Point(318, 364)
        Label324.Name = "Label324"
        Label324.Size = New System.Drawing.Size(16, 20)
        Label324.TabIndex = 0
        Label324.Text = "年"
        Label324.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label322.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label322.Location = New System.Drawing.Point(32, 364)
        Label322.Name = "Label322"
        Label322.Size = New System.Drawing.Size(128, 20)
        Label322.TabIndex = 0
        Label322.Text = "【6.工事着手年月日】"
        Label322.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        PictureBox311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox311.Location = New System.Drawing.Point(32, 712)
        PictureBox311.Name = "PictureBox311"
        PictureBox311.Size = New System.Drawing.Size(588, 1)
        PictureBox311.TabIndex = 410
        PictureBox311.TabStop = False
        PictureBox310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox310.Location = New System.Drawing.Point(32, 624)
        PictureBox310.Name = "PictureBox310"
        PictureBox310.Size = New System.Drawing.Size(588, 1)
        PictureBox310.TabIndex = 316
        PictureBox310.TabStop = False
        CheckBox367.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox367.Location = New System.Drawing.Point(432, 196)
        CheckBox367.Name = "CheckBox367"
        CheckBox367.Size = New System.Drawing.Size(120, 20)
        CheckBox367.TabIndex = 367
        CheckBox367.TabStop = False
        CheckBox367.Text = "建築設備の配置"
        CheckBox366.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox366.Location = New System.Drawing.Point(296, 196)
        CheckBox366.Name = "CheckBox366"
        CheckBox366.Size = New System.Drawing.Size(120, 20)
        CheckBox366.TabIndex = 366
        CheckBox366.TabStop = False
        CheckBox366.Text = "大規模の模様替"
        CheckBox365.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox365.Location = New System.Drawing.Point(176, 196)
        CheckBox365.Name = "CheckBox365"
        CheckBox365.Size = New System.Drawing.Size(104, 20)
        CheckBox365.TabIndex = 365
        CheckBox365.TabStop = False
        CheckBox365.Text = "大規模の修繕"
        CheckBox361.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox361.Location = New System.Drawing.Point(176, 176)
        CheckBox361.Name = "CheckBox361"
        CheckBox361.Size = New System.Drawing.Size(56, 20)
        CheckBox361.TabIndex = 361
        CheckBox361.TabStop = False
        CheckBox361.Text = "新築"
        CheckBox364.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox364.Location = New System.Drawing.Point(416, 176)
        CheckBox364.Name = "CheckBox364"
        CheckBox364.Size = New System.Drawing.Size(56, 20)
        CheckBox364.TabIndex = 364
        CheckBox364.TabStop = False
        CheckBox364.Text = "移転"
        CheckBox363.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox363.Location = New System.Drawing.Point(336, 176)
        CheckBox363.Name = "CheckBox363"
        CheckBox363.Size = New System.Drawing.Size(56, 20)
        CheckBox363.TabIndex = 363
        CheckBox363.TabStop = False
        CheckBox363.Text = "改築"
        CheckBox362.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox362.Location = New System.Drawing.Point(256, 176)
        CheckBox362.Name = "CheckBox362"
        CheckBox362.Size = New System.Drawing.Size(56, 20)
        CheckBox362.TabIndex = 362
        CheckBox362.TabStop = False
        CheckBox362.Text = "増築"
        Label311.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label311.Location = New System.Drawing.Point(56, 176)
        Label311.Name = "Label311"
        Label311.Size = New System.Drawing.Size(88, 20)
        Label311.TabIndex = 0
        Label311.Text = "【ﾛ.工事種別】"
        Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        PictureBox304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox304.Location = New System.Drawing.Point(32, 292)
        PictureBox304.Name = "PictureBox304"
        PictureBox304.Size = New System.Drawing.Size(588, 1)
        PictureBox304.TabIndex = 307
        PictureBox304.TabStop = False
        PictureBox302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox302.Location = New System.Drawing.Point(32, 128)
        PictureBox302.Name = "PictureBox302"
        PictureBox302.Size = New System.Drawing.Size(588, 1)
        PictureBox302.TabIndex = 215
        PictureBox302.TabStop = False
        Button302.BackColor = System.Drawing.Color.Silver
        Button302.Cursor = System.Windows.Forms.Cursors.Hand
        Button302.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button302.Location = New System.Drawing.Point(160, 104)
        Button302.Name = "Button302"
        Button302.Size = New System.Drawing.Size(40, 20)
        Button302.TabIndex = 0
        Button302.TabStop = False
        Button302.Text = "選択"
        PictureBox303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox303.Location = New System.Drawing.Point(32, 260)
        PictureBox303.Name = "PictureBox303"
        PictureBox303.Size = New System.Drawing.Size(588, 1)
        PictureBox303.TabIndex = 212
        PictureBox303.TabStop = False
        Label305.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label305.Location = New System.Drawing.Point(56, 104)
        Label305.Name = "Label305"
        Label305.Size = New System.Drawing.Size(88, 20)
        Label305.TabIndex = 0
        Label305.Text = "【ﾛ.住居表示】"
        Label305.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button301.BackColor = System.Drawing.Color.Silver
        Button301.Cursor = System.Windows.Forms.Cursors.Hand
        Button301.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button301.Location = New System.Drawing.Point(160, 84)
        Button301.Name = "Button301"
        Button301.Size = New System.Drawing.Size(40, 20)
        Button301.TabIndex = 0
        Button301.TabStop = False
        Button301.Text = "選択"
        PictureBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox301.Location = New System.Drawing.Point(32, 56)
        PictureBox301.Name = "PictureBox301"
        PictureBox301.Size = New System.Drawing.Size(588, 1)
        PictureBox301.TabIndex = 207
        PictureBox301.TabStop = False
        Label307.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label307.Location = New System.Drawing.Point(32, 136)
        Label307.Name = "Label307"
        Label307.Size = New System.Drawing.Size(88, 20)
        Label307.TabIndex = 0
        Label307.Text = "【2.工事種別】"
        Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label302.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label302.Location = New System.Drawing.Point(40, 32)
        Label302.Name = "Label302"
        Label302.Size = New System.Drawing.Size(120, 20)
        Label302.TabIndex = 0
        Label302.Text = "申請する工事の概要"
        Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label304.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label304.Location = New System.Drawing.Point(56, 84)
        Label304.Name = "Label304"
        Label304.Size = New System.Drawing.Size(88, 20)
        Label304.TabIndex = 0
        Label304.Text = "【ｲ.地名地番】"
        Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        PictureBox305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox305.Location = New System.Drawing.Point(32, 324)
        PictureBox305.Name = "PictureBox305"
        PictureBox305.Size = New System.Drawing.Size(588, 1)
        PictureBox305.TabIndex = 307
        PictureBox305.TabStop = False
        DataView3.Table = Me.dsShinseikun.Table3
        Panel40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel40.AutoScroll = True
        Panel40.AutoScrollMinSize = New System.Drawing.Size(0, 1080)
        Panel40.BackColor = System.Drawing.Color.PapayaWhip
        Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel40.Controls.Add(Me.TextBox442)
        Panel40.Controls.Add(Me.TextBox441)
        Panel40.Controls.Add(Me.TextBox440)
        Panel40.Controls.Add(Me.TextBox439)
        Panel40.Controls.Add(Me.TextBox438)
        Panel40.Controls.Add(Me.TextBox437)
        Panel40.Controls.Add(Me.Label137)
        Panel40.Controls.Add(Me.PictureBox11)
        Panel40.Controls.Add(Me.Label460item)
        Panel40.Controls.Add(Me.Label450item)
        Panel40.Controls.Add(Me.Label400item)
        Panel40.Controls.Add(Me.Label460idx)
        Panel40.Controls.Add(Me.Label450idx)
        Panel40.Controls.Add(Me.Label417)
        Panel40.Controls.Add(Me.Label416)
        Panel40.Controls.Add(Me.Label415)
        Panel40.Controls.Add(Me.Label414)
        Panel40.Controls.Add(Me.Label413)
        Panel40.Controls.Add(Me.Label412)
        Panel40.Controls.Add(Me.Label411)
        Panel40.Controls.Add(Me.Label410)
        Panel40.Controls.Add(Me.TextBox454)
        Panel40.Controls.Add(Me.TextBox453)
        Panel40.Controls.Add(Me.TextBox452)
        Panel40.Controls.Add(Me.TextBox451)
        Panel40.Controls.Add(Me.TextBox450)
        Panel40.Controls.Add(Me.TextBox448)
        Panel40.Controls.Add(Me.TextBox447)
        Panel40.Controls.Add(Me.TextBox446)
        Panel40.Controls.Add(Me.TextBox445)
        Panel40.Controls.Add(Me.TextBox444)
        Panel40.Controls.Add(Me.TextBox443)
        Panel40.Controls.Add(Me.TextBox436)
        Panel40.Controls.Add(Me.TextBox435)
        Panel40.Controls.Add(Me.TextBox434)
        Panel40.Controls.Add(Me.TextBox433)
        Panel40.Controls.Add(Me.TextBox432)
        Panel40.Controls.Add(Me.TextBox431)
        Panel40.Controls.Add(Me.TextBox430)
        Panel40.Controls.Add(Me.TextBox429)
        Panel40.Controls.Add(Me.TextBox428)
        Panel40.Controls.Add(Me.TextBox427)
        Panel40.Controls.Add(Me.TextBox426)
        Panel40.Controls.Add(Me.TextBox425)
        Panel40.Controls.Add(Me.TextBox424)
        Panel40.Controls.Add(Me.TextBox423)
        Panel40.Controls.Add(Me.TextBox422)
        Panel40.Controls.Add(Me.TextBox421)
        Panel40.Controls.Add(Me.TextBox420)
        Panel40.Controls.Add(Me.TextBox419)
        Panel40.Controls.Add(Me.TextBox418)
        Panel40.Controls.Add(Me.TextBox417)
        Panel40.Controls.Add(Me.TextBox416)
        Panel40.Controls.Add(Me.TextBox415)
        Panel40.Controls.Add(Me.TextBox414)
        Panel40.Controls.Add(Me.TextBox412)
        Panel40.Controls.Add(Me.TextBox411)
        Panel40.Controls.Add(Me.TextBox410)
        Panel40.Controls.Add(Me.TextBox409)
        Panel40.Controls.Add(Me.TextBox408)
        Panel40.Controls.Add(Me.TextBox406)
        Panel40.Controls.Add(Me.TextBox405)
        Panel40.Controls.Add(Me.TextBox404)
        Panel40.Controls.Add(Me.TextBox403)
        Panel40.Controls.Add(Me.TextBox402)
        Panel40.Controls.Add(Me.TextBox455)
        Panel40.Controls.Add(Me.TextBox449)
        Panel40.Controls.Add(Me.TextBox413)
        Panel40.Controls.Add(Me.TextBox407)
        Panel40.Controls.Add(Me.TextBox401)
        Panel40.Controls.Add(Me.Label401)
        Panel40.Controls.Add(Me.PictureBox411)
        Panel40.Controls.Add(Me.Label408)
        Panel40.Controls.Add(Me.Label407)
        Panel40.Controls.Add(Me.Label406)
        Panel40.Controls.Add(Me.Label405)
        Panel40.Controls.Add(Me.Label404)
        Panel40.Controls.Add(Me.Label403)
        Panel40.Controls.Add(Me.Label409)
        Panel40.Controls.Add(Me.PictureBox413)
        Panel40.Controls.Add(Me.PictureBox419)
        Panel40.Controls.Add(Me.PictureBox418)
        Panel40.Controls.Add(Me.PictureBox417)
        Panel40.Controls.Add(Me.PictureBox416)
        Panel40.Controls.Add(Me.PictureBox415)
        Panel40.Controls.Add(Me.PictureBox414)
        Panel40.Controls.Add(Me.PictureBox412)
        Panel40.Controls.Add(Me.PictureBox410)
        Panel40.Controls.Add(Me.PictureBox409)
        Panel40.Controls.Add(Me.PictureBox408)
        Panel40.Controls.Add(Me.PictureBox407)
        Panel40.Controls.Add(Me.PictureBox406)
        Panel40.Controls.Add(Me.PictureBox405)
        Panel40.Controls.Add(Me.PictureBox404)
        Panel40.Controls.Add(Me.PictureBox403)
        Panel40.Controls.Add(Me.PictureBox402)
        Panel40.Controls.Add(Me.Label400idx)
        Panel40.Controls.Add(Me.PictureBox401)
        Panel40.Controls.Add(Me.Label402)
        Panel40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Panel40.Location = New System.Drawing.Point(0, 60)
        Panel40.Name = "Panel40"
        Panel40.Size = New System.Drawing.Size(672, 492)
        Panel40.TabIndex = 0
        TextBox442.BackColor = System.Drawing.Color.LightCyan
        TextBox442.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox442.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0706"))
        TextBox442.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox442.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox442.Location = New System.Drawing.Point(544, 718)
        TextBox442.MaxLength = 42
        TextBox442.Multiline = True
        TextBox442.Name = "TextBox442"
        TextBox442.Size = New System.Drawing.Size(78, 92)
        TextBox442.TabIndex = 442
        TextBox442.Text = ""
        DataView34_2.Table = Me.dsShinseikun._Table34_2
        TextBox441.BackColor = System.Drawing.Color.LightCyan
        TextBox441.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox441.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0705"))
        TextBox441.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox441.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox441.Location = New System.Drawing.Point(466, 718)
        TextBox441.MaxLength = 35
        TextBox441.Multiline = True
        TextBox441.Name = "TextBox441"
        TextBox441.Size = New System.Drawing.Size(66, 92)
        TextBox441.TabIndex = 441
        TextBox441.Text = ""
        TextBox440.BackColor = System.Drawing.Color.LightCyan
        TextBox440.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox440.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0704"))
        TextBox440.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox440.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox440.Location = New System.Drawing.Point(376, 718)
        TextBox440.MaxLength = 42
        TextBox440.Multiline = True
        TextBox440.Name = "TextBox440"
        TextBox440.Size = New System.Drawing.Size(78, 92)
        TextBox440.TabIndex = 440
        TextBox440.Text = ""
        TextBox439.BackColor = System.Drawing.Color.LightCyan
        TextBox439.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox439.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0703"))
        TextBox439.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox439.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox439.Location = New System.Drawing.Point(298, 718)
        TextBox439.MaxLength = 35
        TextBox439.Multiline = True
        TextBox439.Name = "TextBox439"
        TextBox439.Size = New System.Drawing.Size(66, 92)
        TextBox439.TabIndex = 439
        TextBox439.Text = ""
        TextBox438.BackColor = System.Drawing.Color.LightCyan
        TextBox438.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox438.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0702"))
        TextBox438.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox438.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox438.Location = New System.Drawing.Point(220, 718)
        TextBox438.MaxLength = 35
        TextBox438.Multiline = True
        TextBox438.Name = "TextBox438"
        TextBox438.Size = New System.Drawing.Size(66, 92)
        TextBox438.TabIndex = 438
        TextBox438.Text = ""
        TextBox437.BackColor = System.Drawing.Color.LightCyan
        TextBox437.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox437.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Situation0701"))
        TextBox437.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox437.ImeMode = System.Windows.Forms.ImeMode.On
        TextBox437.Location = New System.Drawing.Point(142, 718)
        TextBox437.MaxLength = 35
        TextBox437.Multiline = True
        TextBox437.Name = "TextBox437"
        TextBox437.Size = New System.Drawing.Size(66, 92)
        TextBox437.TabIndex = 437
        TextBox437.Text = ""
        Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label137.Location = New System.Drawing.Point(40, 724)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(96, 88)
        Label137.TabIndex = 0
        Label137.Text = "天井及び壁の室内に面する部分に係る仕上げの材料の種別及び厚さ"
        PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox11.Location = New System.Drawing.Point(32, 713)
        PictureBox11.Name = "PictureBox11"
        PictureBox11.Size = New System.Drawing.Size(596, 1)
        PictureBox11.TabIndex = 455
        PictureBox11.TabStop = False
        Label460item.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView34_2, "Item"))
        Label460item.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label460item.ForeColor = System.Drawing.Color.PapayaWhip
        Label460item.Location = New System.Drawing.Point(168, 8)
        Label460item.Name = "Label460item"
    End Sub

End Class
