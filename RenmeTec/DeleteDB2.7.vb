Partial Public Class DeleteDB2
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナ生成のコード"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'OleDbDeleteCommand13
        '
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum3", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum31", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingSiteArea", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingSiteArea", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingSiteArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingSiteArea", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass1", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass11", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass2", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass21", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass3", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass31", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseNum", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseNum", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseNum1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseNum", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerCapital", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerCapital", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerCapital1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerCapital", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerClass", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerClass", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerType", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerType", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerType1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerType", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PeriodMonth", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodMonth", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PeriodMonth1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodMonth", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PeriodYear", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodYear", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PeriodYear1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodYear", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand13
        '
        OleDbInsertCommand13.CommandText = "INSERT INTO Table27(HousingID, OwnerClass, OwnerType, OwnerCapital, Address0101, " &
            "Address0102, CityPlan, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, " &
            "CompletDateMonth, CompletDateDay, PeriodYear, PeriodMonth, ConstClass, MainUseNum, " &
            "MainUseClass1, MainUseClass2, MainUseClass3, BuildingNum1, BuildingNum2, BuildingNum3, " &
            "BuildingUseClass1, BuildingUseClass2, BuildingUseClass3, BuildingUse1, BuildingUse2, BuildingUse3, " &
            "BuildingStructure1, BuildingStructure2, BuildingStructure3, BuildingFloorArea1, BuildingFloorArea2, BuildingFloorArea3, " &
            "BuildingConstExpense1, BuildingConstExpense2, BuildingConstExpense3, BuildingLayer1, BuildingLayer2, BuildingLayer3, " &
            "BuildingLayerUnder1, BuildingLayerUnder2, BuildingLayerUnder3, BuildingSiteArea) VALUES (" &
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " &
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " &
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " &
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " &
            "?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand13.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerClass", System.Data.OleDb.OleDbType.SmallInt, 0, "OwnerClass"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerType", System.Data.OleDb.OleDbType.SmallInt, 0, "OwnerType"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerCapital", System.Data.OleDb.OleDbType.[Integer], 0, "OwnerCapital"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("PeriodYear", System.Data.OleDb.OleDbType.SmallInt, 0, "PeriodYear"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("PeriodMonth", System.Data.OleDb.OleDbType.SmallInt, 0, "PeriodMonth"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseNum", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseNum"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass1", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass1"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass2", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass2"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass3", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass3"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum1", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum1"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum2", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum2"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum3", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum3"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass1", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass1"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass2", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass2"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass3", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass3"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse1"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse2"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse3"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure1"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure2"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure3"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea1", System.Data.OleDb.OleDbType.[Double], 0, "BuildingFloorArea1"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea2", System.Data.OleDb.OleDbType.[Double], 0, "BuildingFloorArea2"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea3", System.Data.OleDb.OleDbType.[Double], 0, "BuildingFloorArea3"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense1", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense1"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense2", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense2"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense3", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense3"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer1"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer2"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer3"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder1"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder2"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder3"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingSiteArea", System.Data.OleDb.OleDbType.[Double], 0, "BuildingSiteArea"))
        '
        'OleDbSelectCommand13
        '
        Me.OleDbSelectCommand13.CommandText = "SELECT ID, HousingID, OwnerClass, OwnerType, OwnerCapital, Address0101, Address0102, " &
            "CityPlan, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, " &
            "CompletDateDay, PeriodYear, PeriodMonth, ConstClass, MainUseNum, MainUseClass1, " &
            "MainUseClass2, MainUseClass3, BuildingNum1, BuildingNum2, BuildingNum3, BuildingUseClass1, " &
            "BuildingUseClass2, BuildingUseClass3, BuildingUse1, BuildingUse2, BuildingUse3, " &
            "BuildingStructure1, BuildingStructure2, BuildingStructure3, BuildingFloorArea1, " &
            "BuildingFloorArea2, BuildingFloorArea3, BuildingConstExpense1, BuildingConstExpense2, " &
            "BuildingConstExpense3, BuildingLayer1, BuildingLayer2, BuildingLayer3, BuildingLayerUnder1, " &
            "BuildingLayerUnder2, BuildingLayerUnder3, BuildingSiteArea FROM Table27 ORDER BY HousingID"
        Me.OleDbSelectCommand13.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand13
        '
        Me.OleDbUpdateCommand13.CommandText = "UPDATE Table27 SET HousingID = ?, OwnerClass = ?, OwnerType = ?, OwnerCapital = ?, " &
            "Address0101 = ?, Address0102 = ?, CityPlan = ?, StartDateYear = ?, StartDateMonth = ?, " &
            "StartDateDay = ?, CompletDateYear = ?, CompletDateMonth = ?, CompletDateDay = ?, " &
            "PeriodYear = ?, PeriodMonth = ?, ConstClass = ?, MainUseNum = ?, MainUseClass1 = ?, " &
            "MainUseClass2 = ?, MainUseClass3 = ?, BuildingNum1 = ?, BuildingNum2 = ?, BuildingNum3 = ?, " &
            "BuildingUseClass1 = ?, BuildingUseClass2 = ?, BuildingUseClass3 = ?, BuildingUse1 = ?, " &
            "BuildingUse2 = ?, BuildingUse3 = ?, BuildingStructure1 = ?, BuildingStructure2 = ?, " &
            "BuildingStructure3 = ?, BuildingFloorArea1 = ?, BuildingFloorArea2 = ?, BuildingFloorArea3 = ?, " &
            "BuildingConstExpense1 = ?, BuildingConstExpense2 = ?, BuildingConstExpense3 = ?, " &
            "BuildingLayer1 = ?, BuildingLayer2 = ?, BuildingLayer3 = ?, BuildingLayerUnder1 = ?, " &
            "BuildingLayerUnder2 = ?, BuildingLayerUnder3 = ?, BuildingSiteArea = ? WHERE (ID = ?)" &
            " AND (Address0101 = ? OR ? IS NULL AND Address0101 IS NULL)" &
            " AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL)" &
            " AND (BuildingConstExpense1 = ? OR ? IS NULL AND BuildingConstExpense1 IS NULL)" &
            " AND (BuildingConstExpense2 = ? OR ? IS NULL AND BuildingConstExpense2 IS NULL)" &
            " AND (BuildingConstExpense3 = ? OR ? IS NULL AND BuildingConstExpense3 IS NULL)" &
            " AND (BuildingFloorArea1 = ? OR ? IS NULL AND BuildingFloorArea1 IS NULL)" &
            " AND (BuildingFloorArea2 = ? OR ? IS NULL AND BuildingFloorArea2 IS NULL)" &
            " AND (BuildingFloorArea3 = ? OR ? IS NULL AND BuildingFloorArea3 IS NULL)" &
            " AND (BuildingLayer1 = ? OR ? IS NULL AND BuildingLayer1 IS NULL)" &
            " AND (BuildingLayer2 = ? OR ? IS NULL AND BuildingLayer2 IS NULL)" &
            " AND (BuildingLayer3 = ? OR ? IS NULL AND BuildingLayer3 IS NULL)" &
            " AND (BuildingLayerUnder1 = ? OR ? IS NULL AND BuildingLayerUnder1 IS NULL)" &
            " AND (BuildingLayerUnder2 = ? OR ? IS NULL AND BuildingLayerUnder2 IS NULL)" &
            " AND (BuildingLayerUnder3 = ? OR ? IS NULL AND BuildingLayerUnder3 IS NULL)" &
            " AND (BuildingNum1 = ? OR ? IS NULL AND BuildingNum1 IS NULL)" &
            " AND (BuildingNum2 = ? OR ? IS NULL AND BuildingNum2 IS NULL)" &
            " AND (BuildingNum3 = ? OR ? IS NULL AND BuildingNum3 IS NULL)" &
            " AND (BuildingSiteArea = ? OR ? IS NULL AND BuildingSiteArea IS NULL)" &
            " AND (BuildingStructure1 = ? OR ? IS NULL AND BuildingStructure1 IS NULL)" &
            " AND (BuildingStructure2 = ? OR ? IS NULL AND BuildingStructure2 IS NULL)" &
            " AND (BuildingStructure3 = ? OR ? IS NULL AND BuildingStructure3 IS NULL)" &
            " AND (BuildingUse1 = ? OR ? IS NULL AND BuildingUse1 IS NULL)" &
            " AND (BuildingUse2 = ? OR ? IS NULL AND BuildingUse2 IS NULL)" &
            " AND (BuildingUse3 = ? OR ? IS NULL AND BuildingUse3 IS NULL)" &
            " AND (BuildingUseClass1 = ? OR ? IS NULL AND BuildingUseClass1 IS NULL)" &
            " AND (BuildingUseClass2 = ? OR ? IS NULL AND BuildingUseClass2 IS NULL)" &
            " AND (BuildingUseClass3 = ? OR ? IS NULL AND BuildingUseClass3 IS NULL)" &
            " AND (CityPlan = ? OR ? IS NULL AND CityPlan IS NULL)" &
            " AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NULL)" &
            " AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL)" &
            " AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL)" &
            " AND (ConstClass = ? OR ? IS NULL AND ConstClass IS NULL)" &
            " AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL)" &
            " AND (MainUseClass1 = ? OR ? IS NULL AND MainUseClass1 IS NULL)" &
            " AND (MainUseClass2 = ? OR ? IS NULL AND MainUseClass2 IS NULL)" &
            " AND (MainUseClass3 = ? OR ? IS NULL AND MainUseClass3 IS NULL)" &
            " AND (MainUseNum = ? OR ? IS NULL AND MainUseNum IS NULL)" &
            " AND (OwnerCapital = ? OR ? IS NULL AND OwnerCapital IS NULL)" &
            " AND (OwnerClass = ? OR ? IS NULL AND OwnerClass IS NULL)" &
            " AND (OwnerType = ? OR ? IS NULL AND OwnerType IS NULL)" &
            " AND (PeriodMonth = ? OR ? IS NULL AND PeriodMonth IS NULL)" &
            " AND (PeriodYear = ? OR ? IS NULL AND PeriodYear IS NULL)" &
            " AND (StartDateDay = ? OR ? IS NULL AND StartDateDay IS NULL)" &
            " AND (StartDateMonth = ? OR ? IS NULL AND StartDateMonth IS NULL)" &
            " AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL)"
        Me.OleDbUpdateCommand13.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerClass", System.Data.OleDb.OleDbType.SmallInt, 0, "OwnerClass"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerType", System.Data.OleDb.OleDbType.SmallInt, 0, "OwnerType"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerCapital", System.Data.OleDb.OleDbType.[Integer], 0, "OwnerCapital"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("PeriodYear", System.Data.OleDb.OleDbType.SmallInt, 0, "PeriodYear"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("PeriodMonth", System.Data.OleDb.OleDbType.SmallInt, 0, "PeriodMonth"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseNum", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseNum"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass1", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass1"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass2", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass3", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass3"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum1", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum1"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum2", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNum3", System.Data.OleDb.OleDbType.VarWChar, 2, "BuildingNum3"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass1", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass1"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass2", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUseClass3", System.Data.OleDb.OleDbType.VarWChar, 6, "BuildingUseClass3"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse1"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingUse3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingUse3"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure1"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingStructure3"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea1", System.Data.OleDb.OleDbType.[Double], 0, "BuildingFloorArea1"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea2", System.Data.OleDb.OleDbType.[Double], 0, "BuildingFloorArea2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingFloorArea3", System.Data.OleDb.OleDbType.[Double], 0, "BuildingFloorArea3"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense1", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense1"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense2", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingConstExpense3", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingConstExpense3"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer1"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer3"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder1", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder1"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder2", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayerUnder3", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayerUnder3"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingSiteArea", System.Data.OleDb.OleDbType.[Double], 0, "BuildingSiteArea"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense11", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense2", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense21", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense3", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense31", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayerUnder31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayerUnder3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum3", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNum31", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNum3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingSiteArea", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingSiteArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingSiteArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingSiteArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUse31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUse3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass1", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass11", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass2", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingUseClass21", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingUseClass2", System.Data.DataRowVersion.Original, Nothing))

    End Sub

#End Region


End Class
