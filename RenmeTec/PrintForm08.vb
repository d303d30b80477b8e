Option Strict Off
Option Explicit On
Partial Public Class PrintForm08
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
		Me.odaShinseikun42_2.DeleteCommand = Me.OleDbDeleteCommand4
		Me.odaShinseikun42_2.InsertCommand = Me.OleDbInsertCommand4
		Me.odaShinseikun42_2.SelectCommand = Me.OleDbSelectCommand4
		Me.odaShinseikun42_2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table42-2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Equip2Name", "Equip2Name"), New System.Data.Common.DataColumnMapping("Equip2OfficeName", "Equip2OfficeName"), New System.Data.Common.DataColumnMapping("Equip2Mail", "Equip2Mail"), New System.Data.Common.DataColumnMapping("Equip2Address1", "Equip2Address1"), New System.Data.Common.DataColumnMapping("Equip2Address2", "Equip2Address2"), New System.Data.Common.DataColumnMapping("Equip2Tel", "Equip2Tel"), New System.Data.Common.DataColumnMapping("Equip2Num", "Equip2Num"), New System.Data.Common.DataColumnMapping("Equip2Books", "Equip2Books"), New System.Data.Common.DataColumnMapping("Equip3Name", "Equip3Name"), New System.Data.Common.DataColumnMapping("Equip3OfficeName", "Equip3OfficeName"), New System.Data.Common.DataColumnMapping("Equip3Mail", "Equip3Mail"), New System.Data.Common.DataColumnMapping("Equip3Address1", "Equip3Address1"), New System.Data.Common.DataColumnMapping("Equip3Address2", "Equip3Address2"), New System.Data.Common.DataColumnMapping("Equip3Tel", "Equip3Tel"), New System.Data.Common.DataColumnMapping("Equip3Num", "Equip3Num"), New System.Data.Common.DataColumnMapping("Equip3Books", "Equip3Books"), New System.Data.Common.DataColumnMapping("Equip4Name", "Equip4Name"), New System.Data.Common.DataColumnMapping("Equip4OfficeName", "Equip4OfficeName"), New System.Data.Common.DataColumnMapping("Equip4Mail", "Equip4Mail"), New System.Data.Common.DataColumnMapping("Equip4Address1", "Equip4Address1"), New System.Data.Common.DataColumnMapping("Equip4Address2", "Equip4Address2"), New System.Data.Common.DataColumnMapping("Equip4Tel", "Equip4Tel"), New System.Data.Common.DataColumnMapping("Equip4Num", "Equip4Num"), New System.Data.Common.DataColumnMapping("Equip4Books", "Equip4Books"), New System.Data.Common.DataColumnMapping("ConstName", "ConstName"), New System.Data.Common.DataColumnMapping("ConstRegist", "ConstRegist"), New System.Data.Common.DataColumnMapping("ConstNum", "ConstNum"), New System.Data.Common.DataColumnMapping("ConstOfficeName", "ConstOfficeName"), New System.Data.Common.DataColumnMapping("ConstMail", "ConstMail"), New System.Data.Common.DataColumnMapping("ConstAddress1", "ConstAddress1"), New System.Data.Common.DataColumnMapping("ConstAddress2", "ConstAddress2"), New System.Data.Common.DataColumnMapping("ConstTel", "ConstTel"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
		Me.odaShinseikun42_2.UpdateCommand = Me.OleDbUpdateCommand4
		Me.OleDbDeleteCommand4.CommandText = "DELETE FROM [Table42-2] WHERE (ID = ?) AND (ConstAddress1 = ? OR ? IS NULL AND Co" & _
			"nstAddress1 IS NULL) AND (ConstAddress2 = ? OR ? IS NULL AND ConstAddress2 IS NU" & _
			"LL) AND (ConstMail = ? OR ? IS NULL AND ConstMail IS NULL) AND (ConstName = ? OR" & _
			" ? IS NULL AND ConstName IS NULL) AND (ConstNum = ? OR ? IS NULL AND ConstNum IS" & _
			" NULL) AND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL) AND (Co" & _
			"nstRegist = ? OR ? IS NULL AND ConstRegist IS NULL) AND (ConstTel = ? OR ? IS NUL" & _
			"L AND ConstTel IS NULL) AND (Equip2Address1 = ? OR ? IS NULL AND Equip2Address1 " & _
			"IS NULL) AND (Equip2Address2 = ? OR ? IS NULL AND Equip2Address2 IS NULL) AND (Eq" & _
			"uip2Books = ? OR ? IS NULL AND Equip2Books IS NULL) AND (Equip2Mail = ? OR ? IS " & _
			"NULL AND Equip2Mail IS NULL) AND (Equip2Name = ? OR ? IS NULL AND Equip2Name IS " & _
			"NULL) AND (Equip2Num = ? OR ? IS NULL AND Equip2Num IS NULL) AND (Equip2OfficeNa" & _
			"me = ? OR ? IS NULL AND Equip2OfficeName IS NULL) AND (Equip2Tel = ? OR ? IS NUL" & _
			"L AND Equip2Tel IS NULL) AND (Equip3Address1 = ? OR ? IS NULL AND Equip3Address1" & _
			" IS NULL) AND (Equip3Address2 = ? OR ? IS NULL AND Equip3Address2 IS NULL) AND (E" & _
			"quip3Books = ? OR ? IS NULL AND Equip3Books IS NULL) AND (Equip3Mail = ? OR ? IS" & _
			" NULL AND Equip3Mail IS NULL) AND (Equip3Name = ? OR ? IS NULL AND Equip3Name IS" & _
			" NULL) AND (Equip3Num = ? OR ? IS NULL AND Equip3Num IS NULL) AND (Equip3OfficeNa" & _
			"me = ? OR ? IS NULL AND Equip3OfficeName IS NULL) AND (Equip3Tel = ? OR ? IS NUL" & _
			"L AND Equip3Tel IS NULL) AND (Equip4Address1 = ? OR ? IS NULL AND Equip4Address1" & _
			" IS NULL) AND (Equip4Address2 = ? OR ? IS NULL AND Equip4Address2 IS NULL) AND (E" & _
			"quip4Books = ? OR ? IS NULL AND Equip4Books IS NULL) AND (Equip4Mail = ? OR ? IS" & _
			" NULL AND Equip4Mail IS NULL) AND (Equip4Name = ? OR ? IS NULL AND Equip4Name IS" & _
			" NULL) AND (Equip4Num = ? OR ? IS NULL AND Equip4Num IS NULL) AND (Equip4OfficeNa" & _
			"me = ? OR ? IS NULL AND Equip4OfficeName IS NULL) AND (Equip4Tel = ? OR ? IS NUL" & _
			"L AND Equip4Tel IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) A" & _
			"ND (Item = ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR ? IS NULL AND [Not" & _
			"e] IS NULL)"
		Me.OleDbDeleteCommand4.Connection = Me.ocnShinseikun1
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbInsertCommand4.CommandText = "INSERT INTO [Table42-2] (HousingID, Item, Equip2Name, Equip2OfficeName, Equip2Mail" & _
			", Equip2Address1, Equip2Address2, Equip2Tel, Equip2Num, Equip2Books, Equip3Name," & _
			" Equip3OfficeName, Equip3Mail, Equip3Address1, Equip3Address2, Equip3Tel, Equip3" & _
			"Num, Equip3Books, Equip4Name, Equip4OfficeName, Equip4Mail, Equip4Address1, Equi" & _
			"p4Address2, Equip4Tel, Equip4Num, Equip4Books, ConstName, ConstRegist, ConstNum," & _
			" ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, ConstTel, [Note]) VALU" & _
			"ES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
			"?, ?, ?, ?, ?, ?, ?, ?, ?)"
		Me.OleDbInsertCommand4.Connection = Me.ocnShinseikun1
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Name"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip2OfficeName"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Mail"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Address1"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip2Address2"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip2Tel"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Num"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip2Books"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Name"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip3OfficeName"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Mail"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Address1"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip3Address2"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip3Tel"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Num"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip3Books"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Name"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip4OfficeName"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Mail"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Address1"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip4Address2"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip4Tel"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Num"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip4Books"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, "ConstRegist"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, "ConstNum"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
		Me.OleDbSelectCommand4.CommandText = "SELECT ID, HousingID, Item, Equip2Name, Equip2OfficeName, Equip2Mail, Equip2Addre" & _
			"ss1, Equip2Address2, Equip2Tel, Equip2Num, Equip2Books, Equip3Name, Equip3Office" & _
			"Name, Equip3Mail, Equip3Address1, Equip3Address2, Equip3Tel, Equip3Num, Equip3Bo" & _
			"oks, Equip4Name, Equip4OfficeName, Equip4Mail, Equip4Address1, Equip4Address2, Eq" & _
			"uip4Tel, Equip4Num, Equip4Books, ConstName, ConstRegist, ConstNum, ConstOfficeNam" & _
			"e, ConstMail, ConstAddress1, ConstAddress2, ConstTel, [Note] FROM [Table42-2] ORD" & _
			"ER BY HousingID, Item"
		Me.OleDbSelectCommand4.Connection = Me.ocnShinseikun1
		Me.OleDbUpdateCommand4.CommandText = "UPDATE [Table42-2] SET HousingID = ?, Item = ?, Equip2Name = ?, Equip2OfficeName " & _
			"= ?, Equip2Mail = ?, Equip2Address1 = ?, Equip2Address2 = ?, Equip2Tel = ?, Equi" & _
			"p2Num = ?, Equip2Books = ?, Equip3Name = ?, Equip3OfficeName = ?, Equip3Mail = ?" & _
			", Equip3Address1 = ?, Equip3Address2 = ?, Equip3Tel = ?, Equip3Num = ?, Equip3Bo" & _
			"oks = ?, Equip4Name = ?, Equip4OfficeName = ?, Equip4Mail = ?, Equip4Address1 = ?" & _
			", Equip4Address2 = ?, Equip4Tel = ?, Equip4Num = ?, Equip4Books = ?, ConstName =" & _
			" ?, ConstRegist = ?, ConstNum = ?, ConstOfficeName = ?, ConstMail = ?, ConstAddre" & _
			"ss1 = ?, ConstAddress2 = ?, ConstTel = ?, [Note] = ? WHERE (ID = ?) AND (ConstAdd" & _
			"ress1 = ? OR ? IS NULL AND ConstAddress1 IS NULL) AND (ConstAddress2 = ? OR ? IS" & _
			" NULL AND ConstAddress2 IS NULL) AND (ConstMail = ? OR ? IS NULL AND ConstMail IS" & _
			" NULL) AND (ConstName = ? OR ? IS NULL AND ConstName IS NULL) AND (ConstNum = ? O" & _
			"R ? IS NULL AND ConstNum IS NULL) AND (ConstOfficeName = ? OR ? IS NULL AND Const" & _
			"OfficeName IS NULL) AND (ConstRegist = ? OR ? IS NULL AND ConstRegist IS NULL) AN" & _
			"D (ConstTel = ? OR ? IS NULL AND ConstTel IS NULL) AND (Equip2Address1 = ? OR ? " & _
			"IS NULL AND Equip2Address1 IS NULL) AND (Equip2Address2 = ? OR ? IS NULL AND Equi" & _
			"p2Address2 IS NULL) AND (Equip2Books = ? OR ? IS NULL AND Equip2Books IS NULL) AN" & _
			"D (Equip2Mail = ? OR ? IS NULL AND Equip2Mail IS NULL) AND (Equip2Name = ? OR ? " & _
			"IS NULL AND Equip2Name IS NULL) AND (Equip2Num = ? OR ? IS NULL AND Equip2Num IS " & _
			"NULL) AND (Equip2OfficeName = ? OR ? IS NULL AND Equip2OfficeName IS NULL) AND (E" & _
			"quip2Tel = ? OR ? IS NULL AND Equip2Tel IS NULL) AND (Equip3Address1 = ? OR ? IS " & _
			"NULL AND Equip3Address1 IS NULL) AND (Equip3Address2 = ? OR ? IS NULL AND Equip3A" & _
			"ddress2 IS NULL) AND (Equip3Books = ? OR ? IS NULL AND Equip3Books IS NULL) AND (" & _
			"Equip3Mail = ? OR ? IS NULL AND Equip3Mail IS NULL) AND (Equip3Name = ? OR ? IS N" & _
			"ULL AND Equip3Name IS NULL) AND (Equip3Num = ? OR ? IS NULL AND Equip3Num IS NULL" & _
			") AND (Equip3OfficeName = ? OR ? IS NULL AND Equip3OfficeName IS NULL) AND (Equip" & _
			"3Tel = ? OR ? IS NULL AND Equip3Tel IS NULL) AND (Equip4Address1 = ? OR ? IS NULL" & _
			" AND Equip4Address1 IS NULL) AND (Equip4Address2 = ? OR ? IS NULL AND Equip4Addre" & _
			"ss2 IS NULL) AND (Equip4Books = ? OR ? IS NULL AND Equip4Books IS NULL) AND (Equip" & _
			"4Mail = ? OR ? IS NULL AND Equip4Mail IS NULL) AND (Equip4Name = ? OR ? IS NULL A" & _
			"ND Equip4Name IS NULL) AND (Equip4Num = ? OR ? IS NULL AND Equip4Num IS NULL) AND" & _
			" (Equip4OfficeName = ? OR ? IS NULL AND Equip4OfficeName IS NULL) AND (Equip4Tel " & _
			"= ? OR ? IS NULL AND Equip4Tel IS NULL) AND (HousingID = ? OR ? IS NULL AND Housi" & _
			"ngID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR ? I" & _
			"S NULL AND [Note] IS NULL)"
		Me.OleDbUpdateCommand4.Connection = Me.ocnShinseikun1
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Name"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip2OfficeName"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Mail"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Address1"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip2Address2"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip2Tel"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Num"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip2Books"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Name"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip3OfficeName"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Mail"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Address1"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip3Address2"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip3Tel"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Num"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip3Books"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Name"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip4OfficeName"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Mail"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Address1"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip4Address2"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip4Tel"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Num"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip4Books"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, "ConstRegist"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, "ConstNum"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
	End Sub
End Class
