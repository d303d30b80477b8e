Imports System.Data.OleDb
Imports GrapeCity.Win.Input
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class AppliForm08

    Inherits System.Windows.Forms.Form

#Region " Windows Form デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart24()
        '
        'OleDbDeleteCommand14
        '
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand14
        '
        Me.OleDbInsertCommand14.CommandText = "INSERT INTO [Table34-2] (HousingID, Item, Situation0701, Situation0702, Situation" & _
            "0703, Situation0704, Situation0705, Situation0706, Situation0801, Situation0802," & _
            " Situation0803, Situation0804, Situation0805, Situation0806, Situation0901, Situ" & _
            "ation0902, Situation0903, Situation0904, Situation0905, Situation0906, [Note]) V" & _
            "ALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand14.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0701"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0702"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0703"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0704"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0705"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0706"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0801"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0802"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0803"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0804"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0805"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0806"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0901"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0902"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0903"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0904"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0905"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0906"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand14
        '
        Me.OleDbSelectCommand14.CommandText = "SELECT ID, HousingID, Item, Situation0701, Situation0702, Situation0703, Situatio" & _
            "n0704, Situation0705, Situation0706, Situation0801, Situation0802, Situation0803" & _
            ", Situation0804, Situation0805, Situation0806, Situation0901, Situation0902, Sit" & _
            "uation0903, Situation0904, Situation0905, Situation0906, [Note] FROM [Table34-2]" & _
            " ORDER BY HousingID, Item"
        Me.OleDbSelectCommand14.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand14
        '
        Me.OleDbUpdateCommand14.CommandText = "UPDATE [Table34-2] SET HousingID = ?, Item = ?, Situation0701 = ?, Situation0702 " & _
            "= ?, Situation0703 = ?, Situation0704 = ?, Situation0705 = ?, Situation0706 = ?," & _
            " Situation0801 = ?, Situation0802 = ?, Situation0803 = ?, Situation0804 = ?, Sit" & _
            "uation0805 = ?, Situation0806 = ?, Situation0901 = ?, Situation0902 = ?, Situati" & _
            "on0903 = ?, Situation0904 = ?, Situation0905 = ?, Situation0906 = ?, [Note] = ? " & _
            "WHERE (ID = ?) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Item " & _
            "= ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NU" & _
            "LL) AND (Situation0701 = ? OR ? IS NULL AND Situation0701 IS NULL) AND (Situatio" & _
            "n0702 = ? OR ? IS NULL AND Situation0702 IS NULL) AND (Situation0703 = ? OR ? IS" & _
            " NULL AND Situation0703 IS NULL) AND (Situation0704 = ? OR ? IS NULL AND Situati" & _
            "on0704 IS NULL) AND (Situation0705 = ? OR ? IS NULL AND Situation0705 IS NULL) AN" & _
            "D (Situation0706 = ? OR ? IS NULL AND Situation0706 IS NULL) AND (Situation0801 " & _
            "= ? OR ? IS NULL AND Situation0801 IS NULL) AND (Situation0802 = ? OR ? IS NULL " & _
            "AND Situation0802 IS NULL) AND (Situation0803 = ? OR ? IS NULL AND Situation0803" & _
            " IS NULL) AND (Situation0804 = ? OR ? IS NULL AND Situation0804 IS NULL) AND (Sit" & _
            "uation0805 = ? OR ? IS NULL AND Situation0805 IS NULL) AND (Situation0806 = ? OR" & _
            " ? IS NULL AND Situation0806 IS NULL) AND (Situation0901 = ? OR ? IS NULL AND Si" & _
            "tuation0901 IS NULL) AND (Situation0902 = ? OR ? IS NULL AND Situation0902 IS NU" & _
            "LL) AND (Situation0903 = ? OR ? IS NULL AND Situation0903 IS NULL) AND (Situation" & _
            "0904 = ? OR ? IS NULL AND Situation0904 IS NULL) AND (Situation0905 = ? OR ? IS " & _
            "NULL AND Situation0905 IS NULL) AND (Situation0906 = ? OR ? IS NULL AND Situatio" & _
            "n0906 IS NULL)"
        Me.OleDbUpdateCommand14.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0701"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0702"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0703"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0704"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0705"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0706"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0801"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0802"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0803"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0804"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0805"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0806"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0901"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0902"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0903"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0904"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0905"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0906"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07011", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07021", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07031", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07041", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07051", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07061", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun34
        '
        Me.odaShinseikun34.DeleteCommand = Me.OleDbDeleteCommand22
        Me.odaShinseikun34.InsertCommand = Me.OleDbInsertCommand22
        Me.odaShinseikun34.SelectCommand = Me.OleDbSelectCommand22
        Me.odaShinseikun34.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table34", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Situation0101", "Situation0101"), New System.Data.Common.DataColumnMapping("Situation0102", "Situation0102"), New System.Data.Common.DataColumnMapping("Situation0103", "Situation0103"), New System.Data.Common.DataColumnMapping("Situation0104", "Situation0104"), New System.Data.Common.DataColumnMapping("Situation0105", "Situation0105"), New System.Data.Common.DataColumnMapping("Situation0106", "Situation0106"), New System.Data.Common.DataColumnMapping("Situation0201", "Situation0201"), New System.Data.Common.DataColumnMapping("Situation0202", "Situation0202"), New System.Data.Common.DataColumnMapping("Situation0203", "Situation0203"), New System.Data.Common.DataColumnMapping("Situation0204", "Situation0204"), New System.Data.Common.DataColumnMapping("Situation0205", "Situation0205"), New System.Data.Common.DataColumnMapping("Situation0206", "Situation0206"), New System.Data.Common.DataColumnMapping("Situation0301", "Situation0301"), New System.Data.Common.DataColumnMapping("Situation0302", "Situation0302"), New System.Data.Common.DataColumnMapping("Situation0303", "Situation0303"), New System.Data.Common.DataColumnMapping("Situation0304", "Situation0304"), New System.Data.Common.DataColumnMapping("Situation0305", "Situation0305"), New System.Data.Common.DataColumnMapping("Situation0306", "Situation0306")})})
        Me.odaShinseikun34.UpdateCommand = Me.OleDbUpdateCommand22
        '
        'OleDbDeleteCommand22
        '
        Me.OleDbDeleteCommand22.CommandText = "DELETE FROM Table34 WHERE (ID = ?) AND (HousingID = ? OR ? IS NULL AND HousingID" & _
            " IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (Situation0101 = ? OR" & _
            " ? IS NULL AND Situation0101 IS NULL) AND (Situation0102 = ? OR ? IS NULL AND Si" & _
            "tuation0102 IS NULL) AND (Situation0103 = ? OR ? IS NULL AND Situation0103 IS NU" & _
            "LL) AND (Situation0104 = ? OR ? IS NULL AND Situation0104 IS NULL) AND (Situation" & _
            "0105 = ? OR ? IS NULL AND Situation0105 IS NULL) AND (Situation0106 = ? OR ? IS " & _
            "NULL AND Situation0106 IS NULL) AND (Situation0201 = ? OR ? IS NULL AND Situatio" & _
            "n0201 IS NULL) AND (Situation0202 = ? OR ? IS NULL AND Situation0202 IS NULL) AN" & _
            "D (Situation0203 = ? OR ? IS NULL AND Situation0203 IS NULL) AND (Situation0204 " & _
            "= ? OR ? IS NULL AND Situation0204 IS NULL) AND (Situation0205 = ? OR ? IS NULL " & _
            "AND Situation0205 IS NULL) AND (Situation0206 = ? OR ? IS NULL AND Situation0206" & _
            " IS NULL) AND (Situation0301 = ? OR ? IS NULL AND Situation0301 IS NULL) AND (Sit" & _
            "uation0302 = ? OR ? IS NULL AND Situation0302 IS NULL) AND (Situation0303 = ? OR" & _
            " ? IS NULL AND Situation0303 IS NULL) AND (Situation0304 = ? OR ? IS NULL AND Si" & _
            "tuation0304 IS NULL) AND (Situation0305 = ? OR ? IS NULL AND Situation0305 IS NU" & _
            "LL) AND (Situation0306 = ? OR ? IS NULL AND Situation0306 IS NULL)"
        Me.OleDbDeleteCommand22.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand22
        '
        Me.OleDbInsertCommand22.CommandText = "INSERT INTO Table34(HousingID, Item, Situation0101, Situation0102, Situation0103," & _
            " Situation0104, Situation0105, Situation0106, Situation0201, Situation0202, Situ" & _
            "ation0203, Situation0204, Situation0205, Situation0206, Situation0301, Situation" & _
            "0302, Situation0303, Situation0304, Situation0305, Situation0306) VALUES (?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand22.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0101"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0102"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0103"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0104"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0105"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0106"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0201"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0202"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0203"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0204"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0205"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0206"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0301"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0302"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0303"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0304"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0305"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0306"))
        '
        'OleDbSelectCommand22
        '
        Me.OleDbSelectCommand22.CommandText = "SELECT ID, HousingID, Item, Situation0101, Situation0102, Situation0103, Situatio" & _
            "n0104, Situation0105, Situation0106, Situation0201, Situation0202, Situation0203" & _
            ", Situation0204, Situation0205, Situation0206, Situation0301, Situation0302, Sit" & _
            "uation0303, Situation0304, Situation0305, Situation0306 FROM Table34 ORDER BY Ho" & _
            "usingID, Item"
        Me.OleDbSelectCommand22.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand22
        '
        Me.OleDbUpdateCommand22.CommandText = "UPDATE Table34 SET HousingID = ?, Item = ?, Situation0101 = ?, Situation0102 = ?," & _
            " Situation0103 = ?, Situation0104 = ?, Situation0105 = ?, Situation0106 = ?, Sit" & _
            "uation0201 = ?, Situation0202 = ?, Situation0203 = ?, Situation0204 = ?, Situati" & _
            "on0205 = ?, Situation0206 = ?, Situation0301 = ?, Situation0302 = ?, Situation03" & _
            "03 = ?, Situation0304 = ?, Situation0305 = ?, Situation0306 = ? WHERE (ID = ?) A" & _
            "ND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Item = ? OR ? IS NULL" & _
            " AND Item IS NULL) AND (Situation0101 = ? OR ? IS NULL AND Situation0101 IS NULL" & _
            ") AND (Situation0102 = ? OR ? IS NULL AND Situation0102 IS NULL) AND (Situation0" & _
            "103 = ? OR ? IS NULL AND Situation0103 IS NULL) AND (Situation0104 = ? OR ? IS " & _
            "NULL AND Situation0104 IS NULL) AND (Situation0105 = ? OR ? IS NULL AND Situatio" & _
            "n0105 IS NULL) AND (Situation0106 = ? OR ? IS NULL AND Situation0106 IS NULL) AN" & _
            "D (Situation0201 = ? OR ? IS NULL AND Situation0201 IS NULL) AND (Situation0202 " & _
            "= ? OR ? IS NULL AND Situation0202 IS NULL) AND (Situation0203 = ? OR ? IS NULL " & _
            "AND Situation0203 IS NULL) AND (Situation0204 = ? OR ? IS NULL AND Situation0204" & _
            " IS NULL) AND (Situation0205 = ? OR ? IS NULL AND Situation0205 IS NULL) AND (Sit" & _
            "uation0206 = ? OR ? IS NULL AND Situation0206 IS NULL) AND (Situation0301 = ? OR" & _
            " ? IS NULL AND Situation0301 IS NULL) AND (Situation0302 = ? OR ? IS NULL AND Si" & _
            "tuation0302 IS NULL) AND (Situation0303 = ? OR ? IS NULL AND Situation0303 IS NU" & _
            "LL) AND (Situation0304 = ? OR ? IS NULL AND Situation0304 IS NULL) AND (Situation" & _
            "0305 = ? OR ? IS NULL AND Situation0305 IS NULL) AND (Situation0306 = ? OR ? IS " & _
            "NULL AND Situation0306 IS NULL)"
        Me.OleDbUpdateCommand22.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0101"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0102"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0103"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0104"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0105"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0106"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0201"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0202"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0203"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0204"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0205"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0206"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0301"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0302"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0303"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0304"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0305"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0306"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region

End Class
