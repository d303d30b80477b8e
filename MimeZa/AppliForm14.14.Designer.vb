Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()

        Me.odaShinseikun72.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table72", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Address0201", "Address0201"), New System.Data.Common.DataColumnMapping("Address0202", "Address0202"), New System.Data.Common.DataColumnMapping("Fire", "Fire"), New System.Data.Common.DataColumnMapping("Fire4", "Fire4"), New System.Data.Common.DataColumnMapping("Fire4Name", "Fire4Name"), New System.Data.Common.DataColumnMapping("OtherAddress", "OtherAddress"), New System.Data.Common.DataColumnMapping("LoadWidth", "LoadWidth"), New System.Data.Common.DataColumnMapping("LoadLength", "LoadLength"), New System.Data.Common.DataColumnMapping("SiteArea0101", "SiteArea0101"), New System.Data.Common.DataColumnMapping("SiteArea0102", "SiteArea0102"), New System.Data.Common.DataColumnMapping("SiteArea0103", "SiteArea0103"), New System.Data.Common.DataColumnMapping("SiteArea0104", "SiteArea0104"), New System.Data.Common.DataColumnMapping("SiteArea0201", "SiteArea0201"), New System.Data.Common.DataColumnMapping("SiteArea0202", "SiteArea0202"), New System.Data.Common.DataColumnMapping("SiteArea0203", "SiteArea0203"), New System.Data.Common.DataColumnMapping("SiteArea0204", "SiteArea0204"), New System.Data.Common.DataColumnMapping("SiteAreaUse01", "SiteAreaUse01"), New System.Data.Common.DataColumnMapping("SiteAreaUse02", "SiteAreaUse02"), New System.Data.Common.DataColumnMapping("SiteAreaUse03", "SiteAreaUse03"), New System.Data.Common.DataColumnMapping("SiteAreaUse04", "SiteAreaUse04"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity1", "SiteAreaCapacity1"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity2", "SiteAreaCapacity2"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity3", "SiteAreaCapacity3"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity4", "SiteAreaCapacity4"), New System.Data.Common.DataColumnMapping("SiteAreaRatio1", "SiteAreaRatio1"), New System.Data.Common.DataColumnMapping("SiteAreaRatio2", "SiteAreaRatio2"), New System.Data.Common.DataColumnMapping("SiteAreaRatio3", "SiteAreaRatio3"), New System.Data.Common.DataColumnMapping("SiteAreaRatio4", "SiteAreaRatio4"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity", "SiteAreaCapacity"), New System.Data.Common.DataColumnMapping("SiteAreaRatio", "SiteAreaRatio"), New System.Data.Common.DataColumnMapping("SiteAreaNote", "SiteAreaNote"), New System.Data.Common.DataColumnMapping("MainUseClass", "MainUseClass"), New System.Data.Common.DataColumnMapping("MainUseName", "MainUseName"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("ConstAreaArea1", "ConstAreaArea1"), New System.Data.Common.DataColumnMapping("ConstAreaArea2", "ConstAreaArea2"), New System.Data.Common.DataColumnMapping("TotalAreaAll1", "TotalAreaAll1"), New System.Data.Common.DataColumnMapping("TotalAreaAll2", "TotalAreaAll2"), New System.Data.Common.DataColumnMapping("TotalAreaUnder1", "TotalAreaUnder1"), New System.Data.Common.DataColumnMapping("TotalAreaUnder2", "TotalAreaUnder2"), New System.Data.Common.DataColumnMapping("TotalAreaCommon1", "TotalAreaCommon1"), New System.Data.Common.DataColumnMapping("TotalAreaCommon2", "TotalAreaCommon2"), New System.Data.Common.DataColumnMapping("TotalAreaGarage1", "TotalAreaGarage1"), New System.Data.Common.DataColumnMapping("TotalAreaGarage2", "TotalAreaGarage2"), New System.Data.Common.DataColumnMapping("TotalAreaResidence1", "TotalAreaResidence1"), New System.Data.Common.DataColumnMapping("TotalAreaResidence2", "TotalAreaResidence2"), New System.Data.Common.DataColumnMapping("BuildingNumb", "BuildingNumb"), New System.Data.Common.DataColumnMapping("BuildingOther", "BuildingOther"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("Other", "Other"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun72.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Table72 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address0" & _
            "101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Add" & _
            "ress0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS " & _
            "NULL AND Address0202 IS NULL) AND (BuildingNumb = ? OR ? IS NULL AND BuildingNum" & _
            "b IS NULL) AND (BuildingOther = ? OR ? IS NULL AND BuildingOther IS NULL) AND (C" & _
            "ompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NULL) AND (CompletDateMonth" & _
            " = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (CompletDateYear = ? OR ? IS" & _
            " NULL AND CompletDateYear IS NULL) AND (ConstAreaArea1 = ? OR ? IS NULL AND Const" & _
            "AreaArea1 IS NULL) AND (ConstAreaArea2 = ? OR ? IS NULL AND ConstAreaArea2 IS NU" & _
            "LL) AND (ConstClass = ? OR ? IS NULL AND ConstClass IS NULL) AND (Fire = ? OR ? " & _
            "IS NULL AND Fire IS NULL) AND (Fire4 = ? OR ? IS NULL AND Fire4 IS NULL) AND (Fi" & _
            "re4Name = ? OR ? IS NULL AND Fire4Name IS NULL) AND (HousingID = ? OR ? IS NULL " & _
            "AND HousingID IS NULL) AND (LoadLength = ? OR ? IS NULL AND LoadLength IS NULL) " & _
            "AND (LoadWidth = ? OR ? IS NULL AND LoadWidth IS NULL) AND (MainUseClass = ? OR " & _
            "? IS NULL AND MainUseClass IS NULL) AND (MainUseName = ? OR ? IS NULL AND MainUs" & _
            "eName IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND (Other = ? O" & _
            "R ? IS NULL AND Other IS NULL) AND (OtherAddress = ? OR ? IS NULL AND OtherAddre" & _
            "ss IS NULL) AND (SiteArea0101 = ? OR ? IS NULL AND SiteArea0101 IS NULL) AND (Sit" & _
            "eArea0102 = ? OR ? IS NULL AND SiteArea0102 IS NULL) AND (SiteArea0103 = ? OR ? " & _
            "IS NULL AND SiteArea0103 IS NULL) AND (SiteArea0104 = ? OR ? IS NULL AND SiteAre" & _
            "a0104 IS NULL) AND (SiteArea0201 = ? OR ? IS NULL AND SiteArea0201 IS NULL) AND " & _
            "(SiteArea0202 = ? OR ? IS NULL AND SiteArea0202 IS NULL) AND (SiteArea0203 = ? O" & _
            "R ? IS NULL AND SiteArea0203 IS NULL) AND (SiteArea0204 = ? OR ? IS NULL AND Sit" & _
            "eArea0204 IS NULL) AND (SiteAreaCapacity = ? OR ? IS NULL AND SiteAreaCapacity I" & _
            "S NULL) AND (SiteAreaCapacity1 = ? OR ? IS NULL AND SiteAreaCapacity1 IS NULL) A" & _
            "ND (SiteAreaCapacity2 = ? OR ? IS NULL AND SiteAreaCapacity2 IS NULL) AND (SiteA" & _
            "reaCapacity3 = ? OR ? IS NULL AND SiteAreaCapacity3 IS NULL) AND (SiteAreaCapaci" & _
            "ty4 = ? OR ? IS NULL AND SiteAreaCapacity4 IS NULL) AND (SiteAreaNote = ? OR ? I" & _
            "S NULL AND SiteAreaNote IS NULL) AND (SiteAreaRatio = ? OR ? IS NULL AND SiteAre" & _
            "aRatio IS NULL) AND (SiteAreaRatio1 = ? OR ? IS NULL AND SiteAreaRatio1 IS NULL)" & _
            " AND (SiteAreaRatio2 = ? OR ? IS NULL AND SiteAreaRatio2 IS NULL) AND (SiteAreaR" & _
            "atio3 = ? OR ? IS NULL AND SiteAreaRatio3 IS NULL) AND (SiteAreaRatio4 = ? OR ? " & _
            "IS NULL AND SiteAreaRatio4 IS NULL) AND (SiteAreaUse01 = ? OR ? IS NULL AND Site" & _
            "AreaUse01 IS NULL) AND (SiteAreaUse02 = ? OR ? IS NULL AND SiteAreaUse02 IS NULL" & _
            ") AND (SiteAreaUse03 = ? OR ? IS NULL AND SiteAreaUse03 IS NULL) AND (SiteAreaUse" & _
            "04 = ? OR ? IS NULL AND SiteAreaUse04 IS NULL) AND (StartDateDay = ? OR ? IS NUL" & _
            "L AND StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMo" & _
            "nth IS NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL) AND " & _
            "(TotalAreaAll1 = ? OR ? IS NULL AND TotalAreaAll1 IS NULL) AND (TotalAreaAll2 = ?" & _
            " OR ? IS NULL AND TotalAreaAll2 IS NULL) AND (TotalAreaCommon1 = ? OR ? IS NULL A" & _
            "ND TotalAreaCommon1 IS NULL) AND (TotalAreaCommon2 = ? OR ? IS NULL AND TotalArea" & _
            "Common2 IS NULL) AND (TotalAreaGarage1 = ? OR ? IS NULL AND TotalAreaGarage1 IS " & _
            "NULL) AND (TotalAreaGarage2 = ? OR ? IS NULL AND TotalAreaGarage2 IS NULL) AND (" & _
            "TotalAreaResidence1 = ? OR ? IS NULL AND TotalAreaResidence1 IS NULL) AND (TotalA" & _
            "reaResidence2 = ? OR ? IS NULL AND TotalAreaResidence2 IS NULL) AND (TotalAreaUn" & _
            "der1 = ? OR ? IS NULL AND TotalAreaUnder1 IS NULL) AND (TotalAreaUnder2 = ? OR ?" & _
            " IS NULL AND TotalAreaUnder2 IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseName1", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0101", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01011", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0102", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01021", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0103", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01031", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0104", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0201", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02011", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0202", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02021", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0203", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02031", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0204", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02041", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity12", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity3", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity31", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity4", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity41", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaNote", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaNote1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaNote", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio12", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio3", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio31", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio4", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaRatio41", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaRatio4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse01", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse01", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse011", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse01", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse02", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse02", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse021", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse02", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse03", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse03", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse031", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse03", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse04", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse04", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse041", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse04", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO Table72(HousingID, Address0101, Address0102, Address0201, Address0202," & _
            " Fire, Fire4, Fire4Name, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteA" & _
            "rea0102, SiteArea0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, Si" & _
            "teArea0204, SiteAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaC" & _
            "apacity1, SiteAreaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1" & _
            ", SiteAreaRatio2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio" & _
            ", SiteAreaNote, MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaA" & _
            "rea2, TotalAreaAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCo" & _
            "mmon1, TotalAreaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1," & _
            " TotalAreaResidence2, BuildingNumb, BuildingOther, StartDateYear, StartDateMonth" & _
            ", StartDateDay, CompletDateYear, CompletDateMonth, CompletDateDay, Other, [Note])" & _
            " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire4"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, "Fire4Name"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, "OtherAddress"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadWidth", System.Data.OleDb.OleDbType.Double, 0, "LoadWidth"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadLength", System.Data.OleDb.OleDbType.Double, 0, "LoadLength"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0101", System.Data.OleDb.OleDbType.Double, 0, "SiteArea0101"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0102", System.Data.OleDb.OleDbType.Double, 0, "SiteArea0102"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0103", System.Data.OleDb.OleDbType.Double, 0, "SiteArea0103"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0104", System.Data.OleDb.OleDbType.Double, 0, "SiteArea0104"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0201", System.Data.OleDb.OleDbType.Double, 0, "SiteArea0201"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0202", System.Data.OleDb.OleDbType.Double, 0, "SiteArea0202"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0203", System.Data.OleDb.OleDbType.Double, 0, "SiteArea0203"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0204", System.Data.OleDb.OleDbType.Double, 0, "SiteArea0204"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse01", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse01"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse02", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse02"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse03", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse03"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse04", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse04"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity1", System.Data.OleDb.OleDbType.Double, 0, "SiteAreaCapacity1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity2", System.Data.OleDb.OleDbType.Double, 0, "SiteAreaCapacity2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity3", System.Data.OleDb.OleDbType.Double, 0, "SiteAreaCapacity3"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity4", System.Data.OleDb.OleDbType.Double, 0, "SiteAreaCapacity4"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio1", System.Data.OleDb.OleDbType.Double, 0, "SiteAreaRatio1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio2", System.Data.OleDb.OleDbType.Double, 0, "SiteAreaRatio2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio3", System.Data.OleDb.OleDbType.Double, 0, "SiteAreaRatio3"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio4", System.Data.OleDb.OleDbType.Double, 0, "SiteAreaRatio4"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity", System.Data.OleDb.OleDbType.Double, 0, "SiteAreaCapacity"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio", System.Data.OleDb.OleDbType.Double, 0, "SiteAreaRatio"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, "SiteAreaNote"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, "MainUseClass"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, "MainUseName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea1", System.Data.OleDb.OleDbType.Double, 0, "ConstAreaArea1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea2", System.Data.OleDb.OleDbType.Double, 0, "ConstAreaArea2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll1", System.Data.OleDb.OleDbType.Double, 0, "TotalAreaAll1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll2", System.Data.OleDb.OleDbType.Double, 0, "TotalAreaAll2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder1", System.Data.OleDb.OleDbType.Double, 0, "TotalAreaUnder1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder2", System.Data.OleDb.OleDbType.Double, 0, "TotalAreaUnder2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon1", System.Data.OleDb.OleDbType.Double, 0, "TotalAreaCommon1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon2", System.Data.OleDb.OleDbType.Double, 0, "TotalAreaCommon2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage1", System.Data.OleDb.OleDbType.Double, 0, "TotalAreaGarage1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage2", System.Data.OleDb.OleDbType.Double, 0, "TotalAreaGarage2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence1", System.Data.OleDb.OleDbType.Double, 0, "TotalAreaResidence1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence2", System.Data.OleDb.OleDbType.Double, 0, "TotalAreaResidence2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumb"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingOther"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, HousingID, Address0101, Address0102, Address0201, Address0202, Fire, F" & _
            "ire4, Fire4Name, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102," & _
            " SiteArea0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea02" & _
            "04, SiteAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity1" & _
            ", SiteAreaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, SiteAr" & _
            "eaRatio2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, SiteAr" & _
            "eaNote, MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2, To" & _
            "talAreaAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommon1, T" & _
            "otalAreaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, TotalAr" & _
            "eaResidence2, BuildingNumb, BuildingOther, StartDateYear, StartDateMonth, StartDa" & _
            "teDay, CompletDateYear, CompletDateMonth, CompletDateDay, Other, [Note] FROM Tabl" & _
            "e72 ORDER BY HousingID"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE Table72 SET HousingID = ?, Address0101 = ?, Address0102 = ?, Address0201 =" & _
            " ?, Address0202 = ?, Fire = ?, Fire4 = ?, Fire4Name = ?, OtherAddress = ?, LoadWi" & _
            "dth = ?, LoadLength = ?, SiteArea0101 = ?, SiteArea0102 = ?, SiteArea0103 = ?, Si" & _
            "teArea0104 = ?, SiteArea0201 = ?, SiteArea0202 = ?, SiteArea0203 = ?, SiteArea020" & _
            "4 = ?, SiteAreaUse01 = ?, SiteAreaUse02 = ?, SiteAreaUse03 = ?, SiteAreaUse04 = ?" & _
            ", SiteAreaCapacity1 = ?, SiteAreaCapacity2 = ?, SiteAreaCapacity3 = ?, SiteAreaCa" & _
            "pacity4 = ?, SiteAreaRatio1 = ?, SiteAreaRatio2 = ?, SiteAreaRatio3 = ?, SiteArea" & _
            "Ratio4 = ?, SiteAreaCapacity = ?, SiteAreaRatio = ?, SiteAreaNote = ?, MainUseCla" & _
            "ss = ?, MainUseName = ?, ConstClass = ?, ConstAreaArea1 = ?, ConstAreaArea2 = ?, " & _
            "TotalAreaAll1 = ?, TotalAreaAll2 = ?, TotalAreaUnder1 = ?, TotalAreaUnder2 = ?, T" & _
            "otalAreaCommon1 = ?, TotalAreaCommon2 = ?, TotalAreaGarage1 = ?, TotalAreaGarage2" & _
            " = ?, TotalAreaResidence1 = ?, TotalAreaResidence2 = ?, BuildingNumb = ?, Buildin" & _
            "gOther = ?, StartDateYear = ?, StartDateMonth = ?, StartDateDay = ?, CompletDateYe" & _
            "ar = ?, CompletDateMonth = ?, CompletDateDay = ?, Other = ?, [Note] = ? WHERE (ID" & _
            " = ?) AND (Address0101 = ? OR ? IS NULL AND Address0101 IS NULL) AND (Address0102" & _
            " = ? OR ? IS NULL AND Address0102 IS NULL) AND (Address0201 = ? OR ? IS NULL AND " & _
            "Address0201 IS NULL) AND (Address0202 = ? OR ? IS NULL AND Address0202 IS NULL) A" & _
            "ND (BuildingNumb = ? OR ? IS NULL AND BuildingNumb IS NULL) AND (BuildingOther = " & _
            "? OR ? IS NULL AND BuildingOther IS NULL) AND (CompletDateDay = ? OR ? IS NULL AN" & _
            "D CompletDateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateM" & _
            "onth IS NULL) AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) " & _
            "AND (ConstAreaArea1 = ? OR ? IS NULL AND ConstAreaArea1 IS NULL) AND (ConstAreaAr" & _
            "ea2 = ? OR ? IS NULL AND ConstAreaArea2 IS NULL) AND (ConstClass = ? OR ? IS NULL" & _
            " AND ConstClass IS NULL) AND (Fire = ? OR ? IS NULL AND Fire IS NULL) AND (Fire4 " & _
            "= ? OR ? IS NULL AND Fire4 IS NULL) AND (Fire4Name = ? OR ? IS NULL AND Fire4Name" & _
            " IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (LoadLength " & _
            "= ? OR ? IS NULL AND LoadLength IS NULL) AND (LoadWidth = ? OR ? IS NULL AND Load" & _
            "Width IS NULL) AND (MainUseClass = ? OR ? IS NULL AND MainUseClass IS NULL) AND (" & _
            "MainUseName = ? OR ? IS NULL AND MainUseName IS NULL) AND ([Note] = ? OR ? IS NUL" & _
            "L AND [Note] IS NULL) AND (Other = ? OR ? IS NULL AND Other IS NULL) AND (OtherAd" & _
            "dress = ? OR ? IS NULL AND OtherAddress IS NULL) AND (SiteArea0101 = ? OR ? IS NUL" & _
            "L AND SiteArea0101 IS NULL) AND (SiteArea0102 = ? OR ? IS NULL AND SiteArea0102 IS" & _
            " NULL) AND (SiteArea0103 = ? OR ? IS NULL AND SiteArea0103 IS NULL) AND (SiteArea0" & _
            "104 = ? OR ? IS NULL AND SiteArea0104 IS NULL) AND (SiteArea0201 = ? OR ? IS NULL " & _
            "AND SiteArea0201 IS NULL) AND (SiteArea0202 = ? OR ? IS NULL AND SiteArea0202 IS N" & _
            "ULL) AND (SiteArea0203 = ? OR ? IS NULL AND SiteArea0203 IS NULL) AND (SiteArea020" & _
            "4 = ? OR ? IS NULL AND SiteArea0204 IS NULL) AND (SiteAreaCapacity = ? OR ? IS NUL" & _
            "L AND SiteAreaCapacity IS NULL) AND (SiteAreaCapacity1 = ? OR ? IS NULL AND SiteAr" & _
            "eaCapacity1 IS NULL) AND (SiteAreaCapacity2 = ? OR ? IS NULL AND SiteAreaCapacity2" & _
            " IS NULL) AND (SiteAreaCapacity3 = ? OR ? IS NULL AND SiteAreaCapacity3 IS NULL) A" & _
            "ND (SiteAreaCapacity4 = ? OR ? IS NULL AND SiteAreaCapacity4 IS NULL) AND (SiteAre" & _
            "aNote = ? OR ? IS NULL AND SiteAreaNote IS NULL) AND (SiteAreaRatio = ? OR ? IS NU" & _
            "LL AND SiteAreaRatio IS NULL) AND (SiteAreaRatio1 = ? OR ? IS NULL AND SiteAreaRat" & _
            "io1 IS NULL) AND (SiteAreaRatio2 = ? OR ? IS NULL AND SiteAreaRatio2 IS NULL) AND " & _
            "(SiteAreaRatio3 = ? OR ? IS NULL AND SiteAreaRatio3 IS NULL) AND (SiteAreaRatio4 " & _
            "= ? OR ? IS NULL AND SiteAreaRatio4 IS NULL) AND (SiteAreaUse01 = ? OR ? IS NULL A" & _
            "ND SiteAreaUse01 IS NULL) AND (SiteAreaUse02 = ? OR ? IS NULL AND SiteAreaUse02 IS" & _
            " NULL) AND (SiteAreaUse03 = ? OR ? IS NULL AND SiteAreaUse03 IS NULL) AND (SiteArea" & _
            "Use04 = ? OR ? IS NULL AND SiteAreaUse04 IS NULL) AND (StartDateDay = ? OR ? IS NU" & _
            "LL AND StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMon" & _
            "th IS NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL) AND (To" & _
            "talAreaAll1 = ? OR ? IS NULL AND TotalAreaAll1 IS NULL) AND (TotalAreaAll2 = ? OR " & _
            "? IS NULL AND TotalAreaAll2 IS NULL) AND (TotalAreaCommon1 = ? OR ? IS NULL AND To" & _
            "talAreaCommon1 IS NULL) AND (TotalAreaCommon2 = ? OR ? IS NULL AND TotalAreaCommon" & _
            "2 IS NULL) AND (TotalAreaGarage1 = ? OR ? IS NULL AND TotalAreaGarage1 IS NULL) A" & _
            "ND (TotalAreaGarage2 = ? OR ? IS NULL AND TotalAreaGarage2 IS NULL) AND (TotalArea" & _
            "Residence1 = ? OR ? IS NULL AND TotalAreaResidence1 IS NULL) AND (TotalAreaResiden" & _
            "ce2 = ? OR ? IS NULL AND TotalAreaResidence2 IS NULL) AND (TotalAreaUnder1 = ? OR" & _
            " ? IS NULL AND TotalAreaUnder1 IS NULL) AND (TotalAreaUnder2 = ? OR ? IS NULL AND " & _
            "TotalAreaUnder2 IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
    End Sub
End Class
