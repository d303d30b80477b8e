Imports C1.Win.C1FlexGrid

Partial Public Class DeleteDB
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナにより生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'OleDbDeleteCommand6
        '
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName51", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName6", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName61", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Vdistance", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Vdistance", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Vdistance1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Vdistance", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand6
        '
        Me.OleDbInsertCommand6.CommandText = "INSERT INTO Table5(HousingID, Numb, Floor, Diameter, Vdistance, FloorHeight, Cei" & _
            "lingHeight, UseClass1, UseName1, UseArea1, UseClass2, UseName2, UseArea2, UseCla" & _
            "ss3, UseName3, UseArea3, UseClass4, UseName4, UseArea4, UseClass5, UseName5, Use" & _
            "Area5, UseClass6, UseName6, UseArea6, Other, [Note]) VALUES (?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand6.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numb", System.Data.OleDb.OleDbType.SmallInt, 0, "Numb"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Floor", System.Data.OleDb.OleDbType.SmallInt, 0, "Floor"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Diameter", System.Data.OleDb.OleDbType.[Single], 0, "Diameter"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Vdistance", System.Data.OleDb.OleDbType.[Single], 0, "Vdistance"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorHeight", System.Data.OleDb.OleDbType.[Single], 0, "FloorHeight"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("CeilingHeight", System.Data.OleDb.OleDbType.[Single], 0, "CeilingHeight"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass1"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName1", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName1"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea1", System.Data.OleDb.OleDbType.[Single], 0, "UseArea1"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass2", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass2"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName2", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName2"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea2", System.Data.OleDb.OleDbType.[Single], 0, "UseArea2"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass3", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass3"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName3", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName3"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea3", System.Data.OleDb.OleDbType.[Single], 0, "UseArea3"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass4", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass4"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName4", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName4"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea4", System.Data.OleDb.OleDbType.[Single], 0, "UseArea4"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass5", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass5"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName5", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName5"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea5", System.Data.OleDb.OleDbType.[Single], 0, "UseArea5"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass6", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass6"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName6", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName6"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea6", System.Data.OleDb.OleDbType.[Single], 0, "UseArea6"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT ID, HousingID, Numb, Floor, Diameter, Vdistance, FloorHeight, CeilingHeigh" & _
            "t, UseClass1, UseName1, UseArea1, UseClass2, UseName2, UseArea2, UseClass3, UseN" & _
            "ame3, UseArea3, UseClass4, UseName4, UseArea4, UseClass5, UseName5, UseArea5, Us" & _
            "eClass6, UseName6, UseArea6, Other, [Note] FROM Table5 ORDER BY HousingID, Numb" & _
            ", Floor"
        Me.OleDbSelectCommand6.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand6
        '
        Me.OleDbUpdateCommand6.CommandText = "UPDATE Table5 SET HousingID = ?, Numb = ?, Floor = ?, Diameter = ?, Vdistance = " & _
            "?, FloorHeight = ?, CeilingHeight = ?, UseClass1 = ?, UseName1 = ?, UseArea1 = ?" & _
            ", UseClass2 = ?, UseName2 = ?, UseArea2 = ?, UseClass3 = ?, UseName3 = ?, UseAre" & _
            "a3 = ?, UseClass4 = ?, UseName4 = ?, UseArea4 = ?, UseClass5 = ?, UseName5 = ?, " & _
            "UseArea5 = ?, UseClass6 = ?, UseName6 = ?, UseArea6 = ?, Other = ?, [Note] = ? W" & _
            "HERE (ID = ?) AND (CeilingHeight = ? OR ? IS NULL AND CeilingHeight IS NULL) AND" & _
            " (Diameter = ? OR ? IS NULL AND Diameter IS NULL) AND (Floor = ? OR ? IS NULL AN" & _
            "D Floor IS NULL) AND (FloorHeight = ? OR ? IS NULL AND FloorHeight IS NULL) AND " & _
            "(HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND ([Note] = ? OR ? IS NULL " & _
            "AND [Note] IS NULL) AND (Numb = ? OR ? IS NULL AND Numb IS NULL) AND (Other = ? " & _
            "OR ? IS NULL AND Other IS NULL) AND (UseArea1 = ? OR ? IS NULL AND UseArea1 IS " & _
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
            "Name4 IS NULL) AND (UseName5 = ? OR ? IS NULL AND UseName5 IS NULL) AND (UseName6" & _
            " = ? OR ? IS NULL AND UseName6 IS NULL) AND (Vdistance = ? OR ? IS NULL AND Vdis" & _
            "tance IS NULL)"
        Me.OleDbUpdateCommand6.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numb", System.Data.OleDb.OleDbType.SmallInt, 0, "Numb"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Floor", System.Data.OleDb.OleDbType.SmallInt, 0, "Floor"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Diameter", System.Data.OleDb.OleDbType.[Single], 0, "Diameter"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Vdistance", System.Data.OleDb.OleDbType.[Single], 0, "Vdistance"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorHeight", System.Data.OleDb.OleDbType.[Single], 0, "FloorHeight"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("CeilingHeight", System.Data.OleDb.OleDbType.[Single], 0, "CeilingHeight"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass1"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName1", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName1"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea1", System.Data.OleDb.OleDbType.[Single], 0, "UseArea1"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass2", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass2"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName2", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName2"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea2", System.Data.OleDb.OleDbType.[Single], 0, "UseArea2"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass3", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass3"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName3", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName3"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea3", System.Data.OleDb.OleDbType.[Single], 0, "UseArea3"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass4", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass4"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName4", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName4"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea4", System.Data.OleDb.OleDbType.[Single], 0, "UseArea4"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass5", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass5"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName5", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName5"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea5", System.Data.OleDb.OleDbType.[Single], 0, "UseArea5"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseClass6", System.Data.OleDb.OleDbType.VarWChar, 10, "UseClass6"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseName6", System.Data.OleDb.OleDbType.VarWChar, 38, "UseName6"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea6", System.Data.OleDb.OleDbType.[Single], 0, "UseArea6"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 80, "Other"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CeilingHeight", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CeilingHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CeilingHeight1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CeilingHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diameter", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Diameter", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diameter1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Diameter", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Floor", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Floor", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Floor1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Floor", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorHeight", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorHeight1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numb", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numb1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Other1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Other", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea4", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea41", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea5", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea51", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea6", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea61", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass3", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass31", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass4", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass41", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass5", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass51", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass6", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseClass61", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseClass6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName1", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName11", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName2", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName21", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName3", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName31", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName4", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName41", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName5", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName51", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName6", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseName61", System.Data.OleDb.OleDbType.VarWChar, 38, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseName6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Vdistance", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Vdistance", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Vdistance1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Vdistance", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun4
        '
        Me.odaShinseikun4.DeleteCommand = Me.OleDbDeleteCommand5
        Me.odaShinseikun4.InsertCommand = Me.OleDbInsertCommand5
        Me.odaShinseikun4.SelectCommand = Me.OleDbSelectCommand5
        Me.odaShinseikun4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table4", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Number", "Number"), New System.Data.Common.DataColumnMapping("UseClass1", "UseClass1"), New System.Data.Common.DataColumnMapping("UseName1", "UseName1"), New System.Data.Common.DataColumnMapping("UseClass2", "UseClass2"), New System.Data.Common.DataColumnMapping("UseName2", "UseName2"), New System.Data.Common.DataColumnMapping("UseClass3", "UseClass3"), New System.Data.Common.DataColumnMapping("UseName3", "UseName3"), New System.Data.Common.DataColumnMapping("UseClass4", "UseClass4"), New System.Data.Common.DataColumnMapping("UseName4", "UseName4"), New System.Data.Common.DataColumnMapping("UseClass5", "UseClass5"), New System.Data.Common.DataColumnMapping("UseName5", "UseName5"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("Structure1", "Structure1"), New System.Data.Common.DataColumnMapping("Structure2", "Structure2"), New System.Data.Common.DataColumnMapping("FireResist", "FireResist"), New System.Data.Common.DataColumnMapping("LayerNumb1", "LayerNumb1"), New System.Data.Common.DataColumnMapping("LayerNumb2", "LayerNumb2"), New System.Data.Common.DataColumnMapping("LayerNumb3", "LayerNumb3"), New System.Data.Common.DataColumnMapping("LayerNumb4", "LayerNumb4"), New System.Data.Common.DataColumnMapping("HeightMax", "HeightMax"), New System.Data.Common.DataColumnMapping("HeightEavesMax", "HeightEavesMax"), New System.Data.Common.DataColumnMapping("EquipmentKind1", "EquipmentKind1"), New System.Data.Common.DataColumnMapping("EquipmentKind2", "EquipmentKind2"), New System.Data.Common.DataColumnMapping("CheckExistence", "CheckExistence"), New System.Data.Common.DataColumnMapping("CheckExistenceClass", "CheckExistenceClass"), New System.Data.Common.DataColumnMapping("CheckExistenceNum1", "CheckExistenceNum1"), New System.Data.Common.DataColumnMapping("CheckExistenceNum2", "CheckExistenceNum2"), New System.Data.Common.DataColumnMapping("FloorArea0101", "FloorArea0101"), New System.Data.Common.DataColumnMapping("FloorArea0102", "FloorArea0102"), New System.Data.Common.DataColumnMapping("FloorArea0103", "FloorArea0103"), New System.Data.Common.DataColumnMapping("FloorArea0201", "FloorArea0201"), New System.Data.Common.DataColumnMapping("FloorArea0202", "FloorArea0202"), New System.Data.Common.DataColumnMapping("FloorArea0203", "FloorArea0203"), New System.Data.Common.DataColumnMapping("FloorArea0301", "FloorArea0301"), New System.Data.Common.DataColumnMapping("FloorArea0302", "FloorArea0302"), New System.Data.Common.DataColumnMapping("FloorArea0303", "FloorArea0303"), New System.Data.Common.DataColumnMapping("FloorArea0401", "FloorArea0401"), New System.Data.Common.DataColumnMapping("FloorArea0402", "FloorArea0402"), New System.Data.Common.DataColumnMapping("FloorArea0403", "FloorArea0403"), New System.Data.Common.DataColumnMapping("FloorArea0501", "FloorArea0501"), New System.Data.Common.DataColumnMapping("FloorArea0502", "FloorArea0502"), New System.Data.Common.DataColumnMapping("FloorArea0503", "FloorArea0503"), New System.Data.Common.DataColumnMapping("FloorArea0601", "FloorArea0601"), New System.Data.Common.DataColumnMapping("FloorArea0602", "FloorArea0602"), New System.Data.Common.DataColumnMapping("FloorArea0603", "FloorArea0603"), New System.Data.Common.DataColumnMapping("FloorArea0701", "FloorArea0701"), New System.Data.Common.DataColumnMapping("FloorArea0702", "FloorArea0702"), New System.Data.Common.DataColumnMapping("FloorArea0703", "FloorArea0703"), New System.Data.Common.DataColumnMapping("FloorArea0801", "FloorArea0801"), New System.Data.Common.DataColumnMapping("FloorArea0802", "FloorArea0802"), New System.Data.Common.DataColumnMapping("FloorArea0803", "FloorArea0803"), New System.Data.Common.DataColumnMapping("FloorArea0901", "FloorArea0901"), New System.Data.Common.DataColumnMapping("FloorArea0902", "FloorArea0902"), New System.Data.Common.DataColumnMapping("FloorArea0903", "FloorArea0903"), New System.Data.Common.DataColumnMapping("FloorArea1001", "FloorArea1001"), New System.Data.Common.DataColumnMapping("FloorArea1002", "FloorArea1002"), New System.Data.Common.DataColumnMapping("FloorArea1003", "FloorArea1003"), New System.Data.Common.DataColumnMapping("Roof", "Roof"), New System.Data.Common.DataColumnMapping("Wall", "Wall"), New System.Data.Common.DataColumnMapping("Eaves", "Eaves"), New System.Data.Common.DataColumnMapping("FloorHeight", "FloorHeight"), New System.Data.Common.DataColumnMapping("RestRoom", "RestRoom"), New System.Data.Common.DataColumnMapping("Other", "Other"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun4.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM Table4 WHERE (ID = ?) AND (CheckExistence = ? OR ? IS NULL AND Check" & _
            "Existence IS NULL) AND (CheckExistenceClass = ? OR ? IS NULL AND CheckExistence" & _
            "Class IS NULL) AND (CheckExistenceNum1 = ? OR ? IS NULL AND CheckExistenceNum1 " & _
            "IS NULL) AND (CheckExistenceNum2 = ? OR ? IS NULL AND CheckExistenceNum2 IS NULL" & _
            ") AND (ConstClass = ? OR ? IS NULL AND ConstClass IS NULL) AND (Eaves = ? OR ? I" & _
            "S NULL AND Eaves IS NULL) AND (EquipmentKind1 = ? OR ? IS NULL AND EquipmentKind" & _
            "1 IS NULL) AND (EquipmentKind2 = ? OR ? IS NULL AND EquipmentKind2 IS NULL) AND " & _
            "(FireResist = ? OR ? IS NULL AND FireResist IS NULL) AND (FloorArea0101 = ? OR ?" & _
            " IS NULL AND FloorArea0101 IS NULL) AND (FloorArea0102 = ? OR ? IS NULL AND Floo" & _
            "rArea0102 IS NULL) AND (FloorArea0103 = ? OR ? IS NULL AND FloorArea0103 IS NULL" & _
            ") AND (FloorArea0201 = ? OR ? IS NULL AND FloorArea0201 IS NULL) AND (FloorArea0" & _
            "202 = ? OR ? IS NULL AND FloorArea0202 IS NULL) AND (FloorArea0203 = ? OR ? IS N" & _
            "ULL AND FloorArea0203 IS NULL) AND (FloorArea0301 = ? OR ? IS NULL AND FloorArea" & _
            "0301 IS NULL) AND (FloorArea0302 = ? OR ? IS NULL AND FloorArea0302 IS NULL) AND" & _
            " (FloorArea0303 = ? OR ? IS NULL AND FloorArea0303 IS NULL) AND (FloorArea0401 =" & _
            " ? OR ? IS NULL AND FloorArea0401 IS NULL) AND (FloorArea0402 = ? OR ? IS NULL A" & _
            "ND FloorArea0402 IS NULL) AND (FloorArea0403 = ? OR ? IS NULL AND FloorArea0403 " & _
            "IS NULL) AND (FloorArea0501 = ? OR ? IS NULL AND FloorArea0501 IS NULL) AND (Flo" & _
            "orArea0502 = ? OR ? IS NULL AND FloorArea0502 IS NULL) AND (FloorArea0503 = ? OR" & _
            " ? IS NULL AND FloorArea0503 IS NULL) AND (FloorArea0601 = ? OR ? IS NULL AND Fl" & _
            "oorArea0601 IS NULL) AND (FloorArea0602 = ? OR ? IS NULL AND FloorArea0602 IS NU" & _
            "LL) AND (FloorArea0603 = ? OR ? IS NULL AND FloorArea0603 IS NULL) AND (FloorAre" & _
            "a0701 = ? OR ? IS NULL AND FloorArea0701 IS NULL) AND (FloorArea0702 = ? OR ? IS" & _
            " NULL AND FloorArea0702 IS NULL) AND (FloorArea0703 = ? OR ? IS NULL AND FloorAr" & _
            "ea0703 IS NULL) AND (FloorArea0801 = ? OR ? IS NULL AND FloorArea0801 IS NULL) A" & _
            "ND (FloorArea0802 = ? OR ? IS NULL AND FloorArea0802 IS NULL) AND (FloorArea0803" & _
            " = ? OR ? IS NULL AND FloorArea0803 IS NULL) AND (FloorArea0901 = ? OR ? IS NULL" & _
            " AND FloorArea0901 IS NULL) AND (FloorArea0902 = ? OR ? IS NULL AND FloorArea090" & _
            "2 IS NULL) AND (FloorArea0903 = ? OR ? IS NULL AND FloorArea0903 IS NULL) AND (F" & _
            "loorArea1001 = ? OR ? IS NULL AND FloorArea1001 IS NULL) AND (FloorArea1002 = ? " & _
            "OR ? IS NULL AND FloorArea1002 IS NULL) AND (FloorArea1003 = ? OR ? IS NULL AND " & _
            "FloorArea1003 IS NULL) AND (FloorHeight = ? OR ? IS NULL AND FloorHeight IS NULL" & _
            ") AND (HeightEavesMax = ? OR ? IS NULL AND HeightEavesMax IS NULL) AND (HeightMa" & _
            "x = ? OR ? IS NULL AND HeightMax IS NULL) AND (HousingID = ? OR ? IS NULL AND Ho" & _
            "usingID IS NULL) AND (LayerNumb1 = ? OR ? IS NULL AND LayerNumb1 IS NULL) AND (L" & _
            "ayerNumb2 = ? OR ? IS NULL AND LayerNumb2 IS NULL) AND (LayerNumb3 = ? OR ? IS N" & _
            "ULL AND LayerNumb3 IS NULL) AND (LayerNumb4 = ? OR ? IS NULL AND LayerNumb4 IS N" & _
            "ULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND ([Number] = ? OR ? IS " & _
            "NULL AND [Number] IS NULL) AND (Other = ? OR ? IS NULL AND Other IS NULL) AND (R" & _
            "estRoom = ? OR ? IS NULL AND RestRoom IS NULL) AND (Roof = ? OR ? IS NULL AND Ro" & _
            "of IS NULL) AND (Structure1 = ? OR ? IS NULL AND Structure1 IS NULL) AND (Struct" & _
            "ure2 = ? OR ? IS NULL AND Structure2 IS NULL) AND (UseClass1 = ? OR ? IS NULL AN" & _
            "D UseClass1 IS NULL) AND (UseClass2 = ? OR ? IS NULL AND UseClass2 IS NULL) AND " & _
            "(UseClass3 = ? OR ? IS NULL AND UseClass3 IS NULL) AND (UseClass4 = ? OR ? IS NU" & _
            "LL AND UseClass4 IS NULL) AND (UseClass5 = ? OR ? IS NULL AND UseClass5 IS NULL)" & _
            " AND (UseName1 = ? OR ? IS NULL AND UseName1 IS NULL) AND (UseName2 = ? OR ? IS " & _
            "NULL AND UseName2 IS NULL) AND (UseName3 = ? OR ? IS NULL AND UseName3 IS NULL) " & _
            "AND (UseName4 = ? OR ? IS NULL AND UseName4 IS NULL) AND (UseName5 = ? OR ? IS N" & _
            "ULL AND UseName5 IS NULL) AND (Wall = ? OR ? IS NULL AND Wall IS NULL)"
        Me.OleDbDeleteCommand5.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistence", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistence", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistence1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistence", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceClass", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceClass1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Eaves", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Eaves", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Eaves1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Eaves", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind11", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind2", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind21", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FireResist", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FireResist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FireResist1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FireResist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0101", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea01011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0102", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea01021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0103", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea01031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0201", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea02011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0202", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea02021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0203", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea02031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0301", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea03011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0302", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea03021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0303", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea03031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0401", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0401", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea04011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0401", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0402", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea04021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0403", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea04031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0501", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea05011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0502", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea05021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0503", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0503", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea05031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0503", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0601", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0601", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea06011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0601", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0602", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0602", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea06021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0602", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0603", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0603", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea06031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0603", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0701", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0701", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea07011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0701", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0702", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0702", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea07021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0702", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0703", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0703", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea07031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0703", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0801", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea08011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0802", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea08021", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0803", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea08031", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea0901", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea0901", System.Data.DataRowVersion.Original, Nothing))

    End Sub

#End Region

End Class
