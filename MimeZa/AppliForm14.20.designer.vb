Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    '注意:  以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO Table3(HousingID, Address0101, Address0102, Address0201, Address0202" & _
        ", CityPlan, Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102" & _
        ", SiteArea0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea0" & _
        "204, SiteAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity" & _
        "1, SiteAreaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, SiteA" & _
        "reaRatio2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, SiteA" & _
        "reaNote, MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2, T" & _
        "otalAreaAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommon1, " & _
        "TotalAreaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, TotalA" & _
        "reaResidence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeight2, Bui" & _
        "ldingLayer0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, Building" & _
        "Structure1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission, Permis" & _
        "sion2, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateM" & _
        "onth, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01D" & _
        "ay, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day" & _
        ", SpecDate02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, SpecDate03Day, " & _
        "SpecDate03Name, Other, [Note], Fire4, Fire4Name) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, "OtherAddress"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadWidth", System.Data.OleDb.OleDbType.[Double], 0, "LoadWidth"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadLength", System.Data.OleDb.OleDbType.[Double], 0, "LoadLength"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0101", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0101"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0102", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0102"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0103", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0103"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0104", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0104"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0201", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0201"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0202", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0202"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0203", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0203"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0204", System.Data.OleDb.OleDbType.[Double], 0, "SiteArea0204"))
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
        "n, Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102, SiteAre" & _
        "a0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea0204, Site" & _
        "AreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity1, SiteAr" & _
        "eaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, SiteAreaRatio2" & _
        ", SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, SiteAreaNote, " & _
        "MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2, TotalArea" & _
        "All1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommon1, TotalAre" & _
        "aCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, TotalAreaResid" & _
        "ence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeight2, BuildingLay" & _
        "er0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, BuildingStructur" & _
        "e1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission, Permission2, S" & _
        "tartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, Co" & _
        "mpletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01Day, Spec" & _
        "Date01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day, SpecDa" & _
        "te02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, SpecDate03Day, SpecDate" & _
        "03Name, Other, [Note], Fire4, Fire4Name FROM Table3 ORDER BY HousingID"
        Me.OleDbSelectCommand3.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE Table3 SET HousingID = ?, Address0101 = ?, Address0102 = ?, Address0201 " & _
        "= ?, Address0202 = ?, CityPlan = ?, Fire = ?, OtherAddress = ?, LoadWidth = ?, Lo" & _
        "adLength = ?, SiteArea0101 = ?, SiteArea0102 = ?, SiteArea0103 = ?, SiteArea0104" & _
        " = ?, SiteArea0201 = ?, SiteArea0202 = ?, SiteArea0203 = ?, SiteArea0204 = ?, Si" & _
        "teAreaUse01 = ?, SiteAreaUse02 = ?, SiteAreaUse03 = ?, SiteAreaUse04 = ?, SiteAre" & _
        "aCapacity1 = ?, SiteAreaCapacity2 = ?, SiteAreaCapacity3 = ?, SiteAreaCapacity4 =" & _
        " ?, SiteAreaRatio1 = ?, SiteAreaRatio2 = ?, SiteAreaRatio3 = ?, SiteAreaRatio4 = " & _
        "?, SiteAreaCapacity = ?, SiteAreaRatio = ?, SiteAreaNote = ?, MainUseClass = ?, M" & _
        "ainUseName = ?, ConstClass = ?, ConstAreaArea1 = ?, ConstAreaArea2 = ?, TotalArea" & _
        "All1 = ?, TotalAreaAll2 = ?, TotalAreaUnder1 = ?, TotalAreaUnder2 = ?, TotalAreaC" & _
        "ommon1 = ?, TotalAreaCommon2 = ?, TotalAreaGarage1 = ?, TotalAreaGarage2 = ?, Tot" & _
        "alAreaResidence1 = ?, TotalAreaResidence2 = ?, BuildingNumb = ?, BuildingOther = " & _
        "?, BuildingHeight1 = ?, BuildingHeight2 = ?, BuildingLayer0101 = ?, BuildingLayer" & _
        "0102 = ?, BuildingLayer0201 = ?, BuildingLayer0202 = ?, BuildingStructure1 = ?, Bu" & _
        "ildingStructure2 = ?, SpecialCase = ?, SpecialCaseClass = ?, Permission = ?, Permi" & _
        "ssion2 = ?, StartDateYear = ?, StartDateMonth = ?, StartDateDay = ?, CompletDateY" & _
        "ear = ?, CompletDateMonth = ?, CompletDateDay = ?, SpecDate01Num = ?, SpecDate01Y" & _
        "ear = ?, SpecDate01Month = ?, SpecDate01Day = ?, SpecDate01Name = ?, SpecDate02Nu" & _
        "m = ?, SpecDate02Year = ?, SpecDate02Month = ?, SpecDate02Day = ?, SpecDate02Name " & _
        "= ?, SpecDate03Num = ?, SpecDate03Year = ?, SpecDate03Month = ?, SpecDate03Day = " & _
        "?, SpecDate03Name = ?, Other = ?, [Note] = ?, Fire4 = ?, Fire4Name = ? WHERE (ID " & _
        "= ?) AND (Address0101 = ? OR ? IS NULL AND Address0101 IS NULL) AND (Address0102" & _
        " = ? OR ? IS NULL AND Address0102 IS NULL) AND (Address0201 = ? OR ? IS NULL AND " & _
        "Address0201 IS NULL) AND (Address0202 = ? OR ? IS NULL AND Address0202 IS NULL) " & _
        "AND (BuildingHeight1 = ? OR ? IS NULL AND BuildingHeight1 IS NULL) AND (BuildingH" & _
        "eight2 = ? OR ? IS NULL AND BuildingHeight2 IS NULL) AND (BuildingLayer0101 = ? O" & _
        "R ? IS NULL AND BuildingLayer0101 IS NULL) AND (BuildingLayer0102 = ? OR ? IS NUL" & _
        "L AND BuildingLayer0102 IS NULL) AND (BuildingLayer0201 = ? OR ? IS NULL AND Buil" & _
        "dingLayer0201 IS NULL) AND (BuildingLayer0202 = ? OR ? IS NULL AND BuildingLayer0" & _
        "202 IS NULL) AND (BuildingNumb = ? OR ? IS NULL AND BuildingNumb IS NULL) AND (Bu" & _
        "ildingOther = ? OR ? IS NULL AND BuildingOther IS NULL) AND (BuildingStructure1 =" & _
        " ? OR ? IS NULL AND BuildingStructure1 IS NULL) AND (BuildingStructure2 = ? OR ? " & _
        "IS NULL AND BuildingStructure2 IS NULL) AND (CityPlan = ? OR ? IS NULL AND CityPl" & _
        "an IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NULL) AND " & _
        "(CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (CompletDate" & _
        "Year = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstAreaArea1 = ? OR ? I" & _
        "S NULL AND ConstAreaArea1 IS NULL) AND (ConstAreaArea2 = ? OR ? IS NULL AND Const" & _
        "AreaArea2 IS NULL) AND (ConstClass = ? OR ? IS NULL AND ConstClass IS NULL) AND (" & _
        "Fire = ? OR ? IS NULL AND Fire IS NULL) AND (Fire4 = ? OR ? IS NULL AND Fire4 IS " & _
        "NULL) AND (Fire4Name = ? OR ? IS NULL AND Fire4Name IS NULL) AND (HousingID = ? O" & _
        "R ? IS NULL AND HousingID IS NULL) AND (LoadLength = ? OR ? IS NULL AND LoadLengt" & _
        "h IS NULL) AND (LoadWidth = ? OR ? IS NULL AND LoadWidth IS NULL) AND (MainUseCla" & _
        "ss = ? OR ? IS NULL AND MainUseClass IS NULL) AND (MainUseName = ? OR ? IS NULL A" & _
        "ND MainUseName IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND (Oth" & _
        "er = ? OR ? IS NULL AND Other IS NULL) AND (OtherAddress = ? OR ? IS NULL AND Oth" & _
        "erAddress IS NULL) AND (Permission = ? OR ? IS NULL AND Permission IS NULL) AND (" & _
        "Permission2 = ? OR ? IS NULL AND Permission2 IS NULL) AND (SiteArea0101 = ? OR ? " & _
        "IS NULL AND SiteArea0101 IS NULL) AND (SiteArea0102 = ? OR ? IS NULL AND SiteArea" & _
        "0102 IS NULL) AND (SiteArea0103 = ? OR ? IS NULL AND SiteArea0103 IS NULL) AND (S" & _
        "iteArea0104 = ? OR ? IS NULL AND SiteArea0104 IS NULL) AND (SiteArea0201 = ? OR ?" & _
        " IS NULL AND SiteArea0201 IS NULL) AND (SiteArea0202 = ? OR ? IS NULL AND SiteAre" & _
        "a0202 IS NULL) AND (SiteArea0203 = ? OR ? IS NULL AND SiteArea0203 IS NULL) AND (" & _
        "SiteArea0204 = ? OR ? IS NULL AND SiteArea0204 IS NULL) AND (SiteAreaCapacity = ?" & _
        " OR ? IS NULL AND SiteAreaCapacity IS NULL) AND (SiteAreaCapacity1 = ? OR ? IS NU" & _
        "LL AND SiteAreaCapacity1 IS NULL) AND (SiteAreaCapacity2 = ? OR ? IS NULL AND Sit" & _
        "eAreaCapacity2 IS NULL) AND (SiteAreaCapacity3 = ? OR ? IS NULL AND SiteAreaCapac" & _
        "ity3 IS NULL) AND (SiteAreaCapacity4 = ? OR ? IS NULL AND SiteAreaCapacity4 IS NU" & _
        "LL) AND (SiteAreaNote = ? OR ? IS NULL AND SiteAreaNote IS NULL) AND (SiteAreaRat" & _
        "io = ? OR ? IS NULL AND SiteAreaRatio IS NULL) AND (SiteAreaRatio1 = ? OR ? IS NUL" & _
        "L AND SiteAreaRatio1 IS NULL) AND (SiteAreaRatio2 = ? OR ? IS NULL AND SiteAreaRa" & _
        "tio2 IS NULL) AND (SiteAreaRatio3 = ? OR ? IS NULL AND SiteAreaRatio3 IS NULL) AN" & _
        "D (SiteAreaRatio4 = ? OR ? IS NULL AND SiteAreaRatio4 IS NULL) AND (SiteAreaUse01" & _
        " = ? OR ? IS NULL AND SiteAreaUse01 IS NULL) AND (SiteAreaUse02 = ? OR ? IS NULL " & _
        "AND SiteAreaUse02 IS NULL) AND (SiteAreaUse03 = ? OR ? IS NULL AND SiteAreaUse03 " & _
        "IS NULL) AND (SiteAreaUse04 = ? OR ? IS NULL AND SiteAreaUse04 IS NULL) AND (SpecD" & _
        "ate01Day = ? OR ? IS NULL AND SpecDate01Day IS NULL) AND (SpecDate01Month = ? OR " & _
        "? IS NULL AND SpecDate01Month IS NULL) AND (SpecDate01Name = ? OR ? IS NULL AND S" & _
        "pecDate01Name IS NULL) AND (SpecDate01Num = ? OR ? IS NULL AND SpecDate01Num IS N" & _
        "ULL) AND (SpecDate01Year = ? OR ? IS NULL AND SpecDate01Year IS NULL) AND (SpecDa" & _
        "te02Day = ? OR ? IS NULL AND SpecDate02Day IS NULL) AND (SpecDate02Month = ? OR ?" & _
        " IS NULL AND SpecDate02Month IS NULL) AND (SpecDate02Name = ? OR ? IS NULL AND Spe" & _
        "cDate02Name IS NULL) AND (SpecDate02Num = ? OR ? IS NULL AND SpecDate02Num IS NUL" & _
        "L) AND (SpecDate02Year = ? OR ? IS NULL AND SpecDate02Year IS NULL) AND (SpecDate0" & _
        "3Day = ? OR ? IS NULL AND SpecDate03Day IS NULL) AND (SpecDate03Month = ? OR ? IS" & _
        " NULL AND SpecDate03Month IS NULL) AND (SpecDate03Name = ? OR ? IS NULL AND SpecDa" & _
        "te03Name IS NULL) AND (SpecDate03Num = ? OR ? IS NULL AND SpecDate03Num IS NULL) A" & _
        "ND (SpecDate03Year = ? OR ? IS NULL AND SpecDate03Year IS NULL) AND (SpecialCase " & _
        "= ? OR ? IS NULL AND SpecialCase IS NULL) AND (SpecialCaseClass = ? OR ? IS NULL A" & _
        "ND SpecialCaseClass IS NULL) AND (StartDateDay = ? OR ? IS NULL AND StartDateDay " & _
        "IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMonth IS NULL) AND (Sta" & _
        "rtDateYear = ? OR ? IS NULL AND StartDateYear IS NULL) AND (TotalAreaAll1 = ? OR " & _
        "? IS NULL AND TotalAreaAll1 IS NULL) AND (TotalAreaAll2 = ? OR ? IS NULL AND Total" & _
        "AreaAll2 IS NULL) AND (TotalAreaCommon1 = ? OR ? IS NULL AND TotalAreaCommon1 IS N" & _
        "ULL) AND (TotalAreaCommon2 = ? OR ? IS NULL AND TotalAreaCommon2 IS NULL) AND (Tot" & _
        "alAreaGarage1 = ? OR ? IS NULL AND TotalAreaGarage1 IS NULL) AND (TotalAreaGarage2" & _
        " = ? OR ? IS NULL AND TotalAreaGarage2 IS NULL) AND (TotalAreaResidence1 = ? OR ? " & _
        "IS NULL AND TotalAreaResidence1 IS NULL) AND (TotalAreaResidence2 = ? OR ? IS NULL" & _
        " AND TotalAreaResidence2 IS NULL) AND (TotalAreaUnder1 = ? OR ? IS NULL AND TotalA" & _
        "reaUnder1 IS NULL) AND (TotalAreaUnder2 = ? OR ? IS NULL AND TotalAreaUnder2 IS NU" & _
        "LL)"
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
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure11", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure21", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
