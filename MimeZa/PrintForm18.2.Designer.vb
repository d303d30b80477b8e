Partial Class PrintForm18
    Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart3()
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super4Office"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Regist2"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super4Num2"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super4OfficeName"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Mail"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Address1"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super4Address2"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super4Tel"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super4Books"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, "ConstRegist"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, "ConstNum"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
		OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
		OleDbSelectCommand3.CommandText = "SELECT ID, HousingID, Super1Quolification, Super1Regist1, Super1Num1, Super1Na" & _
	"me, Super1Office, Super1Regist2, Super1Num2, Super1OfficeName, Super1Mail, Supe" & _
	"r1Address1, Super1Address2, Super1Tel, Super1Books, Super2Quolification, Super2" & _
	"Regist1, Super2Num1, Super2Name, Super2Office, Super2Regist2, Super2Num2, Super" & _
	"2OfficeName, Super2Mail, Super2Address1, Super2Address2, Super2Tel, Super2Books" & _
	", Super3Quolification, Super3Regist1, Super3Num1, Super3Name, Super3Office, Sup" & _
	"er3Regist2, Super3Num2, Super3OfficeName, Super3Mail, Super3Address1, Super3Add" & _
	"ress2, Super3Tel, Super3Books, Super4Quolification, Super4Regist1, Super4Num1, " & _
	"Super4Name, Super4Office, Super4Regist2, Super4Num2, Super4OfficeName, Super4Ma" & _
	"il, Super4Address1, Super4Address2, Super4Tel, Super4Books, ConstName, ConstReg" & _
	"ist, ConstNum, ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, ConstTe" & _
	"l, [Note] FROM [Table82-1] ORDER BY HousingID"
		Me.OleDbSelectCommand3.Connection = Me.ocnShinseikun
		Me.OleDbUpdateCommand3.CommandText = "UPDATE [Table82-1] SET HousingID = ?, Super1Quolification = ?, Super1Regist1 = ?" & _
	", Super1Num1 = ?, Super1Name = ?, Super1Office = ?, Super1Regist2 = ?, Super1Nu" & _
	"m2 = ?, Super1OfficeName = ?, Super1Mail = ?, Super1Address1 = ?, Super1Address" & _
	"2 = ?, Super1Tel = ?, Super1Books = ?, Super2Quolification = ?, Super2Regist1 =" & _
	" ?, Super2Num1 = ?, Super2Name = ?, Super2Office = ?, Super2Regist2 = ?, Super2" & _
	"Num2 = ?, Super2OfficeName = ?, Super2Mail = ?, Super2Address1 = ?, Super2Addre" & _
	"ss2 = ?, Super2Tel = ?, Super2Books = ?, Super3Quolification = ?, Super3Regist1" & _
	" = ?, Super3Num1 = ?, Super3Name = ?, Super3Office = ?, Super3Regist2 = ?, Supe" & _
	"r3Num2 = ?, Super3OfficeName = ?, Super3Mail = ?, Super3Address1 = ?, Super3Addr" & _
	"ess2 = ?, Super3Tel = ?, Super3Books = ?, Super4Quolification = ?, Super4Regist" & _
	"1 = ?, Super4Num1 = ?, Super4Name = ?, Super4Office = ?, Super4Regist2 = ?, Sup" & _
	"er4Num2 = ?, Super4OfficeName = ?, Super4Mail = ?, Super4Address1 = ?, Super4Ad" & _
	"dress2 = ?, Super4Tel = ?, Super4Books = ?, ConstName = ?, ConstRegist = ?, Cons" & _
	"tNum = ?, ConstOfficeName = ?, ConstMail = ?, ConstAddress1 = ?, ConstAddress2 " & _
	"= ?, ConstTel = ?, [Note] = ? WHERE (ID = ?) AND (ConstAddress1 = ? OR ? IS NULL" & _
	" AND ConstAddress1 IS NULL) AND (ConstAddress2 = ? OR ? IS NULL AND ConstAddress" & _
	"2 IS NULL) AND (ConstMail = ? OR ? IS NULL AND ConstMail IS NULL) AND (ConstName" & _
	" = ? OR ? IS NULL AND ConstName IS NULL) AND (ConstNum = ? OR ? IS NULL AND Cons" & _
	"tNum IS NULL) AND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL)" & _
	" AND (ConstRegist = ? OR ? IS NULL AND ConstRegist IS NULL) AND (ConstTel = ? OR" & _
	" ? IS NULL AND ConstTel IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID I" & _
	"S NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND (Super1Address1 = ?" & _
	" OR ? IS NULL AND Super1Address1 IS NULL) AND (Super1Address2 = ? OR ? IS NULL A" & _
	"ND Super1Address2 IS NULL) AND (Super1Books = ? OR ? IS NULL AND Super1Books IS " & _
	"NULL) AND (Super1Mail = ? OR ? IS NULL AND Super1Mail IS NULL) AND (Super1Name =" & _
	" ? OR ? IS NULL AND Super1Name IS NULL) AND (Super1Num1 = ? OR ? IS NULL AND Sup" & _
	"er1Num1 IS NULL) AND (Super1Num2 = ? OR ? IS NULL AND Super1Num2 IS NULL) AND (S" & _
	"uper1Office = ? OR ? IS NULL AND Super1Office IS NULL) AND (Super1OfficeName = ?" & _
	" OR ? IS NULL AND Super1OfficeName IS NULL) AND (Super1Quolification = ? OR ? IS" & _
	" NULL AND Super1Quolification IS NULL) AND (Super1Regist1 = ? OR ? IS NULL AND S" & _
	"uper1Regist1 IS NULL) AND (Super1Regist2 = ? OR ? IS NULL AND Super1Regist2 IS " & _
	"NULL) AND (Super1Tel = ? OR ? IS NULL AND Super1Tel IS NULL) AND (Super2Address1" & _
	" = ? OR ? IS NULL AND Super2Address1 IS NULL) AND (Super2Address2 = ? OR ? IS NU" & _
	"LL AND Super2Address2 IS NULL) AND (Super2Books = ? OR ? IS NULL AND Super2Books" & _
	" IS NULL) AND (Super2Mail = ? OR ? IS NULL AND Super2Mail IS NULL) AND (Super2Na" & _
	"me = ? OR ? IS NULL AND Super2Name IS NULL) AND (Super2Num1 = ? OR ? IS NULL AND" & _
	" Super2Num1 IS NULL) AND (Super2Num2 = ? OR ? IS NULL AND Super2Num2 IS NULL) AN" & _
	"D (Super2Office = ? OR ? IS NULL AND Super2Office IS NULL) AND (Super2OfficeName" & _
	" = ? OR ? IS NULL AND Super2OfficeName IS NULL) AND (Super2Quolification = ? OR " & _
	"? IS NULL AND Super2Quolification IS NULL) AND (Super2Regist1 = ? OR ? IS NULL A" & _
	"ND Super2Regist1 IS NULL) AND (Super2Regist2 = ? OR ? IS NULL AND Super2Regist2 " & _
	"IS NULL) AND (Super2Tel = ? OR ? IS NULL AND Super2Tel IS NULL) AND (Super3Addre" & _
	"ss1 = ? OR ? IS NULL AND Super3Address1 IS NULL) AND (Super3Address2 = ? OR ? IS" & _
	" NULL AND Super3Address2 IS NULL) AND (Super3Books = ? OR ? IS NULL AND Super3Bo" & _
	"oks IS NULL) AND (Super3Mail = ? OR ? IS NULL AND Super3Mail IS NULL) AND (Super" & _
	"3Name = ? OR ? IS NULL AND Super3Name IS NULL) AND (Super3Num1 = ? OR ? IS NULL " & _
	"AND Super3Num1 IS NULL) AND (Super3Num2 = ? OR ? IS NULL AND Super3Num2 IS NULL)" & _
	" AND (Super3Office = ? OR ? IS NULL AND Super3Office IS NULL) AND (Super3OfficeN" & _
	"ame = ? OR ? IS NULL AND Super3OfficeName IS NULL) AND (Super3Quolification = ? O" & _
	"R ? IS NULL AND Super3Quolification IS NULL) AND (Super3Regist1 = ? OR ? IS NULL" & _
	" AND Super3Regist1 IS NULL) AND (Super3Regist2 = ? OR ? IS NULL AND Super3Regist" & _
	"2 IS NULL) AND (Super3Tel = ? OR ? IS NULL AND Super3Tel IS NULL) AND (Super4Add" & _
	"ress1 = ? OR ? IS NULL AND Super4Address1 IS NULL) AND (Super4Address2 = ? OR ? " & _
	"IS NULL AND Super4Address2 IS NULL) AND (Super4Books = ? OR ? IS NULL AND Super4" & _
	"Books IS NULL) AND (Super4Mail = ? OR ? IS NULL AND Super4Mail IS NULL) AND (Sup" & _
	"er4Name = ? OR ? IS NULL AND Super4Name IS NULL) AND (Super4Num1 = ? OR ? IS NUL" & _
	"L AND Super4Num1 IS NULL) AND (Super4Num2 = ? OR ? IS NULL AND Super4Num2 IS NUL" & _
	"L) AND (Super4Office = ? OR ? IS NULL AND Super4Office IS NULL) AND (Super4Office" & _
	"Name = ? OR ? IS NULL AND Super4OfficeName IS NULL) AND (Super4Quolification = ?" & _
	" OR ? IS NULL AND Super4Quolification IS NULL) AND (Super4Regist1 = ? OR ? IS NU" & _
	"LL AND Super4Regist1 IS NULL) AND (Super4Regist2 = ? OR ? IS NULL AND Super4Regi" & _
	"st2 IS NULL) AND (Super4Tel = ? OR ? IS NULL AND Super4Tel IS NULL)"
		Me.OleDbUpdateCommand3.Connection = Me.ocnShinseikun
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super1Quolification"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super1Regist1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super1Num1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super1Name"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super1Office"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Regist2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super1Num2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super1OfficeName"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Mail"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Address1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super1Address2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super1Tel"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super1Books"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super2Quolification"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super2Regist1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super2Num1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super2Name"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super2Office"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Regist2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super2Num2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super2OfficeName"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Mail"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Address1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super2Address2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super2Tel"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super2Books"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super3Quolification"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super3Regist1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super3Num1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super3Name"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super3Office"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Regist2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super3Num2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super3OfficeName"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Mail"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Address1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super3Address2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super3Tel"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super3Books"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super4Quolification"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super4Regist1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super4Num1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super4Name"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super4Office"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Regist2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super4Num2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super4OfficeName"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Mail"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Address1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super4Address2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super4Tel"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super4Books"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, "ConstRegist"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, "ConstNum"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super2Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Books", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Mail", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Name", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Office", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4OfficeName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Quolification", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Tel", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Tel", System.Data.DataRowVersion.Original, Nothing))
		'odaShinseikun81
		Me.odaShinseikun81.DeleteCommand = Me.OleDbDeleteCommand1
		Me.odaShinseikun81.InsertCommand = Me.OleDbInsertCommand1
		Me.odaShinseikun81.SelectCommand = Me.OleDbSelectCommand1
		Me.odaShinseikun81.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table81", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("NotificationName", "NotificationName"), New System.Data.Common.DataColumnMapping("NotificationName2", "NotificationName2")})})
		Me.odaShinseikun81.UpdateCommand = Me.OleDbUpdateCommand1
		'OleDbDeleteCommand1
		Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Table81 WHERE (ID = ?) AND (Director = ? OR ? IS NULL AND Director I" & _
	"S NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Notification" & _
	"Name = ? OR ? IS NULL AND NotificationName IS NULL) AND (NotificationName2 = ? O" & _
	"R ? IS NULL AND NotificationName2 IS NULL) AND (PassesDay = ? OR ? IS NULL AND Pa" & _
	"ssesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (" & _
	"PassesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
		Me.OleDbDeleteCommand1.Connection = Me.ocnShinseikun
		Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName2", System.Data.DataRowVersion.Original, Nothing))

	End Sub

End Class
