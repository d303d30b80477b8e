Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Windows.Forms


Partial Public Class DeleteDB2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()

        '
        'OleDbDeleteCommand31
        '
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureName1", System.Data.OleDb.OleDbType.VarWChar, 44, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureNum1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureNum11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureNum2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureNum21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureOther", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureOther1", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureOther", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand31
        '
        Me.OleDbInsertCommand31.CommandText = "INSERT INTO Table77(HousingID, ApplicantKana, ApplicantName, ApplicantMail, Appli" & _
            "cantAddress1, ApplicantAddress2, ApplicantTel, DesignerQuolification, DesignerRe" & _
            "gist1, DesignerNum1, DesignerName, DesignerOffice, DesignerRegist2, DesignerNum2" & _
            ", DesignerOfficeName, DesignerMail, DesignerAddress1, DesignerAddress2, Designer" & _
            "Tel, Address0101, Address0102, Address0201, Address0202, SiteAreaUse, OtherAddre" & _
            "ss, StructureClass, StructureName, StructureHeight, StructureConst1, StructureCo" & _
            "nst2, StructureArea1, StructureArea2, StructureNum1, StructureNum2, StructureOth" & _
            "er, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMon" & _
            "th, CompletDateDay, [Note]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand31.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantKana"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantName"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantMail"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantAddress1"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ApplicantAddress2"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ApplicantTel"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerQuolification"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "DesignerRegist1"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum1"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, "DesignerName"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerOffice"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerRegist2"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum2"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "DesignerOfficeName"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerMail"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerAddress1"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "DesignerAddress2"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "DesignerTel"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, "OtherAddress"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureClass", System.Data.OleDb.OleDbType.VarWChar, 10, "StructureClass"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureName", System.Data.OleDb.OleDbType.VarWChar, 44, "StructureName"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureHeight", System.Data.OleDb.OleDbType.Double, 0, "StructureHeight"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureConst1", System.Data.OleDb.OleDbType.SmallInt, 0, "StructureConst1"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureConst2", System.Data.OleDb.OleDbType.VarWChar, 20, "StructureConst2"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureArea1", System.Data.OleDb.OleDbType.Double, 0, "StructureArea1"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureArea2", System.Data.OleDb.OleDbType.Double, 0, "StructureArea2"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureNum1", System.Data.OleDb.OleDbType.SmallInt, 0, "StructureNum1"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureNum2", System.Data.OleDb.OleDbType.SmallInt, 0, "StructureNum2"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureOther", System.Data.OleDb.OleDbType.VarWChar, 60, "StructureOther"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbInsertCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand31
        '
        Me.OleDbSelectCommand31.CommandText = "SELECT ID, HousingID, ApplicantKana, ApplicantName, ApplicantMail, ApplicantAddre" & _
            "ss1, ApplicantAddress2, ApplicantTel, DesignerQuolification, DesignerRegist1, De" & _
            "signerNum1, DesignerName, DesignerOffice, DesignerRegist2, DesignerNum2, Designe" & _
            "rOfficeName, DesignerMail, DesignerAddress1, DesignerAddress2, DesignerTel, Addr" & _
            "ess0101, Address0102, Address0201, Address0202, SiteAreaUse, OtherAddress, Struc" & _
            "tureClass, StructureName, StructureHeight, StructureConst1, StructureConst2, Str" & _
            "uctureArea1, StructureArea2, StructureNum1, StructureNum2, StructureOther, StartD" & _
            "ateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, Comple" & _
            "tDateDay, [Note] FROM Table77 ORDER BY HousingID"
        Me.OleDbSelectCommand31.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand31
        '
        Me.OleDbUpdateCommand31.CommandText = "UPDATE Table77 SET HousingID = ?, ApplicantKana = ?, ApplicantName = ?, Applican" & _
            "tMail = ?, ApplicantAddress1 = ?, ApplicantAddress2 = ?, ApplicantTel = ?, Desig" & _
            "nerQuolification = ?, DesignerRegist1 = ?, DesignerNum1 = ?, DesignerName = ?, D" & _
            "esignerOffice = ?, DesignerRegist2 = ?, DesignerNum2 = ?, DesignerOfficeName = ?," & _
            " DesignerMail = ?, DesignerAddress1 = ?, DesignerAddress2 = ?, DesignerTel = ?, " & _
            "Address0101 = ?, Address0102 = ?, Address0201 = ?, Address0202 = ?, SiteAreaUse " & _
            "= ?, OtherAddress = ?, StructureClass = ?, StructureName = ?, StructureHeight = " & _
            "?, StructureConst1 = ?, StructureConst2 = ?, StructureArea1 = ?, StructureArea2 " & _
            "= ?, StructureNum1 = ?, StructureNum2 = ?, StructureOther = ?, StartDateYear = ?" & _
            ", StartDateMonth = ?, StartDateDay = ?, CompletDateYear = ?, CompletDateMonth = " & _
            "?, CompletDateDay = ?, [Note] = ? WHERE (ID = ?) AND (Address0101 = ? OR ? IS NU" & _
            "LL AND Address0101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS" & _
            " NULL) AND (Address0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address02" & _
            "02 = ? OR ? IS NULL AND Address0202 IS NULL) AND (ApplicantAddress1 = ? OR ? IS " & _
            "NULL AND ApplicantAddress1 IS NULL) AND (ApplicantAddress2 = ? OR ? IS NULL AND " & _
            "ApplicantAddress2 IS NULL) AND (ApplicantKana = ? OR ? IS NULL AND ApplicantKana " & _
            "IS NULL) AND (ApplicantMail = ? OR ? IS NULL AND ApplicantMail IS NULL) AND (Appl" & _
            "icantName = ? OR ? IS NULL AND ApplicantName IS NULL) AND (ApplicantTel = ? OR ?" & _
            " IS NULL AND ApplicantTel IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND Compl" & _
            "etDateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth I" & _
            "S NULL) AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (D" & _
            "esignerAddress1 = ? OR ? IS NULL AND DesignerAddress1 IS NULL) AND (DesignerAddr" & _
            "ess2 = ? OR ? IS NULL AND DesignerAddress2 IS NULL) AND (DesignerMail = ? OR ? I" & _
            "S NULL AND DesignerMail IS NULL) AND (DesignerName = ? OR ? IS NULL AND Designer" & _
            "Name IS NULL) AND (DesignerNum1 = ? OR ? IS NULL AND DesignerNum1 IS NULL) AND (" & _
            "DesignerNum2 = ? OR ? IS NULL AND DesignerNum2 IS NULL) AND (DesignerOffice = ? " & _
            "OR ? IS NULL AND DesignerOffice IS NULL) AND (DesignerOfficeName = ? OR ? IS NULL" & _
            " AND DesignerOfficeName IS NULL) AND (DesignerQuolification = ? OR ? IS NULL AND " & _
            "DesignerQuolification IS NULL) AND (DesignerRegist1 = ? OR ? IS NULL AND Designer" & _
            "Regist1 IS NULL) AND (DesignerRegist2 = ? OR ? IS NULL AND DesignerRegist2 IS NU" & _
            "LL) AND (DesignerTel = ? OR ? IS NULL AND DesignerTel IS NULL) AND (HousingID = " & _
            "? OR ? IS NULL AND HousingID IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS" & _
            " NULL) AND (OtherAddress = ? OR ? IS NULL AND OtherAddress IS NULL) AND (SiteArea" & _
            "Use = ? OR ? IS NULL AND SiteAreaUse IS NULL) AND (StartDateDay = ? OR ? IS NULL " & _
            "AND StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMonth" & _
            " IS NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL) AND (Str" & _
            "uctureArea1 = ? OR ? IS NULL AND StructureArea1 IS NULL) AND (StructureArea2 = ? " & _
            "OR ? IS NULL AND StructureArea2 IS NULL) AND (StructureClass = ? OR ? IS NULL AND" & _
            " StructureClass IS NULL) AND (StructureConst1 = ? OR ? IS NULL AND StructureConst" & _
            "1 IS NULL) AND (StructureConst2 = ? OR ? IS NULL AND StructureConst2 IS NULL) AND" & _
            " (StructureHeight = ? OR ? IS NULL AND StructureHeight IS NULL) AND (StructureNam" & _
            "e = ? OR ? IS NULL AND StructureName IS NULL) AND (StructureNum1 = ? OR ? IS NULL" & _
            " AND StructureNum1 IS NULL) AND (StructureNum2 = ? OR ? IS NULL AND StructureNum2" & _
            " IS NULL) AND (StructureOther = ? OR ? IS NULL AND StructureOther IS NULL)"
        Me.OleDbUpdateCommand31.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantKana"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, "ApplicantName"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantMail"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ApplicantAddress1"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ApplicantAddress2"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ApplicantTel"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerQuolification"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "DesignerRegist1"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum1"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, "DesignerName"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "DesignerOffice"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerRegist2"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "DesignerNum2"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "DesignerOfficeName"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerMail"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "DesignerAddress1"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "DesignerAddress2"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "DesignerTel"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("SiteAreaUse", System.Data.OleDb.OleDbType.VarWChar, 12, "SiteAreaUse"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, "OtherAddress"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureClass", System.Data.OleDb.OleDbType.VarWChar, 10, "StructureClass"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureName", System.Data.OleDb.OleDbType.VarWChar, 44, "StructureName"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureHeight", System.Data.OleDb.OleDbType.Double, 0, "StructureHeight"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureConst1", System.Data.OleDb.OleDbType.SmallInt, 0, "StructureConst1"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureConst2", System.Data.OleDb.OleDbType.VarWChar, 20, "StructureConst2"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureArea1", System.Data.OleDb.OleDbType.Double, 0, "StructureArea1"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureArea2", System.Data.OleDb.OleDbType.Double, 0, "StructureArea2"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureNum1", System.Data.OleDb.OleDbType.SmallInt, 0, "StructureNum1"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureNum2", System.Data.OleDb.OleDbType.SmallInt, 0, "StructureNum2"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureOther", System.Data.OleDb.OleDbType.VarWChar, 60, "StructureOther"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureClass", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureClass1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst2", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst21", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureHeight", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureHeight1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureHeight", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureName", System.Data.OleDb.OleDbType.VarWChar, 44, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureName1", System.Data.OleDb.OleDbType.VarWChar, 44, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureNum1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureNum11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureNum2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureNum21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureOther", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand31.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureOther1", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureOther", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun76
        '
        Me.odaShinseikun76.DeleteCommand = Me.OleDbDeleteCommand30
        Me.odaShinseikun76.InsertCommand = Me.OleDbInsertCommand30
        Me.odaShinseikun76.SelectCommand = Me.OleDbSelectCommand30
        Me.odaShinseikun76.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table76", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Law10", "Law10"), New System.Data.Common.DataColumnMapping("Law20", "Law20"), New System.Data.Common.DataColumnMapping("Law21", "Law21"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2")})})
        Me.odaShinseikun76.UpdateCommand = Me.OleDbUpdateCommand30
        '
        'OleDbDeleteCommand30
        '
        Me.OleDbDeleteCommand30.CommandText = "DELETE FROM Table76 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant " & _
            "IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Director " & _
            "= ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND Housi" & _
            "ngID IS NULL) AND (Law10 = ? OR ? IS NULL AND Law10 IS NULL) AND (Law20 = ? OR ?" & _
            " IS NULL AND Law20 IS NULL) AND (Law21 = ? OR ? IS NULL AND Law21 IS NULL) AND (P" & _
            "assesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NUL" & _
            "L AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS NUL" & _
            "L)"
        Me.OleDbDeleteCommand30.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law10", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law101", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law20", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law201", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law21", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law211", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand30
        '
        Me.OleDbInsertCommand30.CommandText = "INSERT INTO Table76(HousingID, Law10, Law20, Law21, Director, PassesYear, PassesMo" & _
            "nth, PassesDay, Applicant, Applicant2) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand30.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law10", System.Data.OleDb.OleDbType.VarWChar, 6, "Law10"))
        Me.OleDbInsertCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbInsertCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law21", System.Data.OleDb.OleDbType.VarWChar, 6, "Law21"))
        Me.OleDbInsertCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        '
        'OleDbSelectCommand30
        '
        Me.OleDbSelectCommand30.CommandText = "SELECT ID, HousingID, Law10, Law20, Law21, Director, PassesYear, PassesMonth, Pas" & _
            "sesDay, Applicant, Applicant2 FROM Table76 ORDER BY HousingID"
        Me.OleDbSelectCommand30.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand30
        '
        Me.OleDbUpdateCommand30.CommandText = "UPDATE Table76 SET HousingID = ?, Law10 = ?, Law20 = ?, Law21 = ?, Director = ?, P" & _
            "assesYear = ?, PassesMonth = ?, PassesDay = ?, Applicant = ?, Applicant2 = ? WHE" & _
            "RE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant IS NULL) AND (Applican" & _
            "t2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Director = ? OR ? IS NULL AND D" & _
            "irector IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Law" & _
            "10 = ? OR ? IS NULL AND Law10 IS NULL) AND (Law20 = ? OR ? IS NULL AND Law20 IS " & _
            "NULL) AND (Law21 = ? OR ? IS NULL AND Law21 IS NULL) AND (PassesDay = ? OR ? IS " & _
            "NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS " & _
            "NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
        Me.OleDbUpdateCommand30.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law10", System.Data.OleDb.OleDbType.VarWChar, 6, "Law10"))
        Me.OleDbUpdateCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbUpdateCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law21", System.Data.OleDb.OleDbType.VarWChar, 6, "Law21"))
        Me.OleDbUpdateCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand30.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
    End Sub

End Class
