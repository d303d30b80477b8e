Partial Class AppliForm16
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse01", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse01"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse02", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse02"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse03", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse03"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse04", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse04"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, "SiteAreaNote"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, "MainUseClass"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, "MainUseName"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea1", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea2", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumb"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingOther"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight1", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight2", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0101"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0102"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0201"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0202"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCase", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCase"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCaseClass", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCaseClass"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission2", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Num"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Year"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Month"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Day"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate01Name"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Num"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Year"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Month"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Day"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate02Name"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Num"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Year"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Month"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Day"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate03Name"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, "Fire4Name"))
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT ID, HousingID, Address0101, Address0102, Address0201, Address0202, CityP" & _
            "lan, Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102, SiteA" & _
            "rea0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea0204, S" & _
            "iteAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity1, Si" & _
            "teAreaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, SiteAreaR" & _
            "atio2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, SiteArea" & _
            "Note, MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2, Tot" & _
            "alAreaAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommon1, T" & _
            "otalAreaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, TotalA" & _
            "reaResidence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeight2, Bu" & _
            "ildingLayer0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, Buildi" & _
            "ngStructure1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission, Per" & _
            "mission2, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletD" & _
            "ateMonth, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDa" & _
            "te01Day, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDat" & _
            "e02Day, SpecDate02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, SpecDate" & _
            "03Day, SpecDate03Name, Other, [Note], Fire4, Fire4Name FROM Table3 ORDER BY Housi" & _
            "ngID"
        Me.OleDbSelectCommand4.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE Table3 SET HousingID = ?, Address0101 = ?, Address0102 = ?, Address0201 = " & _
            "?, Address0202 = ?, CityPlan = ?, Fire = ?, OtherAddress = ?, LoadWidth = ?, Loa" & _
            "dLength = ?, SiteArea0101 = ?, SiteArea0102 = ?, SiteArea0103 = ?, SiteArea0104 " & _
            "= ?, SiteArea0201 = ?, SiteArea0202 = ?, SiteArea0203 = ?, SiteArea0204 = ?, Sit" & _
            "eAreaUse01 = ?, SiteAreaUse02 = ?, SiteAreaUse03 = ?, SiteAreaUse04 = ?, SiteArea" & _
            "Capacity1 = ?, SiteAreaCapacity2 = ?, SiteAreaCapacity3 = ?, SiteAreaCapacity4 = " & _
            "?, SiteAreaRatio1 = ?, SiteAreaRatio2 = ?, SiteAreaRatio3 = ?, SiteAreaRatio4 = ?" & _
            ", SiteAreaCapacity = ?, SiteAreaRatio = ?, SiteAreaNote = ?, MainUseClass = ?, Ma" & _
            "inUseName = ?, ConstClass = ?, ConstAreaArea1 = ?, ConstAreaArea2 = ?, TotalArea" & _
            "All1 = ?, TotalAreaAll2 = ?, TotalAreaUnder1 = ?, TotalAreaUnder2 = ?, TotalArea" & _
            "Common1 = ?, TotalAreaCommon2 = ?, TotalAreaGarage1 = ?, TotalAreaGarage2 = ?, T" & _
            "otalAreaResidence1 = ?, TotalAreaResidence2 = ?, BuildingNumb = ?, BuildingOther " & _
            "= ?, BuildingHeight1 = ?, BuildingHeight2 = ?, BuildingLayer0101 = ?, BuildingLay" & _
            "er0102 = ?, BuildingLayer0201 = ?, BuildingLayer0202 = ?, BuildingStructure1 = ?," & _
            " BuildingStructure2 = ?, SpecialCase = ?, SpecialCaseClass = ?, Permission = ?, P" & _
            "ermission2 = ?, StartDateYear = ?, StartDateMonth = ?, StartDateDay = ?, CompletD" & _
            "ateYear = ?, CompletDateMonth = ?, CompletDateDay = ?, SpecDate01Num = ?, SpecDat" & _
            "e01Year = ?, SpecDate01Month = ?, SpecDate01Day = ?, SpecDate01Name = ?, SpecDate" & _
            "02Num = ?, SpecDate02Year = ?, SpecDate02Month = ?, SpecDate02Day = ?, SpecDate02" & _
            "Name = ?, SpecDate03Num = ?, SpecDate03Year = ?, SpecDate03Month = ?, SpecDate03D" & _
            "ay = ?, SpecDate03Name = ?, Other = ?, [Note] = ?, Fire4 = ?, Fire4Name = ? WHERE" & _
            " (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address0101 IS NULL) AND (Address" & _
            "0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Address0201 = ? OR ? IS NULL" & _
            " AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS NULL AND Address0202 IS N" & _
            "ULL) AND (BuildingHeight1 = ? OR ? IS NULL AND BuildingHeight1 IS NULL) AND (Bui" & _
            "ldingHeight2 = ? OR ? IS NULL AND BuildingHeight2 IS NULL) AND (BuildingLayer010" & _
            "1 = ? OR ? IS NULL AND BuildingLayer0101 IS NULL) AND (BuildingLayer0102 = ? OR ?" & _
            " IS NULL AND BuildingLayer0102 IS NULL) AND (BuildingLayer0201 = ? OR ? IS NULL A" & _
            "ND BuildingLayer0201 IS NULL) AND (BuildingLayer0202 = ? OR ? IS NULL AND Buildin" & _
            "gLayer0202 IS NULL) AND (BuildingNumb = ? OR ? IS NULL AND BuildingNumb IS NULL)" & _
            " AND (BuildingOther = ? OR ? IS NULL AND BuildingOther IS NULL) AND (BuildingStru" & _
            "cture1 = ? OR ? IS NULL AND BuildingStructure1 IS NULL) AND (BuildingStructure2 =" & _
            " ? OR ? IS NULL AND BuildingStructure2 IS NULL) AND (CityPlan = ? OR ? IS NULL AN" & _
            "D CityPlan IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NU" & _
            "LL) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (Com" & _
            "pletDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstAreaArea1 = " & _
            "? OR ? IS NULL AND ConstAreaArea1 IS NULL) AND (ConstAreaArea2 = ? OR ? IS NULL A" & _
            "ND ConstAreaArea2 IS NULL) AND (ConstClass = ? OR ? IS NULL AND ConstClass IS NUL" & _
            "L) AND (Fire = ? OR ? IS NULL AND Fire IS NULL) AND (Fire4 = ? OR ? IS NULL AND F" & _
            "ire4 IS NULL) AND (Fire4Name = ? OR ? IS NULL AND Fire4Name IS NULL) AND (Housing" & _
            "ID = ? OR ? IS NULL AND HousingID IS NULL) AND (LoadLength = ? OR ? IS NULL AND L" & _
            "oadLength IS NULL) AND (LoadWidth = ? OR ? IS NULL AND LoadWidth IS NULL) AND (Ma" & _
            "inUseClass = ? OR ? IS NULL AND MainUseClass IS NULL) AND (MainUseName = ? OR ? I" & _
            "S NULL AND MainUseName IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL) " & _
            "AND (Other = ? OR ? IS NULL AND Other IS NULL) AND (OtherAddress = ? OR ? IS NULL" & _
            " AND OtherAddress IS NULL) AND (Permission = ? OR ? IS NULL AND Permission IS NUL" & _
            "L) AND (Permission2 = ? OR ? IS NULL AND Permission2 IS NULL) AND (SiteArea0101 =" & _
            " ? OR ? IS NULL AND SiteArea0101 IS NULL) AND (SiteArea0102 = ? OR ? IS NULL AND " & _
            "SiteArea0102 IS NULL) AND (SiteArea0103 = ? OR ? IS NULL AND SiteArea0103 IS NULL" & _
            ") AND (SiteArea0104 = ? OR ? IS NULL AND SiteArea0104 IS NULL) AND (SiteArea0201" & _
            " = ? OR ? IS NULL AND SiteArea0201 IS NULL) AND (SiteArea0202 = ? OR ? IS NULL AN" & _
            "D SiteArea0202 IS NULL) AND (SiteArea0203 = ? OR ? IS NULL AND SiteArea0203 IS NU" & _
            "LL) AND (SiteArea0204 = ? OR ? IS NULL AND SiteArea0204 IS NULL) AND (SiteAreaCap" & _
            "acity = ? OR ? IS NULL AND SiteAreaCapacity IS NULL) AND (SiteAreaCapacity1 = ? O" & _
            "R ? IS NULL AND SiteAreaCapacity1 IS NULL) AND (SiteAreaCapacity2 = ? OR ? IS NUL" & _
            "L AND SiteAreaCapacity2 IS NULL) AND (SiteAreaCapacity3 = ? OR ? IS NULL AND Site" & _
            "AreaCapacity3 IS NULL) AND (SiteAreaCapacity4 = ? OR ? IS NULL AND SiteAreaCapaci" & _
            "ty4 IS NULL) AND (SiteAreaNote = ? OR ? IS NULL AND SiteAreaNote IS NULL) AND (Si" & _
            "teAreaRatio = ? OR ? IS NULL AND SiteAreaRatio IS NULL) AND (SiteAreaRatio1 = ? O" & _
            "R ? IS NULL AND SiteAreaRatio1 IS NULL) AND (SiteAreaRatio2 = ? OR ? IS NULL AND " & _
            "SiteAreaRatio2 IS NULL) AND (SiteAreaRatio3 = ? OR ? IS NULL AND SiteAreaRatio3 IS" & _
            " NULL) AND (SiteAreaRatio4 = ? OR ? IS NULL AND SiteAreaRatio4 IS NULL) AND (SiteA" & _
            "reaUse01 = ? OR ? IS NULL AND SiteAreaUse01 IS NULL) AND (SiteAreaUse02 = ? OR ? " & _
            "IS NULL AND SiteAreaUse02 IS NULL) AND (SiteAreaUse03 = ? OR ? IS NULL AND SiteAre" & _
            "aUse03 IS NULL) AND (SiteAreaUse04 = ? OR ? IS NULL AND SiteAreaUse04 IS NULL) AN" & _
            "D (SpecDate01Day = ? OR ? IS NULL AND SpecDate01Day IS NULL) AND (SpecDate01Month" & _
            " = ? OR ? IS NULL AND SpecDate01Month IS NULL) AND (SpecDate01Name = ? OR ? IS NU" & _
            "LL AND SpecDate01Name IS NULL) AND (SpecDate01Num = ? OR ? IS NULL AND SpecDate01" & _
            "Num IS NULL) AND (SpecDate01Year = ? OR ? IS NULL AND SpecDate01Year IS NULL) AND" & _
            " (SpecDate02Day = ? OR ? IS NULL AND SpecDate02Day IS NULL) AND (SpecDate02Month " & _
            "= ? OR ? IS NULL AND SpecDate02Month IS NULL) AND (SpecDate02Name = ? OR ? IS NUL" & _
            "L AND SpecDate02Name IS NULL) AND (SpecDate02Num = ? OR ? IS NULL AND SpecDate02N" & _
            "um IS NULL) AND (SpecDate02Year = ? OR ? IS NULL AND SpecDate02Year IS NULL) AND " & _
            "(SpecDate03Day = ? OR ? IS NULL AND SpecDate03Day IS NULL) AND (SpecDate03Month =" & _
            " ? OR ? IS NULL AND SpecDate03Month IS NULL) AND (SpecDate03Name = ? OR ? IS NULL" & _
            " AND SpecDate03Name IS NULL) AND (SpecDate03Num = ? OR ? IS NULL AND SpecDate03Nu" & _
            "m IS NULL) AND (SpecDate03Year = ? OR ? IS NULL AND SpecDate03Year IS NULL) AND (" & _
            "SpecialCase = ? OR ? IS NULL AND SpecialCase IS NULL) AND (SpecialCaseClass = ? O" & _
            "R ? IS NULL AND SpecialCaseClass IS NULL) AND (StartDateDay = ? OR ? IS NULL AND " & _
            "StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMonth IS " & _
            "NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL) AND (TotalAr" & _
            "eaAll1 = ? OR ? IS NULL AND TotalAreaAll1 IS NULL) AND (TotalAreaAll2 = ? OR ? IS" & _
            " NULL AND TotalAreaAll2 IS NULL) AND (TotalAreaCommon1 = ? OR ? IS NULL AND Total" & _
            "AreaCommon1 IS NULL) AND (TotalAreaCommon2 = ? OR ? IS NULL AND TotalAreaCommon2" & _
            " IS NULL) AND (TotalAreaGarage1 = ? OR ? IS NULL AND TotalAreaGarage1 IS NULL) AN" & _
            "D (TotalAreaGarage2 = ? OR ? IS NULL AND TotalAreaGarage2 IS NULL) AND (TotalArea" & _
            "Residence1 = ? OR ? IS NULL AND TotalAreaResidence1 IS NULL) AND (TotalAreaResiden" & _
            "ce2 = ? OR ? IS NULL AND TotalAreaResidence2 IS NULL) AND (TotalAreaUnder1 = ? OR" & _
            " ? IS NULL AND TotalAreaUnder1 IS NULL) AND (TotalAreaUnder2 = ? OR ? IS NULL AND " & _
            "TotalAreaUnder2 IS NULL)"
        Me.OleDbUpdateCommand4.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, "OtherAddress"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadWidth", System.Data.OleDb.OleDbType.[Single], 0, "LoadWidth"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadLength", System.Data.OleDb.OleDbType.[Single], 0, "LoadLength"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0101", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0101"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0102", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0102"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0103", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0103"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0104", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0104"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0201", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0201"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0202", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0202"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0203", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0203"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0204", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0204"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse01", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse01"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse02", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse02"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse03", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse03"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse04", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse04"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, "SiteAreaNote"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, "MainUseClass"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, "MainUseName"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea1", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea2", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumb"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingOther"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight1", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight2", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0101"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0102"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0201"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingLayer0202"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, "BuildingStructure2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCase", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCase"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecialCaseClass", System.Data.OleDb.OleDbType.SmallInt, 0, "SpecialCaseClass"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Permission2", System.Data.OleDb.OleDbType.VarWChar, 80, "Permission2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Num"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Year"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Month"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Day"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate01Name"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Num"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Year"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Month"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Day"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate02Name"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Num"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Year"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Month"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate03Day"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate03Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate03Name"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, "Fire4Name"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure11", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure2", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure21", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CityPlan1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CityPlan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAreaArea21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAreaArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire4Name1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadLength1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadLength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LoadWidth1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LoadWidth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseName1", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission2", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Permission21", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Permission2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0101", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01011", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0102", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0103", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0104", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea01041", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0201", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02011", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0202", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0203", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea0204", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteArea02041", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteArea0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity12", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaCapacity2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaCapacity2", System.Data.DataRowVersion.Original, Nothing))

    End Sub

End Class
