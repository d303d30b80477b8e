Partial Public Class AppliForm20
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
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
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO Table3(HousingID, Address0101, Address0102, Address0201, Address0202, " & _
            "CityPlan, Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102, " & _
            "SiteArea0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea02" & _
            "04, SiteAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity" & _
            "1, SiteAreaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, Site" & _
            "AreaRatio2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, Sit" & _
            "eAreaNote, MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea" & _
            "2, TotalAreaAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaComm" & _
            "on1, TotalAreaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, " & _
            "TotalAreaResidence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeigh" & _
            "t2, BuildingLayer0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, " & _
            "BuildingStructure1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission" & _
            ", Permission2, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, Com" & _
            "pletDateMonth, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, S" & _
            "pecDate01Day, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, Sp" & _
            "ecDate02Day, SpecDate02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, Spe" & _
            "cDate03Day, SpecDate03Name, Other, [Note], Fire4, Fire4Name) VALUES (" & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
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
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity3"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity4"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio3"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio4"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, "SiteAreaNote"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, "MainUseClass"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, "MainUseName"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea1", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea2", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumb"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingOther"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight1", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight2", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight2"))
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
            "a0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea0204, Sit" & _
            "eAreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity1, SiteA" & _
            "reaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, SiteAreaRatio" & _
            "2, SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, SiteAreaNote," & _
            " MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2, TotalAre" & _
            "aAll1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommon1, TotalA" & _
            "reaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, TotalAreaRe" & _
            "sidence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeight2, Buildin" & _
            "gLayer0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, BuildingStru" & _
            "cture1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission, Permission" & _
            "2, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth" & _
            ", CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01Day, " & _
            "SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day, S" & _
            "pecDate02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, SpecDate03Day, Sp" & _
            "ecDate03Name, Other, [Note], Fire4, Fire4Name FROM Table3 ORDER BY HousingID"
        Me.OleDbSelectCommand3.Connection = Me.ocnShinseikun

        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE Table3 SET HousingID = ?, Address0101 = ?, Address0102 = ?, Address0201 = ?" & _
            ", Address0202 = ?, CityPlan = ?, Fire = ?, OtherAddress = ?, LoadWidth = ?, Load" & _
            "Length = ?, SiteArea0101 = ?, SiteArea0102 = ?, SiteArea0103 = ?, SiteArea0104 =" & _
            " ?, SiteArea0201 = ?, SiteArea0202 = ?, SiteArea0203 = ?, SiteArea0204 = ?, Site" & _
            "AreaUse01 = ?, SiteAreaUse02 = ?, SiteAreaUse03 = ?, SiteAreaUse04 = ?, SiteAreaC" & _
            "apacity1 = ?, SiteAreaCapacity2 = ?, SiteAreaCapacity3 = ?, SiteAreaCapacity4 = ?" & _
            ", SiteAreaRatio1 = ?, SiteAreaRatio2 = ?, SiteAreaRatio3 = ?, SiteAreaRatio4 = ?," & _
            " SiteAreaCapacity = ?, SiteAreaRatio = ?, SiteAreaNote = ?, MainUseClass = ?, Mai" & _
            "nUseName = ?, ConstClass = ?, ConstAreaArea1 = ?, ConstAreaArea2 = ?, TotalAreaA" & _
            "ll1 = ?, TotalAreaAll2 = ?, TotalAreaUnder1 = ?, TotalAreaUnder2 = ?, TotalAreaCo" & _
            "mmon1 = ?, TotalAreaCommon2 = ?, TotalAreaGarage1 = ?, TotalAreaGarage2 = ?, Tota" & _
            "lAreaResidence1 = ?, TotalAreaResidence2 = ?, BuildingNumb = ?, BuildingOther = ?" & _
            ", BuildingHeight1 = ?, BuildingHeight2 = ?, BuildingLayer0101 = ?, BuildingLayer0" & _
            "102 = ?, BuildingLayer0201 = ?, BuildingLayer0202 = ?, BuildingStructure1 = ?, Bu" & _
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
            ") AND (BuildingHeight1 = ? OR ? IS NULL AND BuildingHeight1 IS NULL) AND (Buildin" & _
            "gHeight2 = ? OR ? IS NULL AND BuildingHeight2 IS NULL) AND (BuildingLayer0101 = ?" & _
            " OR ? IS NULL AND BuildingLayer0101 IS NULL) AND (BuildingLayer0102 = ? OR ? IS N" & _
            "ULL AND BuildingLayer0102 IS NULL) AND (BuildingLayer0201 = ? OR ? IS NULL AND Bu" & _
            "ildingLayer0201 IS NULL) AND (BuildingLayer0202 = ? OR ? IS NULL AND BuildingLaye" & _
            "r0202 IS NULL) AND (BuildingNumb = ? OR ? IS NULL AND BuildingNumb IS NULL) AND (" & _
            "BuildingOther = ? OR ? IS NULL AND BuildingOther IS NULL) AND (BuildingStructure1" & _
            " = ? OR ? IS NULL AND BuildingStructure1 IS NULL) AND (BuildingStructure2 = ? OR " & _
            "? IS NULL AND BuildingStructure2 IS NULL) AND (CityPlan = ? OR ? IS NULL AND City" & _
            "Plan IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NULL) AN" & _
            "D (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (CompletDa" & _
            "teYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstAreaArea1 = ? OR ?" & _
            " IS NULL AND ConstAreaArea1 IS NULL) AND (ConstAreaArea2 = ? OR ? IS NULL AND Con" & _
            "stAreaArea2 IS NULL) AND (ConstClass = ? OR ? IS NULL AND ConstClass IS NULL) AND" & _
            " (Fire = ? OR ? IS NULL AND Fire IS NULL) AND (Fire4 = ? OR ? IS NULL AND Fire4 I" & _
            "S NULL) AND (Fire4Name = ? OR ? IS NULL AND Fire4Name IS NULL) AND (HousingID = ?" & _
            " OR ? IS NULL AND HousingID IS NULL) AND (LoadLength = ? OR ? IS NULL AND LoadLen" & _
            "gth IS NULL) AND (LoadWidth = ? OR ? IS NULL AND LoadWidth IS NULL) AND (MainUseC" & _
            "lass = ? OR ? IS NULL AND MainUseClass IS NULL) AND (MainUseName = ? OR ? IS NULL" & _
            " AND MainUseName IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND (O" & _
            "ther = ? OR ? IS NULL AND Other IS NULL) AND (OtherAddress = ? OR ? IS NULL AND O" & _
            "therAddress IS NULL) AND (Permission = ? OR ? IS NULL AND Permission IS NULL) AND" & _
            " (Permission2 = ? OR ? IS NULL AND Permission2 IS NULL) AND (SiteArea0101 = ? OR " & _
            "? IS NULL AND SiteArea0101 IS NULL) AND (SiteArea0102 = ? OR ? IS NULL AND SiteAr" & _
            "ea0102 IS NULL) AND (SiteArea0103 = ? OR ? IS NULL AND SiteArea0103 IS NULL) AND " & _
            "(SiteArea0104 = ? OR ? IS NULL AND SiteArea0104 IS NULL) AND (SiteArea0201 = ? OR" & _
            " ? IS NULL AND SiteArea0201 IS NULL) AND (SiteArea0202 = ? OR ? IS NULL AND SiteA" & _
            "rea0202 IS NULL) AND (SiteArea0203 = ? OR ? IS NULL AND SiteArea0203 IS NULL) AND" & _
            " (SiteArea0204 = ? OR ? IS NULL AND SiteArea0204 IS NULL) AND (SiteAreaCapacity =" & _
            " ? OR ? IS NULL AND SiteAreaCapacity IS NULL) AND (SiteAreaCapacity1 = ? OR ? IS " & _
            "NULL AND SiteAreaCapacity1 IS NULL) AND (SiteAreaCapacity2 = ? OR ? IS NULL AND S" & _
            "iteAreaCapacity2 IS NULL) AND (SiteAreaCapacity3 = ? OR ? IS NULL AND SiteAreaCap" & _
            "acity3 IS NULL) AND (SiteAreaCapacity4 = ? OR ? IS NULL AND SiteAreaCapacity4 IS " & _
            "NULL) AND (SiteAreaNote = ? OR ? IS NULL AND SiteAreaNote IS NULL) AND (SiteAreaR" & _
            "atio = ? OR ? IS NULL AND SiteAreaRatio IS NULL) AND (SiteAreaRatio1 = ? OR ? IS " & _
            "NULL AND SiteAreaRatio1 IS NULL) AND (SiteAreaRatio2 = ? OR ? IS NULL AND SiteAre" & _
            "aRatio2 IS NULL) AND (SiteAreaRatio3 = ? OR ? IS NULL AND SiteAreaRatio3 IS NULL)" & _
            " AND (SiteAreaRatio4 = ? OR ? IS NULL AND SiteAreaRatio4 IS NULL) AND (SiteAreaUs" & _
            "e01 = ? OR ? IS NULL AND SiteAreaUse01 IS NULL) AND (SiteAreaUse02 = ? OR ? IS NU" & _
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
            "IS NULL AND SpecialCaseClass IS NULL) AND (StartDateDay = ? OR ? IS NULL AND Star" & _
            "tDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMonth IS NULL" & _
            ") AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL) AND (TotalAreaAl" & _
            "l1 = ? OR ? IS NULL AND TotalAreaAll1 IS NULL) AND (TotalAreaAll2 = ? OR ? IS NUL" & _
            "L AND TotalAreaAll2 IS NULL) AND (TotalAreaCommon1 = ? OR ? IS NULL AND TotalArea" & _
            "Common1 IS NULL) AND (TotalAreaCommon2 = ? OR ? IS NULL AND TotalAreaCommon2 IS N" & _
            "ULL) AND (TotalAreaGarage1 = ? OR ? IS NULL AND TotalAreaGarage1 IS NULL) AND (To" & _
            "talAreaGarage2 = ? OR ? IS NULL AND TotalAreaGarage2 IS NULL) AND (TotalAreaResid" & _
            "ence1 = ? OR ? IS NULL AND TotalAreaResidence1 IS NULL) AND (TotalAreaResidence2 " & _
            "= ? OR ? IS NULL AND TotalAreaResidence2 IS NULL) AND (TotalAreaUnder1 = ? OR ? " & _
            "IS NULL AND TotalAreaUnder1 IS NULL) AND (TotalAreaUnder2 = ? OR ? IS NULL AND To" & _
            "talAreaUnder2 IS NULL)"
        Me.OleDbUpdateCommand3.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CityPlan", System.Data.OleDb.OleDbType.SmallInt, 0, "CityPlan"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire", System.Data.OleDb.OleDbType.SmallInt, 0, "Fire"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, "OtherAddress"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadWidth", System.Data.OleDb.OleDbType.[Single], 0, "LoadWidth"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("LoadLength", System.Data.OleDb.OleDbType.[Single], 0, "LoadLength"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0101", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0101"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0102", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0102"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0103", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0103"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0104", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0104"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0201", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0201"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0202", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0202"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0203", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0203"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteArea0204", System.Data.OleDb.OleDbType.[Single], 0, "SiteArea0204"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse01", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse01"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse02", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse02"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse03", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse03"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse04", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse04"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity3"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity4"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio1", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio2", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio3", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio3"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio4", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio4"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaCapacity", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaCapacity"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaRatio", System.Data.OleDb.OleDbType.[Single], 0, "SiteAreaRatio"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaNote", System.Data.OleDb.OleDbType.VarWChar, 80, "SiteAreaNote"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass", System.Data.OleDb.OleDbType.VarWChar, 10, "MainUseClass"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseName", System.Data.OleDb.OleDbType.VarWChar, 38, "MainUseName"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea1", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAreaArea2", System.Data.OleDb.OleDbType.[Single], 0, "ConstAreaArea2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaAll2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaAll2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaUnder2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaUnder2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaCommon2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaCommon2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaGarage2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaGarage2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence1", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotalAreaResidence2", System.Data.OleDb.OleDbType.[Single], 0, "TotalAreaResidence2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumb"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingOther"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight1", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingHeight2", System.Data.OleDb.OleDbType.[Single], 0, "BuildingHeight2"))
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

    End Sub

End Class
