Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart24()
        '
        'ComboBox2037
        '
        Me.ComboBox2037.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Regist2"))
        Me.ComboBox2037.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2037.Location = New System.Drawing.Point(360, 656)
        Me.ComboBox2037.MaxLength = 4
        Me.ComboBox2037.Name = "ComboBox2037"
        Me.ComboBox2037.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2037.TabIndex = 2037
        '
        'ComboBox2033
        '
        Me.ComboBox2033.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2033.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2033.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Regist1"))
        Me.ComboBox2033.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2033.Location = New System.Drawing.Point(360, 616)
        Me.ComboBox2033.MaxLength = 6
        Me.ComboBox2033.Name = "ComboBox2033"
        Me.ComboBox2033.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2033.TabIndex = 2033
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(596, 616)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "号"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2036
        '
        Me.ComboBox2036.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2036.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2036.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Office"))
        Me.ComboBox2036.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2036.Location = New System.Drawing.Point(208, 656)
        Me.ComboBox2036.MaxLength = 2
        Me.ComboBox2036.Name = "ComboBox2036"
        Me.ComboBox2036.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2036.TabIndex = 2036
        '
        'TextBox2044
        '
        Me.TextBox2044.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2044.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2044.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Books"))
        Me.TextBox2044.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2044.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox2044.Location = New System.Drawing.Point(208, 756)
        Me.TextBox2044.MaxLength = 40
        Me.TextBox2044.Name = "TextBox2044"
        Me.TextBox2044.Size = New System.Drawing.Size(376, 20)
        Me.TextBox2044.TabIndex = 2044
        Me.TextBox2044.Text = ""
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(56, 756)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "【ﾄ.作成した設計図書】"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2032
        '
        Me.ComboBox2032.BackColor = System.Drawing.Color.PaleGreen
        Me.ComboBox2032.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2032.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Quolification"))
        Me.ComboBox2032.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2032.Location = New System.Drawing.Point(208, 616)
        Me.ComboBox2032.MaxLength = 2
        Me.ComboBox2032.Name = "ComboBox2032"
        Me.ComboBox2032.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2032.TabIndex = 2032
        '
        'TextBox2043
        '
        Me.TextBox2043.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2043.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2043.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Tel"))
        Me.TextBox2043.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2043.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2043.Location = New System.Drawing.Point(208, 736)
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
        Me.ComboBox2041.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32, "Designer2Address1"))
        Me.ComboBox2041.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox2041.Location = New System.Drawing.Point(208, 716)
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
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(56, 326)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(88, 20)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "【ﾎ.電話番号】"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2129
        '
        Me.TextBox2129.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2129.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView32_1, "Equip1Num"))
        Me.TextBox2129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2129.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2129.Location = New System.Drawing.Point(208, 2128)
        Me.TextBox2129.MaxLength = 20
        Me.TextBox2129.Name = "TextBox2129"
        Me.TextBox2129.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2129.TabIndex = 2129
        Me.TextBox2129.Text = ""
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(56, 326)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 20)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "【ﾎ.電話番号】"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odaShinseikun34_2
        '
        Me.odaShinseikun34_2.DeleteCommand = Me.OleDbDeleteCommand14
        Me.odaShinseikun34_2.InsertCommand = Me.OleDbInsertCommand14
        Me.odaShinseikun34_2.SelectCommand = Me.OleDbSelectCommand14
        Me.odaShinseikun34_2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table34-2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Situation0701", "Situation0701"), New System.Data.Common.DataColumnMapping("Situation0702", "Situation0702"), New System.Data.Common.DataColumnMapping("Situation0703", "Situation0703"), New System.Data.Common.DataColumnMapping("Situation0704", "Situation0704"), New System.Data.Common.DataColumnMapping("Situation0705", "Situation0705"), New System.Data.Common.DataColumnMapping("Situation0706", "Situation0706"), New System.Data.Common.DataColumnMapping("Situation0801", "Situation0801"), New System.Data.Common.DataColumnMapping("Situation0802", "Situation0802"), New System.Data.Common.DataColumnMapping("Situation0803", "Situation0803"), New System.Data.Common.DataColumnMapping("Situation0804", "Situation0804"), New System.Data.Common.DataColumnMapping("Situation0805", "Situation0805"), New System.Data.Common.DataColumnMapping("Situation0806", "Situation0806"), New System.Data.Common.DataColumnMapping("Situation0901", "Situation0901"), New System.Data.Common.DataColumnMapping("Situation0902", "Situation0902"), New System.Data.Common.DataColumnMapping("Situation0903", "Situation0903"), New System.Data.Common.DataColumnMapping("Situation0904", "Situation0904"), New System.Data.Common.DataColumnMapping("Situation0905", "Situation0905"), New System.Data.Common.DataColumnMapping("Situation0906", "Situation0906"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun34_2.UpdateCommand = Me.OleDbUpdateCommand14
        '
        'OleDbDeleteCommand14
        '
        Me.OleDbDeleteCommand14.CommandText = "DELETE FROM [Table34-2] WHERE (ID = ?) AND (HousingID = ? OR ? IS NULL AND Housi" & _
        "ngID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR ? " & _
        "IS NULL AND [Note] IS NULL) AND (Situation0701 = ? OR ? IS NULL AND Situation070" & _
        "1 IS NULL) AND (Situation0702 = ? OR ? IS NULL AND Situation0702 IS NULL) AND (S" & _
        "ituation0703 = ? OR ? IS NULL AND Situation0703 IS NULL) AND (Situation0704 = ? " & _
        "OR ? IS NULL AND Situation0704 IS NULL) AND (Situation0705 = ? OR ? IS NULL AND " & _
        "Situation0705 IS NULL) AND (Situation0706 = ? OR ? IS NULL AND Situation0706 IS " & _
        "NULL) AND (Situation0801 = ? OR ? IS NULL AND Situation0801 IS NULL) AND (Situat" & _
        "ion0802 = ? OR ? IS NULL AND Situation0802 IS NULL) AND (Situation0803 = ? OR ? " & _
        "IS NULL AND Situation0803 IS NULL) AND (Situation0804 = ? OR ? IS NULL AND Situa" & _
        "tion0804 IS NULL) AND (Situation0805 = ? OR ? IS NULL AND Situation0805 IS NULL)" & _
        " AND (Situation0806 = ? OR ? IS NULL AND Situation0806 IS NULL) AND (Situation090" & _
        "1 = ? OR ? IS NULL AND Situation0901 IS NULL) AND (Situation0902 = ? OR ? IS NUL" & _
        "L AND Situation0902 IS NULL) AND (Situation0903 = ? OR ? IS NULL AND Situation09" & _
        "03 IS NULL) AND (Situation0904 = ? OR ? IS NULL AND Situation0904 IS NULL) AND (" & _
        "Situation0905 = ? OR ? IS NULL AND Situation0905 IS NULL) AND (Situation0906 = ?" & _
        " OR ? IS NULL AND Situation0906 IS NULL)"
        Me.OleDbDeleteCommand14.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07011", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07021", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07031", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07041", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07051", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07061", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand14
        '
        Me.OleDbInsertCommand14.CommandText = "INSERT INTO [Table34-2] (HousingID, Item, Situation0701, Situation0702, Situation" & _
        "0703, Situation0704, Situation0705, Situation0706, Situation0801, Situation0802," & _
        " Situation0803, Situation0804, Situation0805, Situation0806, Situation0901, Situ" & _
        "ation0902, Situation0903, Situation0904, Situation0905, Situation0906, [Note]) VA" & _
        "LUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand14.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0701"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0702"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0703"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0704"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0705"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0706"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0801"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0802"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0803"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0804"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0805"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0806"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0901"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0902"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0903"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0904"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0905"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0906"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand14
        '
        Me.OleDbSelectCommand14.CommandText = "SELECT ID, HousingID, Item, Situation0701, Situation0702, Situation0703, Situatio" & _
        "n0704, Situation0705, Situation0706, Situation0801, Situation0802, Situation0803" & _
        ", Situation0804, Situation0805, Situation0806, Situation0901, Situation0902, Sit" & _
        "uation0903, Situation0904, Situation0905, Situation0906, [Note] FROM [Table34-2]" & _
        " ORDER BY HousingID, Item"
        Me.OleDbSelectCommand14.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand14
        '
        Me.OleDbUpdateCommand14.CommandText = "UPDATE [Table34-2] SET HousingID = ?, Item = ?, Situation0701 = ?, Situation0702 " & _
        "= ?, Situation0703 = ?, Situation0704 = ?, Situation0705 = ?, Situation0706 = ?," & _
        " Situation0801 = ?, Situation0802 = ?, Situation0803 = ?, Situation0804 = ?, Sit" & _
        "uation0805 = ?, Situation0806 = ?, Situation0901 = ?, Situation0902 = ?, Situati" & _
        "on0903 = ?, Situation0904 = ?, Situation0905 = ?, Situation0906 = ?, [Note] = ? " & _
        "WHERE (ID = ?) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Item " & _
        "= ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NU" & _
        "LL) AND (Situation0701 = ? OR ? IS NULL AND Situation0701 IS NULL) AND (Situatio" & _
        "n0702 = ? OR ? IS NULL AND Situation0702 IS NULL) AND (Situation0703 = ? OR ? IS" & _
        " NULL AND Situation0703 IS NULL) AND (Situation0704 = ? OR ? IS NULL AND Situati" & _
        "on0704 IS NULL) AND (Situation0705 = ? OR ? IS NULL AND Situation0705 IS NULL) A" & _
        "ND (Situation0706 = ? OR ? IS NULL AND Situation0706 IS NULL) AND (Situation0801" & _
        " = ? OR ? IS NULL AND Situation0801 IS NULL) AND (Situation0802 = ? OR ? IS NULL" & _
        " AND Situation0802 IS NULL) AND (Situation0803 = ? OR ? IS NULL AND Situation080" & _
        "3 IS NULL) AND (Situation0804 = ? OR ? IS NULL AND Situation0804 IS NULL) AND (S" & _
        "ituation0805 = ? OR ? IS NULL AND Situation0805 IS NULL) AND (Situation0806 = ? " & _
        "OR ? IS NULL AND Situation0806 IS NULL) AND (Situation0901 = ? OR ? IS NULL AND " & _
        "Situation0901 IS NULL) AND (Situation0902 = ? OR ? IS NULL AND Situation0902 IS " & _
        "NULL) AND (Situation0903 = ? OR ? IS NULL AND Situation0903 IS NULL) AND (Situat" & _
        "ion0904 = ? OR ? IS NULL AND Situation0904 IS NULL) AND (Situation0905 = ? OR ? " & _
        "IS NULL AND Situation0905 IS NULL) AND (Situation0906 = ? OR ? IS NULL AND Situa" & _
        "tion0906 IS NULL)"
        Me.OleDbUpdateCommand14.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0701"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0702"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0703"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0704"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0705"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0706"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0801"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0802"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0803"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0804"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0805"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0806"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0901"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0902"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0903"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0904"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0905"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0906"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07011", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07021", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07031", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07041", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07051", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07061", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun2
        '
        Me.odaShinseikun2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odaShinseikun2.InsertCommand = Me.OleDbInsertCommand2
        Me.odaShinseikun2.SelectCommand = Me.OleDbSelectCommand2
    End Sub

End Class
