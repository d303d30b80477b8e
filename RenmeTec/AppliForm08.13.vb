Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart19()
		'
		'OleDbUpdateCommand6
		'
		Me.OleDbUpdateCommand6.CommandText = "UPDATE [Table42-1] SET HousingID = ?, Item = ?, Super1Quolification = ?, Super1R" & _
			"egist1 = ?, Super1Num1 = ?, Super1Name = ?, Super1Office = ?, Super1Regist2 = ?" & _
			", Super1Num2 = ?, Super1OfficeName = ?, Super1Mail = ?, Super1Address1 = ?, Supe" & _
			"r1Address2 = ?, Super1Tel = ?, Super1Books = ?, Super2Quolification = ?, Super2R" & _
			"egist1 = ?, Super2Num1 = ?, Super2Name = ?, Super2Office = ?, Super2Regist2 = ?," & _
			" Super2Num2 = ?, Super2OfficeName = ?, Super2Mail = ?, Super2Address1 = ?, Super" & _
			"2Address2 = ?, Super2Tel = ?, Super2Books = ?, Super3Quolification = ?, Super3Re" & _
			"gist1 = ?, Super3Num1 = ?, Super3Name = ?, Super3Office = ?, Super3Regist2 = ?, " & _
			"Super3Num2 = ?, Super3OfficeName = ?, Super3Mail = ?, Super3Address1 = ?, Super3" & _
			"Address2 = ?, Super3Tel = ?, Super3Books = ?, Super4Quolification = ?, Super4Reg" & _
			"ist1 = ?, Super4Num1 = ?, Super4Name = ?, Super4Office = ?, Super4Regist2 = ?, S" & _
			"uper4Num2 = ?, Super4OfficeName = ?, Super4Mail = ?, Super4Address1 = ?, Super4A" & _
			"ddress2 = ?, Super4Tel = ?, Super4Books = ?, Equip1Name = ?, Equip1OfficeName = " & _
			"?, Equip1Mail = ?, Equip1Address1 = ?, Equip1Address2 = ?, Equip1Tel = ?, Equip1" & _
			"Num = ?, Equip1Books = ? WHERE (ID = ?) AND (Equip1Address1 = ? OR ? IS NULL AND" & _
			" Equip1Address1 IS NULL) AND (Equip1Address2 = ? OR ? IS NULL AND Equip1Address2" & _
			" IS NULL) AND (Equip1Books = ? OR ? IS NULL AND Equip1Books IS NULL) AND (Equip1" & _
			"Mail = ? OR ? IS NULL AND Equip1Mail IS NULL) AND (Equip1Name = ? OR ? IS NULL A" & _
			"ND Equip1Name IS NULL) AND (Equip1Num = ? OR ? IS NULL AND Equip1Num IS NULL) AN" & _
			"D (Equip1OfficeName = ? OR ? IS NULL AND Equip1OfficeName IS NULL) AND (Equip1Tel" & _
			" = ? OR ? IS NULL AND Equip1Tel IS NULL) AND (HousingID = ? OR ? IS NULL AND Hous" & _
			"ingID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (Super1Address1 " & _
			"= ? OR ? IS NULL AND Super1Address1 IS NULL) AND (Super1Address2 = ? OR ? IS NUL" & _
			"L AND Super1Address2 IS NULL) AND (Super1Books = ? OR ? IS NULL AND Super1Books " & _
			"IS NULL) AND (Super1Mail = ? OR ? IS NULL AND Super1Mail IS NULL) AND (Super1Nam" & _
			"e = ? OR ? IS NULL AND Super1Name IS NULL) AND (Super1Num1 = ? OR ? IS NULL AND " & _
			"Super1Num1 IS NULL) AND (Super1Num2 = ? OR ? IS NULL AND Super1Num2 IS NULL) AND" & _
			" (Super1Office = ? OR ? IS NULL AND Super1Office IS NULL) AND (Super1OfficeName " & _
			"= ? OR ? IS NULL AND Super1OfficeName IS NULL) AND (Super1Quolification = ? OR ?" & _
			" IS NULL AND Super1Quolification IS NULL) AND (Super1Regist1 = ? OR ? IS NULL AND" & _
			" Super1Regist1 IS NULL) AND (Super1Regist2 = ? OR ? IS NULL AND Super1Regist2 IS" & _
			" NULL) AND (Super1Tel = ? OR ? IS NULL AND Super1Tel IS NULL) AND (Super2Address" & _
			"1 = ? OR ? IS NULL AND Super2Address1 IS NULL) AND (Super2Address2 = ? OR ? IS N" & _
			"ULL AND Super2Address2 IS NULL) AND (Super2Books = ? OR ? IS NULL AND Super2Book" & _
			"s IS NULL) AND (Super2Mail = ? OR ? IS NULL AND Super2Mail IS NULL) AND (Super2Na" & _
			"me = ? OR ? IS NULL AND Super2Name IS NULL) AND (Super2Num1 = ? OR ? IS NULL AND " & _
			"Super2Num1 IS NULL) AND (Super2Num2 = ? OR ? IS NULL AND Super2Num2 IS NULL) AND " & _
			"(Super2Office = ? OR ? IS NULL AND Super2Office IS NULL) AND (Super2OfficeName = " & _
			"? OR ? IS NULL AND Super2OfficeName IS NULL) AND (Super2Quolification = ? OR ? IS" & _
			" NULL AND Super2Quolification IS NULL) AND (Super2Regist1 = ? OR ? IS NULL AND Su" & _
			"per2Regist1 IS NULL) AND (Super2Regist2 = ? OR ? IS NULL AND Super2Regist2 IS NUL" & _
			"L) AND (Super2Tel = ? OR ? IS NULL AND Super2Tel IS NULL) AND (Super3Address1 = ?" & _
			" OR ? IS NULL AND Super3Address1 IS NULL) AND (Super3Address2 = ? OR ? IS NULL AN" & _
			"D Super3Address2 IS NULL) AND (Super3Books = ? OR ? IS NULL AND Super3Books IS NU" & _
			"LL) AND (Super3Mail = ? OR ? IS NULL AND Super3Mail IS NULL) AND (Super3Name = ? " & _
			"OR ? IS NULL AND Super3Name IS NULL) AND (Super3Num1 = ? OR ? IS NULL AND Super3N" & _
			"um1 IS NULL) AND (Super3Num2 = ? OR ? IS NULL AND Super3Num2 IS NULL) AND (Super3" & _
			"Office = ? OR ? IS NULL AND Super3Office IS NULL) AND (Super3OfficeName = ? OR ? " & _
			"IS NULL AND Super3OfficeName IS NULL) AND (Super3Quolification = ? OR ? IS NULL A" & _
			"ND Super3Quolification IS NULL) AND (Super3Regist1 = ? OR ? IS NULL AND Super3Reg" & _
			"ist1 IS NULL) AND (Super3Regist2 = ? OR ? IS NULL AND Super3Regist2 IS NULL) AND " & _
			"(Super3Tel = ? OR ? IS NULL AND Super3Tel IS NULL) AND (Super4Address1 = ? OR ? I" & _
			"S NULL AND Super4Address1 IS NULL) AND (Super4Address2 = ? OR ? IS NULL AND Super" & _
			"4Address2 IS NULL) AND (Super4Books = ? OR ? IS NULL AND Super4Books IS NULL) AND" & _
			" (Super4Mail = ? OR ? IS NULL AND Super4Mail IS NULL) AND (Super4Name = ? OR ? IS" & _
			" NULL AND Super4Name IS NULL) AND (Super4Num1 = ? OR ? IS NULL AND Super4Num1 IS " & _
			"NULL) AND (Super4Num2 = ? OR ? IS NULL AND Super4Num2 IS NULL) AND (Super4Office " & _
			"= ? OR ? IS NULL AND Super4Office IS NULL) AND (Super4OfficeName = ? OR ? IS NULL" & _
			" AND Super4OfficeName IS NULL) AND (Super4Quolification = ? OR ? IS NULL AND Supe" & _
			"r4Quolification IS NULL) AND (Super4Regist1 = ? OR ? IS NULL AND Super4Regist1 IS" & _
			" NULL) AND (Super4Regist2 = ? OR ? IS NULL AND Super4Regist2 IS NULL) AND (Super4" & _
			"Tel = ? OR ? IS NULL AND Super4Tel IS NULL)"
		Me.OleDbUpdateCommand6.Connection = Me.ocnShinseikun
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super1Quolification"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super1Regist1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super1Num1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super1Name"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super1Office"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Regist2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super1Num2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super1OfficeName"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Mail"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Address1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super1Address2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super1Tel"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super1Books"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super2Quolification"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super2Regist1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super2Num1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super2Name"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super2Office"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Regist2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super2Num2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super2OfficeName"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Mail"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Address1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super2Address2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super2Tel"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super2Books"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super3Quolification"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super3Regist1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super3Num1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super3Name"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super3Office"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Regist2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super3Num2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super3OfficeName"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Mail"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Address1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super3Address2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super3Tel"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super3Books"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super4Quolification"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super4Regist1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super4Num1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super4Name"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super4Office"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Regist2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super4Num2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super4OfficeName"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Mail"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Address1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super4Address2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super4Tel"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super4Books"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip1Name"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip1OfficeName"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip1Mail"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip1Address1"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip1Address2"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip1Tel"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip1Num"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip1Books"))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Num", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Tel", System.Data.DataRowVersion.Original, Nothing))
		'
		'odaShinseikun42_2
		'
		Me.odaShinseikun42_2.DeleteCommand = Me.OleDbDeleteCommand18
		Me.odaShinseikun42_2.InsertCommand = Me.OleDbInsertCommand18
		Me.odaShinseikun42_2.SelectCommand = Me.OleDbSelectCommand18
		Me.odaShinseikun42_2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table42-2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Equip2Name", "Equip2Name"), New System.Data.Common.DataColumnMapping("Equip2OfficeName", "Equip2OfficeName"), New System.Data.Common.DataColumnMapping("Equip2Mail", "Equip2Mail"), New System.Data.Common.DataColumnMapping("Equip2Address1", "Equip2Address1"), New System.Data.Common.DataColumnMapping("Equip2Address2", "Equip2Address2"), New System.Data.Common.DataColumnMapping("Equip2Tel", "Equip2Tel"), New System.Data.Common.DataColumnMapping("Equip2Num", "Equip2Num"), New System.Data.Common.DataColumnMapping("Equip2Books", "Equip2Books"), New System.Data.Common.DataColumnMapping("Equip3Name", "Equip3Name"), New System.Data.Common.DataColumnMapping("Equip3OfficeName", "Equip3OfficeName"), New System.Data.Common.DataColumnMapping("Equip3Mail", "Equip3Mail"), New System.Data.Common.DataColumnMapping("Equip3Address1", "Equip3Address1"), New System.Data.Common.DataColumnMapping("Equip3Address2", "Equip3Address2"), New System.Data.Common.DataColumnMapping("Equip3Tel", "Equip3Tel"), New System.Data.Common.DataColumnMapping("Equip3Num", "Equip3Num"), New System.Data.Common.DataColumnMapping("Equip3Books", "Equip3Books"), New System.Data.Common.DataColumnMapping("Equip4Name", "Equip4Name"), New System.Data.Common.DataColumnMapping("Equip4OfficeName", "Equip4OfficeName"), New System.Data.Common.DataColumnMapping("Equip4Mail", "Equip4Mail"), New System.Data.Common.DataColumnMapping("Equip4Address1", "Equip4Address1"), New System.Data.Common.DataColumnMapping("Equip4Address2", "Equip4Address2"), New System.Data.Common.DataColumnMapping("Equip4Tel", "Equip4Tel"), New System.Data.Common.DataColumnMapping("Equip4Num", "Equip4Num"), New System.Data.Common.DataColumnMapping("Equip4Books", "Equip4Books"), New System.Data.Common.DataColumnMapping("ConstName", "ConstName"), New System.Data.Common.DataColumnMapping("ConstRegist", "ConstRegist"), New System.Data.Common.DataColumnMapping("ConstNum", "ConstNum"), New System.Data.Common.DataColumnMapping("ConstOfficeName", "ConstOfficeName"), New System.Data.Common.DataColumnMapping("ConstMail", "ConstMail"), New System.Data.Common.DataColumnMapping("ConstAddress1", "ConstAddress1"), New System.Data.Common.DataColumnMapping("ConstAddress2", "ConstAddress2"), New System.Data.Common.DataColumnMapping("ConstTel", "ConstTel"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
		Me.odaShinseikun42_2.UpdateCommand = Me.OleDbUpdateCommand18
		'
		'OleDbDeleteCommand18
		'
		Me.OleDbDeleteCommand18.CommandText = "DELETE FROM [Table42-2] WHERE (ID = ?) AND (ConstAddress1 = ? OR ? IS NULL AND Co" & _
			"nstAddress1 IS NULL) AND (ConstAddress2 = ? OR ? IS NULL AND ConstAddress2 IS NU" & _
			"LL) AND (ConstMail = ? OR ? IS NULL AND ConstMail IS NULL) AND (ConstName = ? OR" & _
			" ? IS NULL AND ConstName IS NULL) AND (ConstNum = ? OR ? IS NULL AND ConstNum IS" & _
			" NULL) AND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL) AND (Co" & _
			"nstRegist = ? OR ? IS NULL AND ConstRegist IS NULL) AND (ConstTel = ? OR ? IS NUL" & _
			"L AND ConstTel IS NULL) AND (Equip2Address1 = ? OR ? IS NULL AND Equip2Address1 " & _
			"IS NULL) AND (Equip2Address2 = ? OR ? IS NULL AND Equip2Address2 IS NULL) AND (Eq" & _
			"uip2Books = ? OR ? IS NULL AND Equip2Books IS NULL) AND (Equip2Mail = ? OR ? IS N" & _
			"ULL AND Equip2Mail IS NULL) AND (Equip2Name = ? OR ? IS NULL AND Equip2Name IS NU" & _
			"LL) AND (Equip2Num = ? OR ? IS NULL AND Equip2Num IS NULL) AND (Equip2OfficeName " & _
			"= ? OR ? IS NULL AND Equip2OfficeName IS NULL) AND (Equip2Tel = ? OR ? IS NULL AN" & _
			"D Equip2Tel IS NULL) AND (Equip3Address1 = ? OR ? IS NULL AND Equip3Address1 IS N" & _
			"ULL) AND (Equip3Address2 = ? OR ? IS NULL AND Equip3Address2 IS NULL) AND (Equip3B" & _
			"ooks = ? OR ? IS NULL AND Equip3Books IS NULL) AND (Equip3Mail = ? OR ? IS NULL A" & _
			"ND Equip3Mail IS NULL) AND (Equip3Name = ? OR ? IS NULL AND Equip3Name IS NULL) A" & _
			"ND (Equip3Num = ? OR ? IS NULL AND Equip3Num IS NULL) AND (Equip3OfficeName = ? O" & _
			"R ? IS NULL AND Equip3OfficeName IS NULL) AND (Equip3Tel = ? OR ? IS NULL AND Equ" & _
			"ip3Tel IS NULL) AND (Equip4Address1 = ? OR ? IS NULL AND Equip4Address1 IS NULL) " & _
			"AND (Equip4Address2 = ? OR ? IS NULL AND Equip4Address2 IS NULL) AND (Equip4Books " & _
			"= ? OR ? IS NULL AND Equip4Books IS NULL) AND (Equip4Mail = ? OR ? IS NULL AND Eq" & _
			"uip4Mail IS NULL) AND (Equip4Name = ? OR ? IS NULL AND Equip4Name IS NULL) AND (E" & _
			"quip4Num = ? OR ? IS NULL AND Equip4Num IS NULL) AND (Equip4OfficeName = ? OR ? I" & _
			"S NULL AND Equip4OfficeName IS NULL) AND (Equip4Tel = ? OR ? IS NULL AND Equip4Te" & _
			"l IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Item = ? O" & _
			"R ? IS NULL AND Item IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL)"
		Me.OleDbDeleteCommand18.Connection = Me.ocnShinseikun
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
	End Sub

End Class
