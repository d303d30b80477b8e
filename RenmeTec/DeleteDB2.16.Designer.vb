Partial Public Class DeleteDB2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'OleDbUpdateCommand26
        '
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HeightEavesMax1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HeightEavesMax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HeightMax", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HeightMax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HeightMax1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HeightMax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure11", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure2", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand26.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure21", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure2", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun71
        '
        Me.odaShinseikun71.DeleteCommand = Me.OleDbDeleteCommand24
        Me.odaShinseikun71.InsertCommand = Me.OleDbInsertCommand24
        Me.odaShinseikun71.SelectCommand = Me.OleDbSelectCommand24
        Me.odaShinseikun71.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table71", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Law10", "Law10"), New System.Data.Common.DataColumnMapping("Law11", "Law11"), New System.Data.Common.DataColumnMapping("Law20", "Law20"), New System.Data.Common.DataColumnMapping("Law21", "Law21"), New System.Data.Common.DataColumnMapping("Law30", "Law30"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("ApplicantKana", "ApplicantKana"), New System.Data.Common.DataColumnMapping("ApplicantName", "ApplicantName"), New System.Data.Common.DataColumnMapping("ApplicantMail", "ApplicantMail"), New System.Data.Common.DataColumnMapping("ApplicantAddress1", "ApplicantAddress1"), New System.Data.Common.DataColumnMapping("ApplicantAddress2", "ApplicantAddress2"), New System.Data.Common.DataColumnMapping("ApplicantTel", "ApplicantTel"), New System.Data.Common.DataColumnMapping("DesignerQuolification", "DesignerQuolification"), New System.Data.Common.DataColumnMapping("DesignerRegist1", "DesignerRegist1"), New System.Data.Common.DataColumnMapping("DesignerNum1", "DesignerNum1"), New System.Data.Common.DataColumnMapping("DesignerName", "DesignerName"), New System.Data.Common.DataColumnMapping("DesignerOffice", "DesignerOffice"), New System.Data.Common.DataColumnMapping("DesignerRegist2", "DesignerRegist2"), New System.Data.Common.DataColumnMapping("DesignerNum2", "DesignerNum2"), New System.Data.Common.DataColumnMapping("DesignerOfficeName", "DesignerOfficeName"), New System.Data.Common.DataColumnMapping("DesignerMail", "DesignerMail"), New System.Data.Common.DataColumnMapping("DesignerAddress1", "DesignerAddress1"), New System.Data.Common.DataColumnMapping("DesignerAddress2", "DesignerAddress2"), New System.Data.Common.DataColumnMapping("DesignerTel", "DesignerTel")})})
        Me.odaShinseikun71.UpdateCommand = Me.OleDbUpdateCommand24
        '
        'OleDbDeleteCommand24
        '
        Me.OleDbDeleteCommand24.CommandText = "DELETE FROM Table71 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant" & _
            " IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Applican" & _
            "tAddress1 = ? OR ? IS NULL AND ApplicantAddress1 IS NULL) AND (ApplicantAddress2" & _
            " = ? OR ? IS NULL AND ApplicantAddress2 IS NULL) AND (ApplicantKana = ? OR ? IS " & _
            "NULL AND ApplicantKana IS NULL) AND (ApplicantMail = ? OR ? IS NULL AND Applican" & _
            "tMail IS NULL) AND (ApplicantName = ? OR ? IS NULL AND ApplicantName IS NULL) AN" & _
            "D (ApplicantTel = ? OR ? IS NULL AND ApplicantTel IS NULL) AND (DesignerAddress1" & _
            " = ? OR ? IS NULL AND DesignerAddress1 IS NULL) AND (DesignerAddress2 = ? OR ? I" & _
            "S NULL AND DesignerAddress2 IS NULL) AND (DesignerMail = ? OR ? IS NULL AND Desi" & _
            "gnerMail IS NULL) AND (DesignerName = ? OR ? IS NULL AND DesignerName IS NULL) A" & _
            "ND (DesignerNum1 = ? OR ? IS NULL AND DesignerNum1 IS NULL) AND (DesignerNum2 = " & _
            "? OR ? IS NULL AND DesignerNum2 IS NULL) AND (DesignerOffice = ? OR ? IS NULL AN" & _
            "D DesignerOffice IS NULL) AND (DesignerOfficeName = ? OR ? IS NULL AND DesignerO" & _
            "fficeName IS NULL) AND (DesignerQuolification = ? OR ? IS NULL AND DesignerQuoli" & _
            "fication IS NULL) AND (DesignerRegist1 = ? OR ? IS NULL AND DesignerRegist1 IS N" & _
            "ULL) AND (DesignerRegist2 = ? OR ? IS NULL AND DesignerRegist2 IS NULL) AND (Des" & _
            "ignerTel = ? OR ? IS NULL AND DesignerTel IS NULL) AND (Director = ? OR ? IS NUL" & _
            "L AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) A" & _
            "ND (Law10 = ? OR ? IS NULL AND Law10 IS NULL) AND (Law11 = ? OR ? IS NULL AND La" & _
            "w11 IS NULL) AND (Law20 = ? OR ? IS NULL AND Law20 IS NULL) AND (Law21 = ? OR ? " & _
            "IS NULL AND Law21 IS NULL) AND (Law30 = ? OR ? IS NULL AND Law30 IS NULL) AND (P" & _
            "assesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NU" & _
            "LL AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS N" & _
            "ULL)"
        Me.OleDbDeleteCommand24.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law10", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law101", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law11", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law111", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law20", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law201", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law21", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law211", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law30", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law301", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand24
        '
        Me.OleDbInsertCommand24.CommandText = "INSERT INTO Table71(HousingID, Law10, Law11, Law20, Law21, Law30, Director, Passe" & _
            "sYear, PassesMonth, PassesDay, Applicant, Applicant2, ApplicantKana, ApplicantNa" & _
            "me, ApplicantMail, ApplicantAddress1, ApplicantAddress2, ApplicantTel, DesignerQ" & _
            "uolification, DesignerRegist1, DesignerNum1, DesignerName, DesignerOffice, Design" & _
            "erRegist2, DesignerNum2, DesignerOfficeName, DesignerMail, DesignerAddress1, Desi" & _
            "gnerAddress2, DesignerTel) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand24.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law10", System.Data.OleDb.OleDbType.VarWChar, 6, "Law10"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law11", System.Data.OleDb.OleDbType.VarWChar, 6, "Law11"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law21", System.Data.OleDb.OleDbType.VarWChar, 6, "Law21"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law30", System.Data.OleDb.OleDbType.VarWChar, 6, "Law30"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantKana"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantName"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantMail"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantAddress1"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ApplicantAddress2"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ApplicantTel"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerQuolification"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "DesignerRegist1"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum1"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, "DesignerName"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerOffice"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerRegist2"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum2"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "DesignerOfficeName"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerMail"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerAddress1"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "DesignerAddress2"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "DesignerTel"))
        '
        'OleDbSelectCommand24
        '
        Me.OleDbSelectCommand24.CommandText = "SELECT ID, HousingID, Law10, Law11, Law20, Law21, Law30, Director, PassesYear, Pa" & _
            "ssesMonth, PassesDay, Applicant, Applicant2, ApplicantKana, ApplicantName, Appli" & _
            "cantMail, ApplicantAddress1, ApplicantAddress2, ApplicantTel, DesignerQuolificat" & _
            "ion, DesignerRegist1, DesignerNum1, DesignerName, DesignerOffice, DesignerRegist2" & _
            ", DesignerNum2, DesignerOfficeName, DesignerMail, DesignerAddress1, DesignerAddre" & _
            "ss2, DesignerTel FROM Table71 ORDER BY HousingID"
        Me.OleDbSelectCommand24.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand24
        '
        Me.OleDbUpdateCommand24.CommandText = "UPDATE Table71 SET HousingID = ?, Law10 = ?, Law11 = ?, Law20 = ?, Law21 = ?, Law" & _
            "30 = ?, Director = ?, PassesYear = ?, PassesMonth = ?, PassesDay = ?, Applicant " & _
            "= ?, Applicant2 = ?, ApplicantKana = ?, ApplicantName = ?, ApplicantMail = ?, Ap" & _
            "plicantAddress1 = ?, ApplicantAddress2 = ?, ApplicantTel = ?, DesignerQuolificat" & _
            "ion = ?, DesignerRegist1 = ?, DesignerNum1 = ?, DesignerName = ?, DesignerOffice " & _
            "= ?, DesignerRegist2 = ?, DesignerNum2 = ?, DesignerOfficeName = ?, DesignerMail" & _
            " = ?, DesignerAddress1 = ?, DesignerAddress2 = ?, DesignerTel = ? WHERE (ID = ?)" & _
            " AND (Applicant = ? OR ? IS NULL AND Applicant IS NULL) AND (Applicant2 = ? OR ?" & _
            " IS NULL AND Applicant2 IS NULL) AND (ApplicantAddress1 = ? OR ? IS NULL AND App" & _
            "licantAddress1 IS NULL) AND (ApplicantAddress2 = ? OR ? IS NULL AND ApplicantAdd" & _
            "ress2 IS NULL) AND (ApplicantKana = ? OR ? IS NULL AND ApplicantKana IS NULL) AN" & _
            "D (ApplicantMail = ? OR ? IS NULL AND ApplicantMail IS NULL) AND (ApplicantName " & _
            "= ? OR ? IS NULL AND ApplicantName IS NULL) AND (ApplicantTel = ? OR ? IS NULL A" & _
            "ND ApplicantTel IS NULL) AND (DesignerAddress1 = ? OR ? IS NULL AND DesignerAddr" & _
            "ess1 IS NULL) AND (DesignerAddress2 = ? OR ? IS NULL AND DesignerAddress2 IS NUL" & _
            "L) AND (DesignerMail = ? OR ? IS NULL AND DesignerMail IS NULL) AND (DesignerNam" & _
            "e = ? OR ? IS NULL AND DesignerName IS NULL) AND (DesignerNum1 = ? OR ? IS NULL " & _
            "AND DesignerNum1 IS NULL) AND (DesignerNum2 = ? OR ? IS NULL AND DesignerNum2 IS" & _
            " NULL) AND (DesignerOffice = ? OR ? IS NULL AND DesignerOffice IS NULL) AND (Des" & _
            "ignerOfficeName = ? OR ? IS NULL AND DesignerOfficeName IS NULL) AND (DesignerQu" & _
            "olification = ? OR ? IS NULL AND DesignerQuolification IS NULL) AND (DesignerReg" & _
            "ist1 = ? OR ? IS NULL AND DesignerRegist1 IS NULL) AND (DesignerRegist2 = ? OR ?" & _
            " IS NULL AND DesignerRegist2 IS NULL) AND (DesignerTel = ? OR ? IS NULL AND Desi" & _
            "gnerTel IS NULL) AND (Director = ? OR ? IS NULL AND Director IS NULL) AND (Housi" & _
            "ngID = ? OR ? IS NULL AND HousingID IS NULL) AND (Law10 = ? OR ? IS NULL AND Law" & _
            "10 IS NULL) AND (Law11 = ? OR ? IS NULL AND Law11 IS NULL) AND (Law20 = ? OR ? I" & _
            "S NULL AND Law20 IS NULL) AND (Law21 = ? OR ? IS NULL AND Law21 IS NULL) AND (La" & _
            "w30 = ? OR ? IS NULL AND Law30 IS NULL) AND (PassesDay = ? OR ? IS NULL AND Passe" & _
            "sDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (Pas" & _
            "sesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
        Me.OleDbUpdateCommand24.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law10", System.Data.OleDb.OleDbType.VarWChar, 6, "Law10"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law11", System.Data.OleDb.OleDbType.VarWChar, 6, "Law11"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law21", System.Data.OleDb.OleDbType.VarWChar, 6, "Law21"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law30", System.Data.OleDb.OleDbType.VarWChar, 6, "Law30"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantKana"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantName"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantMail"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantAddress1"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ApplicantAddress2"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ApplicantTel"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerQuolification"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "DesignerRegist1"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum1"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, "DesignerName"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerOffice"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerRegist2"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum2"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "DesignerOfficeName"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerMail"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerAddress1"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "DesignerAddress2"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "DesignerTel"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law10", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law101", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law11", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law111", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law20", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law201", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law21", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law211", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law30", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law301", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun73_1
        '
        Me.odaShinseikun73_1.DeleteCommand = Me.OleDbDeleteCommand27
        Me.odaShinseikun73_1.InsertCommand = Me.OleDbInsertCommand27
        Me.odaShinseikun73_1.SelectCommand = Me.OleDbSelectCommand27
    End Sub

End Class
