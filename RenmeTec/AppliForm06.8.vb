Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        '
        'Label372
        '
        Me.Label372.Text = "知事登録第"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label373
        '
        Me.Label373.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label373.Location = New System.Drawing.Point(268, 676)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(88, 20)
        Me.Label373.TabIndex = 0
        Me.Label373.Text = "建築士事務所"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2035
        '
        Me.TextBox2035.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2035.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2035.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2Name"))
        Me.TextBox2035.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2035.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2035.Location = New System.Drawing.Point(208, 656)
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
        Me.TextBox2034.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2Num1"))
        Me.TextBox2034.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2034.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2034.Location = New System.Drawing.Point(512, 636)
        Me.TextBox2034.MaxLength = 10
        Me.TextBox2034.Name = "TextBox2034"
        Me.TextBox2034.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2034.TabIndex = 2034
        Me.TextBox2034.Text = ""
        '
        'Label374
        '
        Me.Label374.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label374.Location = New System.Drawing.Point(466, 636)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(48, 20)
        Me.Label374.TabIndex = 0
        Me.Label374.Text = "登録第"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label375
        '
        Me.Label375.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label375.Location = New System.Drawing.Point(268, 636)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(48, 20)
        Me.Label375.TabIndex = 0
        Me.Label375.Text = "建築士"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label376
        '
        Me.Label376.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label376.Location = New System.Drawing.Point(48, 612)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(112, 20)
        Me.Label376.TabIndex = 0
        Me.Label376.Text = "(その他の設計者１) "
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(32, 820)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox18.TabIndex = 245
        Me.PictureBox18.TabStop = False
        '
        'Label377
        '
        Me.Label377.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label377.Location = New System.Drawing.Point(56, 676)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(128, 20)
        Me.Label377.TabIndex = 0
        Me.Label377.Text = "【ﾊ.建築士事務所名】"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label378
        '
        Me.Label378.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label378.Location = New System.Drawing.Point(56, 756)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(88, 20)
        Me.Label378.TabIndex = 0
        Me.Label378.Text = "【ﾍ.電話番号】"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label379
        '
        Me.Label379.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label379.Location = New System.Drawing.Point(56, 736)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(72, 20)
        Me.Label379.TabIndex = 0
        Me.Label379.Text = "【ﾎ.所在地】"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label380
        '
        Me.Label380.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label380.Location = New System.Drawing.Point(56, 716)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(88, 20)
        Me.Label380.TabIndex = 0
        Me.Label380.Text = "【ﾆ.郵便番号】"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label381
        '
        Me.Label381.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label381.Location = New System.Drawing.Point(56, 656)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(80, 20)
        Me.Label381.TabIndex = 0
        Me.Label381.Text = "【ﾛ.氏　　名】"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label382
        '
        Me.Label382.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label382.Location = New System.Drawing.Point(56, 636)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(80, 20)
        Me.Label382.TabIndex = 0
        Me.Label382.Text = "【ｲ.資　　格】"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2039
        '
        Me.TextBox2039.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2039.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2039.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2OfficeName"))
        Me.TextBox2039.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2039.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2039.Location = New System.Drawing.Point(208, 696)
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
        Me.ComboBox2037.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2Regist2"))
        Me.ComboBox2037.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2037.Location = New System.Drawing.Point(360, 676)
        Me.ComboBox2037.MaxLength = 4
        Me.ComboBox2037.Name = "ComboBox2037"
        Me.ComboBox2037.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2037.TabIndex = 2037
        '
        'ComboBox2033
        '
        Me.ComboBox2033.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2033.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2033.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2Regist1"))
        Me.ComboBox2033.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2033.Location = New System.Drawing.Point(360, 636)
        Me.ComboBox2033.MaxLength = 6
        Me.ComboBox2033.Name = "ComboBox2033"
        Me.ComboBox2033.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2033.TabIndex = 2033
        '
        'Label383
        '
        Me.Label383.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label383.Location = New System.Drawing.Point(596, 636)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(16, 20)
        Me.Label383.TabIndex = 0
        Me.Label383.Text = "号"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2036
        '
        Me.ComboBox2036.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2036.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2036.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2Office"))
        Me.ComboBox2036.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2036.Location = New System.Drawing.Point(208, 676)
        Me.ComboBox2036.MaxLength = 2
        Me.ComboBox2036.Name = "ComboBox2036"
        Me.ComboBox2036.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2036.TabIndex = 2036
        '
        'TextBox2044
        '
        Me.TextBox2044.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2044.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2044.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2Books"))
        Me.TextBox2044.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2044.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2044.Location = New System.Drawing.Point(208, 776)
        Me.TextBox2044.MaxLength = 40
        Me.TextBox2044.Name = "TextBox2044"
        Me.TextBox2044.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2044.TabIndex = 2044
        Me.TextBox2044.Text = ""
        '
        'Label384
        '
        Me.Label384.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label384.Location = New System.Drawing.Point(56, 776)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(128, 20)
        Me.Label384.TabIndex = 0
        Me.Label384.Text = "【ﾄ.作成または確認した"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2032
        '
        Me.ComboBox2032.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2032.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2032.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2Quolification"))
        Me.ComboBox2032.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2032.Location = New System.Drawing.Point(208, 636)
        Me.ComboBox2032.MaxLength = 2
        Me.ComboBox2032.Name = "ComboBox2032"
        Me.ComboBox2032.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2032.TabIndex = 2032
        '
        'TextBox2043
        '
        Me.TextBox2043.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2043.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2043.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2Tel"))
        Me.TextBox2043.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2043.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2043.Location = New System.Drawing.Point(208, 756)
        Me.TextBox2043.MaxLength = 15
        Me.TextBox2043.Name = "TextBox2043"
        Me.TextBox2043.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2043.TabIndex = 2043
        Me.TextBox2043.Text = ""
        '
        'ComboBox2041
        '
        Me.ComboBox2041.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2041.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2041.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21, "Designer2Address1"))
        Me.ComboBox2041.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2041.Location = New System.Drawing.Point(208, 736)
        Me.ComboBox2041.MaxLength = 4
        Me.ComboBox2041.Name = "ComboBox2041"
        Me.ComboBox2041.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2041.TabIndex = 2041
        '
        'Mask2
        '
        Me.Mask2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask2.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask2.Location = New System.Drawing.Point(208, 321)
        Me.Mask2.Name = "Mask2"
        Me.Mask2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask2.Size = New System.Drawing.Size(72, 20)
        Me.Mask2.TabIndex = 227
        Me.Mask2.Value = ""
        '
        'Label385
        '
        Me.Label385.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label385.Location = New System.Drawing.Point(56, 326)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(88, 20)
        Me.Label385.TabIndex = 0
        Me.Label385.Text = "【ﾎ.電話番号】"
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2093
        '
        Me.TextBox2093.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2093.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2093.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView21_1, "Equip1Num"))
        Me.TextBox2093.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2093.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2093.Location = New System.Drawing.Point(208, 1864)
        Me.TextBox2093.MaxLength = 20
        Me.TextBox2093.Name = "TextBox2093"
        Me.TextBox2093.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2093.TabIndex = 2093
        Me.TextBox2093.Text = ""
        '
        'Label386
        '
        Me.Label386.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label386.Location = New System.Drawing.Point(56, 326)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(88, 20)
        Me.Label386.TabIndex = 0
        Me.Label386.Text = "【ﾎ.電話番号】"
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odaShinseikun21_1
        '
        Me.odaShinseikun21_1.DeleteCommand = Me.OleDbDeleteCommand8
        Me.odaShinseikun21_1.InsertCommand = Me.OleDbInsertCommand8
        Me.odaShinseikun21_1.SelectCommand = Me.OleDbSelectCommand8
        Me.odaShinseikun21_1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table21-1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Equip1Name", "Equip1Name"), New System.Data.Common.DataColumnMapping("Equip1OfficeName", "Equip1OfficeName"), New System.Data.Common.DataColumnMapping("Equip1Mail", "Equip1Mail"), New System.Data.Common.DataColumnMapping("Equip1Address1", "Equip1Address1"), New System.Data.Common.DataColumnMapping("Equip1Address2", "Equip1Address2"), New System.Data.Common.DataColumnMapping("Equip1Tel", "Equip1Tel"), New System.Data.Common.DataColumnMapping("Equip1Num", "Equip1Num"), New System.Data.Common.DataColumnMapping("Equip1Books", "Equip1Books"), New System.Data.Common.DataColumnMapping("Equip2Name", "Equip2Name"), New System.Data.Common.DataColumnMapping("Equip2OfficeName", "Equip2OfficeName"), New System.Data.Common.DataColumnMapping("Equip2Mail", "Equip2Mail"), New System.Data.Common.DataColumnMapping("Equip2Address1", "Equip2Address1"), New System.Data.Common.DataColumnMapping("Equip2Address2", "Equip2Address2"), New System.Data.Common.DataColumnMapping("Equip2Tel", "Equip2Tel"), New System.Data.Common.DataColumnMapping("Equip2Num", "Equip2Num"), New System.Data.Common.DataColumnMapping("Equip2Books", "Equip2Books"), New System.Data.Common.DataColumnMapping("Equip3Name", "Equip3Name"), New System.Data.Common.DataColumnMapping("Equip3OfficeName", "Equip3OfficeName"), New System.Data.Common.DataColumnMapping("Equip3Mail", "Equip3Mail"), New System.Data.Common.DataColumnMapping("Equip3Address1", "Equip3Address1"), New System.Data.Common.DataColumnMapping("Equip3Address2", "Equip3Address2"), New System.Data.Common.DataColumnMapping("Equip3Tel", "Equip3Tel"), New System.Data.Common.DataColumnMapping("Equip3Num", "Equip3Num"), New System.Data.Common.DataColumnMapping("Equip3Books", "Equip3Books"), New System.Data.Common.DataColumnMapping("Equip4Name", "Equip4Name"), New System.Data.Common.DataColumnMapping("Equip4OfficeName", "Equip4OfficeName"), New System.Data.Common.DataColumnMapping("Equip4Mail", "Equip4Mail"), New System.Data.Common.DataColumnMapping("Equip4Address1", "Equip4Address1"), New System.Data.Common.DataColumnMapping("Equip4Address2", "Equip4Address2"), New System.Data.Common.DataColumnMapping("Equip4Tel", "Equip4Tel"), New System.Data.Common.DataColumnMapping("Equip4Num", "Equip4Num"), New System.Data.Common.DataColumnMapping("Equip4Books", "Equip4Books"), New System.Data.Common.DataColumnMapping("Super1Quolification", "Super1Quolification"), New System.Data.Common.DataColumnMapping("Super1Regist1", "Super1Regist1"), New System.Data.Common.DataColumnMapping("Super1Num1", "Super1Num1"), New System.Data.Common.DataColumnMapping("Super1Name", "Super1Name"), New System.Data.Common.DataColumnMapping("Super1Office", "Super1Office"), New System.Data.Common.DataColumnMapping("Super1Regist2", "Super1Regist2"), New System.Data.Common.DataColumnMapping("Super1Num2", "Super1Num2"), New System.Data.Common.DataColumnMapping("Super1OfficeName", "Super1OfficeName"), New System.Data.Common.DataColumnMapping("Super1Mail", "Super1Mail"), New System.Data.Common.DataColumnMapping("Super1Address1", "Super1Address1"), New System.Data.Common.DataColumnMapping("Super1Address2", "Super1Address2"), New System.Data.Common.DataColumnMapping("Super1Tel", "Super1Tel"), New System.Data.Common.DataColumnMapping("Super1Books", "Super1Books"), New System.Data.Common.DataColumnMapping("Super2Quolification", "Super2Quolification"), New System.Data.Common.DataColumnMapping("Super2Regist1", "Super2Regist1"), New System.Data.Common.DataColumnMapping("Super2Num1", "Super2Num1"), New System.Data.Common.DataColumnMapping("Super2Name", "Super2Name"), New System.Data.Common.DataColumnMapping("Super2Office", "Super2Office"), New System.Data.Common.DataColumnMapping("Super2Regist2", "Super2Regist2"), New System.Data.Common.DataColumnMapping("Super2Num2", "Super2Num2"), New System.Data.Common.DataColumnMapping("Super2OfficeName", "Super2OfficeName"), New System.Data.Common.DataColumnMapping("Super2Mail", "Super2Mail"), New System.Data.Common.DataColumnMapping("Super2Address1", "Super2Address1"), New System.Data.Common.DataColumnMapping("Super2Address2", "Super2Address2"), New System.Data.Common.DataColumnMapping("Super2Tel", "Super2Tel"), New System.Data.Common.DataColumnMapping("Super2Books", "Super2Books")})})
        Me.odaShinseikun21_1.UpdateCommand = Me.OleDbUpdateCommand8
        '
        'OleDbDeleteCommand8
        '
        Me.OleDbDeleteCommand8.CommandText = "DELETE FROM [Table21-1] WHERE (ID = ?) AND (Equip1Address1 = ? OR ? IS NULL AND " & _
        "Equip1Address1 IS NULL) AND (Equip1Address2 = ? OR ? IS NULL AND Equip1Address2" & _
        " IS NULL) AND (Equip1Books = ? OR ? IS NULL AND Equip1Books IS NULL) AND (Equip1" & _
        "Mail = ? OR ? IS NULL AND Equip1Mail IS NULL) AND (Equip1Name = ? OR ? IS NULL A" & _
        "ND Equip1Name IS NULL) AND (Equip1Num = ? OR ? IS NULL AND Equip1Num IS NULL) AN" & _
        "D (Equip1OfficeName = ? OR ? IS NULL AND Equip1OfficeName IS NULL) AND (Equip1Te" & _
        "l = ? OR ? IS NULL AND Equip1Tel IS NULL) AND (Equip2Address1 = ? OR ? IS NULL A" & _
        "ND Equip2Address1 IS NULL) AND (Equip2Address2 = ? OR ? IS NULL AND Equip2Addres" & _
        "s2 IS NULL) AND (Equip2Books = ? OR ? IS NULL AND Equip2Books IS NULL) AND (Equip" & _
        "2Mail = ? OR ? IS NULL AND Equip2Mail IS NULL) AND (Equip2Name = ? OR ? IS NULL " & _
        "AND Equip2Name IS NULL) AND (Equip2Num = ? OR ? IS NULL AND Equip2Num IS NULL) A" & _
        "ND (Equip2OfficeName = ? OR ? IS NULL AND Equip2OfficeName IS NULL) AND (Equip2Te" & _
        "l = ? OR ? IS NULL AND Equip2Tel IS NULL) AND (Equip3Address1 = ? OR ? IS NULL A" & _
        "ND Equip3Address1 IS NULL) AND (Equip3Address2 = ? OR ? IS NULL AND Equip3Addres" & _
        "s2 IS NULL) AND (Equip3Books = ? OR ? IS NULL AND Equip3Books IS NULL) AND (Equip" & _
        "3Mail = ? OR ? IS NULL AND Equip3Mail IS NULL) AND (Equip3Name = ? OR ? IS NULL " & _
        "AND Equip3Name IS NULL) AND (Equip3Num = ? OR ? IS NULL AND Equip3Num IS NULL) A" & _
        "ND (Equip3OfficeName = ? OR ? IS NULL AND Equip3OfficeName IS NULL) AND (Equip3Te" & _
        "l = ? OR ? IS NULL AND Equip3Tel IS NULL) AND (Equip4Address1 = ? OR ? IS NULL A" & _
        "ND Equip4Address1 IS NULL) AND (Equip4Address2 = ? OR ? IS NULL AND Equip4Addres" & _
        "s2 IS NULL) AND (Equip4Books = ? OR ? IS NULL AND Equip4Books IS NULL) AND (Equip" & _
        "4Mail = ? OR ? IS NULL AND Equip4Mail IS NULL) AND (Equip4Name = ? OR ? IS NULL " & _
        "AND Equip4Name IS NULL) AND (Equip4Num = ? OR ? IS NULL AND Equip4Num IS NULL) A" & _
        "ND (Equip4OfficeName = ? OR ? IS NULL AND Equip4OfficeName IS NULL) AND (Equip4Te" & _
        "l = ? OR ? IS NULL AND Equip4Tel IS NULL) AND (HousingID = ? OR ? IS NULL AND Ho" & _
        "usingID IS NULL) AND (Super1Address1 = ? OR ? IS NULL AND Super1Address1 IS NULL" & _
        ") AND (Super1Address2 = ? OR ? IS NULL AND Super1Address2 IS NULL) AND (Super1Bo" & _
        "oks = ? OR ? IS NULL AND Super1Books IS NULL) AND (Super1Mail = ? OR ? IS NULL A" & _
        "ND Super1Mail IS NULL) AND (Super1Name = ? OR ? IS NULL AND Super1Name IS NULL) " & _
        "AND (Super1Num1 = ? OR ? IS NULL AND Super1Num1 IS NULL) AND (Super1Num2 = ? OR " & _
        "? IS NULL AND Super1Num2 IS NULL) AND (Super1Office = ? OR ? IS NULL AND Super1Of" & _
        "fice IS NULL) AND (Super1OfficeName = ? OR ? IS NULL AND Super1OfficeName IS NULL" & _
        ") AND (Super1Quolification = ? OR ? IS NULL AND Super1Quolification IS NULL) AND " & _
        "(Super1Regist1 = ? OR ? IS NULL AND Super1Regist1 IS NULL) AND (Super1Regist2 = " & _
        "? OR ? IS NULL AND Super1Regist2 IS NULL) AND (Super1Tel = ? OR ? IS NULL AND Su" & _
        "per1Tel IS NULL) AND (Super2Address1 = ? OR ? IS NULL AND Super2Address1 IS NULL" & _
        ") AND (Super2Address2 = ? OR ? IS NULL AND Super2Address2 IS NULL) AND (Super2Bo" & _
        "oks = ? OR ? IS NULL AND Super2Books IS NULL) AND (Super2Mail = ? OR ? IS NULL A" & _
        "ND Super2Mail IS NULL) AND (Super2Name = ? OR ? IS NULL AND Super2Name IS NULL) " & _
        "AND (Super2Num1 = ? OR ? IS NULL AND Super2Num1 IS NULL) AND (Super2Num2 = ? OR " & _
        "? IS NULL AND Super2Num2 IS NULL) AND (Super2Office = ? OR ? IS NULL AND Super2Of" & _
        "fice IS NULL) AND (Super2OfficeName = ? OR ? IS NULL AND Super2OfficeName IS NULL" & _
        ") AND (Super2Quolification = ? OR ? IS NULL AND Super2Quolification IS NULL) AND " & _
        "(Super2Regist1 = ? OR ? IS NULL AND Super2Regist1 IS NULL) AND (Super2Regist2 = " & _
        "? OR ? IS NULL AND Super2Regist2 IS NULL) AND (Super2Tel = ? OR ? IS NULL AND Su" & _
        "per2Tel IS NULL)"
        Me.OleDbDeleteCommand8.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Quolification", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region

End Class
