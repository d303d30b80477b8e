Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

    '          メモ： 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label352.TabIndex = 0
        Me.Label352.Text = "【ﾊ.中間検査合格証番号】"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label357.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label357.Location = New System.Drawing.Point(56, 540)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(96, 20)
        Me.Label357.TabIndex = 0
        Me.Label357.Text = "【ﾆ.交付年月日】"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label346.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label346.Location = New System.Drawing.Point(56, 480)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(88, 20)
        Me.Label346.TabIndex = 0
        Me.Label346.Text = "【ｲ.特定工程】"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label347.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label347.Location = New System.Drawing.Point(56, 500)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(168, 20)
        Me.Label347.TabIndex = 0
        Me.Label347.Text = "【ﾛ.中間検査合格証交付者】"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label343.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label343.Location = New System.Drawing.Point(328, 460)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(32, 20)
        Me.Label343.TabIndex = 0
        Me.Label343.Text = "回）"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label342.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label342.Location = New System.Drawing.Point(248, 460)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(32, 20)
        Me.Label342.TabIndex = 0
        Me.Label342.Text = "（第"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label341.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label341.Location = New System.Drawing.Point(32, 460)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(88, 20)
        Me.Label341.TabIndex = 0
        Me.Label341.Text = "【9.検査経過】"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox309.Location = New System.Drawing.Point(32, 452)
        Me.PictureBox309.Name = "PictureBox309"
        Me.PictureBox309.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox309.TabIndex = 573
        Me.PictureBox309.TabStop = False
        Me.Label340.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label340.Location = New System.Drawing.Point(294, 428)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(16, 20)
        Me.Label340.TabIndex = 0
        Me.Label340.Text = "㎡"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label306.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView43, "ConstClass"))
        Me.Label306.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label306.Location = New System.Drawing.Point(560, 192)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(24, 13)
        Me.Label306.TabIndex = 0
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label332.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label332.Location = New System.Drawing.Point(32, 428)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(128, 20)
        Me.Label332.TabIndex = 0
        Me.Label332.Text = "【8.検査対象床面積】"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox308.Location = New System.Drawing.Point(32, 420)
        Me.PictureBox308.Name = "PictureBox308"
        Me.PictureBox308.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox308.TabIndex = 557
        Me.PictureBox308.TabStop = False
        Me.Label328.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label328.Location = New System.Drawing.Point(258, 396)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(32, 20)
        Me.Label328.TabIndex = 0
        Me.Label328.Text = "平成"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label323.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label323.Location = New System.Drawing.Point(258, 364)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(32, 20)
        Me.Label323.TabIndex = 0
        Me.Label323.Text = "平成"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox306.Location = New System.Drawing.Point(32, 356)
        Me.PictureBox306.Name = "PictureBox306"
        Me.PictureBox306.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox306.TabIndex = 554
        Me.PictureBox306.TabStop = False
        Me.Label303.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.Location = New System.Drawing.Point(32, 64)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(224, 20)
        Me.Label303.TabIndex = 0
        Me.Label303.Text = "【1.建築場所、設置場所又は築造場所】"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label315.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label315.Location = New System.Drawing.Point(344, 268)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(16, 20)
        Me.Label315.TabIndex = 0
        Me.Label315.Text = "号"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label314.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.Location = New System.Drawing.Point(208, 268)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(16, 20)
        Me.Label314.TabIndex = 0
        Me.Label314.Text = "第"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label317.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label317.Location = New System.Drawing.Point(258, 300)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(32, 20)
        Me.Label317.TabIndex = 0
        Me.Label317.Text = "平成"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label320.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label320.Location = New System.Drawing.Point(410, 300)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(16, 20)
        Me.Label320.TabIndex = 0
        Me.Label320.Text = "日"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label319.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label319.Location = New System.Drawing.Point(364, 300)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(16, 20)
        Me.Label319.TabIndex = 0
        Me.Label319.Text = "月"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label318.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.Location = New System.Drawing.Point(318, 300)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(16, 20)
        Me.Label318.TabIndex = 0
        Me.Label318.Text = "年"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label316.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.Location = New System.Drawing.Point(32, 300)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(152, 20)
        Me.Label316.TabIndex = 0
        Me.Label316.Text = "【4.確認済証交付年月日】"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label321.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label321.Location = New System.Drawing.Point(32, 332)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(128, 20)
        Me.Label321.TabIndex = 0
        Me.Label321.Text = "【5.確認済証交付者】"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label313.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label313.Location = New System.Drawing.Point(32, 268)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(112, 20)
        Me.Label313.TabIndex = 0
        Me.Label313.Text = "【3.確認済証番号】"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label312.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label312.Location = New System.Drawing.Point(56, 216)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(376, 20)
        Me.Label312.TabIndex = 0
        Me.Label312.Text = "【ﾊ.建築基準法第６８条の２０第２項の検査の特例に係る認証番号】"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label310.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label310.Location = New System.Drawing.Point(520, 156)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(14, 20)
        Me.Label310.TabIndex = 0
        Me.Label310.Text = "号"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label309.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label309.Location = New System.Drawing.Point(444, 156)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(14, 20)
        Me.Label309.TabIndex = 0
        Me.Label309.Text = "第"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ComboBox305.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox305.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox305.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView43, "CheckExistenceNum1"))
        Me.ComboBox305.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox305.Location = New System.Drawing.Point(464, 156)
        Me.ComboBox305.MaxLength = 1
        Me.ComboBox305.Name = "ComboBox305"
        Me.ComboBox305.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox305.TabIndex = 305
        Me.Label308.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label308.Location = New System.Drawing.Point(56, 156)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(336, 20)
        Me.Label308.TabIndex = 0
        Me.Label308.Text = "【ｲ.建築基準法施工令第１０条各号に掲げる建築物の区分】"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label300idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView43, "HousingID"))
        Me.Label300idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label300idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label300idx.Location = New System.Drawing.Point(40, 8)
        Me.Label300idx.Name = "Label300idx"
        Me.Label300idx.Size = New System.Drawing.Size(16, 13)
        Me.Label300idx.TabIndex = 0
        Me.Label300idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ComboBox303.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox303.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox303.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView43, "Address0201"))
        Me.ComboBox303.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox303.Location = New System.Drawing.Point(208, 104)
        Me.ComboBox303.MaxLength = 4
        Me.ComboBox303.Name = "ComboBox303"
        Me.ComboBox303.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox303.TabIndex = 303
        Me.ComboBox301.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox301.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox301.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView43, "Address0101"))
        Me.ComboBox301.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox301.Location = New System.Drawing.Point(208, 84)
        Me.ComboBox301.MaxLength = 4
        Me.ComboBox301.Name = "ComboBox301"
        Me.ComboBox301.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox301.TabIndex = 301
        Me.Button305.BackColor = System.Drawing.Color.Silver
        Me.Button305.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button305.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button305.Location = New System.Drawing.Point(408, 480)
        Me.Button305.Name = "Button305"
        Me.Button305.Size = New System.Drawing.Size(40, 20)
        Me.Button305.TabIndex = 0
        Me.Button305.TabStop = False
        Me.Button305.Text = "選択"
        Me.Button304.BackColor = System.Drawing.Color.Silver
        Me.Button304.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button304.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button304.Location = New System.Drawing.Point(168, 480)
        Me.Button304.Name = "Button304"
        Me.Button304.Size = New System.Drawing.Size(40, 20)
        Me.Button304.TabIndex = 0
        Me.Button304.TabStop = False
        Me.Button304.Text = "選択"
        Me.PictureBox312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox312.Location = New System.Drawing.Point(32, 636)
        Me.PictureBox312.Name = "PictureBox312"
        Me.PictureBox312.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox312.TabIndex = 426
        Me.PictureBox312.TabStop = False
        Me.Label331.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label331.Location = New System.Drawing.Point(410, 396)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(16, 20)
        Me.Label331.TabIndex = 0
        Me.Label331.Text = "日"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label330.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label330.Location = New System.Drawing.Point(364, 396)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(16, 20)
        Me.Label330.TabIndex = 0
        Me.Label330.Text = "月"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label329.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label329.Location = New System.Drawing.Point(318, 396)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(16, 20)
        Me.Label329.TabIndex = 0
        Me.Label329.Text = "年"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label327.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label327.Location = New System.Drawing.Point(32, 396)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(128, 20)
        Me.Label327.TabIndex = 0
        Me.Label327.Text = "【7.工事完了年月日】"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox307.Location = New System.Drawing.Point(32, 388)
        Me.PictureBox307.Name = "PictureBox307"
        Me.PictureBox307.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox307.TabIndex = 418
        Me.PictureBox307.TabStop = False
        Me.Label326.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label326.Location = New System.Drawing.Point(410, 364)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(16, 20)
        Me.Label326.TabIndex = 0
        Me.Label326.Text = "日"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label325.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label325.Location = New System.Drawing.Point(364, 364)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(16, 20)
        Me.Label325.TabIndex = 0
        Me.Label325.Text = "月"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label324.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label324.Location = New System.Drawing.Point(318, 364)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(16, 20)
        Me.Label324.TabIndex = 0
        Me.Label324.Text = "年"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label322.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label322.Location = New System.Drawing.Point(32, 364)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(128, 20)
        Me.Label322.TabIndex = 0
        Me.Label322.Text = "【6.工事着手年月日】"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox310.Location = New System.Drawing.Point(32, 564)
        Me.PictureBox310.Name = "PictureBox310"
        Me.PictureBox310.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox310.TabIndex = 316
        Me.PictureBox310.TabStop = False
        Me.CheckBox367.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox367.Location = New System.Drawing.Point(432, 196)
        Me.CheckBox367.Name = "CheckBox367"
        Me.CheckBox367.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox367.TabIndex = 367
        Me.CheckBox367.TabStop = False
        Me.CheckBox367.Text = "建築設備の配置"
        Me.CheckBox366.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox366.Location = New System.Drawing.Point(296, 196)
        Me.CheckBox366.Name = "CheckBox366"
        Me.CheckBox366.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox366.TabIndex = 366
        Me.CheckBox366.TabStop = False
        Me.CheckBox366.Text = "大規模の模様替"
        Me.CheckBox365.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox365.Location = New System.Drawing.Point(176, 196)
        Me.CheckBox365.Name = "CheckBox365"
        Me.CheckBox365.Size = New System.Drawing.Size(104, 20)
        Me.CheckBox365.TabIndex = 365
        Me.CheckBox365.TabStop = False
        Me.CheckBox365.Text = "大規模の修繕"
        Me.CheckBox361.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox361.Location = New System.Drawing.Point(176, 176)
        Me.CheckBox361.Name = "CheckBox361"
        Me.CheckBox361.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox361.TabIndex = 361
        Me.CheckBox361.TabStop = False
        Me.CheckBox361.Text = "新築"
        Me.CheckBox364.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox364.Location = New System.Drawing.Point(416, 176)
        Me.CheckBox364.Name = "CheckBox364"
        Me.CheckBox364.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox364.TabIndex = 364
        Me.CheckBox364.TabStop = False
        Me.CheckBox364.Text = "移転"
        Me.CheckBox363.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox363.Location = New System.Drawing.Point(336, 176)
        Me.CheckBox363.Name = "CheckBox363"
        Me.CheckBox363.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox363.TabIndex = 363
        Me.CheckBox363.TabStop = False
        Me.CheckBox363.Text = "改築"
        Me.CheckBox362.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox362.Location = New System.Drawing.Point(256, 176)
        Me.CheckBox362.Name = "CheckBox362"
        Me.CheckBox362.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox362.TabIndex = 362
        Me.CheckBox362.TabStop = False
        Me.CheckBox362.Text = "増築"
        Me.Label311.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label311.Location = New System.Drawing.Point(56, 176)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(88, 20)
        Me.Label311.TabIndex = 0
        Me.Label311.Text = "【ﾛ.工事種別】"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox304.Location = New System.Drawing.Point(32, 292)
        Me.PictureBox304.Name = "PictureBox304"
        Me.PictureBox304.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox304.TabIndex = 307
        Me.PictureBox304.TabStop = False
        Me.PictureBox302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox302.Location = New System.Drawing.Point(32, 128)
        Me.PictureBox302.Name = "PictureBox302"
        Me.PictureBox302.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox302.TabIndex = 215
        Me.PictureBox302.TabStop = False
        Me.Button302.BackColor = System.Drawing.Color.Silver
        Me.Button302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button302.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button302.Location = New System.Drawing.Point(160, 104)
        Me.Button302.Name = "Button302"
        Me.Button302.Size = New System.Drawing.Size(40, 20)
        Me.Button302.TabIndex = 0
        Me.Button302.TabStop = False
        Me.Button302.Text = "選択"
        Me.PictureBox303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox303.Location = New System.Drawing.Point(32, 260)
        Me.PictureBox303.Name = "PictureBox303"
        Me.PictureBox303.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox303.TabIndex = 212
        Me.PictureBox303.TabStop = False
        Me.Label305.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label305.Location = New System.Drawing.Point(56, 104)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(88, 20)
        Me.Label305.TabIndex = 0
        Me.Label305.Text = "【ﾛ.住居表示】"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button301.BackColor = System.Drawing.Color.Silver
        Me.Button301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button301.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button301.Location = New System.Drawing.Point(160, 84)
        Me.Button301.Name = "Button301"
        Me.Button301.Size = New System.Drawing.Size(40, 20)
        Me.Button301.TabIndex = 0
        Me.Button301.TabStop = False
        Me.Button301.Text = "選択"
        Me.PictureBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox301.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox301.Name = "PictureBox301"
        Me.PictureBox301.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox301.TabIndex = 207
        Me.PictureBox301.TabStop = False
        Me.Label307.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label307.Location = New System.Drawing.Point(32, 136)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(88, 20)
        Me.Label307.TabIndex = 0
        Me.Label307.Text = "【2.工事種別】"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label302.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.Location = New System.Drawing.Point(40, 32)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(120, 20)
        Me.Label302.TabIndex = 0
        Me.Label302.Text = "申請する工事の概要"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label304.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label304.Location = New System.Drawing.Point(56, 84)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(88, 20)
        Me.Label304.TabIndex = 0
        Me.Label304.Text = "【ｲ.地名地番】"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox305.Location = New System.Drawing.Point(32, 324)
        Me.PictureBox305.Name = "PictureBox305"
        Me.PictureBox305.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox305.TabIndex = 307
        Me.PictureBox305.TabStop = False
        Me.DataView3.Table = Me.dsShinseikun.Table3
        Me.Panel40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel40.AutoScroll = True
        Me.Panel40.AutoScrollMinSize = New System.Drawing.Size(0, 1080)
        Me.Panel40.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.TextBox442)
        Me.Panel40.Controls.Add(Me.TextBox441)
        Me.Panel40.Controls.Add(Me.TextBox440)
        Me.Panel40.Controls.Add(Me.TextBox439)
        Me.Panel40.Controls.Add(Me.TextBox438)
        Me.Panel40.Controls.Add(Me.TextBox437)
        Me.Panel40.Controls.Add(Me.Label137)
        Me.Panel40.Controls.Add(Me.PictureBox11)
        Me.Panel40.Controls.Add(Me.Label400_2item)
        Me.Panel40.Controls.Add(Me.Label400_1item)
        Me.Panel40.Controls.Add(Me.Label400item)
        Me.Panel40.Controls.Add(Me.Label400_2idx)
        Me.Panel40.Controls.Add(Me.Label400_1idx)
        Me.Panel40.Controls.Add(Me.Label417)
        Me.Panel40.Controls.Add(Me.Label416)
        Me.Panel40.Controls.Add(Me.Label415)
        Me.Panel40.Controls.Add(Me.Label414)
        Me.Panel40.Controls.Add(Me.Label413)
        Me.Panel40.Controls.Add(Me.Label412)
        Me.Panel40.Controls.Add(Me.Label411)
        Me.Panel40.Controls.Add(Me.Label410)
        Me.Panel40.Controls.Add(Me.TextBox454)
        Me.Panel40.Controls.Add(Me.TextBox453)
        Me.Panel40.Controls.Add(Me.TextBox452)
        Me.Panel40.Controls.Add(Me.TextBox451)
        Me.Panel40.Controls.Add(Me.TextBox450)
        Me.Panel40.Controls.Add(Me.TextBox448)
        Me.Panel40.Controls.Add(Me.TextBox447)
        Me.Panel40.Controls.Add(Me.TextBox446)
        Me.Panel40.Controls.Add(Me.TextBox445)
        Me.Panel40.Controls.Add(Me.TextBox444)
        Me.Panel40.Controls.Add(Me.TextBox443)
        Me.Panel40.Controls.Add(Me.TextBox436)
        Me.Panel40.Controls.Add(Me.TextBox435)
        Me.Panel40.Controls.Add(Me.TextBox434)
        Me.Panel40.Controls.Add(Me.TextBox433)
        Me.Panel40.Controls.Add(Me.TextBox432)
        Me.Panel40.Controls.Add(Me.TextBox431)
        Me.Panel40.Controls.Add(Me.TextBox430)
        Me.Panel40.Controls.Add(Me.TextBox429)
        Me.Panel40.Controls.Add(Me.TextBox428)
        Me.Panel40.Controls.Add(Me.TextBox427)
        Me.Panel40.Controls.Add(Me.TextBox426)
        Me.Panel40.Controls.Add(Me.TextBox425)
        Me.Panel40.Controls.Add(Me.TextBox424)
        Me.Panel40.Controls.Add(Me.TextBox423)
        Me.Panel40.Controls.Add(Me.TextBox422)
        Me.Panel40.Controls.Add(Me.TextBox421)
        Me.Panel40.Controls.Add(Me.TextBox420)
        Me.Panel40.Controls.Add(Me.TextBox419)
        Me.Panel40.Controls.Add(Me.TextBox418)
        Me.Panel40.Controls.Add(Me.TextBox417)
        Me.Panel40.Controls.Add(Me.TextBox416)
        Me.Panel40.Controls.Add(Me.TextBox415)
        Me.Panel40.Controls.Add(Me.TextBox414)
        Me.Panel40.Controls.Add(Me.TextBox412)
        Me.Panel40.Controls.Add(Me.TextBox411)
        Me.Panel40.Controls.Add(Me.TextBox410)
        Me.Panel40.Controls.Add(Me.TextBox409)
        Me.Panel40.Controls.Add(Me.TextBox408)
        Me.Panel40.Controls.Add(Me.TextBox406)
        Me.Panel40.Controls.Add(Me.TextBox405)
        Me.Panel40.Controls.Add(Me.TextBox404)
        Me.Panel40.Controls.Add(Me.TextBox403)
        Me.Panel40.Controls.Add(Me.TextBox402)
        Me.Panel40.Controls.Add(Me.TextBox455)
        Me.Panel40.Controls.Add(Me.TextBox449)
        Me.Panel40.Controls.Add(Me.TextBox413)
        Me.Panel40.Controls.Add(Me.TextBox407)
        Me.Panel40.Controls.Add(Me.TextBox401)
        Me.Panel40.Controls.Add(Me.Label401)
        Me.Panel40.Controls.Add(Me.PictureBox411)
        Me.Panel40.Controls.Add(Me.Label408)
        Me.Panel40.Controls.Add(Me.Label407)
        Me.Panel40.Controls.Add(Me.Label406)
        Me.Panel40.Controls.Add(Me.Label405)
        Me.Panel40.Controls.Add(Me.Label404)
        Me.Panel40.Controls.Add(Me.Label403)
    End Sub

End Class
