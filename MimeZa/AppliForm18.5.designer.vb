Partial Class AppliForm18
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ocnMail
        '
        Me.ocnMail.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Mail.mdb"
        '
        'dsMail
        '
        Me.dsMail.DataSetName = "dsMail"
        Me.dsMail.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'odaMail
        '
        Me.odaMail.DeleteCommand = Me.OleDbCommand1
        Me.odaMail.InsertCommand = Me.OleDbCommand2
        Me.odaMail.SelectCommand = Me.OleDbCommand3
        Me.odaMail.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "郵便番号テーブル", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("郵便番号", "郵便番号"), New System.Data.Common.DataColumnMapping("都道府県", "都道府県"), New System.Data.Common.DataColumnMapping("住所", "住所")})})
        Me.odaMail.UpdateCommand = Me.OleDbCommand4
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.CommandText = "DELETE FROM [郵便番号テーブル] WHERE (郵便番号 = ?) AND (住所 = ? OR ? IS NULL AND 住所 I" & _
            "S NULL) AND (都道府県 = ? OR ? IS NULL AND 都道府県 IS NULL)"
        Me.OleDbCommand1.Connection = Me.ocnMail
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "郵便番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbCommand2
        '
        Me.OleDbCommand2.CommandText = "INSERT INTO [郵便番号テーブル] (郵便番号, 都道府県, 住所) VALUES (?, ?, ?)"
        Me.OleDbCommand2.Connection = Me.ocnMail
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, "郵便番号"))
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, "都道府県"))
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("住所", System.Data.OleDb.OleDbType.VarWChar, 40, "住所"))
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT 郵便番号, 都道府県, 住所 FROM [郵便番号テーブル]"
        Me.OleDbCommand3.Connection = Me.ocnMail
        '
        'OleDbCommand4
        '
        Me.OleDbCommand4.CommandText = "UPDATE [郵便番号テーブル] SET 郵便番号 = ?, 都道府県 = ?, 住所 = ? WHERE (郵便番号 = ?) AND (住所 = ? OR ? IS NULL AND 住所 IS NULL) AND (都道府県 = ? OR ? IS NULL AND 都道府県 IS NULL)"
        Me.OleDbCommand4.Connection = Me.ocnMail
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, "郵便番号"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, "都道府県"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住所", System.Data.OleDb.OleDbType.VarWChar, 40, "住所"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "郵便番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun3
        '
        Me.odaShinseikun3.DeleteCommand = Me.OleDbDeleteCommand3
        Me.odaShinseikun3.InsertCommand = Me.OleDbInsertCommand3
        Me.odaShinseikun3.SelectCommand = Me.OleDbSelectCommand3
        Me.odaShinseikun3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table3", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Address0201", "Address0201"), New System.Data.Common.DataColumnMapping("Address0202", "Address0202"), New System.Data.Common.DataColumnMapping("CityPlan", "CityPlan"), New System.Data.Common.DataColumnMapping("Fire", "Fire"), New System.Data.Common.DataColumnMapping("OtherAddress", "OtherAddress"), New System.Data.Common.DataColumnMapping("LoadWidth", "LoadWidth"), New System.Data.Common.DataColumnMapping("LoadLength", "LoadLength"), New System.Data.Common.DataColumnMapping("SiteArea0101", "SiteArea0101"), New System.Data.Common.DataColumnMapping("SiteArea0102", "SiteArea0102"), New System.Data.Common.DataColumnMapping("SiteArea0103", "SiteArea0103"), New System.Data.Common.DataColumnMapping("SiteArea0104", "SiteArea0104"), New System.Data.Common.DataColumnMapping("SiteArea0201", "SiteArea0201"), New System.Data.Common.DataColumnMapping("SiteArea0202", "SiteArea0202"), New System.Data.Common.DataColumnMapping("SiteArea0203", "SiteArea0203"), New System.Data.Common.DataColumnMapping("SiteArea0204", "SiteArea0204"), New System.Data.Common.DataColumnMapping("SiteAreaUse01", "SiteAreaUse01"), New System.Data.Common.DataColumnMapping("SiteAreaUse02", "SiteAreaUse02"), New System.Data.Common.DataColumnMapping("SiteAreaUse03", "SiteAreaUse03"), New System.Data.Common.DataColumnMapping("SiteAreaUse04", "SiteAreaUse04"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity1", "SiteAreaCapacity1"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity2", "SiteAreaCapacity2"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity3", "SiteAreaCapacity3"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity4", "SiteAreaCapacity4"), New System.Data.Common.DataColumnMapping("SiteAreaRatio1", "SiteAreaRatio1"), New System.Data.Common.DataColumnMapping("SiteAreaRatio2", "SiteAreaRatio2"), New System.Data.Common.DataColumnMapping("SiteAreaRatio3", "SiteAreaRatio3"), New System.Data.Common.DataColumnMapping("SiteAreaRatio4", "SiteAreaRatio4"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity", "SiteAreaCapacity"), New System.Data.Common.DataColumnMapping("SiteAreaRatio", "SiteAreaRatio"), New System.Data.Common.DataColumnMapping("SiteAreaNote", "SiteAreaNote"), New System.Data.Common.DataColumnMapping("MainUseClass", "MainUseClass"), New System.Data.Common.DataColumnMapping("MainUseName", "MainUseName"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("ConstAreaArea1", "ConstAreaArea1"), New System.Data.Common.DataColumnMapping("ConstAreaArea2", "ConstAreaArea2"), New System.Data.Common.DataColumnMapping("TotalAreaAll1", "TotalAreaAll1"), New System.Data.Common.DataColumnMapping("TotalAreaAll2", "TotalAreaAll2"), New System.Data.Common.DataColumnMapping("TotalAreaUnder1", "TotalAreaUnder1"), New System.Data.Common.DataColumnMapping("TotalAreaUnder2", "TotalAreaUnder2"), New System.Data.Common.DataColumnMapping("TotalAreaCommon1", "TotalAreaCommon1"), New System.Data.Common.DataColumnMapping("TotalAreaCommon2", "TotalAreaCommon2"), New System.Data.Common.DataColumnMapping("TotalAreaGarage1", "TotalAreaGarage1"), New System.Data.Common.DataColumnMapping("TotalAreaGarage2", "TotalAreaGarage2"), New System.Data.Common.DataColumnMapping("TotalAreaResidence1", "TotalAreaResidence1"), New System.Data.Common.DataColumnMapping("TotalAreaResidence2", "TotalAreaResidence2"), New System.Data.Common.DataColumnMapping("BuildingNumb", "BuildingNumb"), New System.Data.Common.DataColumnMapping("BuildingOther", "BuildingOther"), New System.Data.Common.DataColumnMapping("BuildingHeight1", "BuildingHeight1"), New System.Data.Common.DataColumnMapping("BuildingHeight2", "BuildingHeight2"), New System.Data.Common.DataColumnMapping("BuildingLayer0101", "BuildingLayer0101"), New System.Data.Common.DataColumnMapping("BuildingLayer0102", "BuildingLayer0102"), New System.Data.Common.DataColumnMapping("BuildingLayer0201", "BuildingLayer0201"), New System.Data.Common.DataColumnMapping("BuildingLayer0202", "BuildingLayer0202"), New System.Data.Common.DataColumnMapping("BuildingStructure1", "BuildingStructure1"), New System.Data.Common.DataColumnMapping("BuildingStructure2", "BuildingStructure2"), New System.Data.Common.DataColumnMapping("SpecialCase", "SpecialCase"), New System.Data.Common.DataColumnMapping("SpecialCaseClass", "SpecialCaseClass"), New System.Data.Common.DataColumnMapping("Permission", "Permission"), New System.Data.Common.DataColumnMapping("Permission2", "Permission2"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("SpecDate01Num", "SpecDate01Num"), New System.Data.Common.DataColumnMapping("SpecDate01Year", "SpecDate01Year"), New System.Data.Common.DataColumnMapping("SpecDate01Month", "SpecDate01Month"), New System.Data.Common.DataColumnMapping("SpecDate01Day", "SpecDate01Day"), New System.Data.Common.DataColumnMapping("SpecDate01Name", "SpecDate01Name"), New System.Data.Common.DataColumnMapping("SpecDate02Num", "SpecDate02Num"), New System.Data.Common.DataColumnMapping("SpecDate02Year", "SpecDate02Year"), New System.Data.Common.DataColumnMapping("SpecDate02Month", "SpecDate02Month"), New System.Data.Common.DataColumnMapping("SpecDate02Day", "SpecDate02Day"), New System.Data.Common.DataColumnMapping("SpecDate02Name", "SpecDate02Name"), New System.Data.Common.DataColumnMapping("SpecDate03Num", "SpecDate03Num"), New System.Data.Common.DataColumnMapping("SpecDate03Year", "SpecDate03Year"), New System.Data.Common.DataColumnMapping("SpecDate03Month", "SpecDate03Month"), New System.Data.Common.DataColumnMapping("SpecDate03Day", "SpecDate03Day"), New System.Data.Common.DataColumnMapping("SpecDate03Name", "SpecDate03Name"), New System.Data.Common.DataColumnMapping("Other", "Other"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("Fire4", "Fire4"), New System.Data.Common.DataColumnMapping("Fire4Name", "Fire4Name")})})
        Me.odaShinseikun3.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM Table3 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Addr" & _
            "ess0101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND " & _
            "(Address0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address0202 = ? OR " & _
            "? IS NULL AND Address0202 IS NULL) AND (BuildingHeight1 = ? OR ? IS NULL AND Bu" & _
            "ildingHeight1 IS NULL) AND (BuildingHeight2 = ? OR ? IS NULL AND BuildingHeight" & _
            "2 IS NULL) AND (BuildingLayer0101 = ? OR ? IS NULL AND BuildingLayer0101 IS NULL" & _
            ") AND (BuildingLayer0102 = ? OR ? IS NULL AND BuildingLayer0102 IS NULL) AND (Bu" & _
            "ildingLayer0201 = ? OR ? IS NULL AND BuildingLayer0201 IS NULL) AND (BuildingLay" & _
            "er0202 = ? OR ? IS NULL AND BuildingLayer0202 IS NULL) AND (BuildingNumb = ? OR " & _
            "? IS NULL AND BuildingNumb IS NULL) AND (BuildingOther = ? OR ? IS NULL AND Buil" & _
            "dingOther IS NULL) AND (BuildingStructure1 = ? OR ? IS NULL AND BuildingStructur" & _
            "e1 IS NULL) AND (BuildingStructure2 = ? OR ? IS NULL AND BuildingStructure2 IS N" & _
            "ULL) AND (CityPlan = ? OR ? IS NULL AND CityPlan IS NULL) AND (CompletDateDay = " & _
            "? OR ? IS NULL AND CompletDateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NUL" & _
            "L AND CompletDateMonth IS NULL) AND (CompletDateYear = ? OR ? IS NULL AND Comple" & _
            "tDateYear IS NULL) AND (ConstAreaArea1 = ? OR ? IS NULL AND ConstAreaArea1 IS NU" & _
            "LL) AND (ConstAreaArea2 = ? OR ? IS NULL AND ConstAreaArea2 IS NULL) AND (ConstC" & _
            "lass = ? OR ? IS NULL AND ConstClass IS NULL) AND (Fire = ? OR ? IS NULL AND Fir" & _
            "e IS NULL) AND (Fire4 = ? OR ? IS NULL AND Fire4 IS NULL) AND (Fire4Name = ? OR " & _
            "? IS NULL AND Fire4Name IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID I" & _
            "S NULL) AND (LoadLength = ? OR ? IS NULL AND LoadLength IS NULL) AND (LoadWidth " & _
            "= ? OR ? IS NULL AND LoadWidth IS NULL) AND (MainUseClass = ? OR ? IS NULL AND M" & _
            "ainUseClass IS NULL) AND (MainUseName = ? OR ? IS NULL AND MainUseName IS NULL) " & _
            "AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND (Other = ? OR ? IS NULL AND" & _
            " Other IS NULL) AND (OtherAddress = ? OR ? IS NULL AND OtherAddress IS NULL) AND" & _
            " (Permission = ? OR ? IS NULL AND Permission IS NULL) AND (Permission2 = ? OR ? " & _
            "IS NULL AND Permission2 IS NULL) AND (SiteArea0101 = ? OR ? IS NULL AND SiteArea" & _
            "0101 IS NULL) AND (SiteArea0102 = ? OR ? IS NULL AND SiteArea0102 IS NULL) AND (" & _
            "SiteArea0103 = ? OR ? IS NULL AND SiteArea0103 IS NULL) AND (SiteArea0104 = ? OR" & _
            " ? IS NULL AND SiteArea0104 IS NULL) AND (SiteArea0201 = ? OR ? IS NULL AND Site" & _
            "Area0201 IS NULL) AND (SiteArea0202 = ? OR ? IS NULL AND SiteArea0202 IS NULL) A" & _
            "ND (SiteArea0203 = ? OR ? IS NULL AND SiteArea0203 IS NULL) AND (SiteArea0204 = " & _
            "? OR ? IS NULL AND SiteArea0204 IS NULL) AND (SiteAreaCapacity = ? OR ? IS NULL " & _
            "AND SiteAreaCapacity IS NULL) AND (SiteAreaCapacity1 = ? OR ? IS NULL AND SiteAr" & _
            "eaCapacity1 IS NULL) AND (SiteAreaCapacity2 = ? OR ? IS NULL AND SiteAreaCapacit" & _
            "y2 IS NULL) AND (SiteAreaCapacity3 = ? OR ? IS NULL AND SiteAreaCapacity3 IS NUL" & _
            "L) AND (SiteAreaCapacity4 = ? OR ? IS NULL AND SiteAreaCapacity4 IS NULL) AND (S" & _
            "iteAreaNote = ? OR ? IS NULL AND SiteAreaNote IS NULL) AND (SiteAreaRatio = ? OR" & _
            " ? IS NULL AND SiteAreaRatio IS NULL) AND (SiteAreaRatio1 = ? OR ? IS NULL AND S" & _
            "iteAreaRatio1 IS NULL) AND (SiteAreaRatio2 = ? OR ? IS NULL AND SiteAreaRatio2 I" & _
            "S NULL) AND (SiteAreaRatio3 = ? OR ? IS NULL AND SiteAreaRatio3 IS NULL) AND (Si" & _
            "teAreaRatio4 = ? OR ? IS NULL AND SiteAreaRatio4 IS NULL) AND (SiteAreaUse01 = ?" & _
            " OR ? IS NULL AND SiteAreaUse01 IS NULL) AND (SiteAreaUse02 = ? OR ? IS NULL AND" & _
            " SiteAreaUse02 IS NULL) AND (SiteAreaUse03 = ? OR ? IS NULL AND SiteAreaUse03 IS " & _
            "NULL) AND (SiteAreaUse04 = ? OR ? IS NULL AND SiteAreaUse04 IS NULL) AND (SpecDa" & _
            "te01Day = ? OR ? IS NULL AND SpecDate01Day IS NULL) AND (SpecDate01Month = ? OR " & _
            "? IS NULL AND SpecDate01Month IS NULL) AND (SpecDate01Name = ? OR ? IS NULL AND " & _
            "SpecDate01Name IS NULL) AND (SpecDate01Num = ? OR ? IS NULL AND SpecDate01Num IS" & _
            " NULL) AND (SpecDate01Year = ? OR ? IS NULL AND SpecDate01Year IS NULL) AND (Spe" & _
            "cDate02Day = ? OR ? IS NULL AND SpecDate02Day IS NULL) AND (SpecDate02Month = ? " & _
            "OR ? IS NULL AND SpecDate02Month IS NULL) AND (SpecDate02Name = ? OR ? IS NULL A" & _
            "ND SpecDate02Name IS NULL) AND (SpecDate02Num = ? OR ? IS NULL AND SpecDate02Num" & _
            " IS NULL) AND (SpecDate02Year = ? OR ? IS NULL AND SpecDate02Year IS NULL) AND (" & _
            "SpecDate03Day = ? OR ? IS NULL AND SpecDate03Day IS NULL) AND (SpecDate03Month =" & _
            " ? OR ? IS NULL AND SpecDate03Month IS NULL) AND (SpecDate03Name = ? OR ? IS NUL" & _
            "L AND SpecDate03Name IS NULL) AND (SpecDate03Num = ? OR ? IS NULL AND SpecDate03" & _
            "Num IS NULL) AND (SpecDate03Year = ? OR ? IS NULL AND SpecDate03Year IS NULL) AN" & _
            "D (SpecialCase = ? OR ? IS NULL AND SpecialCase IS NULL) AND (SpecialCaseClass =" & _
            " ? OR ? IS NULL AND SpecialCaseClass IS NULL) AND (StartDateDay = ? OR ? IS NULL" & _
            " AND StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMon" & _
            "th IS NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL) AND (" & _
            "TotalAreaAll1 = ? OR ? IS NULL AND TotalAreaAll1 IS NULL) AND (TotalAreaAll2 = ?" & _
            " OR ? IS NULL AND TotalAreaAll2 IS NULL) AND (TotalAreaCommon1 = ? OR ? IS NULL " & _
            "AND TotalAreaCommon1 IS NULL) AND (TotalAreaCommon2 = ? OR ? IS NULL AND TotalAr" & _
            "eaCommon2 IS NULL) AND (TotalAreaGarage1 = ? OR ? IS NULL AND TotalAreaGarage1 I" & _
            "S NULL) AND (TotalAreaGarage2 = ? OR ? IS NULL AND TotalAreaGarage2 IS NULL) AND" & _
            " (TotalAreaResidence1 = ? OR ? IS NULL AND TotalAreaResidence1 IS NULL) AND (Tota" & _
            "lAreaResidence2 = ? OR ? IS NULL AND TotalAreaResidence2 IS NULL) AND (TotalArea" & _
            "Under1 = ? OR ? IS NULL AND TotalAreaUnder1 IS NULL) AND (TotalAreaUnder2 = ? OR" & _
            " ? IS NULL AND TotalAreaUnder2 IS NULL)"
        Me.OleDbDeleteCommand3.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure11", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure21", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseName1", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission2", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission21", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0101", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01011", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0102", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0103", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0104", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01041", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0201", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02011", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0202", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0203", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0204", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02041", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity12", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity4", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity41", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaNote", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaNote1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaNote", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio12", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio4", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio41", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse01", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse01", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse011", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse01", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse02", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse02", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse021", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse02", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse03", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse03", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse031", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse03", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse04", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse04", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse041", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse04", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Day", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Day1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Month", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Month1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Name", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Name1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Num", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Num1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Year", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Day1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Month1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Name1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Num1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Day", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Day1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Month", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Month1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Name", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Name1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Num", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Num1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Year", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecialCase", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecialCase", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecialCase1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecialCase", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecialCaseClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecialCaseClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecialCaseClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecialCaseClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO Table3(HousingID, Address0101, Address0102, Address0201, Address0202" & _
            ", CityPlan, Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea010" & _
            "2, SiteArea0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteAre" & _
            "a0204, SiteAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapac" & _
            "ity1, SiteAreaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, S" & _
            "iteAreaRatio2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, " & _
            "SiteAreaNote, MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaAr" & _
            "ea2, TotalAreaAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCo" & _
            "mmon1, TotalAreaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1" & _
            ", TotalAreaResidence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHei" & _
            "ght2, BuildingLayer0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202" & _
            ", BuildingStructure1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permiss" & _
            "ion, Permission2, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, " & _
            "CompletDateMonth, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month" & _
            ", SpecDate01Day, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month," & _
            " SpecDate02Day, SpecDate02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, " & _
            "SpecDate03Day, SpecDate03Name, Other, [Note], Fire4, Fire4Name) VALUES (?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?," & " ?, ?, ?, ?, ?, ?, ?, ?, ?," & " ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?," & " ?, ?, ?, ?, ?, ?, ?, ?, ?," & " ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, "OtherAddress"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadWidth", System.Data.OleDb.OleDbType.[Single], 0, "LoadWidth"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadLength", System.Data.OleDb.OleDbType.[Single], 0, "LoadLength"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0101", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0101"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0102", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0102"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0103", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0103"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0104", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0104"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0201", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0201"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0202", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0202"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0203", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0203"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0204", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0204"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse01", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse01"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse02", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse02"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse03", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse03"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse04", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse04"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity1", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaCapacity1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity2", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaCapacity2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity3", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaCapacity3"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity4", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaCapacity4"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio1", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaRatio1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio2", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaRatio2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio3", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaRatio3"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio4", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaRatio4"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaCapacity"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaRatio"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, "SiteAreaNote"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, "MainUseClass"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, "MainUseName"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea1", System.Data.OleDb.OleDbType.[Double], 0, "ConstAreaArea1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea2", System.Data.OleDb.OleDbType.[Double], 0, "ConstAreaArea2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll1", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaAll1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll2", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaAll2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder1", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaUnder1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder2", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaUnder2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon1", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaCommon1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon2", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaCommon2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage1", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaGarage1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage2", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaGarage2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence1", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaResidence1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence2", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaResidence2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumb"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingOther"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight1", System.Data.OleDb.OleDbType.[Double], 0, "BuildingHeight1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight2", System.Data.OleDb.OleDbType.[Double], 0, "BuildingHeight2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0101"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0102"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0201"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0202"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCase", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCase"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCaseClass", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCaseClass"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission2", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Num"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Year"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Month"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Day"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate01Name"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Num"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Year"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Month"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Day"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate02Name"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Num"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Year"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Month"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Day"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate03Name"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire4"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, "Fire4Name"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT ID, HousingID, Address0101, Address0102, Address0201, Address0202, CityPla" & _
            "n, Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102, SiteAr" & _
            "ea0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea0204, Si" & _
            "teAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity1, Sit" & _
            "eAreaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, SiteAreaRa" & _
            "tio2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, SiteAreaN" & _
            "ote, MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2, Tota" & _
            "lAreaAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommon1, To" & _
            "talAreaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, TotalAr" & _
            "eaResidence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeight2, Bui" & _
            "ldingLayer0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, Buildin" & _
            "gStructure1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission, Perm" & _
            "ission2, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDa" & _
            "teMonth, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDat" & _
            "e01Day, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate" & _
            "02Day, SpecDate02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, SpecDate0" & _
            "3Day, SpecDate03Name, Other, [Note], Fire4, Fire4Name FROM Table3 ORDER BY Housi" & _
            "ngID"
        Me.OleDbSelectCommand3.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE Table3 SET HousingID = ?, Address0101 = ?, Address0102 = ?, Address0201 = " & _
            "?, Address0202 = ?, CityPlan = ?, Fire = ?, OtherAddress = ?, LoadWidth = ?, Loa" & _
            "dLength = ?, SiteArea0101 = ?, SiteArea0102 = ?, SiteArea0103 = ?, SiteArea0104 " & _
            "= ?, SiteArea0201 = ?, SiteArea0202 = ?, SiteArea0203 = ?, SiteArea0204 = ?, Sit" & _
            "eAreaUse01 = ?, SiteAreaUse02 = ?, SiteAreaUse03 = ?, SiteAreaUse04 = ?, SiteAre" & _
            "aCapacity1 = ?, SiteAreaCapacity2 = ?, SiteAreaCapacity3 = ?, SiteAreaCapacity4 " & _
            "= ?, SiteAreaRatio1 = ?, SiteAreaRatio2 = ?, SiteAreaRatio3 = ?, SiteAreaRatio4 " & _
            "= ?, SiteAreaCapacity = ?, SiteAreaRatio = ?, SiteAreaNote = ?, MainUseClass = ?" & _
            ", MainUseName = ?, ConstClass = ?, ConstAreaArea1 = ?, ConstAreaArea2 = ?, Total" & _
            "AreaAll1 = ?, TotalAreaAll2 = ?, TotalAreaUnder1 = ?, TotalAreaUnder2 = ?, Total" & _
            "AreaCommon1 = ?, TotalAreaCommon2 = ?, TotalAreaGarage1 = ?, TotalAreaGarage2 = " & _
            "?, TotalAreaResidence1 = ?, TotalAreaResidence2 = ?, BuildingNumb = ?, BuildingO" & _
            "ther = ?, BuildingHeight1 = ?, BuildingHeight2 = ?, BuildingLayer0101 = ?, Build" & _
            "ingLayer0102 = ?, BuildingLayer0201 = ?, BuildingLayer0202 = ?, BuildingStructure" & _
            "1 = ?, BuildingStructure2 = ?, SpecialCase = ?, SpecialCaseClass = ?, Permission " & _
            "= ?, Permission2 = ?, StartDateYear = ?, StartDateMonth = ?, StartDateDay = ?, Co" & _
            "mpletDateYear = ?, CompletDateMonth = ?, CompletDateDay = ?, SpecDate01Num = ?, " & _
            "SpecDate01Year = ?, SpecDate01Month = ?, SpecDate01Day = ?, SpecDate01Name = ?, " & _
            "SpecDate02Num = ?, SpecDate02Year = ?, SpecDate02Month = ?, SpecDate02Day = ?, S" & _
            "pecDate02Name = ?, SpecDate03Num = ?, SpecDate03Year = ?, SpecDate03Month = ?, S" & _
            "pecDate03Day = ?, SpecDate03Name = ?, Other = ?, [Note] = ?, Fire4 = ?, Fire4Nam" & _
            "e = ? WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address0101 IS NULL) " & _
            "AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Address0201 = ? " & _
            "OR ? IS NULL AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS NULL AND Addr" & _
            "ess0202 IS NULL) AND (BuildingHeight1 = ? OR ? IS NULL AND BuildingHeight1 IS NU" & _
            "LL) AND (BuildingHeight2 = ? OR ? IS NULL AND BuildingHeight2 IS NULL) AND (Buil" & _
            "dingLayer0101 = ? OR ? IS NULL AND BuildingLayer0101 IS NULL) AND (BuildingLayer0" & _
            "102 = ? OR ? IS NULL AND BuildingLayer0102 IS NULL) AND (BuildingLayer0201 = ? O" & _
            "R ? IS NULL AND BuildingLayer0201 IS NULL) AND (BuildingLayer0202 = ? OR ? IS NUL" & _
            "L AND BuildingLayer0202 IS NULL) AND (BuildingNumb = ? OR ? IS NULL AND Building" & _
            "Numb IS NULL) AND (BuildingOther = ? OR ? IS NULL AND BuildingOther IS NULL) AND" & _
            " (BuildingStructure1 = ? OR ? IS NULL AND BuildingStructure1 IS NULL) AND (Buildi" & _
            "ngStructure2 = ? OR ? IS NULL AND BuildingStructure2 IS NULL) AND (CityPlan = ? " & _
            "OR ? IS NULL AND CityPlan IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND Comp" & _
            "letDateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth " & _
            "IS NULL) AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND " & _
            "(ConstAreaArea1 = ? OR ? IS NULL AND ConstAreaArea1 IS NULL) AND (ConstAreaArea2" & _
            " = ? OR ? IS NULL AND ConstAreaArea2 IS NULL) AND (ConstClass = ? OR ? IS NULL A" & _
            "ND ConstClass IS NULL) AND (Fire = ? OR ? IS NULL AND Fire IS NULL) AND (Fire4 =" & _
            " ? OR ? IS NULL AND Fire4 IS NULL) AND (Fire4Name = ? OR ? IS NULL AND Fire4Name " & _
            "IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (LoadLength " & _
            "= ? OR ? IS NULL AND LoadLength IS NULL) AND (LoadWidth = ? OR ? IS NULL AND Loa" & _
            "dWidth IS NULL) AND (MainUseClass = ? OR ? IS NULL AND MainUseClass IS NULL) AND" & _
            " (MainUseName = ? OR ? IS NULL AND MainUseName IS NULL) AND ([Note] = ? OR ? IS " & _
            "NULL AND [Note] IS NULL) AND (Other = ? OR ? IS NULL AND Other IS NULL) AND (Oth" & _
            "erAddress = ? OR ? IS NULL AND OtherAddress IS NULL) AND (Permission = ? OR ? IS" & _
            " NULL AND Permission IS NULL) AND (Permission2 = ? OR ? IS NULL AND Permission2 I" & _
            "S NULL) AND (SiteArea0101 = ? OR ? IS NULL AND SiteArea0101 IS NULL) AND (SiteAre" & _
            "a0102 = ? OR ? IS NULL AND SiteArea0102 IS NULL) AND (SiteArea0103 = ? OR ? IS NU" & _
            "LL AND SiteArea0103 IS NULL) AND (SiteArea0104 = ? OR ? IS NULL AND SiteArea0104 " & _
            "IS NULL) AND (SiteArea0201 = ? OR ? IS NULL AND SiteArea0201 IS NULL) AND (SiteAr" & _
            "ea0202 = ? OR ? IS NULL AND SiteArea0202 IS NULL) AND (SiteArea0203 = ? OR ? IS " & _
            "NULL AND SiteArea0203 IS NULL) AND (SiteArea0204 = ? OR ? IS NULL AND SiteArea02" & _
            "04 IS NULL) AND (SiteAreaCapacity = ? OR ? IS NULL AND SiteAreaCapacity IS NULL)" & _
            " AND (SiteAreaCapacity1 = ? OR ? IS NULL AND SiteAreaCapacity1 IS NULL) AND (Site" & _
            "AreaCapacity2 = ? OR ? IS NULL AND SiteAreaCapacity2 IS NULL) AND (SiteAreaCapac" & _
            "ity3 = ? OR ? IS NULL AND SiteAreaCapacity3 IS NULL) AND (SiteAreaCapacity4 = ? " & _
            "OR ? IS NULL AND SiteAreaCapacity4 IS NULL) AND (SiteAreaNote = ? OR ? IS NULL A" & _
            "ND SiteAreaNote IS NULL) AND (SiteAreaRatio = ? OR ? IS NULL AND SiteAreaRatio I" & _
            "S NULL) AND (SiteAreaRatio1 = ? OR ? IS NULL AND SiteAreaRatio1 IS NULL) AND (Sit" & _
            "eAreaRatio2 = ? OR ? IS NULL AND SiteAreaRatio2 IS NULL) AND (SiteAreaRatio3 = ?" & _
            " OR ? IS NULL AND SiteAreaRatio3 IS NULL) AND (SiteAreaRatio4 = ? OR ? IS NULL A" & _
            "ND SiteAreaRatio4 IS NULL) AND (SiteAreaUse01 = ? OR ? IS NULL AND SiteAreaUse01" & _
            " IS NULL) AND (SiteAreaUse02 = ? OR ? IS NULL AND SiteAreaUse02 IS NULL) AND (Sit" & _
            "eAreaUse03 = ? OR ? IS NULL AND SiteAreaUse03 IS NULL) AND (SiteAreaUse04 = ? OR" & _
            " ? IS NULL AND SiteAreaUse04 IS NULL) AND (SpecDate01Day = ? OR ? IS NULL AND Spe" & _
            "cDate01Day IS NULL) AND (SpecDate01Month = ? OR ? IS NULL AND SpecDate01Month IS " & _
            "NULL) AND (SpecDate01Name = ? OR ? IS NULL AND SpecDate01Name IS NULL) AND (SpecD" & _
            "ate01Num = ? OR ? IS NULL AND SpecDate01Num IS NULL) AND (SpecDate01Year = ? OR " & _
            "? IS NULL AND SpecDate01Year IS NULL) AND (SpecDate02Day = ? OR ? IS NULL AND Spe" & _
            "cDate02Day IS NULL) AND (SpecDate02Month = ? OR ? IS NULL AND SpecDate02Month IS " & _
            "NULL) AND (SpecDate02Name = ? OR ? IS NULL AND SpecDate02Name IS NULL) AND (SpecD" & _
            "ate02Num = ? OR ? IS NULL AND SpecDate02Num IS NULL) AND (SpecDate02Year = ? OR " & _
            "? IS NULL AND SpecDate02Year IS NULL) AND (SpecDate03Day = ? OR ? IS NULL AND Spe" & _
            "cDate03Day IS NULL) AND (SpecDate03Month = ? OR ? IS NULL AND SpecDate03Month IS " & _
            "NULL) AND (SpecDate03Name = ? OR ? IS NULL AND SpecDate03Name IS NULL) AND (SpecD" & _
            "ate03Num = ? OR ? IS NULL AND SpecDate03Num IS NULL) AND (SpecDate03Year = ? OR " & _
            "? IS NULL AND SpecDate03Year IS NULL) AND (SpecialCase = ? OR ? IS NULL AND Speci" & _
            "alCase IS NULL) AND (SpecialCaseClass = ? OR ? IS NULL AND SpecialCaseClass IS NU" & _
            "LL) AND (StartDateDay = ? OR ? IS NULL AND StartDateDay IS NULL) AND (StartDateMo" & _
            "nth = ? OR ? IS NULL AND StartDateMonth IS NULL) AND (StartDateYear = ? OR ? IS N" & _
            "ULL AND StartDateYear IS NULL) AND (TotalAreaAll1 = ? OR ? IS NULL AND TotalAreaA" & _
            "ll1 IS NULL) AND (TotalAreaAll2 = ? OR ? IS NULL AND TotalAreaAll2 IS NULL) AND " & _
            "(TotalAreaCommon1 = ? OR ? IS NULL AND TotalAreaCommon1 IS NULL) AND (TotalAreaCo" & _
            "mmon2 = ? OR ? IS NULL AND TotalAreaCommon2 IS NULL) AND (TotalAreaGarage1 = ? OR" & _
            " ? IS NULL AND TotalAreaGarage1 IS NULL) AND (TotalAreaGarage2 = ? OR ? IS NULL A" & _
            "ND TotalAreaGarage2 IS NULL) AND (TotalAreaResidence1 = ? OR ? IS NULL AND TotalA" & _
            "reaResidence1 IS NULL) AND (TotalAreaResidence2 = ? OR ? IS NULL AND TotalAreaRes" & _
            "idence2 IS NULL) AND (TotalAreaUnder1 = ? OR ? IS NULL AND TotalAreaUnder1 IS NUL" & _
            "L) AND (TotalAreaUnder2 = ? OR ? IS NULL AND TotalAreaUnder2 IS NULL)"
        Me.OleDbUpdateCommand3.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, "OtherAddress"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadWidth", System.Data.OleDb.OleDbType.[Double], 0, "LoadWidth"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadLength", System.Data.OleDb.OleDbType.[Double], 0, "LoadLength"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0101", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0101"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0102", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0102"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0103", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0103"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0104", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0104"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0201", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0201"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0202", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0202"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0203", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0203"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0204", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0204"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse01", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse01"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse02", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse02"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse03", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse03"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse04", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse04"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity1", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaCapacity1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity2", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaCapacity2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity3", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaCapacity3"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity4", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaCapacity4"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio1", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaRatio1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio2", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaRatio2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio3", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaRatio3"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio4", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaRatio4"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaCapacity"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio", System.Data.OleDb.OleDbType.[Double], 0, "SiteAreaRatio"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, "SiteAreaNote"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, "MainUseClass"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, "MainUseName"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea1", System.Data.OleDb.OleDbType.[Double], 0, "ConstAreaArea1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea2", System.Data.OleDb.OleDbType.[Double], 0, "ConstAreaArea2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll1", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaAll1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll2", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaAll2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder1", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaUnder1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder2", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaUnder2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon1", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaCommon1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon2", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaCommon2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage1", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaGarage1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage2", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaGarage2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence1", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaResidence1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence2", System.Data.OleDb.OleDbType.[Double], 0, "TotalAreaResidence2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumb"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingOther"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight1", System.Data.OleDb.OleDbType.[Double], 0, "BuildingHeight1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight2", System.Data.OleDb.OleDbType.[Double], 0, "BuildingHeight2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0101"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0102"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0201"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0202"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCase", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCase"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCaseClass", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCaseClass"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission2", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Num"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Year"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Month"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Day"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate01Name"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Num"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Year"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Month"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Day"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate02Name"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Num"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Year"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Month"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Day"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate03Name"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire4"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, "Fire4Name"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
    End Sub
End Class
