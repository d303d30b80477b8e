Imports System.Data.OleDb

Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

    'メモ：次のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart33()

        '
        'OleDbInsertCommand3
        '
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip1Name"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip1OfficeName"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip1Mail"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip1Address1"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip1Address2"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip1Tel"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip1Num"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip1Books"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Name"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip2OfficeName"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Mail"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Address1"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip2Address2"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip2Tel"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Num"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip2Books"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Name"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip3OfficeName"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Mail"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Address1"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip3Address2"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip3Tel"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Num"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip3Books"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Name"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip4OfficeName"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Mail"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Address1"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip4Address2"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip4Tel"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Num"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip4Books"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super1Quolification"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super1Regist1"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super1Num1"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super1Name"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super1Office"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Regist2"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super1Num2"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super1OfficeName"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Mail"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Address1"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super1Address2"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super1Tel"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super1Books"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super2Quolification"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super2Regist1"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super2Num1"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super2Name"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super2Office"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Regist2"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super2Num2"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super2OfficeName"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Mail"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Address1"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super2Address2"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super2Tel"))
        OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super2Books"))
        '
        'OleDbSelectCommand3
        '
        OleDbSelectCommand3.CommandText = "SELECT ID, HousingID, Equip1Name, Equip1OfficeName, Equip1Mail, Equip1Address1, " & _
    "Equip1Address2, Equip1Tel, Equip1Num, Equip1Books, Equip2Name, Equip2OfficeName, " & _
    "Equip2Mail, Equip2Address1, Equip2Address2, Equip2Tel, Equip2Num, Equip2Books, E" & _
    "quip3Name, Equip3OfficeName, Equip3Mail, Equip3Address1, Equip3Address2, Equip3Te" & _
    "l, Equip3Num, Equip3Books, Equip4Name, Equip4OfficeName, Equip4Mail, Equip4Addre" & _
    "ss1, Equip4Address2, Equip4Tel, Equip4Num, Equip4Books, Super1Quolification, Sup" & _
    "er1Regist1, Super1Num1, Super1Name, Super1Office, Super1Regist2, Super1Num2, Sup" & _
    "er1OfficeName, Super1Mail, Super1Address1, Super1Address2, Super1Tel, Super1Book" & _
    "s, Super2Quolification, Super2Regist1, Super2Num1, Super2Name, Super2Office, Sup" & _
    "er2Regist2, Super2Num2, Super2OfficeName, Super2Mail, Super2Address1, Super2Addr" & _
    "ess2, Super2Tel, Super2Books FROM [Table2-1] ORDER BY HousingID"
        OleDbSelectCommand3.Connection = ocnShinseikun
        '
        'OleDbUpdateCommand3
        '
        OleDbUpdateCommand3.CommandText = "UPDATE [Table2-1] SET HousingID = ?, Equip1Name = ?, Equip1OfficeName = ?, Equip" & _
    "1Mail = ?, Equip1Address1 = ?, Equip1Address2 = ?, Equip1Tel = ?, Equip1Num = ?," & _
    " Equip1Books = ?, Equip2Name = ?, Equip2OfficeName = ?, Equip2Mail = ?, Equip2Ad" & _
    "dress1 = ?, Equip2Address2 = ?, Equip2Tel = ?, Equip2Num = ?, Equip2Books = ?, E" & _
    "quip3Name = ?, Equip3OfficeName = ?, Equip3Mail = ?, Equip3Address1 = ?, Equip3Ad" & _
    "dress2 = ?, Equip3Tel = ?, Equip3Num = ?, Equip3Books = ?, Equip4Name = ?, Equip4" & _
    "OfficeName = ?, Equip4Mail = ?, Equip4Address1 = ?, Equip4Address2 = ?, Equip4Tel" & _
    " = ?, Equip4Num = ?, Equip4Books = ?, Super1Quolification = ?, Super1Regist1 = ?" & _
    ", Super1Num1 = ?, Super1Name = ?, Super1Office = ?, Super1Regist2 = ?, Super1Num" & _
    "2 = ?, Super1OfficeName = ?, Super1Mail = ?, Super1Address1 = ?, Super1Address2 " & _
    "= ?, Super1Tel = ?, Super1Books = ?, Super2Quolification = ?, Super2Regist1 = ?, " & _
    "Super2Num1 = ?, Super2Name = ?, Super2Office = ?, Super2Regist2 = ?, Super2Num2 " & _
    "= ?, Super2OfficeName = ?, Super2Mail = ?, Super2Address1 = ?, Super2Address2 = ?" & _
    ", Super2Tel = ?, Super2Books = ? WHERE (ID = ?) AND (Equip1Address1 = ? OR ? IS " & _
    "NULL AND Equip1Address1 IS NULL) AND (Equip1Address2 = ? OR ? IS NULL AND Equip1" & _
    "Address2 IS NULL) AND (Equip1Books = ? OR ? IS NULL AND Equip1Books IS NULL) AND" & _
    " (Equip1Mail = ? OR ? IS NULL AND Equip1Mail IS NULL) AND (Equip1Name = ? OR ? I" & _
    "S NULL AND Equip1Name IS NULL) AND (Equip1Num = ? OR ? IS NULL AND Equip1Num IS " & _
    "NULL) AND (Equip1OfficeName = ? OR ? IS NULL AND Equip1OfficeName IS NULL) AND (E" & _
    "quip1Tel = ? OR ? IS NULL AND Equip1Tel IS NULL) AND (Equip2Address1 = ? OR ? IS" & _
    " NULL AND Equip2Address1 IS NULL) AND (Equip2Address2 = ? OR ? IS NULL AND Equip" & _
    "2Address2 IS NULL) AND (Equip2Books = ? OR ? IS NULL AND Equip2Books IS NULL) AN" & _
    "D (Equip2Mail = ? OR ? IS NULL AND Equip2Mail IS NULL) AND (Equip2Name = ? OR ? " & _
    "IS NULL AND Equip2Name IS NULL) AND (Equip2Num = ? OR ? IS NULL AND Equip2Num IS" & _
    " NULL) AND (Equip2OfficeName = ? OR ? IS NULL AND Equip2OfficeName IS NULL) AND " & _
    "(Equip2Tel = ? OR ? IS NULL AND Equip2Tel IS NULL) AND (Equip3Address1 = ? OR ? I" & _
    "S NULL AND Equip3Address1 IS NULL) AND (Equip3Address2 = ? OR ? IS NULL AND Equi" & _
    "p3Address2 IS NULL) AND (Equip3Books = ? OR ? IS NULL AND Equip3Books IS NULL) A" & _
    "ND (Equip3Mail = ? OR ? IS NULL AND Equip3Mail IS NULL) AND (Equip3Name = ? OR ?" & _
    " IS NULL AND Equip3Name IS NULL) AND (Equip3Num = ? OR ? IS NULL AND Equip3Num I" & _
    "S NULL) AND (Equip3OfficeName = ? OR ? IS NULL AND Equip3OfficeName IS NULL) AND" & _
    " (Equip3Tel = ? OR ? IS NULL AND Equip3Tel IS NULL) AND (Equip4Address1 = ? OR ?" & _
    " IS NULL AND Equip4Address1 IS NULL) AND (Equip4Address2 = ? OR ? IS NULL AND Eq" & _
    "uip4Address2 IS NULL) AND (Equip4Books = ? OR ? IS NULL AND Equip4Books IS NULL)" & _
    " AND (Equip4Mail = ? OR ? IS NULL AND Equip4Mail IS NULL) AND (Equip4Name = ? OR" & _
    " ? IS NULL AND Equip4Name IS NULL) AND (Equip4Num = ? OR ? IS NULL AND Equip4Num" & _
    " IS NULL) AND (Equip4OfficeName = ? OR ? IS NULL AND Equip4OfficeName IS NULL) AN" & _
    "D (Equip4Tel = ? OR ? IS NULL AND Equip4Tel IS NULL) AND (HousingID = ? OR ? IS N" & _
    "ULL AND HousingID IS NULL) AND (Super1Address1 = ? OR ? IS NULL AND Super1Addres" & _
    "s1 IS NULL) AND (Super1Address2 = ? OR ? IS NULL AND Super1Address2 IS NULL) AND" & _
    " (Super1Books = ? OR ? IS NULL AND Super1Books IS NULL) AND (Super1Mail = ? OR ?" & _
    " IS NULL AND Super1Mail IS NULL) AND (Super1Name = ? OR ? IS NULL AND Super1Name" & _
    " IS NULL) AND (Super1Num1 = ? OR ? IS NULL AND Super1Num1 IS NULL) AND (Super1Nu" & _
    "m2 = ? OR ? IS NULL AND Super1Num2 IS NULL) AND (Super1Office = ? OR ? IS NULL AN" & _
    "D Super1Office IS NULL) AND (Super1OfficeName = ? OR ? IS NULL AND Super1OfficeN" & _
    "ame IS NULL) AND (Super1Quolification = ? OR ? IS NULL AND Super1Quolification IS" & _
    " NULL) AND (Super1Regist1 = ? OR ? IS NULL AND Super1Regist1 IS NULL) AND (Super" & _
    "1Regist2 = ? OR ? IS NULL AND Super1Regist2 IS NULL) AND (Super1Tel = ? OR ? IS " & _
    "NULL AND Super1Tel IS NULL) AND (Super2Address1 = ? OR ? IS NULL AND Super2Addre" & _
    "ss1 IS NULL) AND (Super2Address2 = ? OR ? IS NULL AND Super2Address2 IS NULL) AN" & _
    "D (Super2Books = ? OR ? IS NULL AND Super2Books IS NULL) AND (Super2Mail = ? OR " & _
    "? IS NULL AND Super2Mail IS NULL) AND (Super2Name = ? OR ? IS NULL AND Super2Nam" & _
    "e IS NULL) AND (Super2Num1 = ? OR ? IS NULL AND Super2Num1 IS NULL) AND (Super2N" & _
    "um2 = ? OR ? IS NULL AND Super2Num2 IS NULL) AND (Super2Office = ? OR ? IS NULL " & _
    "AND Super2Office IS NULL) AND (Super2OfficeName = ? OR ? IS NULL AND Super2Offic" & _
    "eName IS NULL) AND (Super2Quolification = ? OR ? IS NULL AND Super2Quolification" & _
    " IS NULL) AND (Super2Regist1 = ? OR ? IS NULL AND Super2Regist1 IS NULL) AND (Su" & _
    "per2Regist2 = ? OR ? IS NULL AND Super2Regist2 IS NULL) AND (Super2Tel = ? OR ? " & _
    "IS NULL AND Super2Tel IS NULL)"
        OleDbUpdateCommand3.Connection = ocnShinseikun
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip1Name"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip1OfficeName"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip1Mail"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip1Address1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip1Address2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip1Tel"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip1Num"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip1Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip1Books"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Name"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip2OfficeName"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Mail"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Address1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip2Address2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip2Tel"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Num"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip2Books"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Name"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip3OfficeName"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Mail"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Address1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip3Address2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip3Tel"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Num"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip3Books"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Name"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip4OfficeName"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Mail"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Address1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip4Address2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip4Tel"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Num"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip4Books"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super1Quolification"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super1Regist1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super1Num1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super1Name"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super1Office"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Regist2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super1Num2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super1OfficeName"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Mail"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super1Address1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super1Address2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super1Tel"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super1Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super1Books"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super2Quolification"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super2Regist1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super2Num1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super2Name"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super2Office"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Regist2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super2Num2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super2OfficeName"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Mail"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super2Address1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super2Address2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super2Tel"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super2Books"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Books", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Books", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Mail", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Mail", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Num", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Num", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Tel", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Tel", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Address2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Books", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Books", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Mail", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Mail", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Name", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Num2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Office", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Office", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Quolification", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super1Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super1Quolification", System.Data.DataRowVersion.Original, Nothing))

    End Sub

End Class
