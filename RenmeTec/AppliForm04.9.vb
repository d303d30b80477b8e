Partial Public Class AppliForm04
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '**********************************************************************************
    '　関数名     ：Private Sub InitializeComponentPart17()
    '　機能       ：コンポーネント初期化
    '　返り値     ：なし
    '**********************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()

        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder2", System.Data.DataRowVersion.Original, Nothing))
        OleDbInsertCommand4.CommandText = "INSERT INTO Table3(HousingID, Address0101, Address0102, Address0201, Address0202, C" & _
            "ityPlan, Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102, " & _
            "SiteArea0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea02" & _
            "04, SiteAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity" & _
            "1, SiteAreaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, Site" & _
            "AreaRatio2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, Sit" & _
            "eAreaNote, MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2" & _
            ", TotalAreaAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommo" & _
            "n1, TotalAreaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, T" & _
            "otalAreaResidence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeight2" & _
            ", BuildingLayer0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, Bu" & _
            "ildingStructure1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission," & _
            " Permission2, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, Comp" & _
            "letDateMonth, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, Sp" & _
            "ecDate01Day, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, Spe" & _
            "cDate02Day, SpecDate02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, SpecD" & _
            "ate03Day, SpecDate03Name, Other, [Note], Fire4, Fire4Name) VALUES (?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        OleDbInsertCommand4.Connection = Me.ocnShinseikun
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, "OtherAddress"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadWidth", System.Data.OleDb.OleDbType.[Single], 0, "LoadWidth"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadLength", System.Data.OleDb.OleDbType.[Single], 0, "LoadLength"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0101", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0101"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0102", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0102"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0103", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0103"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0104", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0104"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0201", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0201"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0202", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0202"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0203", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0203"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0204", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0204"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse01", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse01"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse02", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse02"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse03", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse03"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse04", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse04"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity1"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity3"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity4"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio1"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio3"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio4"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, "SiteAreaNote"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, "MainUseClass"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, "MainUseName"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea1", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea1"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea2", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll1"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder1"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon1"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage1"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence1"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumb"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingOther"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight1", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight1"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight2", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0101"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0102"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0201"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0202"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure1"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCase", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCase"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCaseClass", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCaseClass"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission2", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission2"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Num"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Year"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Month"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Day"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate01Name"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Num"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Year"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Month"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Day"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate02Name"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Num"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Year"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Month"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Day"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate03Name"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire4"))
        OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, "Fire4Name"))
        OleDbSelectCommand4.CommandText = "SELECT ID, HousingID, Address0101, Address0102, Address0201, Address0202, CityPlan" & _
            ", Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102, SiteAre" & _
            "a0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea0204, Sit" & _
            "eAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity1, Site" & _
            "AreaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, SiteAreaRat" & _
            "io2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, SiteAreaNo" & _
            "te, MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2, Total" & _
            "AreaAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommon1, Tot" & _
            "alAreaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, TotalAre" & _
            "aResidence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeight2, Buil" & _
            "dingLayer0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, BuildingS" & _
            "tructure1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission, Permis" & _
            "sion2, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDate" & _
            "Month, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate0" & _
            "1Day, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02" & _
            "Day, SpecDate02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, SpecDate03D" & _
            "ay, SpecDate03Name, Other, [Note], Fire4, Fire4Name FROM Table3 ORDER BY Housing" & _
            "ID"
        OleDbSelectCommand4.Connection = Me.ocnShinseikun
        OleDbUpdateCommand4.CommandText = "UPDATE Table3 SET HousingID = ?, Address0101 = ?, Address0102 = ?, Address0201 = ?" & _
            ", Address0202 = ?, CityPlan = ?, Fire = ?, OtherAddress = ?, LoadWidth = ?, Load" & _
            "Length = ?, SiteArea0101 = ?, SiteArea0102 = ?, SiteArea0103 = ?, SiteArea0104 =" & _
            " ?, SiteArea0201 = ?, SiteArea0202 = ?, SiteArea0203 = ?, SiteArea0204 = ?, Site" & _
            "AreaUse01 = ?, SiteAreaUse02 = ?, SiteAreaUse03 = ?, SiteAreaUse04 = ?, SiteAreaC" & _
            "apacity1 = ?, SiteAreaCapacity2 = ?, SiteAreaCapacity3 = ?, SiteAreaCapacity4 = ?" & _
            ", SiteAreaRatio1 = ?, SiteAreaRatio2 = ?, SiteAreaRatio3 = ?, SiteAreaRatio4 = ?," & _
            " SiteAreaCapacity = ?, SiteAreaRatio = ?, SiteAreaNote = ?, MainUseClass = ?, Mai" & _
            "nUseName = ?, ConstClass = ?, ConstAreaArea1 = ?, ConstAreaArea2 = ?, TotalAreaA" & _
            "ll1 = ?, TotalAreaAll2 = ?, TotalAreaUnder1 = ?, TotalAreaUnder2 = ?, TotalAreaC" & _
            "ommon1 = ?, TotalAreaCommon2 = ?, TotalAreaGarage1 = ?, TotalAreaGarage2 = ?, Tot" & _
            "alAreaResidence1 = ?, TotalAreaResidence2 = ?, BuildingNumb = ?, BuildingOther = " & _
            "?, BuildingHeight1 = ?, BuildingHeight2 = ?, BuildingLayer0101 = ?, BuildingLayer" & _
            "0102 = ?, BuildingLayer0201 = ?, BuildingLayer0202 = ?, BuildingStructure1 = ?, Bu" & _
            "ildingStructure2 = ?, SpecialCase = ?, SpecialCaseClass = ?, Permission = ?, Perm" & _
            "ission2 = ?, StartDateYear = ?, StartDateMonth = ?, StartDateDay = ?, CompletDate" & _
            "Year = ?, CompletDateMonth = ?, CompletDateDay = ?, SpecDate01Num = ?, SpecDate01" & _
            "Year = ?, SpecDate01Month = ?, SpecDate01Day = ?, SpecDate01Name = ?, SpecDate02N" & _
            "um = ?, SpecDate02Year = ?, SpecDate02Month = ?, SpecDate02Day = ?, SpecDate02Nam" & _
            "e = ?, SpecDate03Num = ?, SpecDate03Year = ?, SpecDate03Month = ?, SpecDate03Day " & _
            "= ?, SpecDate03Name = ?, Other = ?, [Note] = ?, Fire4 = ?, Fire4Name = ? WHERE (I" & _
            "D = ?) AND (Address0101 = ? OR ? IS NULL AND Address0101 IS NULL) AND (Address010" & _
            "2 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Address0201 = ? OR ? IS NULL AN" & _
            "D Address0201 IS NULL) AND (Address0202 = ? OR ? IS NULL AND Address0202 IS NULL" & _
            ") AND (BuildingHeight1 = ? OR ? IS NULL AND BuildingHeight1 IS NULL) AND (Buildi" & _
            "ngHeight2 = ? OR ? IS NULL AND BuildingHeight2 IS NULL) AND (BuildingLayer0101 =" & _
            " ? OR ? IS NULL AND BuildingLayer0101 IS NULL) AND (BuildingLayer0102 = ? OR ? IS" & _
            " NULL AND BuildingLayer0102 IS NULL) AND (BuildingLayer0201 = ? OR ? IS NULL AND " & _
            "BuildingLayer0201 IS NULL) AND (BuildingLayer0202 = ? OR ? IS NULL AND BuildingLa" & _
            "yer0202 IS NULL) AND (BuildingNumb = ? OR ? IS NULL AND BuildingNumb IS NULL) AND" & _
            " (BuildingOther = ? OR ? IS NULL AND BuildingOther IS NULL) AND (BuildingStructur" & _
            "e1 = ? OR ? IS NULL AND BuildingStructure1 IS NULL) AND (BuildingStructure2 = ? O" & _
            "R ? IS NULL AND BuildingStructure2 IS NULL) AND (CityPlan = ? OR ? IS NULL AND Ci" & _
            "tyPlan IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NULL) " & _
            "AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (Complet" & _
            "DateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstAreaArea1 = ? OR" & _
            " ? IS NULL AND ConstAreaArea1 IS NULL) AND (ConstAreaArea2 = ? OR ? IS NULL AND C" & _
            "onstAreaArea2 IS NULL) AND (ConstClass = ? OR ? IS NULL AND ConstClass IS NULL) A" & _
            "ND (Fire = ? OR ? IS NULL AND Fire IS NULL) AND (Fire4 = ? OR ? IS NULL AND Fire4" & _
            " IS NULL) AND (Fire4Name = ? OR ? IS NULL AND Fire4Name IS NULL) AND (HousingID =" & _
            " ? OR ? IS NULL AND HousingID IS NULL) AND (LoadLength = ? OR ? IS NULL AND LoadL" & _
            "ength IS NULL) AND (LoadWidth = ? OR ? IS NULL AND LoadWidth IS NULL) AND (MainUs" & _
            "eClass = ? OR ? IS NULL AND MainUseClass IS NULL) AND (MainUseName = ? OR ? IS NU" & _
            "LL AND MainUseName IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND " & _
            "(Other = ? OR ? IS NULL AND Other IS NULL) AND (OtherAddress = ? OR ? IS NULL AND" & _
            " OtherAddress IS NULL) AND (Permission = ? OR ? IS NULL AND Permission IS NULL) A" & _
            "ND (Permission2 = ? OR ? IS NULL AND Permission2 IS NULL) AND (SiteArea0101 = ? O" & _
            "R ? IS NULL AND SiteArea0101 IS NULL) AND (SiteArea0102 = ? OR ? IS NULL AND Site" & _
            "Area0102 IS NULL) AND (SiteArea0103 = ? OR ? IS NULL AND SiteArea0103 IS NULL) A" & _
            "ND (SiteArea0104 = ? OR ? IS NULL AND SiteArea0104 IS NULL) AND (SiteArea0201 = ?" & _
            " OR ? IS NULL AND SiteArea0201 IS NULL) AND (SiteArea0202 = ? OR ? IS NULL AND Si" & _
            "teArea0202 IS NULL) AND (SiteArea0203 = ? OR ? IS NULL AND SiteArea0203 IS NULL) " & _
            "AND (SiteArea0204 = ? OR ? IS NULL AND SiteArea0204 IS NULL) AND (SiteAreaCapacit" & _
            "y = ? OR ? IS NULL AND SiteAreaCapacity IS NULL) AND (SiteAreaCapacity1 = ? OR ? " & _
            "IS NULL AND SiteAreaCapacity1 IS NULL) AND (SiteAreaCapacity2 = ? OR ? IS NULL AN" & _
            "D SiteAreaCapacity2 IS NULL) AND (SiteAreaCapacity3 = ? OR ? IS NULL AND SiteArea" & _
            "Capacity3 IS NULL) AND (SiteAreaCapacity4 = ? OR ? IS NULL AND SiteAreaCapacity4 " & _
            "IS NULL) AND (SiteAreaNote = ? OR ? IS NULL AND SiteAreaNote IS NULL) AND (SiteAr" & _
            "eaRatio = ? OR ? IS NULL AND SiteAreaRatio IS NULL) AND (SiteAreaRatio1 = ? OR ? " & _
            "IS NULL AND SiteAreaRatio1 IS NULL) AND (SiteAreaRatio2 = ? OR ? IS NULL AND SiteA" & _
            "reaRatio2 IS NULL) AND (SiteAreaRatio3 = ? OR ? IS NULL AND SiteAreaRatio3 IS NUL" & _
            "L) AND (SiteAreaRatio4 = ? OR ? IS NULL AND SiteAreaRatio4 IS NULL) AND (SiteAreaU" & _
            "se01 = ? OR ? IS NULL AND SiteAreaUse01 IS NULL) AND (SiteAreaUse02 = ? OR ? IS NU" & _
            "LL AND SiteAreaUse02 IS NULL) AND (SiteAreaUse03 = ? OR ? IS NULL AND SiteAreaUse" & _
            "03 IS NULL) AND (SiteAreaUse04 = ? OR ? IS NULL AND SiteAreaUse04 IS NULL) AND (S" & _
            "pecDate01Day = ? OR ? IS NULL AND SpecDate01Day IS NULL) AND (SpecDate01Month = ?" & _
            " OR ? IS NULL AND SpecDate01Month IS NULL) AND (SpecDate01Name = ? OR ? IS NULL A" & _
            "ND SpecDate01Name IS NULL) AND (SpecDate01Num = ? OR ? IS NULL AND SpecDate01Num " & _
            "IS NULL) AND (SpecDate01Year = ? OR ? IS NULL AND SpecDate01Year IS NULL) AND (Sp" & _
            "ecDate02Day = ? OR ? IS NULL AND SpecDate02Day IS NULL) AND (SpecDate02Month = ? " & _
            "OR ? IS NULL AND SpecDate02Month IS NULL) AND (SpecDate02Name = ? OR ? IS NULL AN" & _
            "D SpecDate02Name IS NULL) AND (SpecDate02Num = ? OR ? IS NULL AND SpecDate02Num I" & _
            "S NULL) AND (SpecDate02Year = ? OR ? IS NULL AND SpecDate02Year IS NULL) AND (Spe" & _
            "cDate03Day = ? OR ? IS NULL AND SpecDate03Day IS NULL) AND (SpecDate03Month = ? O" & _
            "R ? IS NULL AND SpecDate03Month IS NULL) AND (SpecDate03Name = ? OR ? IS NULL AND" & _
            " SpecDate03Name IS NULL) AND (SpecDate03Num = ? OR ? IS NULL AND SpecDate03Num IS" & _
            " NULL) AND (SpecDate03Year = ? OR ? IS NULL AND SpecDate03Year IS NULL) AND (Spec" & _
            "ialCase = ? OR ? IS NULL AND SpecialCase IS NULL) AND (SpecialCaseClass = ? OR ? " & _
            "IS NULL AND SpecialCaseClass IS NULL) AND (StartDateDay = ? OR ? IS NULL AND Start" & _
            "DateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMonth IS NULL)" & _
            " AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL) AND (TotalAreaAll" & _
            "1 = ? OR ? IS NULL AND TotalAreaAll1 IS NULL) AND (TotalAreaAll2 = ? OR ? IS NULL" & _
            " AND TotalAreaAll2 IS NULL) AND (TotalAreaCommon1 = ? OR ? IS NULL AND TotalAreaCo" & _
            "mmon1 IS NULL) AND (TotalAreaCommon2 = ? OR ? IS NULL AND TotalAreaCommon2 IS NUL" & _
            "L) AND (TotalAreaGarage1 = ? OR ? IS NULL AND TotalAreaGarage1 IS NULL) AND (Total" & _
            "AreaGarage2 = ? OR ? IS NULL AND TotalAreaGarage2 IS NULL) AND (TotalAreaResidenc" & _
            "e1 = ? OR ? IS NULL AND TotalAreaResidence1 IS NULL) AND (TotalAreaResidence2 = ?" & _
            " OR ? IS NULL AND TotalAreaResidence2 IS NULL) AND (TotalAreaUnder1 = ? OR ? IS N" & _
            "ULL AND TotalAreaUnder1 IS NULL) AND (TotalAreaUnder2 = ? OR ? IS NULL AND TotalA" & _
            "reaUnder2 IS NULL)"
        OleDbUpdateCommand4.Connection = Me.ocnShinseikun
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, "OtherAddress"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadWidth", System.Data.OleDb.OleDbType.[Single], 0, "LoadWidth"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadLength", System.Data.OleDb.OleDbType.[Single], 0, "LoadLength"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0101", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0101"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0102", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0102"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0103", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0103"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0104", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0104"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0201", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0201"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0202", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0202"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0203", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0203"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0204", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0204"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse01", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse01"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse02", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse02"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse03", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse03"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse04", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse04"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity1"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity3"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity4"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio1"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio3"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio4"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, "SiteAreaNote"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, "MainUseClass"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, "MainUseName"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea1", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea1"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea2", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll1"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder1"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon1"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage1"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence1"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumb"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingOther"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight1", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight1"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight2", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0101"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0102"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0201"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0202"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure1"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCase", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCase"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCaseClass", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCaseClass"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission2", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission2"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Num"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Year"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Month"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Day"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate01Name"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Num"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Year"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Month"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Day"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate02Name"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Num"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Year"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Month"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Day"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate03Name"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire4"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, "Fire4Name"))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure11", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure21", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseName", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region

End Class
