Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナーで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナーで
    '必要です。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me.PictureBox14.Location = New System.Drawing.Point(32, 36)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox14.TabIndex = 9
        Me.PictureBox14.TabStop = False
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(32, 44)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(72, 20)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "【1.設置者】"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1201.AutoSize = True
        Me.Label1201.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1201.Location = New System.Drawing.Point(320, 8)
        Me.Label1201.Name = "Label1201"
        Me.Label1201.Size = New System.Drawing.Size(61, 18)
        Me.Label1201.TabIndex = 0
        Me.Label1201.Text = "(第二面)"
        Me.TextBox2042.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2042.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2042.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Address2"))
        Me.TextBox2042.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2042.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2042.Location = New System.Drawing.Point(304, 696)
        Me.TextBox2042.MaxLength = 50
        Me.TextBox2042.Name = "TextBox2042"
        Me.TextBox2042.Size = New System.Drawing.Size(312, 20)
        Me.TextBox2042.TabIndex = 2042
        Me.TextBox2042.Text = ""
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(596, 636)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(16, 20)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "号"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox2038.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2038.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2038.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Num2"))
        Me.TextBox2038.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2038.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2038.Location = New System.Drawing.Point(512, 636)
        Me.TextBox2038.MaxLength = 10
        Me.TextBox2038.Name = "TextBox2038"
        Me.TextBox2038.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2038.TabIndex = 2038
        Me.TextBox2038.Text = ""
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(440, 636)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(72, 20)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "知事登録第"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(268, 636)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(88, 20)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "建築士事務所"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox2035.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2035.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2035.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Name"))
        Me.TextBox2035.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2035.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2035.Location = New System.Drawing.Point(208, 616)
        Me.TextBox2035.MaxLength = 10
        Me.TextBox2035.Name = "TextBox2035"
        Me.TextBox2035.Size = New System.Drawing.Size(104, 20)
        Me.TextBox2035.TabIndex = 2035
        Me.TextBox2035.Text = ""
        Me.TextBox2034.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2034.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2034.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Num1"))
        Me.TextBox2034.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2034.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2034.Location = New System.Drawing.Point(512, 596)
        Me.TextBox2034.MaxLength = 10
        Me.TextBox2034.Name = "TextBox2034"
        Me.TextBox2034.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2034.TabIndex = 2034
        Me.TextBox2034.Text = ""
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(466, 596)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(48, 20)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "登録第"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(268, 596)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(48, 20)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "建築士"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(48, 572)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(112, 20)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "(その他の設計者１) "
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Location = New System.Drawing.Point(32, 760)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox15.TabIndex = 245
        Me.PictureBox15.TabStop = False
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(56, 636)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(128, 20)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "【ﾊ.建築士事務所名】"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(56, 716)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(88, 20)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "【ﾍ.電話番号】"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(56, 696)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(72, 20)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "【ﾎ.所在地】"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(56, 676)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(88, 20)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "【ﾆ.郵便番号】"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(56, 616)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(80, 20)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "【ﾛ.氏　　名】"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(56, 596)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(80, 20)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "【ｲ.資　　格】"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox2039.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2039.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2039.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2OfficeName"))
        Me.TextBox2039.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2039.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2039.Location = New System.Drawing.Point(208, 656)
        Me.TextBox2039.MaxLength = 30
        Me.TextBox2039.Name = "TextBox2039"
        Me.TextBox2039.Size = New System.Drawing.Size(408, 20)
        Me.TextBox2039.TabIndex = 2039
        Me.TextBox2039.Text = ""
        Me.ComboBox2037.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2037.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2037.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Regist2"))
        Me.ComboBox2037.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2037.Location = New System.Drawing.Point(360, 636)
        Me.ComboBox2037.MaxLength = 4
        Me.ComboBox2037.Name = "ComboBox2037"
        Me.ComboBox2037.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2037.TabIndex = 2037
        Me.ComboBox2033.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2033.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2033.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Regist1"))
        Me.ComboBox2033.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2033.Location = New System.Drawing.Point(360, 596)
        Me.ComboBox2033.MaxLength = 6
        Me.ComboBox2033.Name = "ComboBox2033"
        Me.ComboBox2033.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2033.TabIndex = 2033
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(596, 596)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(16, 20)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "号"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ComboBox2036.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2036.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2036.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Office"))
        Me.ComboBox2036.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2036.Location = New System.Drawing.Point(208, 636)
        Me.ComboBox2036.MaxLength = 2
        Me.ComboBox2036.Name = "ComboBox2036"
        Me.ComboBox2036.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2036.TabIndex = 2036
        Me.TextBox2044.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2044.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2044.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Books"))
        Me.TextBox2044.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2044.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2044.Location = New System.Drawing.Point(208, 736)
        Me.TextBox2044.MaxLength = 40
        Me.TextBox2044.Name = "TextBox2044"
        Me.TextBox2044.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2044.TabIndex = 2044
        Me.TextBox2044.Text = ""
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(56, 736)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(128, 20)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "【ﾄ.作成した設計図書】"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ComboBox2032.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2032.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2032.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Quolification"))
        Me.ComboBox2032.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2032.Location = New System.Drawing.Point(208, 596)
        Me.ComboBox2032.MaxLength = 2
        Me.ComboBox2032.Name = "ComboBox2032"
        Me.ComboBox2032.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2032.TabIndex = 2032
        Me.TextBox2043.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2043.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2043.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Tel"))
        Me.TextBox2043.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2043.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2043.Location = New System.Drawing.Point(208, 716)
        Me.TextBox2043.MaxLength = 15
        Me.TextBox2043.Name = "TextBox2043"
        Me.TextBox2043.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2043.TabIndex = 2043
        Me.TextBox2043.Text = ""
        Me.ComboBox2041.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2041.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2041.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView65, "Designer2Address1"))
        Me.ComboBox2041.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2041.Location = New System.Drawing.Point(208, 696)
        Me.ComboBox2041.MaxLength = 4
        Me.ComboBox2041.Name = "ComboBox2041"
        Me.ComboBox2041.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2041.TabIndex = 2041
        '
        'odaShinseikun64
        '
        Me.odaShinseikun64.DeleteCommand = Me.OleDbDeleteCommand9
        Me.odaShinseikun64.InsertCommand = Me.OleDbInsertCommand9
        Me.odaShinseikun64.SelectCommand = Me.OleDbSelectCommand9
        Me.odaShinseikun64.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table64", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2")})})
        Me.odaShinseikun64.UpdateCommand = Me.OleDbUpdateCommand9
        '
        'OleDbDeleteCommand9
        '
        Me.OleDbDeleteCommand9.CommandText = "DELETE FROM Table64 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant" & _
        " IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Director" & _
        " = ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND Hous" & _
        "ingID IS NULL) AND (PassesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (Passes" & _
        "Month = ? OR ? IS NULL AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NULL " & _
        "AND PassesYear IS NULL)"
        Me.OleDbDeleteCommand9.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand9
        '
        Me.OleDbInsertCommand9.CommandText = "INSERT INTO Table64(HousingID, Director, PassesYear, PassesMonth, PassesDay, Appl" & _
        "icant, Applicant2) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand9.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        '
        'OleDbSelectCommand9
        '
        Me.OleDbSelectCommand9.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, Ap" & _
        "plicant2 FROM Table64 ORDER BY HousingID"
        Me.OleDbSelectCommand9.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand9
        '
        Me.OleDbUpdateCommand9.CommandText = "UPDATE Table64 SET HousingID = ?, Director = ?, PassesYear = ?, PassesMonth = ?," & _
        " PassesDay = ?, Applicant = ?, Applicant2 = ? WHERE (ID = ?) AND (Applicant = ? " & _
        "OR ? IS NULL AND Applicant IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applica" & _
        "nt2 IS NULL) AND (Director = ? OR ? IS NULL AND Director IS NULL) AND (HousingID" & _
        " = ? OR ? IS NULL AND HousingID IS NULL) AND (PassesDay = ? OR ? IS NULL AND Pas" & _
        "sesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (" & _
        "PassesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
        Me.OleDbUpdateCommand9.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun65
        '
        Me.odaShinseikun65.DeleteCommand = Me.OleDbDeleteCommand8
        Me.odaShinseikun65.InsertCommand = Me.OleDbInsertCommand8
        Me.odaShinseikun65.SelectCommand = Me.OleDbSelectCommand8
        Me.odaShinseikun65.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table65", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("OwnerKana", "OwnerKana"), New System.Data.Common.DataColumnMapping("OwnerName", "OwnerName"), New System.Data.Common.DataColumnMapping("OwnerMail", "OwnerMail"), New System.Data.Common.DataColumnMapping("OwnerAddress1", "OwnerAddress1"), New System.Data.Common.DataColumnMapping("OwnerAddress2", "OwnerAddress2"), New System.Data.Common.DataColumnMapping("OwnerTel", "OwnerTel"), New System.Data.Common.DataColumnMapping("RepreQuolification", "RepreQuolification"), New System.Data.Common.DataColumnMapping("RepreRegist1", "RepreRegist1"), New System.Data.Common.DataColumnMapping("RepreNum1", "RepreNum1"), New System.Data.Common.DataColumnMapping("RepreName", "RepreName"), New System.Data.Common.DataColumnMapping("RepreOffice", "RepreOffice"), New System.Data.Common.DataColumnMapping("RepreRegist2", "RepreRegist2"), New System.Data.Common.DataColumnMapping("RepreNum2", "RepreNum2"), New System.Data.Common.DataColumnMapping("RepreOfficeName", "RepreOfficeName"), New System.Data.Common.DataColumnMapping("RepreMail", "RepreMail"), New System.Data.Common.DataColumnMapping("RepreAddress1", "RepreAddress1"), New System.Data.Common.DataColumnMapping("RepreAddress2", "RepreAddress2"), New System.Data.Common.DataColumnMapping("RepreTel", "RepreTel"), New System.Data.Common.DataColumnMapping("Designer1Quolification", "Designer1Quolification"), New System.Data.Common.DataColumnMapping("Designer1Regist1", "Designer1Regist1"), New System.Data.Common.DataColumnMapping("Designer1Num1", "Designer1Num1"), New System.Data.Common.DataColumnMapping("Designer1Name", "Designer1Name"), New System.Data.Common.DataColumnMapping("Designer1Office", "Designer1Office"), New System.Data.Common.DataColumnMapping("Designer1Regist2", "Designer1Regist2"), New System.Data.Common.DataColumnMapping("Designer1Num2", "Designer1Num2"), New System.Data.Common.DataColumnMapping("Designer1OfficeName", "Designer1OfficeName"), New System.Data.Common.DataColumnMapping("Designer1Mail", "Designer1Mail"), New System.Data.Common.DataColumnMapping("Designer1Address1", "Designer1Address1"), New System.Data.Common.DataColumnMapping("Designer1Address2", "Designer1Address2"), New System.Data.Common.DataColumnMapping("Designer1Tel", "Designer1Tel"), New System.Data.Common.DataColumnMapping("Designer1Books", "Designer1Books"), New System.Data.Common.DataColumnMapping("Designer2Quolification", "Designer2Quolification"), New System.Data.Common.DataColumnMapping("Designer2Regist1", "Designer2Regist1"), New System.Data.Common.DataColumnMapping("Designer2Num1", "Designer2Num1"), New System.Data.Common.DataColumnMapping("Designer2Name", "Designer2Name"), New System.Data.Common.DataColumnMapping("Designer2Office", "Designer2Office"), New System.Data.Common.DataColumnMapping("Designer2Regist2", "Designer2Regist2"), New System.Data.Common.DataColumnMapping("Designer2Num2", "Designer2Num2"), New System.Data.Common.DataColumnMapping("Designer2OfficeName", "Designer2OfficeName"), New System.Data.Common.DataColumnMapping("Designer2Mail", "Designer2Mail"), New System.Data.Common.DataColumnMapping("Designer2Address1", "Designer2Address1"), New System.Data.Common.DataColumnMapping("Designer2Address2", "Designer2Address2"), New System.Data.Common.DataColumnMapping("Designer2Tel", "Designer2Tel"), New System.Data.Common.DataColumnMapping("Designer2Books", "Designer2Books"), New System.Data.Common.DataColumnMapping("Designer3Quolification", "Designer3Quolification"), New System.Data.Common.DataColumnMapping("Designer3Regist1", "Designer3Regist1"), New System.Data.Common.DataColumnMapping("Designer3Num1", "Designer3Num1"), New System.Data.Common.DataColumnMapping("Designer3Name", "Designer3Name"), New System.Data.Common.DataColumnMapping("Designer3Office", "Designer3Office"), New System.Data.Common.DataColumnMapping("Designer3Regist2", "Designer3Regist2"), New System.Data.Common.DataColumnMapping("Designer3Num2", "Designer3Num2"), New System.Data.Common.DataColumnMapping("Designer3OfficeName", "Designer3OfficeName"), New System.Data.Common.DataColumnMapping("Designer3Mail", "Designer3Mail"), New System.Data.Common.DataColumnMapping("Designer3Address1", "Designer3Address1"), New System.Data.Common.DataColumnMapping("Designer3Address2", "Designer3Address2"), New System.Data.Common.DataColumnMapping("Designer3Tel", "Designer3Tel"), New System.Data.Common.DataColumnMapping("Designer3Books", "Designer3Books"), New System.Data.Common.DataColumnMapping("Designer4Quolification", "Designer4Quolification"), New System.Data.Common.DataColumnMapping("Designer4Regist1", "Designer4Regist1"), New System.Data.Common.DataColumnMapping("Designer4Num1", "Designer4Num1"), New System.Data.Common.DataColumnMapping("Designer4Name", "Designer4Name"), New System.Data.Common.DataColumnMapping("Designer4Office", "Designer4Office"), New System.Data.Common.DataColumnMapping("Designer4Regist2", "Designer4Regist2"), New System.Data.Common.DataColumnMapping("Designer4Num2", "Designer4Num2"), New System.Data.Common.DataColumnMapping("Designer4OfficeName", "Designer4OfficeName"), New System.Data.Common.DataColumnMapping("Designer4Mail", "Designer4Mail"), New System.Data.Common.DataColumnMapping("Designer4Address1", "Designer4Address1"), New System.Data.Common.DataColumnMapping("Designer4Address2", "Designer4Address2"), New System.Data.Common.DataColumnMapping("Designer4Tel", "Designer4Tel"), New System.Data.Common.DataColumnMapping("Designer4Books", "Designer4Books")})})
        Me.odaShinseikun65.UpdateCommand = Me.OleDbUpdateCommand8
        '
        'OleDbDeleteCommand8
        '
        Me.OleDbDeleteCommand8.CommandText = "DELETE FROM Table65 WHERE (ID = ?) AND (Designer1Address1 = ? OR ? IS NULL AND De" & _
        "signer1Address1 IS NULL) AND (Designer1Address2 = ? OR ? IS NULL AND Designer1Ad" & _
        "dress2 IS NULL) AND (Designer1Books = ? OR ? IS NULL AND Designer1Books IS NULL" & _
        ") AND (Designer1Mail = ? OR ? IS NULL AND Designer1Mail IS NULL) AND (Designer1N" & _
        "ame = ? OR ? IS NULL AND Designer1Name IS NULL) AND (Designer1Num1 = ? OR ? IS N" & _
        "ULL AND Designer1Num1 IS NULL) AND (Designer1Num2 = ? OR ? IS NULL AND Designer1" & _
        "Num2 IS NULL) AND (Designer1Office = ? OR ? IS NULL AND Designer1Office IS NULL)" & _
        " AND (Designer1OfficeName = ? OR ? IS NULL AND Designer1OfficeName IS NULL) AND (" & _
        "Designer1Quolification = ? OR ? IS NULL AND Designer1Quolification IS NULL) AND " & _
        "(Designer1Regist1 = ? OR ? IS NULL AND Designer1Regist1 IS NULL) AND (Designer1R" & _
        "egist2 = ? OR ? IS NULL AND Designer1Regist2 IS NULL) AND (Designer1Tel = ? OR ?" & _
        " IS NULL AND Designer1Tel IS NULL) AND (Designer2Address1 = ? OR ? IS NULL AND De" & _
        "signer2Address1 IS NULL) AND (Designer2Address2 = ? OR ? IS NULL AND Designer2Ad" & _
        "dress2 IS NULL) AND (Designer2Books = ? OR ? IS NULL AND Designer2Books IS NULL)" & _
        " AND (Designer2Mail = ? OR ? IS NULL AND Designer2Mail IS NULL) AND (Designer2Na" & _
        "me = ? OR ? IS NULL AND Designer2Name IS NULL) AND (Designer2Num1 = ? OR ? IS NU" & _
        "LL AND Designer2Num1 IS NULL) AND (Designer2Num2 = ? OR ? IS NULL AND Designer2Nu" & _
        "m2 IS NULL) AND (Designer2Office = ? OR ? IS NULL AND Designer2Office IS NULL) A" & _
        "ND (Designer2OfficeName = ? OR ? IS NULL AND Designer2OfficeName IS NULL) AND (De" & _
        "signer2Quolification = ? OR ? IS NULL AND Designer2Quolification IS NULL) AND (De" & _
        "signer2Regist1 = ? OR ? IS NULL AND Designer2Regist1 IS NULL) AND (Designer2Regi" & _
        "st2 = ? OR ? IS NULL AND Designer2Regist2 IS NULL) AND (Designer2Tel = ? OR ? IS" & _
        " NULL AND Designer2Tel IS NULL) AND (Designer3Address1 = ? OR ? IS NULL AND Desig" & _
        "ner3Address1 IS NULL) AND (Designer3Address2 = ? OR ? IS NULL AND Designer3Addres" & _
        "s2 IS NULL) AND (Designer3Books = ? OR ? IS NULL AND Designer3Books IS NULL) AND " & _
        "(Designer3Mail = ? OR ? IS NULL AND Designer3Mail IS NULL) AND (Designer3Name = ?" & _
        " OR ? IS NULL AND Designer3Name IS NULL) AND (Designer3Num1 = ? OR ? IS NULL AND " & _
        "Designer3Num1 IS NULL) AND (Designer3Num2 = ? OR ? IS NULL AND Designer3Num2 IS N" & _
        "ULL) AND (Designer3Office = ? OR ? IS NULL AND Designer3Office IS NULL) AND (Desi" & _
        "gner3OfficeName = ? OR ? IS NULL AND Designer3OfficeName IS NULL) AND (Designer3Q" & _
        "uolification = ? OR ? IS NULL AND Designer3Quolification IS NULL) AND (Designer3R" & _
        "egist1 = ? OR ? IS NULL AND Designer3Regist1 IS NULL) AND (Designer3Regist2 = ? O" & _
        "R ? IS NULL AND Designer3Regist2 IS NULL) AND (Designer3Tel = ? OR ? IS NULL AND " & _
        "Designer3Tel IS NULL) AND (Designer4Address1 = ? OR ? IS NULL AND Designer4Addres" & _
        "s1 IS NULL) AND (Designer4Address2 = ? OR ? IS NULL AND Designer4Address2 IS NULL" & _
        ") AND (Designer4Books = ? OR ? IS NULL AND Designer4Books IS NULL) AND (Designer4" & _
        "Mail = ? OR ? IS NULL AND Designer4Mail IS NULL) AND (Designer4Name = ? OR ? IS N" & _
        "ULL AND Designer4Name IS NULL) AND (Designer4Num1 = ? OR ? IS NULL AND Designer4N" & _
        "um1 IS NULL) AND (Designer4Num2 = ? OR ? IS NULL AND Designer4Num2 IS NULL) AND (" & _
        "Designer4Office = ? OR ? IS NULL AND Designer4Office IS NULL) AND (Designer4Offic" & _
        "eName = ? OR ? IS NULL AND Designer4OfficeName IS NULL) AND (Designer4Quolificati" & _
        "on = ? OR ? IS NULL AND Designer4Quolification IS NULL) AND (Designer4Regist1 = ?" & _
        " OR ? IS NULL AND Designer4Regist1 IS NULL) AND (Designer4Regist2 = ? OR ? IS NUL" & _
        "L AND Designer4Regist2 IS NULL) AND (Designer4Tel = ? OR ? IS NULL AND Designer4T" & _
        "el IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (OwnerAddr" & _
        "ess1 = ? OR ? IS NULL AND OwnerAddress1 IS NULL) AND (OwnerAddress2 = ? OR ? IS N" & _
        "ULL AND OwnerAddress2 IS NULL) AND (OwnerKana = ? OR ? IS NULL AND OwnerKana IS N" & _
        "ULL) AND (OwnerMail = ? OR ? IS NULL AND OwnerMail IS NULL) AND (OwnerName = ? OR" & _
        " ? IS NULL AND OwnerName IS NULL) AND (OwnerTel = ? OR ? IS NULL AND OwnerTel IS " & _
        "NULL) AND (RepreAddress1 = ? OR ? IS NULL AND RepreAddress1 IS NULL) AND (RepreAd" & _
        "dress2 = ? OR ? IS NULL AND RepreAddress2 IS NULL) AND (RepreMail = ? OR ? IS NUL" & _
        "L AND RepreMail IS NULL) AND (RepreName = ? OR ? IS NULL AND RepreName IS NULL) A" & _
        "ND (RepreNum1 = ? OR ? IS NULL AND RepreNum1 IS NULL) AND (RepreNum2 = ? OR ? IS " & _
        "NULL AND RepreNum2 IS NULL) AND (RepreOffice = ? OR ? IS NULL AND RepreOffice IS " & _
        "NULL) AND (RepreOfficeName = ? OR ? IS NULL AND RepreOfficeName IS NULL) AND (Rep" & _
        "reQuolification = ? OR ? IS NULL AND RepreQuolification IS NULL) AND (RepreRegist" & _
        "1 = ? OR ? IS NULL AND RepreRegist1 IS NULL) AND (RepreRegist2 = ? OR ? IS NULL A" & _
        "ND RepreRegist2 IS NULL) AND (RepreTel = ? OR ? IS NULL AND RepreTel IS NULL)"
        Me.OleDbDeleteCommand8.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1OfficeName", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region

End Class
