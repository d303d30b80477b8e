Partial Public Class DeleteDB2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Me.OleDbDeleteCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand28
        '
        Me.OleDbInsertCommand28.CommandText = "INSERT INTO Table74(HousingID, Law20, Director, PassesYear, PassesMonth, Passe" & _
        "sDay, Applicant, Applicant2, ApplicantKana, ApplicantName, ApplicantMail, Appli" & _
        "cantAddress1, ApplicantAddress2, ApplicantTel, DesignerQuolification, Designer" & _
        "Regist1, DesignerNum1, DesignerName, DesignerOffice, DesignerRegist2, Designer" & _
        "Num2, DesignerOfficeName, DesignerMail, DesignerAddress1, DesignerAddress2, De" & _
        "signerTel) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand28.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantKana"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantName"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantMail"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantAddress1"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ApplicantAddress2"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ApplicantTel"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerQuolification"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "DesignerRegist1"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum1"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, "DesignerName"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerOffice"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerRegist2"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum2"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "DesignerOfficeName"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerMail"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerAddress1"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "DesignerAddress2"))
        Me.OleDbInsertCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "DesignerTel"))
        '
        'OleDbSelectCommand28
        '
        Me.OleDbSelectCommand28.CommandText = "SELECT ID, HousingID, Law20, Director, PassesYear, PassesMonth, PassesDay, Appli" & _
        "cant, Applicant2, ApplicantKana, ApplicantName, ApplicantMail, ApplicantAddress" & _
        "1, ApplicantAddress2, ApplicantTel, DesignerQuolification, DesignerRegist1, Des" & _
        "ignerNum1, DesignerName, DesignerOffice, DesignerRegist2, DesignerNum2, Designe" & _
        "rOfficeName, DesignerMail, DesignerAddress1, DesignerAddress2, DesignerTel FROM" & _
        " Table74 ORDER BY HousingID"
        Me.OleDbSelectCommand28.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand28
        '
        Me.OleDbUpdateCommand28.CommandText = "UPDATE Table74 SET HousingID = ?, Law20 = ?, Director = ?, PassesYear = ?, Passe" & _
        "sMonth = ?, PassesDay = ?, Applicant = ?, Applicant2 = ?, ApplicantKana = ?, Ap" & _
        "plicantName = ?, ApplicantMail = ?, ApplicantAddress1 = ?, ApplicantAddress2 = " & _
        "?, ApplicantTel = ?, DesignerQuolification = ?, DesignerRegist1 = ?, DesignerNu" & _
        "m1 = ?, DesignerName = ?, DesignerOffice = ?, DesignerRegist2 = ?, DesignerNum2" & _
        " = ?, DesignerOfficeName = ?, DesignerMail = ?, DesignerAddress1 = ?, DesignerA" & _
        "ddress2 = ?, DesignerTel = ? WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND" & _
        " Applicant IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AN" & _
        "D (ApplicantAddress1 = ? OR ? IS NULL AND ApplicantAddress1 IS NULL) AND (Appli" & _
        "cantAddress2 = ? OR ? IS NULL AND ApplicantAddress2 IS NULL) AND (ApplicantKana" & _
        " = ? OR ? IS NULL AND ApplicantKana IS NULL) AND (ApplicantMail = ? OR ? IS NUL" & _
        "L AND ApplicantMail IS NULL) AND (ApplicantName = ? OR ? IS NULL AND Applicant" & _
        "Name IS NULL) AND (ApplicantTel = ? OR ? IS NULL AND ApplicantTel IS NULL) AND " & _
        "(DesignerAddress1 = ? OR ? IS NULL AND DesignerAddress1 IS NULL) AND (Designer" & _
        "Address2 = ? OR ? IS NULL AND DesignerAddress2 IS NULL) AND (DesignerMail = ? O" & _
        "R ? IS NULL AND DesignerMail IS NULL) AND (DesignerName = ? OR ? IS NULL AND De" & _
        "signerName IS NULL) AND (DesignerNum1 = ? OR ? IS NULL AND DesignerNum1 IS NULL" & _
        ") AND (DesignerNum2 = ? OR ? IS NULL AND DesignerNum2 IS NULL) AND (DesignerOff" & _
        "ice = ? OR ? IS NULL AND DesignerOffice IS NULL) AND (DesignerOfficeName = ? OR" & _
        " ? IS NULL AND DesignerOfficeName IS NULL) AND (DesignerQuolification = ? OR ? I" & _
        "S NULL AND DesignerQuolification IS NULL) AND (DesignerRegist1 = ? OR ? IS NULL " & _
        "AND DesignerRegist1 IS NULL) AND (DesignerRegist2 = ? OR ? IS NULL AND Designer" & _
        "Regist2 IS NULL) AND (DesignerTel = ? OR ? IS NULL AND DesignerTel IS NULL) AND" & _
        " (Director = ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NUL" & _
        "L AND HousingID IS NULL) AND (Law20 = ? OR ? IS NULL AND Law20 IS NULL) AND (Pa" & _
        "ssesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NU" & _
        "LL AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS " & _
        "NULL)"
        Me.OleDbUpdateCommand28.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantKana"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantName"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantMail"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantAddress1"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ApplicantAddress2"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ApplicantTel"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerQuolification"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "DesignerRegist1"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum1"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, "DesignerName"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerOffice"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerRegist2"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum2"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "DesignerOfficeName"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerMail"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerAddress1"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "DesignerAddress2"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "DesignerTel"))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law20", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law201", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand28.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun77
        '
        Me.odaShinseikun77.DeleteCommand = Me.OleDbDeleteCommand31
        Me.odaShinseikun77.InsertCommand = Me.OleDbInsertCommand31
        Me.odaShinseikun77.SelectCommand = Me.OleDbSelectCommand31
        Me.odaShinseikun77.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table77", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("ApplicantKana", "ApplicantKana"), New System.Data.Common.DataColumnMapping("ApplicantName", "ApplicantName"), New System.Data.Common.DataColumnMapping("ApplicantMail", "ApplicantMail"), New System.Data.Common.DataColumnMapping("ApplicantAddress1", "ApplicantAddress1"), New System.Data.Common.DataColumnMapping("ApplicantAddress2", "ApplicantAddress2"), New System.Data.Common.DataColumnMapping("ApplicantTel", "ApplicantTel"), New System.Data.Common.DataColumnMapping("DesignerQuolification", "DesignerQuolification"), New System.Data.Common.DataColumnMapping("DesignerRegist1", "DesignerRegist1"), New System.Data.Common.DataColumnMapping("DesignerNum1", "DesignerNum1"), New System.Data.Common.DataColumnMapping("DesignerName", "DesignerName"), New System.Data.Common.DataColumnMapping("DesignerOffice", "DesignerOffice"), New System.Data.Common.DataColumnMapping("DesignerRegist2", "DesignerRegist2"), New System.Data.Common.DataColumnMapping("DesignerNum2", "DesignerNum2"), New System.Data.Common.DataColumnMapping("DesignerOfficeName", "DesignerOfficeName"), New System.Data.Common.DataColumnMapping("DesignerMail", "DesignerMail"), New System.Data.Common.DataColumnMapping("DesignerAddress1", "DesignerAddress1"), New System.Data.Common.DataColumnMapping("DesignerAddress2", "DesignerAddress2"), New System.Data.Common.DataColumnMapping("DesignerTel", "DesignerTel"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Address0201", "Address0201"), New System.Data.Common.DataColumnMapping("Address0202", "Address0202"), New System.Data.Common.DataColumnMapping("SiteAreaUse", "SiteAreaUse"), New System.Data.Common.DataColumnMapping("OtherAddress", "OtherAddress"), New System.Data.Common.DataColumnMapping("StructureClass", "StructureClass"), New System.Data.Common.DataColumnMapping("StructureName", "StructureName"), New System.Data.Common.DataColumnMapping("StructureHeight", "StructureHeight"), New System.Data.Common.DataColumnMapping("StructureConst1", "StructureConst1"), New System.Data.Common.DataColumnMapping("StructureConst2", "StructureConst2"), New System.Data.Common.DataColumnMapping("StructureArea1", "StructureArea1"), New System.Data.Common.DataColumnMapping("StructureArea2", "StructureArea2"), New System.Data.Common.DataColumnMapping("StructureNum1", "StructureNum1"), New System.Data.Common.DataColumnMapping("StructureNum2", "StructureNum2"), New System.Data.Common.DataColumnMapping("StructureOther", "StructureOther"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun77.UpdateCommand = Me.OleDbUpdateCommand31
        '
        'OleDbDeleteCommand31
        '
        Me.OleDbDeleteCommand31.CommandText = "DELETE FROM Table77 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Addres" & _
        "s0101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (" & _
        "Address0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address0202 = ? OR ?" & _
        " IS NULL AND Address0202 IS NULL) AND (ApplicantAddress1 = ? OR ? IS NULL AND A" & _
        "pplicantAddress1 IS NULL) AND (ApplicantAddress2 = ? OR ? IS NULL AND Applicant" & _
        "Address2 IS NULL) AND (ApplicantKana = ? OR ? IS NULL AND ApplicantKana IS NULL" & _
        ") AND (ApplicantMail = ? OR ? IS NULL AND ApplicantMail IS NULL) AND (Applicant" & _
        "Name = ? OR ? IS NULL AND ApplicantName IS NULL) AND (ApplicantTel = ? OR ? IS " & _
        "NULL AND ApplicantTel IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletD" & _
        "ateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS " & _
        "NULL) AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (De" & _
        "signerAddress1 = ? OR ? IS NULL AND DesignerAddress1 IS NULL) AND (DesignerAddr" & _
        "ess2 = ? OR ? IS NULL AND DesignerAddress2 IS NULL) AND (DesignerMail = ? OR ? " & _
        "IS NULL AND DesignerMail IS NULL) AND (DesignerName = ? OR ? IS NULL AND Design" & _
        "erName IS NULL) AND (DesignerNum1 = ? OR ? IS NULL AND DesignerNum1 IS NULL) AN" & _
        "D (DesignerNum2 = ? OR ? IS NULL AND DesignerNum2 IS NULL) AND (DesignerOffice " & _
        "= ? OR ? IS NULL AND DesignerOffice IS NULL) AND (DesignerOfficeName = ? OR ? I" & _
        "S NULL AND DesignerOfficeName IS NULL) AND (DesignerQuolification = ? OR ? IS N" & _
        "ULL AND DesignerQuolification IS NULL) AND (DesignerRegist1 = ? OR ? IS NULL AN" & _
        "D DesignerRegist1 IS NULL) AND (DesignerRegist2 = ? OR ? IS NULL AND DesignerRe" & _
        "gist2 IS NULL) AND (DesignerTel = ? OR ? IS NULL AND DesignerTel IS NULL) AND (H" & _
        "ousingID = ? OR ? IS NULL AND HousingID IS NULL) AND ([Note] = ? OR ? IS NULL AN" & _
        "D [Note] IS NULL) AND (OtherAddress = ? OR ? IS NULL AND OtherAddress IS NULL) A" & _
        "ND (SiteAreaUse = ? OR ? IS NULL AND SiteAreaUse IS NULL) AND (StartDateDay = ? " & _
        "OR ? IS NULL AND StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND " & _
        "StartDateMonth IS NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS" & _
        " NULL) AND (StructureArea1 = ? OR ? IS NULL AND StructureArea1 IS NULL) AND (Str" & _
        "uctureArea2 = ? OR ? IS NULL AND StructureArea2 IS NULL) AND (StructureClass = ?" & _
        " OR ? IS NULL AND StructureClass IS NULL) AND (StructureConst1 = ? OR ? IS NULL " & _
        "AND StructureConst1 IS NULL) AND (StructureConst2 = ? OR ? IS NULL AND Structure" & _
        "Const2 IS NULL) AND (StructureHeight = ? OR ? IS NULL AND StructureHeight IS NU" & _
        "LL) AND (StructureName = ? OR ? IS NULL AND StructureName IS NULL) AND (Structur" & _
        "eNum1 = ? OR ? IS NULL AND StructureNum1 IS NULL) AND (StructureNum2 = ? OR ? I" & _
        "S NULL AND StructureNum2 IS NULL) AND (StructureOther = ? OR ? IS NULL AND Struc" & _
        "tureOther IS NULL)"
        Me.OleDbDeleteCommand31.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureClass", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureClass1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst2", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst21", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureHeight", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureHeight1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureName", System.Data.OleDb.OleDbType.VarWChar, 44, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureName", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
