Imports System.Data.OleDb

Partial Public Class PrintForm11
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''InitializeComponentPart2
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Day1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Month1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Name1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Num1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO [Table67-1] (HousingID, ConstName, ConstRegist, ConstNum, ConstOfficeN" & _
            "ame, ConstMail, ConstAddress1, ConstAddress2, ConstTel, InstallationAddress1, Ins" & _
            "tallationAddress2, InstallationKana, InstallationName, InstallationUse, Equipment" & _
            "Note, StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMo" & _
            "nth, CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01Da" & _
            "y, SpecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day," & _
            " SpecDate02Name, [Note]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, "ConstRegist"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, "ConstNum"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "InstallationAddress1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationAddress2", System.Data.OleDb.OleDbType.VarWChar, 50, "InstallationAddress2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationKana", System.Data.OleDb.OleDbType.VarWChar, 80, "InstallationKana"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationName", System.Data.OleDb.OleDbType.VarWChar, 60, "InstallationName"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationUse", System.Data.OleDb.OleDbType.VarWChar, 60, "InstallationUse"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("EquipmentNote", System.Data.OleDb.OleDbType.VarWChar, 80, "EquipmentNote"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Num"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Year"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Month"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Day"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate01Name"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Num"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Year"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Month"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Day"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate02Name"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbSelectCommand3.CommandText = "SELECT ID, HousingID, ConstName, ConstRegist, ConstNum, ConstOfficeName, ConstMai" & _
            "l, ConstAddress1, ConstAddress2, ConstTel, InstallationAddress1, InstallationAdd" & _
            "ress2, InstallationKana, InstallationName, InstallationUse, EquipmentNote, StartD" & _
            "ateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, Comple" & _
            "tDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01Day, SpecDat" & _
            "e01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day, SpecDate0" & _
            "2Name, [Note] FROM [Table67-1] ORDER BY HousingID"
        Me.OleDbSelectCommand3.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand3.CommandText = "UPDATE [Table67-1] SET HousingID = ?, ConstName = ?, ConstRegist = ?, ConstNum = ?" & _
            ", ConstOfficeName = ?, ConstMail = ?, ConstAddress1 = ?, ConstAddress2 = ?, Cons" & _
            "tTel = ?, InstallationAddress1 = ?, InstallationAddress2 = ?, InstallationKana = " & _
            "?, InstallationName = ?, InstallationUse = ?, EquipmentNote = ?, StartDateYear = " & _
            "?, StartDateMonth = ?, StartDateDay = ?, CompletDateYear = ?, CompletDateMonth = " & _
            "?, CompletDateDay = ?, SpecDate01Num = ?, SpecDate01Year = ?, SpecDate01Month = ?" & _
            ", SpecDate01Day = ?, SpecDate01Name = ?, SpecDate02Num = ?, SpecDate02Year = ?, S" & _
            "pecDate02Month = ?, SpecDate02Day = ?, SpecDate02Name = ?, [Note] = ? WHERE (ID =" & _
            " ?) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NULL) AND (Comple" & _
            "tDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (CompletDateYear =" & _
            " ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstAddress1 = ? OR ? IS NULL" & _
            " AND ConstAddress1 IS NULL) AND (ConstAddress2 = ? OR ? IS NULL AND ConstAddress" & _
            "2 IS NULL) AND (ConstMail = ? OR ? IS NULL AND ConstMail IS NULL) AND (ConstName " & _
            "= ? OR ? IS NULL AND ConstName IS NULL) AND (ConstNum = ? OR ? IS NULL AND ConstN" & _
            "um IS NULL) AND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL) AN" & _
            "D (ConstRegist = ? OR ? IS NULL AND ConstRegist IS NULL) AND (ConstTel = ? OR ? I" & _
            "S NULL AND ConstTel IS NULL) AND (EquipmentNote = ? OR ? IS NULL AND EquipmentNot" & _
            "e IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Installati" & _
            "onAddress1 = ? OR ? IS NULL AND InstallationAddress1 IS NULL) AND (InstallationAd" & _
            "dress2 = ? OR ? IS NULL AND InstallationAddress2 IS NULL) AND (InstallationKana =" & _
            " ? OR ? IS NULL AND InstallationKana IS NULL) AND (InstallationName = ? OR ? IS N" & _
            "ULL AND InstallationName IS NULL) AND (InstallationUse = ? OR ? IS NULL AND Insta" & _
            "llationUse IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND (SpecDat" & _
            "e01Day = ? OR ? IS NULL AND SpecDate01Day IS NULL) AND (SpecDate01Month = ? OR ? " & _
            "IS NULL AND SpecDate01Month IS NULL) AND (SpecDate01Name = ? OR ? IS NULL AND Spe" & _
            "cDate01Name IS NULL) AND (SpecDate01Num = ? OR ? IS NULL AND SpecDate01Num IS NUL" & _
            "L) AND (SpecDate01Year = ? OR ? IS NULL AND SpecDate01Year IS NULL) AND (SpecDate" & _
            "02Day = ? OR ? IS NULL AND SpecDate02Day IS NULL) AND (SpecDate02Month = ? OR ? I" & _
            "S NULL AND SpecDate02Month IS NULL) AND (SpecDate02Name = ? OR ? IS NULL AND Spec" & _
            "Date02Name IS NULL) AND (SpecDate02Num = ? OR ? IS NULL AND SpecDate02Num IS NULL" & _
            ") AND (SpecDate02Year = ? OR ? IS NULL AND SpecDate02Year IS NULL) AND (StartDate" & _
            "Day = ? OR ? IS NULL AND StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NU" & _
            "LL AND StartDateMonth IS NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateY" & _
            "ear IS NULL)"
        Me.OleDbUpdateCommand3.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, "ConstRegist"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, "ConstNum"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "InstallationAddress1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationAddress2", System.Data.OleDb.OleDbType.VarWChar, 50, "InstallationAddress2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationKana", System.Data.OleDb.OleDbType.VarWChar, 80, "InstallationKana"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationName", System.Data.OleDb.OleDbType.VarWChar, 60, "InstallationName"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationUse", System.Data.OleDb.OleDbType.VarWChar, 60, "InstallationUse"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("EquipmentNote", System.Data.OleDb.OleDbType.VarWChar, 80, "EquipmentNote"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Num"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Year"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Month"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate01Day"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate01Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate01Name"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Num"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Year"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Month"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, "SpecDate02Day"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, "SpecDate02Name"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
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
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentNote", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentNote", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentNote1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentNote", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationAddress2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationAddress21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationKana", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationKana1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationName", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationName1", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationUse", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationUse", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationUse1", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationUse", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Day", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Day1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Month", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Month1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Name", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Name1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Num", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Num1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Year", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate01Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate01Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Day", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Day1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Day", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Month", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Month1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Month", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Name", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Name1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Num", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Num1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Year", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SpecDate02Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpecDate02Year", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun67
        '
        Me.odaShinseikun67.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odaShinseikun67.InsertCommand = Me.OleDbInsertCommand2
        Me.odaShinseikun67.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun67.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table67", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("OwnerKana", "OwnerKana"), New System.Data.Common.DataColumnMapping("OwnerName", "OwnerName"), New System.Data.Common.DataColumnMapping("OwnerMail", "OwnerMail"), New System.Data.Common.DataColumnMapping("OwnerAddress1", "OwnerAddress1"), New System.Data.Common.DataColumnMapping("OwnerAddress2", "OwnerAddress2"), New System.Data.Common.DataColumnMapping("OwnerTel", "OwnerTel"), New System.Data.Common.DataColumnMapping("RepreQuolification", "RepreQuolification"), New System.Data.Common.DataColumnMapping("RepreRegist1", "RepreRegist1"), New System.Data.Common.DataColumnMapping("RepreNum1", "RepreNum1"), New System.Data.Common.DataColumnMapping("RepreName", "RepreName"), New System.Data.Common.DataColumnMapping("RepreOffice", "RepreOffice"), New System.Data.Common.DataColumnMapping("RepreRegist2", "RepreRegist2"), New System.Data.Common.DataColumnMapping("RepreNum2", "RepreNum2"), New System.Data.Common.DataColumnMapping("RepreOfficeName", "RepreOfficeName"), New System.Data.Common.DataColumnMapping("RepreMail", "RepreMail"), New System.Data.Common.DataColumnMapping("RepreAddress1", "RepreAddress1"), New System.Data.Common.DataColumnMapping("RepreAddress2", "RepreAddress2"), New System.Data.Common.DataColumnMapping("RepreTel", "RepreTel"), New System.Data.Common.DataColumnMapping("Designer1Quolification", "Designer1Quolification"), New System.Data.Common.DataColumnMapping("Designer1Regist1", "Designer1Regist1"), New System.Data.Common.DataColumnMapping("Designer1Num1", "Designer1Num1"), New System.Data.Common.DataColumnMapping("Designer1Name", "Designer1Name"), New System.Data.Common.DataColumnMapping("Designer1Office", "Designer1Office"), New System.Data.Common.DataColumnMapping("Designer1Regist2", "Designer1Regist2"), New System.Data.Common.DataColumnMapping("Designer1Num2", "Designer1Num2"), New System.Data.Common.DataColumnMapping("Designer1OfficeName", "Designer1OfficeName"), New System.Data.Common.DataColumnMapping("Designer1Mail", "Designer1Mail"), New System.Data.Common.DataColumnMapping("Designer1Address1", "Designer1Address1"), New System.Data.Common.DataColumnMapping("Designer1Address2", "Designer1Address2"), New System.Data.Common.DataColumnMapping("Designer1Tel", "Designer1Tel"), New System.Data.Common.DataColumnMapping("Designer1Books", "Designer1Books"), New System.Data.Common.DataColumnMapping("Designer2Quolification", "Designer2Quolification"), New System.Data.Common.DataColumnMapping("Designer2Regist1", "Designer2Regist1"), New System.Data.Common.DataColumnMapping("Designer2Num1", "Designer2Num1"), New System.Data.Common.DataColumnMapping("Designer2Name", "Designer2Name"), New System.Data.Common.DataColumnMapping("Designer2Office", "Designer2Office"), New System.Data.Common.DataColumnMapping("Designer2Regist2", "Designer2Regist2"), New System.Data.Common.DataColumnMapping("Designer2Num2", "Designer2Num2"), New System.Data.Common.DataColumnMapping("Designer2OfficeName", "Designer2OfficeName"), New System.Data.Common.DataColumnMapping("Designer2Mail", "Designer2Mail"), New System.Data.Common.DataColumnMapping("Designer2Address1", "Designer2Address1"), New System.Data.Common.DataColumnMapping("Designer2Address2", "Designer2Address2"), New System.Data.Common.DataColumnMapping("Designer2Tel", "Designer2Tel"), New System.Data.Common.DataColumnMapping("Designer2Books", "Designer2Books"), New System.Data.Common.DataColumnMapping("Designer3Quolification", "Designer3Quolification"), New System.Data.Common.DataColumnMapping("Designer3Regist1", "Designer3Regist1"), New System.Data.Common.DataColumnMapping("Designer3Num1", "Designer3Num1"), New System.Data.Common.DataColumnMapping("Designer3Name", "Designer3Name"), New System.Data.Common.DataColumnMapping("Designer3Office", "Designer3Office"), New System.Data.Common.DataColumnMapping("Designer3Regist2", "Designer3Regist2"), New System.Data.Common.DataColumnMapping("Designer3Num2", "Designer3Num2"), New System.Data.Common.DataColumnMapping("Designer3OfficeName", "Designer3OfficeName"), New System.Data.Common.DataColumnMapping("Designer3Mail", "Designer3Mail"), New System.Data.Common.DataColumnMapping("Designer3Address1", "Designer3Address1"), New System.Data.Common.DataColumnMapping("Designer3Address2", "Designer3Address2"), New System.Data.Common.DataColumnMapping("Designer3Tel", "Designer3Tel"), New System.Data.Common.DataColumnMapping("Designer3Books", "Designer3Books"), New System.Data.Common.DataColumnMapping("Designer4Quolification", "Designer4Quolification"), New System.Data.Common.DataColumnMapping("Designer4Regist1", "Designer4Regist1"), New System.Data.Common.DataColumnMapping("Designer4Num1", "Designer4Num1"), New System.Data.Common.DataColumnMapping("Designer4Name", "Designer4Name"), New System.Data.Common.DataColumnMapping("Designer4Office", "Designer4Office"), New System.Data.Common.DataColumnMapping("Designer4Regist2", "Designer4Regist2"), New System.Data.Common.DataColumnMapping("Designer4Num2", "Designer4Num2"), New System.Data.Common.DataColumnMapping("Designer4OfficeName", "Designer4OfficeName"), New System.Data.Common.DataColumnMapping("Designer4Mail", "Designer4Mail"), New System.Data.Common.DataColumnMapping("Designer4Address1", "Designer4Address1"), New System.Data.Common.DataColumnMapping("Designer4Address2", "Designer4Address2"), New System.Data.Common.DataColumnMapping("Designer4Tel", "Designer4Tel"), New System.Data.Common.DataColumnMapping("Designer4Books", "Designer4Books")})})
        Me.odaShinseikun67.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Table67 WHERE (ID = ?) AND (Designer1Address1 = ? OR ? IS NULL AND De" & _
            "signer1Address1 IS NULL) AND (Designer1Address2 = ? OR ? IS NULL AND Designer1Ad" & _
            "dress2 IS NULL) AND (Designer1Books = ? OR ? IS NULL AND Designer1Books IS NULL)" & _
            " AND (Designer1Mail = ? OR ? IS NULL AND Designer1Mail IS NULL) AND (Designer1Nam" & _
            "e = ? OR ? IS NULL AND Designer1Name IS NULL) AND (Designer1Num1 = ? OR ? IS NULL" & _
            " AND Designer1Num1 IS NULL) AND (Designer1Num2 = ? OR ? IS NULL AND Designer1Num2" & _
            " IS NULL) AND (Designer1Office = ? OR ? IS NULL AND Designer1Office IS NULL) AND " & _
            "(Designer1OfficeName = ? OR ? IS NULL AND Designer1OfficeName IS NULL) AND (Design" & _
            "er1Quolification = ? OR ? IS NULL AND Designer1Quolification IS NULL) AND (Designe" & _
            "r1Regist1 = ? OR ? IS NULL AND Designer1Regist1 IS NULL) AND (Designer1Regist2 = " & _
            "? OR ? IS NULL AND Designer1Regist2 IS NULL) AND (Designer1Tel = ? OR ? IS NULL A" & _
            "ND Designer1Tel IS NULL) AND (Designer2Address1 = ? OR ? IS NULL AND Designer2Add" & _
            "ress1 IS NULL) AND (Designer2Address2 = ? OR ? IS NULL AND Designer2Address2 IS N" & _
            "ULL) AND (Designer2Books = ? OR ? IS NULL AND Designer2Books IS NULL) AND (Design" & _
            "er2Mail = ? OR ? IS NULL AND Designer2Mail IS NULL) AND (Designer2Name = ? OR ? IS" & _
            " NULL AND Designer2Name IS NULL) AND (Designer2Num1 = ? OR ? IS NULL AND Designer" & _
            "2Num1 IS NULL) AND (Designer2Num2 = ? OR ? IS NULL AND Designer2Num2 IS NULL) AND" & _
            " (Designer2Office = ? OR ? IS NULL AND Designer2Office IS NULL) AND (Designer2Off" & _
            "iceName = ? OR ? IS NULL AND Designer2OfficeName IS NULL) AND (Designer2Quolifica" & _
            "tion = ? OR ? IS NULL AND Designer2Quolification IS NULL) AND (Designer2Regist1 = " & _
            "? OR ? IS NULL AND Designer2Regist1 IS NULL) AND (Designer2Regist2 = ? OR ? IS NU" & _
            "LL AND Designer2Regist2 IS NULL) AND (Designer2Tel = ? OR ? IS NULL AND Designer2" & _
            "Tel IS NULL) AND (Designer3Address1 = ? OR ? IS NULL AND Designer3Address1 IS NUL" & _
            "L) AND (Designer3Address2 = ? OR ? IS NULL AND Designer3Address2 IS NULL) AND (Des" & _
            "igner3Books = ? OR ? IS NULL AND Designer3Books IS NULL) AND (Designer3Mail = ? O" & _
            "R ? IS NULL AND Designer3Mail IS NULL) AND (Designer3Name = ? OR ? IS NULL AND De" & _
            "signer3Name IS NULL) AND (Designer3Num1 = ? OR ? IS NULL AND Designer3Num1 IS NUL" & _
            "L) AND (Designer3Num2 = ? OR ? IS NULL AND Designer3Num2 IS NULL) AND (Designer3O" & _
            "ffice = ? OR ? IS NULL AND Designer3Office IS NULL) AND (Designer3OfficeName = ? O" & _
            "R ? IS NULL AND Designer3OfficeName IS NULL) AND (Designer3Quolification = ? OR ?" & _
            " IS NULL AND Designer3Quolification IS NULL) AND (Designer3Regist1 = ? OR ? IS NUL" & _
            "L AND Designer3Regist1 IS NULL) AND (Designer3Regist2 = ? OR ? IS NULL AND Design" & _
            "er3Regist2 IS NULL) AND (Designer3Tel = ? OR ? IS NULL AND Designer3Tel IS NULL) " & _
            "AND (Designer4Address1 = ? OR ? IS NULL AND Designer4Address1 IS NULL) AND (Design" & _
            "er4Address2 = ? OR ? IS NULL AND Designer4Address2 IS NULL) AND (Designer4Books =" & _
            " ? OR ? IS NULL AND Designer4Books IS NULL) AND (Designer4Mail = ? OR ? IS NULL A" & _
            "ND Designer4Mail IS NULL) AND (Designer4Name = ? OR ? IS NULL AND Designer4Name I" & _
            "S NULL) AND (Designer4Num1 = ? OR ? IS NULL AND Designer4Num1 IS NULL) AND (Desig" & _
            "ner4Num2 = ? OR ? IS NULL AND Designer4Num2 IS NULL) AND (Designer4Office = ? OR " & _
            "? IS NULL AND Designer4Office IS NULL) AND (Designer4OfficeName = ? OR ? IS NULL A" & _
            "ND Designer4OfficeName IS NULL) AND (Designer4Quolification = ? OR ? IS NULL AND " & _
            "Designer4Quolification IS NULL) AND (Designer4Regist1 = ? OR ? IS NULL AND Design" & _
            "er4Regist1 IS NULL) AND (Designer4Regist2 = ? OR ? IS NULL AND Designer4Regist2 I" & _
            "S NULL) AND (Designer4Tel = ? OR ? IS NULL AND Designer4Tel IS NULL) AND (HousingI" & _
            "D = ? OR ? IS NULL AND HousingID IS NULL) AND (OwnerAddress1 = ? OR ? IS NULL AND" & _
            " OwnerAddress1 IS NULL) AND (OwnerAddress2 = ? OR ? IS NULL AND OwnerAddress2 IS " & _
            "NULL) AND (OwnerKana = ? OR ? IS NULL AND OwnerKana IS NULL) AND (OwnerMail = ? O" & _
            "R ? IS NULL AND OwnerMail IS NULL) AND (OwnerName = ? OR ? IS NULL AND OwnerName " & _
            "IS NULL) AND (OwnerTel = ? OR ? IS NULL AND OwnerTel IS NULL) AND (RepreAddress1 =" & _
            " ? OR ? IS NULL AND RepreAddress1 IS NULL) AND (RepreAddress2 = ? OR ? IS NULL AN" & _
            "D RepreAddress2 IS NULL) AND (RepreMail = ? OR ? IS NULL AND RepreMail IS NULL) AN" & _
            "D (RepreName = ? OR ? IS NULL AND RepreName IS NULL) AND (RepreNum1 = ? OR ? IS N" & _
            "ULL AND RepreNum1 IS NULL) AND (RepreNum2 = ? OR ? IS NULL AND RepreNum2 IS NULL)" & _
            " AND (RepreOffice = ? OR ? IS NULL AND RepreOffice IS NULL) AND (RepreOfficeName " & _
            "= ? OR ? IS NULL AND RepreOfficeName IS NULL) AND (RepreQuolification = ? OR ? IS " & _
            "NULL AND RepreQuolification IS NULL) AND (RepreRegist1 = ? OR ? IS NULL AND RepreR" & _
            "egist1 IS NULL) AND (RepreRegist2 = ? OR ? IS NULL AND RepreRegist2 IS NULL) AND " & _
            "(RepreTel = ? OR ? IS NULL AND RepreTel IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Regist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Regist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer1Tel", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
