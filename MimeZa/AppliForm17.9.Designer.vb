Partial Public Class AppliForm17
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Me.odaShinseikun27.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table27", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("OwnerClass", "OwnerClass"), New System.Data.Common.DataColumnMapping("OwnerType", "OwnerType"), New System.Data.Common.DataColumnMapping("OwnerCapital", "OwnerCapital"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("CityPlan", "CityPlan"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("PeriodYear", "PeriodYear"), New System.Data.Common.DataColumnMapping("PeriodMonth", "PeriodMonth"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("MainUseNum", "MainUseNum"), New System.Data.Common.DataColumnMapping("MainUseClass1", "MainUseClass1"), New System.Data.Common.DataColumnMapping("MainUseClass2", "MainUseClass2"), New System.Data.Common.DataColumnMapping("MainUseClass3", "MainUseClass3"), New System.Data.Common.DataColumnMapping("BuildingNum1", "BuildingNum1"), New System.Data.Common.DataColumnMapping("BuildingNum2", "BuildingNum2"), New System.Data.Common.DataColumnMapping("BuildingNum3", "BuildingNum3"), New System.Data.Common.DataColumnMapping("BuildingUseClass1", "BuildingUseClass1"), New System.Data.Common.DataColumnMapping("BuildingUseClass2", "BuildingUseClass2"), New System.Data.Common.DataColumnMapping("BuildingUseClass3", "BuildingUseClass3"), New System.Data.Common.DataColumnMapping("BuildingUse1", "BuildingUse1"), New System.Data.Common.DataColumnMapping("BuildingUse2", "BuildingUse2"), New System.Data.Common.DataColumnMapping("BuildingUse3", "BuildingUse3"), New System.Data.Common.DataColumnMapping("BuildingStructure1", "BuildingStructure1"), New System.Data.Common.DataColumnMapping("BuildingStructure2", "BuildingStructure2"), New System.Data.Common.DataColumnMapping("BuildingStructure3", "BuildingStructure3"), New System.Data.Common.DataColumnMapping("BuildingFloorArea1", "BuildingFloorArea1"), New System.Data.Common.DataColumnMapping("BuildingFloorArea2", "BuildingFloorArea2"), New System.Data.Common.DataColumnMapping("BuildingFloorArea3", "BuildingFloorArea3"), New System.Data.Common.DataColumnMapping("BuildingConstExpense1", "BuildingConstExpense1"), New System.Data.Common.DataColumnMapping("BuildingConstExpense2", "BuildingConstExpense2"), New System.Data.Common.DataColumnMapping("BuildingConstExpense3", "BuildingConstExpense3"), New System.Data.Common.DataColumnMapping("BuildingLayer1", "BuildingLayer1"), New System.Data.Common.DataColumnMapping("BuildingLayer2", "BuildingLayer2"), New System.Data.Common.DataColumnMapping("BuildingLayer3", "BuildingLayer3"), New System.Data.Common.DataColumnMapping("BuildingLayerUnder1", "BuildingLayerUnder1"), New System.Data.Common.DataColumnMapping("BuildingLayerUnder2", "BuildingLayerUnder2"), New System.Data.Common.DataColumnMapping("BuildingLayerUnder3", "BuildingLayerUnder3"), New System.Data.Common.DataColumnMapping("BuildingSiteArea", "BuildingSiteArea")})})
        Me.odaShinseikun27.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM Table27 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address0" & _
            "101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Bui" & _
            "ldingConstExpense1 = ? OR ? IS NULL AND BuildingConstExpense1 IS NULL) AND (Buil" & _
            "dingConstExpense2 = ? OR ? IS NULL AND BuildingConstExpense2 IS NULL) AND (Build" & _
            "ingConstExpense3 = ? OR ? IS NULL AND BuildingConstExpense3 IS NULL) AND (Buildi" & _
            "ngFloorArea1 = ? OR ? IS NULL AND BuildingFloorArea1 IS NULL) AND (BuildingFloorA" & _
            "rea2 = ? OR ? IS NULL AND BuildingFloorArea2 IS NULL) AND (BuildingFloorArea3 = ?" & _
            " OR ? IS NULL AND BuildingFloorArea3 IS NULL) AND (BuildingLayer1 = ? OR ? IS NUL" & _
            "L AND BuildingLayer1 IS NULL) AND (BuildingLayer2 = ? OR ? IS NULL AND BuildingLa" & _
            "yer2 IS NULL) AND (BuildingLayer3 = ? OR ? IS NULL AND BuildingLayer3 IS NULL) AN" & _
            "D (BuildingLayerUnder1 = ? OR ? IS NULL AND BuildingLayerUnder1 IS NULL) AND (Bui" & _
            "ldingLayerUnder2 = ? OR ? IS NULL AND BuildingLayerUnder2 IS NULL) AND (BuildingL" & _
            "ayerUnder3 = ? OR ? IS NULL AND BuildingLayerUnder3 IS NULL) AND (BuildingNum1 = " & _
            "? OR ? IS NULL AND BuildingNum1 IS NULL) AND (BuildingNum2 = ? OR ? IS NULL AND B" & _
            "uildingNum2 IS NULL) AND (BuildingNum3 = ? OR ? IS NULL AND BuildingNum3 IS NULL)" & _
            " AND (BuildingSiteArea = ? OR ? IS NULL AND BuildingSiteArea IS NULL) AND (Buildi" & _
            "ngStructure1 = ? OR ? IS NULL AND BuildingStructure1 IS NULL) AND (BuildingStruct" & _
            "ure2 = ? OR ? IS NULL AND BuildingStructure2 IS NULL) AND (BuildingStructure3 = ?" & _
            " OR ? IS NULL AND BuildingStructure3 IS NULL) AND (BuildingUse1 = ? OR ? IS NULL " & _
            "AND BuildingUse1 IS NULL) AND (BuildingUse2 = ? OR ? IS NULL AND BuildingUse2 IS " & _
            "NULL) AND (BuildingUse3 = ? OR ? IS NULL AND BuildingUse3 IS NULL) AND (BuildingU" & _
            "seClass1 = ? OR ? IS NULL AND BuildingUseClass1 IS NULL) AND (BuildingUseClass2 =" & _
            " ? OR ? IS NULL AND BuildingUseClass2 IS NULL) AND (BuildingUseClass3 = ? OR ? IS" & _
            " NULL AND BuildingUseClass3 IS NULL) AND (CityPlan = ? OR ? IS NULL AND CityPlan " & _
            "IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NULL) AND (Co" & _
            "mpletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (CompletDateYea" & _
            "r = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstClass = ? OR ? IS NULL " & _
            "AND ConstClass IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AN" & _
            "D (MainUseClass1 = ? OR ? IS NULL AND MainUseClass1 IS NULL) AND (MainUseClass2 =" & _
            " ? OR ? IS NULL AND MainUseClass2 IS NULL) AND (MainUseClass3 = ? OR ? IS NULL AN" & _
            "D MainUseClass3 IS NULL) AND (MainUseNum = ? OR ? IS NULL AND MainUseNum IS NULL)" & _
            " AND (OwnerCapital = ? OR ? IS NULL AND OwnerCapital IS NULL) AND (OwnerClass = ?" & _
            " OR ? IS NULL AND OwnerClass IS NULL) AND (OwnerType = ? OR ? IS NULL AND OwnerTy" & _
            "pe IS NULL) AND (PeriodMonth = ? OR ? IS NULL AND PeriodMonth IS NULL) AND (Perio" & _
            "dYear = ? OR ? IS NULL AND PeriodYear IS NULL) AND (StartDateDay = ? OR ? IS NULL" & _
            " AND StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMont" & _
            "h IS NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL)"
        Me.OleDbDeleteCommand5.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense11", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense2", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense21", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense3", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense31", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum3", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum31", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingSiteArea", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingSiteArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingSiteArea1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingSiteArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass1", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass11", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass2", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass21", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass3", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass31", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseNum", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseNum1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerCapital", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerCapital", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerCapital1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerCapital", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerType", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerType", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerType1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerType", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PeriodMonth", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PeriodMonth1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PeriodYear", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PeriodYear1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO Table27(HousingID, OwnerClass, OwnerType, OwnerCapital, Address0101, " & _
            "Address0102, CityPlan, StartDateYear, StartDateMonth, StartDateDay, CompletDateYe" & _
            "ar, CompletDateMonth, CompletDateDay, PeriodYear, PeriodMonth, ConstClass, MainUs" & _
            "eNum, MainUseClass1, MainUseClass2, MainUseClass3, BuildingNum1, BuildingNum2, Bu" & _
            "ildingNum3, BuildingUseClass1, BuildingUseClass2, BuildingUseClass3, BuildingUse1" & _
            ", BuildingUse2, BuildingUse3, BuildingStructure1, BuildingStructure2, BuildingStr" & _
            "ucture3, BuildingFloorArea1, BuildingFloorArea2, BuildingFloorArea3, BuildingCons" & _
            "tExpense1, BuildingConstExpense2, BuildingConstExpense3, BuildingLayer1, Building" & _
            "Layer2, BuildingLayer3, BuildingLayerUnder1, BuildingLayerUnder2, BuildingLayerU" & _
            "nder3, BuildingSiteArea) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerClass", System.Data.OleDb.OleDbType.SmallInt, 0, "OwnerClass"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerType", System.Data.OleDb.OleDbType.SmallInt, 0, "OwnerType"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerCapital", System.Data.OleDb.OleDbType.[Integer], 0, "OwnerCapital"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("PeriodYear", System.Data.OleDb.OleDbType.SmallInt, 0, "PeriodYear"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("PeriodMonth", System.Data.OleDb.OleDbType.SmallInt, 0, "PeriodMonth"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseNum", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseNum"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass1", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass2", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass3", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum1", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum2", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum3", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass1", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass2", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass3", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea1", System.Data.OleDb.OleDbType.[Single], 0, "BuildingFloorArea1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea2", System.Data.OleDb.OleDbType.[Single], 0, "BuildingFloorArea2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea3", System.Data.OleDb.OleDbType.[Single], 0, "BuildingFloorArea3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense1", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense2", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense3", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingSiteArea", System.Data.OleDb.OleDbType.[Single], 0, "BuildingSiteArea"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, HousingID, OwnerClass, OwnerType, OwnerCapital, Address0101, Address01" & _
            "02, CityPlan, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, Compl" & _
            "etDateMonth, CompletDateDay, PeriodYear, PeriodMonth, ConstClass, MainUseNum, Mai" & _
            "nUseClass1, MainUseClass2, MainUseClass3, BuildingNum1, BuildingNum2, BuildingNum" & _
            "3, BuildingUseClass1, BuildingUseClass2, BuildingUseClass3, BuildingUse1, Buildin" & _
            "gUse2, BuildingUse3, BuildingStructure1, BuildingStructure2, BuildingStructure3, " & _
            "BuildingFloorArea1, BuildingFloorArea2, BuildingFloorArea3, BuildingConstExpense1" & _
            ", BuildingConstExpense2, BuildingConstExpense3, BuildingLayer1, BuildingLayer2, B" & _
            "uildingLayer3, BuildingLayerUnder1, BuildingLayerUnder2, BuildingLayerUnder3, Bui" & _
            "ldingSiteArea FROM Table27 ORDER BY HousingID"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE Table27 SET HousingID = ?, OwnerClass = ?, OwnerType = ?, OwnerCapital = ?" & _
            ", Address0101 = ?, Address0102 = ?, CityPlan = ?, StartDateYear = ?, StartDateMo" & _
            "nth = ?, StartDateDay = ?, CompletDateYear = ?, CompletDateMonth = ?, CompletDate" & _
            "Day = ?, PeriodYear = ?, PeriodMonth = ?, ConstClass = ?, MainUseNum = ?, MainUse" & _
            "Class1 = ?, MainUseClass2 = ?, MainUseClass3 = ?, BuildingNum1 = ?, BuildingNum2 " & _
            "= ?, BuildingNum3 = ?, BuildingUseClass1 = ?, BuildingUseClass2 = ?, BuildingUseC" & _
            "lass3 = ?, BuildingUse1 = ?, BuildingUse2 = ?, BuildingUse3 = ?, BuildingStructur" & _
            "e1 = ?, BuildingStructure2 = ?, BuildingStructure3 = ?, BuildingFloorArea1 = ?, B" & _
            "uildingFloorArea2 = ?, BuildingFloorArea3 = ?, BuildingConstExpense1 = ?, Buildin" & _
            "gConstExpense2 = ?, BuildingConstExpense3 = ?, BuildingLayer1 = ?, BuildingLayer2" & _
            " = ?, BuildingLayer3 = ?, BuildingLayerUnder1 = ?, BuildingLayerUnder2 = ?, Build" & _
            "ingLayerUnder3 = ?, BuildingSiteArea = ? WHERE (ID = ?) AND (Address0101 = ? OR ?" & _
            " IS NULL AND Address0101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address01" & _
            "02 IS NULL) AND (BuildingConstExpense1 = ? OR ? IS NULL AND BuildingConstExpense1" & _
            " IS NULL) AND (BuildingConstExpense2 = ? OR ? IS NULL AND BuildingConstExpense2 I" & _
            "S NULL) AND (BuildingConstExpense3 = ? OR ? IS NULL AND BuildingConstExpense3 IS " & _
            "NULL) AND (BuildingFloorArea1 = ? OR ? IS NULL AND BuildingFloorArea1 IS NULL) AN" & _
            "D (BuildingFloorArea2 = ? OR ? IS NULL AND BuildingFloorArea2 IS NULL) AND (Build" & _
            "ingFloorArea3 = ? OR ? IS NULL AND BuildingFloorArea3 IS NULL) AND (BuildingLayer" & _
            "1 = ? OR ? IS NULL AND BuildingLayer1 IS NULL) AND (BuildingLayer2 = ? OR ? IS NU" & _
            "LL AND BuildingLayer2 IS NULL) AND (BuildingLayer3 = ? OR ? IS NULL AND BuildingLa" & _
            "yer3 IS NULL) AND (BuildingLayerUnder1 = ? OR ? IS NULL AND BuildingLayerUnder1 I" & _
            "S NULL) AND (BuildingLayerUnder2 = ? OR ? IS NULL AND BuildingLayerUnder2 IS NULL" & _
            ") AND (BuildingLayerUnder3 = ? OR ? IS NULL AND BuildingLayerUnder3 IS NULL) AND " & _
            "(BuildingNum1 = ? OR ? IS NULL AND BuildingNum1 IS NULL) AND (BuildingNum2 = ? O" & _
            "R ? IS NULL AND BuildingNum2 IS NULL) AND (BuildingNum3 = ? OR ? IS NULL AND Buil" & _
            "dingNum3 IS NULL) AND (BuildingSiteArea = ? OR ? IS NULL AND BuildingSiteArea IS " & _
            "NULL) AND (BuildingStructure1 = ? OR ? IS NULL AND BuildingStructure1 IS NULL) AN" & _
            "D (BuildingStructure2 = ? OR ? IS NULL AND BuildingStructure2 IS NULL) AND (Build" & _
            "ingStructure3 = ? OR ? IS NULL AND BuildingStructure3 IS NULL) AND (BuildingUse1 " & _
            "= ? OR ? IS NULL AND BuildingUse1 IS NULL) AND (BuildingUse2 = ? OR ? IS NULL AND" & _
            " BuildingUse2 IS NULL) AND (BuildingUse3 = ? OR ? IS NULL AND BuildingUse3 IS NUL" & _
            "L) AND (BuildingUseClass1 = ? OR ? IS NULL AND BuildingUseClass1 IS NULL) AND (Bu" & _
            "ildingUseClass2 = ? OR ? IS NULL AND BuildingUseClass2 IS NULL) AND (BuildingUseC" & _
            "lass3 = ? OR ? IS NULL AND BuildingUseClass3 IS NULL) AND (CityPlan = ? OR ? IS N" & _
            "ULL AND CityPlan IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay" & _
            " IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AN" & _
            "D (CompletDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstClass " & _
            "= ? OR ? IS NULL AND ConstClass IS NULL) AND (HousingID = ? OR ? IS NULL AND Hous" & _
            "ingID IS NULL) AND (MainUseClass1 = ? OR ? IS NULL AND MainUseClass1 IS NULL) AND" & _
            " (MainUseClass2 = ? OR ? IS NULL AND MainUseClass2 IS NULL) AND (MainUseClass3 = ?" & _
            " OR ? IS NULL AND MainUseClass3 IS NULL) AND (MainUseNum = ? OR ? IS NULL AND Mai" & _
            "nUseNum IS NULL) AND (OwnerCapital = ? OR ? IS NULL AND OwnerCapital IS NULL) AND" & _
            " (OwnerClass = ? OR ? IS NULL AND OwnerClass IS NULL) AND (OwnerType = ? OR ? IS " & _
            "NULL AND OwnerType IS NULL) AND (PeriodMonth = ? OR ? IS NULL AND PeriodMonth IS " & _
            "NULL) AND (PeriodYear = ? OR ? IS NULL AND PeriodYear IS NULL) AND (StartDateDay " & _
            "= ? OR ? IS NULL AND StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL A" & _
            "ND StartDateMonth IS NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear " & _
            "IS NULL)"
        Me.OleDbUpdateCommand5.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerClass", System.Data.OleDb.OleDbType.SmallInt, 0, "OwnerClass"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerType", System.Data.OleDb.OleDbType.SmallInt, 0, "OwnerType"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerCapital", System.Data.OleDb.OleDbType.[Integer], 0, "OwnerCapital"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("PeriodYear", System.Data.OleDb.OleDbType.SmallInt, 0, "PeriodYear"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("PeriodMonth", System.Data.OleDb.OleDbType.SmallInt, 0, "PeriodMonth"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseNum", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseNum"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass1", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass2", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass3", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum1", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum2", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum3", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass1", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass2", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass3", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea1", System.Data.OleDb.OleDbType.[Single], 0, "BuildingFloorArea1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea2", System.Data.OleDb.OleDbType.[Single], 0, "BuildingFloorArea2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea3", System.Data.OleDb.OleDbType.[Single], 0, "BuildingFloorArea3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense1", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense2", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense3", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingSiteArea", System.Data.OleDb.OleDbType.[Single], 0, "BuildingSiteArea"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense11", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense2", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense21", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense3", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense31", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer1", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
