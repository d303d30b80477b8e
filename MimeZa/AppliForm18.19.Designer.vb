Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'odaShinseikun1
        '
        Me.odaShinseikun1.InsertCommand = Me.OleDbInsertCommand13
        Me.odaShinseikun1.SelectCommand = Me.OleDbSelectCommand13
        Me.odaShinseikun1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("Designer", "Designer"), New System.Data.Common.DataColumnMapping("Designer2", "Designer2")})})
        Me.odaShinseikun1.UpdateCommand = Me.OleDbUpdateCommand13
        '
        'OleDbDeleteCommand13
        '
        Me.OleDbDeleteCommand13.CommandText = "DELETE FROM Table1 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant I" & _
            "S NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Designer =" & _
            " ? OR ? IS NULL AND Designer IS NULL) AND (Designer2 = ? OR ? IS NULL AND Designe" & _
            "r2 IS NULL) AND (Director = ? OR ? IS NULL AND Director IS NULL) AND (HousingID " & _
            "= ? OR ? IS NULL AND HousingID IS NULL) AND (PassesDay = ? OR ? IS NULL AND Passe" & _
            "sDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (Pas" & _
            "sesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
        Me.OleDbDeleteCommand13.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand13
        '
        Me.OleDbInsertCommand13.CommandText = "INSERT INTO Table1(HousingID, Director, PassesYear, PassesMonth, PassesDay, Appli" & _
            "cant, Applicant2, Designer, Designer2) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand13.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer2"))
        '
        'OleDbSelectCommand13
        '
        Me.OleDbSelectCommand13.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, Ap" & _
            "plicant2, Designer, Designer2 FROM Table1 ORDER BY HousingID"
        Me.OleDbSelectCommand13.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand13
        '
        Me.OleDbUpdateCommand13.CommandText = "UPDATE Table1 SET HousingID = ?, Director = ?, PassesYear = ?, PassesMonth = ?, P" & _
            "assesDay = ?, Applicant = ?, Applicant2 = ?, Designer = ?, Designer2 = ? WHERE (" & _
            "ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant IS NULL) AND (Applicant2 =" & _
            " ? OR ? IS NULL AND Applicant2 IS NULL) AND (Designer = ? OR ? IS NULL AND Desig" & _
            "ner IS NULL) AND (Designer2 = ? OR ? IS NULL AND Designer2 IS NULL) AND (Directo" & _
            "r = ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND Hou" & _
            "singID IS NULL) AND (PassesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (Pass" & _
            "esMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NU" & _
            "LL AND PassesYear IS NULL)"
        Me.OleDbUpdateCommand13.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer2"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataView1
        '
        Me.DataView1.Table = Me.dsShinseikun.Table1
        '
        'odaShinseikun2_2
        '
        Me.odaShinseikun2_2.DeleteCommand = Me.OleDbDeleteCommand15
        Me.odaShinseikun2_2.InsertCommand = Me.OleDbInsertCommand15
        Me.odaShinseikun2_2.SelectCommand = Me.OleDbSelectCommand15
        Me.odaShinseikun2_2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table2-2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Super3Quolification", "Super3Quolification"), New System.Data.Common.DataColumnMapping("Super3Regist1", "Super3Regist1"), New System.Data.Common.DataColumnMapping("Super3Num1", "Super3Num1"), New System.Data.Common.DataColumnMapping("Super3Name", "Super3Name"), New System.Data.Common.DataColumnMapping("Super3Office", "Super3Office"), New System.Data.Common.DataColumnMapping("Super3Regist2", "Super3Regist2"), New System.Data.Common.DataColumnMapping("Super3Num2", "Super3Num2"), New System.Data.Common.DataColumnMapping("Super3OfficeName", "Super3OfficeName"), New System.Data.Common.DataColumnMapping("Super3Mail", "Super3Mail"), New System.Data.Common.DataColumnMapping("Super3Address1", "Super3Address1"), New System.Data.Common.DataColumnMapping("Super3Address2", "Super3Address2"), New System.Data.Common.DataColumnMapping("Super3Tel", "Super3Tel"), New System.Data.Common.DataColumnMapping("Super3Books", "Super3Books"), New System.Data.Common.DataColumnMapping("Super4Quolification", "Super4Quolification"), New System.Data.Common.DataColumnMapping("Super4Regist1", "Super4Regist1"), New System.Data.Common.DataColumnMapping("Super4Num1", "Super4Num1"), New System.Data.Common.DataColumnMapping("Super4Name", "Super4Name"), New System.Data.Common.DataColumnMapping("Super4Office", "Super4Office"), New System.Data.Common.DataColumnMapping("Super4Regist2", "Super4Regist2"), New System.Data.Common.DataColumnMapping("Super4Num2", "Super4Num2"), New System.Data.Common.DataColumnMapping("Super4OfficeName", "Super4OfficeName"), New System.Data.Common.DataColumnMapping("Super4Mail", "Super4Mail"), New System.Data.Common.DataColumnMapping("Super4Address1", "Super4Address1"), New System.Data.Common.DataColumnMapping("Super4Address2", "Super4Address2"), New System.Data.Common.DataColumnMapping("Super4Tel", "Super4Tel"), New System.Data.Common.DataColumnMapping("Super4Books", "Super4Books"), New System.Data.Common.DataColumnMapping("ConstName", "ConstName"), New System.Data.Common.DataColumnMapping("ConstRegist", "ConstRegist"), New System.Data.Common.DataColumnMapping("ConstNum", "ConstNum"), New System.Data.Common.DataColumnMapping("ConstOfficeName", "ConstOfficeName"), New System.Data.Common.DataColumnMapping("ConstMail", "ConstMail"), New System.Data.Common.DataColumnMapping("ConstAddress1", "ConstAddress1"), New System.Data.Common.DataColumnMapping("ConstAddress2", "ConstAddress2"), New System.Data.Common.DataColumnMapping("ConstTel", "ConstTel"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun2_2.UpdateCommand = Me.OleDbUpdateCommand15
        '
        'OleDbDeleteCommand15
        '
        Me.OleDbDeleteCommand15.CommandText = "DELETE FROM [Table2-2] WHERE (ID = ?) AND (ConstAddress1 = ? OR ? IS NULL AND Con" & _
            "stAddress1 IS NULL) AND (ConstAddress2 = ? OR ? IS NULL AND ConstAddress2 IS NUL" & _
            "L) AND (ConstMail = ? OR ? IS NULL AND ConstMail IS NULL) AND (ConstName = ? OR " & _
            "? IS NULL AND ConstName IS NULL) AND (ConstNum = ? OR ? IS NULL AND ConstNum IS " & _
            "NULL) AND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL) AND (Con" & _
            "stRegist = ? OR ? IS NULL AND ConstRegist IS NULL) AND (ConstTel = ? OR ? IS NULL" & _
            " AND ConstTel IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND" & _
            " ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND (Super3Address1 = ? OR ? IS NUL" & _
            "L AND Super3Address1 IS NULL) AND (Super3Address2 = ? OR ? IS NULL AND Super3Add" & _
            "ress2 IS NULL) AND (Super3Books = ? OR ? IS NULL AND Super3Books IS NULL) AND (Su" & _
            "per3Mail = ? OR ? IS NULL AND Super3Mail IS NULL) AND (Super3Name = ? OR ? IS NUL" & _
            "L AND Super3Name IS NULL) AND (Super3Num1 = ? OR ? IS NULL AND Super3Num1 IS NULL" & _
            ") AND (Super3Num2 = ? OR ? IS NULL AND Super3Num2 IS NULL) AND (Super3Office = ? " & _
            "OR ? IS NULL AND Super3Office IS NULL) AND (Super3OfficeName = ? OR ? IS NULL AND" & _
            " Super3OfficeName IS NULL) AND (Super3Quolification = ? OR ? IS NULL AND Super3Qu" & _
            "olification IS NULL) AND (Super3Regist1 = ? OR ? IS NULL AND Super3Regist1 IS NUL" & _
            "L) AND (Super3Regist2 = ? OR ? IS NULL AND Super3Regist2 IS NULL) AND (Super3Tel " & _
            "= ? OR ? IS NULL AND Super3Tel IS NULL) AND (Super4Address1 = ? OR ? IS NULL AND " & _
            "Super4Address1 IS NULL) AND (Super4Address2 = ? OR ? IS NULL AND Super4Address2 I" & _
            "S NULL) AND (Super4Books = ? OR ? IS NULL AND Super4Books IS NULL) AND (Super4Mai" & _
            "l = ? OR ? IS NULL AND Super4Mail IS NULL) AND (Super4Name = ? OR ? IS NULL AND S" & _
            "uper4Name IS NULL) AND (Super4Num1 = ? OR ? IS NULL AND Super4Num1 IS NULL) AND (" & _
            "Super4Num2 = ? OR ? IS NULL AND Super4Num2 IS NULL) AND (Super4Office = ? OR ? IS" & _
            " NULL AND Super4Office IS NULL) AND (Super4OfficeName = ? OR ? IS NULL AND Super4" & _
            "OfficeName IS NULL) AND (Super4Quolification = ? OR ? IS NULL AND Super4Quolifica" & _
            "tion IS NULL) AND (Super4Regist1 = ? OR ? IS NULL AND Super4Regist1 IS NULL) AND " & _
            "(Super4Regist2 = ? OR ? IS NULL AND Super4Regist2 IS NULL) AND (Super4Tel = ? OR " & _
            "? IS NULL AND Super4Tel IS NULL)"
        Me.OleDbDeleteCommand15.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super4Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super4Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand15
        '
        Me.OleDbInsertCommand15.CommandText = "INSERT INTO [Table2-2] (HousingID, Super3Quolification, Super3Regist1, Super3Num1" & _
            ", Super3Name, Super3Office, Super3Regist2, Super3Num2, Super3OfficeName, Super3M" & _
            "ail, Super3Address1, Super3Address2, Super3Tel, Super3Books, Super4Quolificatio" & _
            "n, Super4Regist1, Super4Num1, Super4Name, Super4Office, Super4Regist2, Super4Nu" & _
            "m2, Super4OfficeName, Super4Mail, Super4Address1, Super4Address2, Super4Tel, Sup" & _
            "er4Books, ConstName, ConstRegist, ConstNum, ConstOfficeName, ConstMail, ConstAdd" & _
            "ress1, ConstAddress2, ConstTel, [Note]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand15.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super3Quolification"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super3Regist1"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super3Num1"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super3Name"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super3Office"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Regist2"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super3Num2"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super3OfficeName"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Mail"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Address1"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super3Address2"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super3Tel"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super3Books"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super4Quolification"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super4Regist1"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super4Num1"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super4Name"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super4Office"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Regist2"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super4Num2"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super4OfficeName"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Mail"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Address1"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super4Address2"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super4Tel"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super4Books"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, "ConstRegist"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, "ConstNum"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand15
        '
        Me.OleDbSelectCommand15.CommandText = "SELECT ID, HousingID, Super3Quolification, Super3Regist1, Super3Num1, Super3Name," & _
            " Super3Office, Super3Regist2, Super3Num2, Super3OfficeName, Super3Mail, Super3Ad" & _
            "dress1, Super3Address2, Super3Tel, Super3Books, Super4Quolification, Super4Regis" & _
            "t1, Super4Num1, Super4Name, Super4Office, Super4Regist2, Super4Num2, Super4Offic" & _
            "eName, Super4Mail, Super4Address1, Super4Address2, Super4Tel, Super4Books, Const" & _
            "Name, ConstRegist, ConstNum, ConstOfficeName, ConstMail, ConstAddress1, ConstAddr" & _
            "ess2, ConstTel, [Note] FROM [Table2-2] ORDER BY HousingID"
        Me.OleDbSelectCommand15.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand15
        '
        Me.OleDbUpdateCommand15.CommandText = "UPDATE [Table2-2] SET HousingID = ?, Super3Quolification = ?, Super3Regist1 = ?, " & _
            "Super3Num1 = ?, Super3Name = ?, Super3Office = ?, Super3Regist2 = ?, Super3Num2 " & _
            "= ?, Super3OfficeName = ?, Super3Mail = ?, Super3Address1 = ?, Super3Address2 = " & _
            "?, Super3Tel = ?, Super3Books = ?, Super4Quolification = ?, Super4Regist1 = ?, Su" & _
            "per4Num1 = ?, Super4Name = ?, Super4Office = ?, Super4Regist2 = ?, Super4Num2 = " & _
            "?, Super4OfficeName = ?, Super4Mail = ?, Super4Address1 = ?, Super4Address2 = ?," & _
            " Super4Tel = ?, Super4Books = ?, ConstName = ?, ConstRegist = ?, ConstNum = ?, C" & _
            "onstOfficeName = ?, ConstMail = ?, ConstAddress1 = ?, ConstAddress2 = ?, ConstTel" & _
            " = ?, [Note] = ? WHERE (ID = ?) AND (ConstAddress1 = ? OR ? IS NULL AND ConstAddr" & _
            "ess1 IS NULL) AND (ConstAddress2 = ? OR ? IS NULL AND ConstAddress2 IS NULL) AND " & _
            "(ConstMail = ? OR ? IS NULL AND ConstMail IS NULL) AND (ConstName = ? OR ? IS NU" & _
            "LL AND ConstName IS NULL) AND (ConstNum = ? OR ? IS NULL AND ConstNum IS NULL) A" & _
            "ND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL) AND (ConstRegis" & _
            "t = ? OR ? IS NULL AND ConstRegist IS NULL) AND (ConstTel = ? OR ? IS NULL AND Co" & _
            "nstTel IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND ([Note" & _
            "] = ? OR ? IS NULL AND [Note] IS NULL) AND (Super3Address1 = ? OR ? IS NULL AND S" & _
            "uper3Address1 IS NULL) AND (Super3Address2 = ? OR ? IS NULL AND Super3Address2 IS" & _
            " NULL) AND (Super3Books = ? OR ? IS NULL AND Super3Books IS NULL) AND (Super3Mail" & _
            " = ? OR ? IS NULL AND Super3Mail IS NULL) AND (Super3Name = ? OR ? IS NULL AND Su" & _
            "per3Name IS NULL) AND (Super3Num1 = ? OR ? IS NULL AND Super3Num1 IS NULL) AND (S" & _
            "uper3Num2 = ? OR ? IS NULL AND Super3Num2 IS NULL) AND (Super3Office = ? OR ? IS " & _
            "NULL AND Super3Office IS NULL) AND (Super3OfficeName = ? OR ? IS NULL AND Super3O" & _
            "fficeName IS NULL) AND (Super3Quolification = ? OR ? IS NULL AND Super3Quolificat" & _
            "ion IS NULL) AND (Super3Regist1 = ? OR ? IS NULL AND Super3Regist1 IS NULL) AND " & _
            "(Super3Regist2 = ? OR ? IS NULL AND Super3Regist2 IS NULL) AND (Super3Tel = ? OR" & _
            " ? IS NULL AND Super3Tel IS NULL) AND (Super4Address1 = ? OR ? IS NULL AND Super4" & _
            "Address1 IS NULL) AND (Super4Address2 = ? OR ? IS NULL AND Super4Address2 IS NULL" & _
            ") AND (Super4Books = ? OR ? IS NULL AND Super4Books IS NULL) AND (Super4Mail = ?" & _
            " OR ? IS NULL AND Super4Mail IS NULL) AND (Super4Name = ? OR ? IS NULL AND Super4" & _
            "Name IS NULL) AND (Super4Num1 = ? OR ? IS NULL AND Super4Num1 IS NULL) AND (Super" & _
            "4Num2 = ? OR ? IS NULL AND Super4Num2 IS NULL) AND (Super4Office = ? OR ? IS NULL" & _
            " AND Super4Office IS NULL) AND (Super4OfficeName = ? OR ? IS NULL AND Super4Offic" & _
            "eName IS NULL) AND (Super4Quolification = ? OR ? IS NULL AND Super4Quolification " & _
            "IS NULL) AND (Super4Regist1 = ? OR ? IS NULL AND Super4Regist1 IS NULL) AND (Supe" & _
            "r4Regist2 = ? OR ? IS NULL AND Super4Regist2 IS NULL) AND (Super4Tel = ? OR ? IS" & _
            " NULL AND Super4Tel IS NULL)"
        Me.OleDbUpdateCommand15.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super3Quolification"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super3Regist1"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super3Num1"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super3Name"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super3Office"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Regist2"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super3Num2"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super3OfficeName"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Mail"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super3Address1"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super3Address2"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super3Tel"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super3Books"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, "Super4Quolification"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, "Super4Regist1"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Num1", System.Data.OleDb.OleDbType.VarWChar, 10, "Super4Num1"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Super4Name"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Super4Office"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Regist2"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Num2", System.Data.OleDb.OleDbType.VarWChar, 10, "Super4Num2"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Super4OfficeName"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Mail"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Super4Address1"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Super4Address2"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Super4Tel"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Super4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Super4Books"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, "ConstRegist"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, "ConstNum"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
    End Sub

End Class
