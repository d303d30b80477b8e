Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Month", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Month1", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Name", System.Data.OleDb.OleDbType.[VarWChar], 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Name1", System.Data.OleDb.OleDbType.[VarWChar], 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Num", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Num1", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Year", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Year1", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Day", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Day1", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Month", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Month1", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Name", System.Data.OleDb.OleDbType.[VarWChar], 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Name1", System.Data.OleDb.OleDbType.[VarWChar], 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Num", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Num1", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Year", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate03Year1", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate03Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecialCase", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecialCase", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecialCase1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecialCase", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecialCaseClass", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecialCaseClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecialCaseClass1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecialCaseClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.[VarWChar], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaAll21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaAll2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaCommon21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaCommon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaGarage21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaGarage2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaResidence21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaResidence2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotalAreaUnder21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotalAreaUnder2", System.Data.DataRowVersion.Original, Nothing))

        Me.odaShinseikun5.DeleteCommand = Me.OleDbDeleteCommand6
        Me.odaShinseikun5.InsertCommand = Me.OleDbInsertCommand6
        Me.odaShinseikun5.SelectCommand = Me.OleDbSelectCommand6
        Me.odaShinseikun5.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table5", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Numb", "Numb"), New System.Data.Common.DataColumnMapping("Floor", "Floor"), New System.Data.Common.DataColumnMapping("Diameter", "Diameter"), New System.Data.Common.DataColumnMapping("Vdistance", "Vdistance"), New System.Data.Common.DataColumnMapping("FloorHeight", "FloorHeight"), New System.Data.Common.DataColumnMapping("CeilingHeight", "CeilingHeight"), New System.Data.Common.DataColumnMapping("UseClass1", "UseClass1"), New System.Data.Common.DataColumnMapping("UseName1", "UseName1"), New System.Data.Common.DataColumnMapping("UseArea1", "UseArea1"), New System.Data.Common.DataColumnMapping("UseClass2", "UseClass2"), New System.Data.Common.DataColumnMapping("UseName2", "UseName2"), New System.Data.Common.DataColumnMapping("UseArea2", "UseArea2"), New System.Data.Common.DataColumnMapping("UseClass3", "UseClass3"), New System.Data.Common.DataColumnMapping("UseName3", "UseName3"), New System.Data.Common.DataColumnMapping("UseArea3", "UseArea3"), New System.Data.Common.DataColumnMapping("UseClass4", "UseClass4"), New System.Data.Common.DataColumnMapping("UseName4", "UseName4"), New System.Data.Common.DataColumnMapping("UseArea4", "UseArea4"), New System.Data.Common.DataColumnMapping("UseClass5", "UseClass5"), New System.Data.Common.DataColumnMapping("UseName5", "UseName5"), New System.Data.Common.DataColumnMapping("UseArea5", "UseArea5"), New System.Data.Common.DataColumnMapping("UseClass6", "UseClass6"), New System.Data.Common.DataColumnMapping("UseName6", "UseName6"), New System.Data.Common.DataColumnMapping("UseArea6", "UseArea6"), New System.Data.Common.DataColumnMapping("Other", "Other"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun5.UpdateCommand = Me.OleDbUpdateCommand6
        '
        'OleDbDeleteCommand6
        '
        Me.OleDbDeleteCommand6.CommandText = "DELETE FROM Table5 WHERE (ID = ?) AND (CeilingHeight = ? OR ? IS NULL AND Ceiling" & _
        "Height IS NULL) AND (Diameter = ? OR ? IS NULL AND Diameter IS NULL) AND (Floor" & _
        " = ? OR ? IS NULL AND Floor IS NULL) AND (FloorHeight = ? OR ? IS NULL AND Floor" & _
        "Height IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND ([Not" & _
        "e] = ? OR ? IS NULL AND [Note] IS NULL) AND (Numb = ? OR ? IS NULL AND Numb IS N" & _
        "ULL) AND (Other = ? OR ? IS NULL AND Other IS NULL) AND (UseArea1 = ? OR ? IS NU" & _
        "LL AND UseArea1 IS NULL) AND (UseArea2 = ? OR ? IS NULL AND UseArea2 IS NULL) AN" & _
        "D (UseArea3 = ? OR ? IS NULL AND UseArea3 IS NULL) AND (UseArea4 = ? OR ? IS NUL" & _
        "L AND UseArea4 IS NULL) AND (UseArea5 = ? OR ? IS NULL AND UseArea5 IS NULL) AND" & _
        " (UseArea6 = ? OR ? IS NULL AND UseArea6 IS NULL) AND (UseClass1 = ? OR ? IS NUL" & _
        "L AND UseClass1 IS NULL) AND (UseClass2 = ? OR ? IS NULL AND UseClass2 IS NULL) " & _
        "AND (UseClass3 = ? OR ? IS NULL AND UseClass3 IS NULL) AND (UseClass4 = ? OR ? I" & _
        "S NULL AND UseClass4 IS NULL) AND (UseClass5 = ? OR ? IS NULL AND UseClass5 IS N" & _
        "ULL) AND (UseClass6 = ? OR ? IS NULL AND UseClass6 IS NULL) AND (UseName1 = ? OR" & _
        " ? IS NULL AND UseName1 IS NULL) AND (UseName2 = ? OR ? IS NULL AND UseName2 IS " & _
        "NULL) AND (UseName3 = ? OR ? IS NULL AND UseName3 IS NULL) AND (UseName4 = ? OR " & _
        "? IS NULL AND UseName4 IS NULL) AND (UseName5 = ? OR ? IS NULL AND UseName5 IS N" & _
        "ULL) AND (UseName6 = ? OR ? IS NULL AND UseName6 IS NULL) AND (Vdistance = ? OR " & _
        "? IS NULL AND Vdistance IS NULL)"
        Me.OleDbDeleteCommand6.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CeilingHeight", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CeilingHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CeilingHeight1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CeilingHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diameter", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Diameter", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diameter1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Diameter", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Floor", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Floor", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Floor1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Floor", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorHeight", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorHeight1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.[VarWChar], 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.[VarWChar], 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numb", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numb1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other", System.Data.OleDb.OleDbType.[VarWChar], 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other1", System.Data.OleDb.OleDbType.[VarWChar], 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass1", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass11", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass2", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass21", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass3", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass31", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass4", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass41", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass5", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass51", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass6", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass61", System.Data.OleDb.OleDbType.[VarWChar], 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName1", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName11", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName2", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName21", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName3", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName31", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName4", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName41", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName5", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName51", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName6", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName61", System.Data.OleDb.OleDbType.[VarWChar], 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Vdistance", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Vdistance", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Vdistance1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Vdistance", System.Data.DataRowVersion.Original, Nothing))

        '
        'OleDbInsertCommand6
        '
        Me.OleDbInsertCommand6.CommandText = "INSERT INTO Table5(HousingID, Numb, Floor, Diameter, Vdistance, FloorHeight, Ceil" & _
        "ingHeight, UseClass1, UseName1, UseArea1, UseClass2, UseName2, UseArea2, UseClas" & _
        "s3, UseName3, UseArea3, UseClass4, UseName4, UseArea4, UseClass5, UseName5, UseA" & _
        "rea5, UseClass6, UseName6, UseArea6, Other, [Note]) VALUES (?, ?, ?, ?, ?, ?, ?," & _
        " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand6.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numb", System.Data.OleDb.OleDbType.[SmallInt], 0, "Numb"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Floor", System.Data.OleDb.OleDbType.[SmallInt], 0, "Floor"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Diameter", System.Data.OleDb.OleDbType.[Double], 0, "Diameter"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Vdistance", System.Data.OleDb.OleDbType.[Double], 0, "Vdistance"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorHeight", System.Data.OleDb.OleDbType.[Double], 0, "FloorHeight"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("CeilingHeight", System.Data.OleDb.OleDbType.[Double], 0, "CeilingHeight"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass1", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass1"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName1", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName1"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea1", System.Data.OleDb.OleDbType.[Double], 0, "UseArea1"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass2", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass2"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName2", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName2"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea2", System.Data.OleDb.OleDbType.[Double], 0, "UseArea2"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass3", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass3"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName3", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName3"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea3", System.Data.OleDb.OleDbType.[Double], 0, "UseArea3"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass4", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass4"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName4", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName4"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea4", System.Data.OleDb.OleDbType.[Double], 0, "UseArea4"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass5", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass5"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName5", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName5"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea5", System.Data.OleDb.OleDbType.[Double], 0, "UseArea5"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass6", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass6"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName6", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName6"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea6", System.Data.OleDb.OleDbType.[Double], 0, "UseArea6"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.[VarWChar], 80, "Other"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.[VarWChar], 80, "Note"))
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT ID, HousingID, Numb, Floor, Diameter, Vdistance, FloorHeight, CeilingHeigh" & _
        "t, UseClass1, UseName1, UseArea1, UseClass2, UseName2, UseArea2, UseClass3, UseN" & _
        "ame3, UseArea3, UseClass4, UseName4, UseArea4, UseClass5, UseName5, UseArea5, Us" & _
        "eClass6, UseName6, UseArea6, Other, [Note] FROM Table5 ORDER BY HousingID, Numb," & _
        " Floor"
        Me.OleDbSelectCommand6.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand6
        '
        Me.OleDbUpdateCommand6.CommandText = "UPDATE Table5 SET HousingID = ?, Numb = ?, Floor = ?, Diameter = ?, Vdistance = ?" & _
        ", FloorHeight = ?, CeilingHeight = ?, UseClass1 = ?, UseName1 = ?, UseArea1 = ?," & _
        " UseClass2 = ?, UseName2 = ?, UseArea2 = ?, UseClass3 = ?, UseName3 = ?, UseAre" & _
        "a3 = ?, UseClass4 = ?, UseName4 = ?, UseArea4 = ?, UseClass5 = ?, UseName5 = ?," & _
        " UseArea5 = ?, UseClass6 = ?, UseName6 = ?, UseArea6 = ?, Other = ?, [Note] = ? " & _
        "WHERE (ID = ?) AND (CeilingHeight = ? OR ? IS NULL AND CeilingHeight IS NULL) AN" & _
        "D (Diameter = ? OR ? IS NULL AND Diameter IS NULL) AND (Floor = ? OR ? IS NULL A" & _
        "ND Floor IS NULL) AND (FloorHeight = ? OR ? IS NULL AND FloorHeight IS NULL) AND" & _
        " (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND ([Note] = ? OR ? IS NULL" & _
        " AND [Note] IS NULL) AND (Numb = ? OR ? IS NULL AND Numb IS NULL) AND (Other = ?" & _
        " OR ? IS NULL AND Other IS NULL) AND (UseArea1 = ? OR ? IS NULL AND UseArea1 IS " & _
        "NULL) AND (UseArea2 = ? OR ? IS NULL AND UseArea2 IS NULL) AND (UseArea3 = ? OR" & _
        " ? IS NULL AND UseArea3 IS NULL) AND (UseArea4 = ? OR ? IS NULL AND UseArea4 IS " & _
        "NULL) AND (UseArea5 = ? OR ? IS NULL AND UseArea5 IS NULL) AND (UseArea6 = ? OR" & _
        " ? IS NULL AND UseArea6 IS NULL) AND (UseClass1 = ? OR ? IS NULL AND UseClass1 I" & _
        "S NULL) AND (UseClass2 = ? OR ? IS NULL AND UseClass2 IS NULL) AND (UseClass3 = " & _
        "? OR ? IS NULL AND UseClass3 IS NULL) AND (UseClass4 = ? OR ? IS NULL AND UseCla" & _
        "ss4 IS NULL) AND (UseClass5 = ? OR ? IS NULL AND UseClass5 IS NULL) AND (UseClas" & _
        "s6 = ? OR ? IS NULL AND UseClass6 IS NULL) AND (UseName1 = ? OR ? IS NULL AND Us" & _
        "eName1 IS NULL) AND (UseName2 = ? OR ? IS NULL AND UseName2 IS NULL) AND (UseNam" & _
        "e3 = ? OR ? IS NULL AND UseName3 IS NULL) AND (UseName4 = ? OR ? IS NULL AND Use" & _
        "Name4 IS NULL) AND (UseName5 = ? OR ? IS NULL AND UseName5 IS NULL) AND (UseName" & _
        "6 = ? OR ? IS NULL AND UseName6 IS NULL) AND (Vdistance = ? OR ? IS NULL AND Vdi" & _
        "stance IS NULL)"
        Me.OleDbUpdateCommand6.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numb", System.Data.OleDb.OleDbType.[SmallInt], 0, "Numb"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Floor", System.Data.OleDb.OleDbType.[SmallInt], 0, "Floor"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Diameter", System.Data.OleDb.OleDbType.[Double], 0, "Diameter"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Vdistance", System.Data.OleDb.OleDbType.[Double], 0, "Vdistance"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorHeight", System.Data.OleDb.OleDbType.[Double], 0, "FloorHeight"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("CeilingHeight", System.Data.OleDb.OleDbType.[Double], 0, "CeilingHeight"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass1", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass1"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName1", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName1"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea1", System.Data.OleDb.OleDbType.[Double], 0, "UseArea1"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass2", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass2"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName2", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName2"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea2", System.Data.OleDb.OleDbType.[Double], 0, "UseArea2"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass3", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass3"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName3", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName3"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea3", System.Data.OleDb.OleDbType.[Double], 0, "UseArea3"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass4", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass4"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName4", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName4"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea4", System.Data.OleDb.OleDbType.[Double], 0, "UseArea4"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass5", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass5"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName5", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName5"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea5", System.Data.OleDb.OleDbType.[Double], 0, "UseArea5"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass6", System.Data.OleDb.OleDbType.[VarWChar], 10, "UseClass6"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName6", System.Data.OleDb.OleDbType.[VarWChar], 38, "UseName6"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea6", System.Data.OleDb.OleDbType.[Double], 0, "UseArea6"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.[VarWChar], 80, "Other"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.[VarWChar], 80, "Note"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CeilingHeight", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CeilingHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CeilingHeight1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CeilingHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diameter", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Diameter", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diameter1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Diameter", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Floor", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Floor", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Floor1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Floor", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorHeight", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorHeight1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.[VarWChar], 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.[VarWChar], 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numb", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numb1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numb", System.Data.DataRowVersion.Original, Nothing))

    End Sub
End Class
