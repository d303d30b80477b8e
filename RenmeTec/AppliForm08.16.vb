Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports C1.Win.C1FlexGrid

Partial Public Class AppliForm08
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart22()
		Me.odaShinseikun44.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table44", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Situation0101", "Situation0101"), New System.Data.Common.DataColumnMapping("Situation0102", "Situation0102"), New System.Data.Common.DataColumnMapping("Situation0103", "Situation0103"), New System.Data.Common.DataColumnMapping("Situation0104", "Situation0104"), New System.Data.Common.DataColumnMapping("Situation0105", "Situation0105"), New System.Data.Common.DataColumnMapping("Situation0106", "Situation0106"), New System.Data.Common.DataColumnMapping("Situation0201", "Situation0201"), New System.Data.Common.DataColumnMapping("Situation0202", "Situation0202"), New System.Data.Common.DataColumnMapping("Situation0203", "Situation0203"), New System.Data.Common.DataColumnMapping("Situation0204", "Situation0204"), New System.Data.Common.DataColumnMapping("Situation0205", "Situation0205"), New System.Data.Common.DataColumnMapping("Situation0206", "Situation0206"), New System.Data.Common.DataColumnMapping("Situation0301", "Situation0301"), New System.Data.Common.DataColumnMapping("Situation0302", "Situation0302"), New System.Data.Common.DataColumnMapping("Situation0303", "Situation0303"), New System.Data.Common.DataColumnMapping("Situation0304", "Situation0304"), New System.Data.Common.DataColumnMapping("Situation0305", "Situation0305"), New System.Data.Common.DataColumnMapping("Situation0306", "Situation0306")})})
		Me.odaShinseikun44.UpdateCommand = Me.OleDbUpdateCommand16
		Me.OleDbDeleteCommand16.CommandText = "DELETE FROM Table44 WHERE (ID = ?) AND (HousingID = ? OR ? IS NULL AND HousingID " & _
			"IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (Situation0101 = ? OR" & _
			" ? IS NULL AND Situation0101 IS NULL) AND (Situation0102 = ? OR ? IS NULL AND S" & _
			"ituation0102 IS NULL) AND (Situation0103 = ? OR ? IS NULL AND Situation0103 IS " & _
			"NULL) AND (Situation0104 = ? OR ? IS NULL AND Situation0104 IS NULL) AND (Situa" & _
			"tion0105 = ? OR ? IS NULL AND Situation0105 IS NULL) AND (Situation0106 = ? OR " & _
			"? IS NULL AND Situation0106 IS NULL) AND (Situation0201 = ? OR ? IS NULL AND Si" & _
			"tuation0201 IS NULL) AND (Situation0202 = ? OR ? IS NULL AND Situation0202 IS N" & _
			"ULL) AND (Situation0203 = ? OR ? IS NULL AND Situation0203 IS NULL) AND (Situat" & _
			"ion0204 = ? OR ? IS NULL AND Situation0204 IS NULL) AND (Situation0205 = ? OR ?" & _
			" IS NULL AND Situation0205 IS NULL) AND (Situation0206 = ? OR ? IS NULL AND Sit" & _
			"uation0206 IS NULL) AND (Situation0301 = ? OR ? IS NULL AND Situation0301 IS NU" & _
			"LL) AND (Situation0302 = ? OR ? IS NULL AND Situation0302 IS NULL) AND (Situatio" & _
			"n0303 = ? OR ? IS NULL AND Situation0303 IS NULL) AND (Situation0304 = ? OR ? IS" & _
			" NULL AND Situation0304 IS NULL) AND (Situation0305 = ? OR ? IS NULL AND Situat" & _
			"ion0305 IS NULL) AND (Situation0306 = ? OR ? IS NULL AND Situation0306 IS NULL)"
		Me.OleDbDeleteCommand16.Connection = Me.ocnShinseikun
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbInsertCommand16.CommandText = "INSERT INTO Table44(HousingID, Item, Situation0101, Situation0102, Situation0103," & _
			" Situation0104, Situation0105, Situation0106, Situation0201, Situation0202, Sit" & _
			"uation0203, Situation0204, Situation0205, Situation0206, Situation0301, Situati" & _
			"on0302, Situation0303, Situation0304, Situation0305, Situation0306) VALUES (?, ?" & _
			", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
		Me.OleDbInsertCommand16.Connection = Me.ocnShinseikun
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0101"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0102"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0103"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0104"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0105"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0106"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0201"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0202"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0203"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0204"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0205"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0206"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0301"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0302"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0303"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0304"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0305"))
		Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0306"))
		Me.OleDbSelectCommand16.CommandText = "SELECT ID, HousingID, Item, Situation0101, Situation0102, Situation0103, Situatio" & _
			"n0104, Situation0105, Situation0106, Situation0201, Situation0202, Situation0203" & _
			", Situation0204, Situation0205, Situation0206, Situation0301, Situation0302, Si" & _
			"tuation0303, Situation0304, Situation0305, Situation0306 FROM Table44 ORDER BY H" & _
			"ousingID, Item"
		Me.OleDbSelectCommand16.Connection = Me.ocnShinseikun
		Me.OleDbUpdateCommand16.CommandText = "UPDATE Table44 SET HousingID = ?, Item = ?, Situation0101 = ?, Situation0102 = ?," & _
			" Situation0103 = ?, Situation0104 = ?, Situation0105 = ?, Situation0106 = ?, Si" & _
			"tuation0201 = ?, Situation0202 = ?, Situation0203 = ?, Situation0204 = ?, Situat" & _
			"ion0205 = ?, Situation0206 = ?, Situation0301 = ?, Situation0302 = ?, Situation0" & _
			"303 = ?, Situation0304 = ?, Situation0305 = ?, Situation0306 = ? WHERE (ID = ?) " & _
			"AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Item = ? OR ? IS NUL" & _
			"L AND Item IS NULL) AND (Situation0101 = ? OR ? IS NULL AND Situation0101 IS NUL" & _
			"L) AND (Situation0102 = ? OR ? IS NULL AND Situation0102 IS NULL) AND (Situation" & _
			"0103 = ? OR ? IS NULL AND Situation0103 IS NULL) AND (Situation0104 = ? OR ? IS " & _
			"NULL AND Situation0104 IS NULL) AND (Situation0105 = ? OR ? IS NULL AND Situatio" & _
			"n0105 IS NULL) AND (Situation0106 = ? OR ? IS NULL AND Situation0106 IS NULL) AN" & _
			"D (Situation0201 = ? OR ? IS NULL AND Situation0201 IS NULL) AND (Situation0202 " & _
			"= ? OR ? IS NULL AND Situation0202 IS NULL) AND (Situation0203 = ? OR ? IS NULL " & _
			"AND Situation0203 IS NULL) AND (Situation0204 = ? OR ? IS NULL AND Situation0204" & _
			" IS NULL) AND (Situation0205 = ? OR ? IS NULL AND Situation0205 IS NULL) AND (Si" & _
			"tuation0206 = ? OR ? IS NULL AND Situation0206 IS NULL) AND (Situation0301 = ? O" & _
			"R ? IS NULL AND Situation0301 IS NULL) AND (Situation0302 = ? OR ? IS NULL AND S" & _
			"ituation0302 IS NULL) AND (Situation0303 = ? OR ? IS NULL AND Situation0303 IS N" & _
			"ULL) AND (Situation0304 = ? OR ? IS NULL AND Situation0304 IS NULL) AND (Situati" & _
			"on0305 = ? OR ? IS NULL AND Situation0305 IS NULL) AND (Situation0306 = ? OR ? I" & _
			"S NULL AND Situation0306 IS NULL)"
		Me.OleDbUpdateCommand16.Connection = Me.ocnShinseikun
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0101"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0102"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0103"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0104"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0105"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0106"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0201"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0202"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0203"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0204"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0205"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0206"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0301"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0302"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0303"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0304"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, "Situation0305"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, "Situation0306"))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0101", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0101", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0102", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0102", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0103", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0103", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0104", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0104", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0105", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0105", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0106", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation01061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0106", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0201", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0201", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0202", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0202", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0203", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0203", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0204", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
		Me.odaShinseikun44_1.DeleteCommand = Me.OleDbDeleteCommand12
		Me.odaShinseikun44_1.InsertCommand = Me.OleDbInsertCommand12
		Me.odaShinseikun44_1.SelectCommand = Me.OleDbSelectCommand12
		Me.odaShinseikun44_1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table44-1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Situation0401", "Situation0401"), New System.Data.Common.DataColumnMapping("Situation0402", "Situation0402"), New System.Data.Common.DataColumnMapping("Situation0403", "Situation0403"), New System.Data.Common.DataColumnMapping("Situation0404", "Situation0404"), New System.Data.Common.DataColumnMapping("Situation0405", "Situation0405"), New System.Data.Common.DataColumnMapping("Situation0406", "Situation0406"), New System.Data.Common.DataColumnMapping("Situation0501", "Situation0501"), New System.Data.Common.DataColumnMapping("Situation0502", "Situation0502"), New System.Data.Common.DataColumnMapping("Situation0503", "Situation0503"), New System.Data.Common.DataColumnMapping("Situation0504", "Situation0504"), New System.Data.Common.DataColumnMapping("Situation0505", "Situation0505"), New System.Data.Common.DataColumnMapping("Situation0506", "Situation0506"), New System.Data.Common.DataColumnMapping("Situation0601", "Situation0601"), New System.Data.Common.DataColumnMapping("Situation0602", "Situation0602"), New System.Data.Common.DataColumnMapping("Situation0603", "Situation0603"), New System.Data.Common.DataColumnMapping("Situation0604", "Situation0604"), New System.Data.Common.DataColumnMapping("Situation0605", "Situation0605"), New System.Data.Common.DataColumnMapping("Situation0606", "Situation0606")})})
		Me.odaShinseikun44_1.UpdateCommand = Me.OleDbUpdateCommand12
		Me.OleDbDeleteCommand12.CommandText = "DELETE FROM [Table44-1] WHERE (ID = ?) AND (HousingID = ? OR ? IS NULL AND Housin" & _
			"gID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (Situation0401 = ?" & _
			" OR ? IS NULL AND Situation0401 IS NULL) AND (Situation0402 = ? OR ? IS NULL AN" & _
			"D Situation0402 IS NULL) AND (Situation0403 = ? OR ? IS NULL AND Situation0403 " & _
			"IS NULL) AND (Situation0404 = ? OR ? IS NULL AND Situation0404 IS NULL) AND (Sit" & _
			"uation0405 = ? OR ? IS NULL AND Situation0405 IS NULL) AND (Situation0406 = ? OR" & _
			" ? IS NULL AND Situation0406 IS NULL) AND (Situation0501 = ? OR ? IS NULL AND Si" & _
			"tuation0501 IS NULL) AND (Situation0502 = ? OR ? IS NULL AND Situation0502 IS NU" & _
			"LL) AND (Situation0503 = ? OR ? IS NULL AND Situation0503 IS NULL) AND (Situatio" & _
			"n0504 = ? OR ? IS NULL AND Situation0504 IS NULL) AND (Situation0505 = ? OR ? IS" & _
			" NULL AND Situation0505 IS NULL) AND (Situation0506 = ? OR ? IS NULL AND Situati" & _
			"on0506 IS NULL) AND (Situation0601 = ? OR ? IS NULL AND Situation0601 IS NULL) A" & _
			"ND (Situation0602 = ? OR ? IS NULL AND Situation0602 IS NULL) AND (Situation0603 " & _
			"= ? OR ? IS NULL AND Situation0603 IS NULL) AND (Situation0604 = ? OR ? IS NULL " & _
			"AND Situation0604 IS NULL) AND (Situation0605 = ? OR ? IS NULL AND Situation0605" & _
			" IS NULL) AND (Situation0606 = ? OR ? IS NULL AND Situation0606 IS NULL)"
		Me.OleDbDeleteCommand12.Connection = Me.ocnShinseikun
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0401", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0401", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0401", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0402", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0402", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0402", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0403", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0403", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0403", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0404", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0404", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0404", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0405", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0405", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0405", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0406", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0406", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0406", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0501", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0501", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0502", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0502", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0502", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0503", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0503", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0503", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0504", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0504", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0504", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0505", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0505", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0505", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0506", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0506", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0506", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0601", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0601", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06011", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0601", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0602", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0602", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06021", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0602", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0603", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0603", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06031", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0603", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0604", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0604", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06041", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0604", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0605", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0605", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06051", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0605", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0606", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0606", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06061", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0606", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbInsertCommand12.CommandText = "INSERT INTO [Table44-1] (HousingID, Item, Situation0401, Situation0402, Situation" & _
			"0403, Situation0404, Situation0405, Situation0406, Situation0501, Situation0502" & _
			", Situation0503, Situation0504, Situation0505, Situation0506, Situation0601, Si" & _
			"tuation0602, Situation0603, Situation0604, Situation0605, Situation0606) VALUES" & _
			" (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
		Me.OleDbInsertCommand12.Connection = Me.ocnShinseikun
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0401", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0401"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0402", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0402"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0403", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0403"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0404", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0404"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0405", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0405"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0406", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0406"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0501", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0501"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0502", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0502"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0503", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0503"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0504", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0504"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0505", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0505"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0506", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0506"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0601", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0601"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0602", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0602"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0603", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0603"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0604", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0604"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0605", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0605"))
		Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0606", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0606"))
		Me.OleDbSelectCommand12.CommandText = "SELECT ID, HousingID, Item, Situation0401, Situation0402, Situation0403, Situatio" & _
			"n0404, Situation0405, Situation0406, Situation0501, Situation0502, Situation0503" & _
			", Situation0504, Situation0505, Situation0506, Situation0601, Situation0602, Si" & _
			"tuation0603, Situation0604, Situation0605, Situation0606 FROM [Table44-1] ORDER" & _
			" BY HousingID, Item"
		Me.OleDbSelectCommand12.Connection = Me.ocnShinseikun
		Me.OleDbUpdateCommand12.CommandText = "UPDATE [Table44-1] SET HousingID = ?, Item = ?, Situation0401 = ?, Situation0402 " & _
			"= ?, Situation0403 = ?, Situation0404 = ?, Situation0405 = ?, Situation0406 = ?" & _
			", Situation0501 = ?, Situation0502 = ?, Situation0503 = ?, Situation0504 = ?, S" & _
			"ituation0505 = ?, Situation0506 = ?, Situation0601 = ?, Situation0602 = ?, Situ" & _
			"ation0603 = ?, Situation0604 = ?, Situation0605 = ?, Situation0606 = ? WHERE (ID" & _
			" = ?) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Item = ? OR ? " & _
			"IS NULL AND Item IS NULL) AND (Situation0401 = ? OR ? IS NULL AND Situation0401 " & _
			"IS NULL) AND (Situation0402 = ? OR ? IS NULL AND Situation0402 IS NULL) AND (Sit" & _
			"uation0403 = ? OR ? IS NULL AND Situation0403 IS NULL) AND (Situation0404 = ? OR" & _
			" ? IS NULL AND Situation0404 IS NULL) AND (Situation0405 = ? OR ? IS NULL AND Si" & _
			"tuation0405 IS NULL) AND (Situation0406 = ? OR ? IS NULL AND Situation0406 IS NU" & _
			"LL) AND (Situation0501 = ? OR ? IS NULL AND Situation0501 IS NULL) AND (Situatio" & _
			"n0502 = ? OR ? IS NULL AND Situation0502 IS NULL) AND (Situation0503 = ? OR ? IS " & _
			"NULL AND Situation0503 IS NULL) AND (Situation0504 = ? OR ? IS NULL AND Situatio" & _
			"n0504 IS NULL) AND (Situation0505 = ? OR ? IS NULL AND Situation0505 IS NULL) AN" & _
			"D (Situation0506 = ? OR ? IS NULL AND Situation0506 IS NULL) AND (Situation0601 " & _
			"= ? OR ? IS NULL AND Situation0601 IS NULL) AND (Situation0602 = ? OR ? IS NULL " & _
			"AND Situation0602 IS NULL) AND (Situation0603 = ? OR ? IS NULL AND Situation0603" & _
			" IS NULL) AND (Situation0604 = ? OR ? IS NULL AND Situation0604 IS NULL) AND (Si" & _
			"tuation0605 = ? OR ? IS NULL AND Situation0605 IS NULL) AND (Situation0606 = ? O" & _
			"R ? IS NULL AND Situation0606 IS NULL)"
		Me.OleDbUpdateCommand12.Connection = Me.ocnShinseikun
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0401", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0401"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0402", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0402"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0403", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0403"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0404", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0404"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0405", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0405"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0406", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0406"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0501", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0501"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0502", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0502"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0503", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0503"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0504", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0504"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0505", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0505"))
		Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0506", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0506"))
	End Sub

End Class
