Option Strict Off
Option Explicit On

Partial Public Class DeleteDB
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart38()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DeleteDB))
		'
		'OleDbInsertCommand25
		'
		Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0902"))
		Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0903"))
		Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0904"))
		Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0905"))
		Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0906"))
		Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
		'
		'OleDbUpdateCommand25
		'
		Me.OleDbUpdateCommand25.CommandText = "UPDATE [Table34-2] SET HousingID = ?, Item = ?, Situation0701 = ?, Situation0702 " & _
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
			"D (Situation0706 = ? OR ? IS NULL AND Situation0706 IS NULL) AND (Situation0801 =" & _
			" ? OR ? IS NULL AND Situation0801 IS NULL) AND (Situation0802 = ? OR ? IS NULL AN" & _
			"D Situation0802 IS NULL) AND (Situation0803 = ? OR ? IS NULL AND Situation0803 IS" & _
			" NULL) AND (Situation0804 = ? OR ? IS NULL AND Situation0804 IS NULL) AND (Situat" & _
			"ion0805 = ? OR ? IS NULL AND Situation0805 IS NULL) AND (Situation0806 = ? OR ? I" & _
			"S NULL AND Situation0806 IS NULL) AND (Situation0901 = ? OR ? IS NULL AND Situati" & _
			"on0901 IS NULL) AND (Situation0902 = ? OR ? IS NULL AND Situation0902 IS NULL) AN" & _
			"D (Situation0903 = ? OR ? IS NULL AND Situation0903 IS NULL) AND (Situation0904 =" & _
			" ? OR ? IS NULL AND Situation0904 IS NULL) AND (Situation0905 = ? OR ? IS NULL AN" & _
			"D Situation0905 IS NULL) AND (Situation0906 = ? OR ? IS NULL AND Situation0906 IS" & _
			" NULL)"
		Me.OleDbUpdateCommand25.Connection = Me.ocnShinseikun
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0701"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0702"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0703"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0704"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0705"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0706"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0801"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0802"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0803"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0804"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0805"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0806"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0901"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0902"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0903"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0904"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0905"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0906"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07011", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07021", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07031", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07041", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07051", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07061", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
		'
		'OleDbDeleteCommand25
		'
		Me.OleDbDeleteCommand25.CommandText = "DELETE FROM [Table34-2] WHERE (ID = ?) AND (HousingID = ? OR ? IS NULL AND Housin" & _
			"gID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR ? I" & _
			"S NULL AND [Note] IS NULL) AND (Situation0701 = ? OR ? IS NULL AND Situation0701" & _
			" IS NULL) AND (Situation0702 = ? OR ? IS NULL AND Situation0702 IS NULL) AND (Si" & _
			"tuation0703 = ? OR ? IS NULL AND Situation0703 IS NULL) AND (Situation0704 = ? OR" & _
			" ? IS NULL AND Situation0704 IS NULL) AND (Situation0705 = ? OR ? IS NULL AND Sit" & _
			"uation0705 IS NULL) AND (Situation0706 = ? OR ? IS NULL AND Situation0706 IS NULL" & _
			") AND (Situation0801 = ? OR ? IS NULL AND Situation0801 IS NULL) AND (Situation0" & _
			"802 = ? OR ? IS NULL AND Situation0802 IS NULL) AND (Situation0803 = ? OR ? IS N" & _
			"ULL AND Situation0803 IS NULL) AND (Situation0804 = ? OR ? IS NULL AND Situation" & _
			"0804 IS NULL) AND (Situation0805 = ? OR ? IS NULL AND Situation0805 IS NULL) AND " & _
			"(Situation0806 = ? OR ? IS NULL AND Situation0806 IS NULL) AND (Situation0901 = ?" & _
			" OR ? IS NULL AND Situation0901 IS NULL) AND (Situation0902 = ? OR ? IS NULL AND" & _
			" Situation0902 IS NULL) AND (Situation0903 = ? OR ? IS NULL AND Situation0903 IS " & _
			"NULL) AND (Situation0904 = ? OR ? IS NULL AND Situation0904 IS NULL) AND (Situati" & _
			"on0905 = ? OR ? IS NULL AND Situation0905 IS NULL) AND (Situation0906 = ? OR ? IS" & _
			" NULL AND Situation0906 IS NULL)"
		Me.OleDbDeleteCommand25.Connection = Me.ocnShinseikun
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0701", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07011", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0701", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0702", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07021", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0702", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0703", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07031", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0703", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0704", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07041", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0704", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0705", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07051", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0705", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0706", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation07061", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0706", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0801", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0801", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0802", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0802", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0803", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0803", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0804", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0804", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0805", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0805", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0806", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation08061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0806", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0901", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0901", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0902", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0902", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0903", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0903", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0904", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0904", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0905", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0905", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0906", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation09061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0906", System.Data.DataRowVersion.Original, Nothing))
		'
		'DeleteDB
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.BackColor = System.Drawing.Color.PapayaWhip
		Me.ClientSize = New System.Drawing.Size(400, 149)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.Button1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "DeleteDB"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
