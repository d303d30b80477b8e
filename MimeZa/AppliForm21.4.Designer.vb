Partial Public Class AppliForm21
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "InstallationAddress1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "InstallationAddress2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationKana", System.Data.OleDb.OleDbType.VarWChar, 80, "InstallationKana"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationName", System.Data.OleDb.OleDbType.VarWChar, 60, "InstallationName"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Use", System.Data.OleDb.OleDbType.VarWChar, 40, "Use"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodYear1", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodYear1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodmonth1", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodmonth1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodDay1", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodDay1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodYear2", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodYear2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodmonth2", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodmonth2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodDay2", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodDay2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Reason", System.Data.OleDb.OleDbType.VarWChar, 60, "Reason"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, HousingID, Item, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, Owner" & _
    "Address2, OwnerTel, RepreQuolification, RepreRegist1, RepreNum1, RepreName, Repr" & _
    "eOffice, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, Rep" & _
    "reAddress2, RepreTel, BondNumber, BondDateYear, BondDateMonth, BondDateDay, Bond" & _
    "erName, Address0101, Address0102, Address0201, Address0202, InstallationAddress1" & _
    ", InstallationAddress2, InstallationKana, InstallationName, Use, UsePeriodYear1," & _
    " UsePeriodmonth1, UsePeriodDay1, UsePeriodYear2, UsePeriodmonth2, UsePeriodDay2," & _
    " Reason, [Note] FROM Table56 ORDER BY HousingID, Item"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE Table56 SET HousingID = ?, Item = ?, OwnerKana = ?, OwnerName = ?, OwnerMa" & _
    "il = ?, OwnerAddress1 = ?, OwnerAddress2 = ?, OwnerTel = ?, RepreQuolification =" & _
    " ?, RepreRegist1 = ?, RepreNum1 = ?, RepreName = ?, RepreOffice = ?, RepreRegist" & _
    "2 = ?, RepreNum2 = ?, RepreOfficeName = ?, RepreMail = ?, RepreAddress1 = ?, Rep" & _
    "reAddress2 = ?, RepreTel = ?, BondNumber = ?, BondDateYear = ?, BondDateMonth = " & _
    "?, BondDateDay = ?, BonderName = ?, Address0101 = ?, Address0102 = ?, Address020" & _
    "1 = ?, Address0202 = ?, InstallationAddress1 = ?, InstallationAddress2 = ?, Inst" & _
    "allationKana = ?, InstallationName = ?, Use = ?, UsePeriodYear1 = ?, UsePeriodmo" & _
    "nth1 = ?, UsePeriodDay1 = ?, UsePeriodYear2 = ?, UsePeriodmonth2 = ?, UsePeriodD" & _
    "ay2 = ?, Reason = ?, [Note] = ? WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL" & _
    " AND Address0101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS N" & _
    "ULL) AND (Address0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address0202" & _
    " = ? OR ? IS NULL AND Address0202 IS NULL) AND (BondDateDay = ? OR ? IS NULL AND" & _
    " BondDateDay IS NULL) AND (BondDateMonth = ? OR ? IS NULL AND BondDateMonth IS N" & _
    "ULL) AND (BondDateYear = ? OR ? IS NULL AND BondDateYear IS NULL) AND (BondNumbe" & _
    "r = ? OR ? IS NULL AND BondNumber IS NULL) AND (BonderName = ? OR ? IS NULL AND " & _
    "BonderName IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (" & _
    "InstallationAddress1 = ? OR ? IS NULL AND InstallationAddress1 IS NULL) AND (Ins" & _
    "tallationAddress2 = ? OR ? IS NULL AND InstallationAddress2 IS NULL) AND (Insta" & _
    "llationKana = ? OR ? IS NULL AND InstallationKana IS NULL) AND (InstallationName" & _
    " = ? OR ? IS NULL AND InstallationName IS NULL) AND (Item = ? OR ? IS NULL AND I" & _
    "tem IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND (OwnerAddress1" & _
    " = ? OR ? IS NULL AND OwnerAddress1 IS NULL) AND (OwnerAddress2 = ? OR ? IS NULL" & _
    " AND OwnerAddress2 IS NULL) AND (OwnerKana = ? OR ? IS NULL AND OwnerKana IS NUL" & _
    "L) AND (OwnerMail = ? OR ? IS NULL AND OwnerMail IS NULL) AND (OwnerName = ? OR " & _
    "? IS NULL AND OwnerName IS NULL) AND (OwnerTel = ? OR ? IS NULL AND OwnerTel IS " & _
    "NULL) AND (Reason = ? OR ? IS NULL AND Reason IS NULL) AND (RepreAddress1 = ? OR" & _
    " ? IS NULL AND RepreAddress1 IS NULL) AND (RepreAddress2 = ? OR ? IS NULL AND Re" & _
    "preAddress2 IS NULL) AND (RepreMail = ? OR ? IS NULL AND RepreMail IS NULL) AND " & _
    "(RepreName = ? OR ? IS NULL AND RepreName IS NULL) AND (RepreNum1 = ? OR ? IS NU" & _
    "LL AND RepreNum1 IS NULL) AND (RepreNum2 = ? OR ? IS NULL AND RepreNum2 IS NULL)" & _
    " AND (RepreOffice = ? OR ? IS NULL AND RepreOffice IS NULL) AND (RepreOfficeName" & _
    " = ? OR ? IS NULL AND RepreOfficeName IS NULL) AND (RepreQuolification = ? OR ? " & _
    "IS NULL AND RepreQuolification IS NULL) AND (RepreRegist1 = ? OR ? IS NULL AND R" & _
    "epreRegist1 IS NULL) AND (RepreRegist2 = ? OR ? IS NULL AND RepreRegist2 IS NULL" & _
    ") AND (RepreTel = ? OR ? IS NULL AND RepreTel IS NULL) AND (Use = ? OR ? IS NULL " & _
    "AND Use IS NULL) AND (UsePeriodDay1 = ? OR ? IS NULL AND UsePeriodDay1 IS NULL) " & _
    "AND (UsePeriodDay2 = ? OR ? IS NULL AND UsePeriodDay2 IS NULL) AND (UsePeriodYea" & _
    "r1 = ? OR ? IS NULL AND UsePeriodYear1 IS NULL) AND (UsePeriodYear2 = ? OR ? IS " & _
    "NULL AND UsePeriodYear2 IS NULL) AND (UsePeriodmonth1 = ? OR ? IS NULL AND UsePe" & _
    "riodmonth1 IS NULL) AND (UsePeriodmonth2 = ? OR ? IS NULL AND UsePeriodmonth2 IS" & _
    " NULL)"
        Me.OleDbUpdateCommand5.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerKana", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerKana"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, "OwnerName"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerMail"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "OwnerAddress1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "OwnerAddress2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("OwnerTel", System.Data.OleDb.OleDbType.VarWChar, 15, "OwnerTel"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, "RepreQuolification"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, "RepreRegist1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RepreNum1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreName", System.Data.OleDb.OleDbType.VarWChar, 20, "RepreName"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 4, "RepreOffice"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreRegist2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RepreNum2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "RepreOfficeName"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreMail", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreMail"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "RepreAddress1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "RepreAddress2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreTel", System.Data.OleDb.OleDbType.VarWChar, 15, "RepreTel"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "InstallationAddress1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "InstallationAddress2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationKana", System.Data.OleDb.OleDbType.VarWChar, 80, "InstallationKana"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("InstallationName", System.Data.OleDb.OleDbType.VarWChar, 60, "InstallationName"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Use", System.Data.OleDb.OleDbType.VarWChar, 40, "Use"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodYear1", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodYear1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodmonth1", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodmonth1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodDay1", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodDay1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodYear2", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodYear2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodmonth2", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodmonth2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("UsePeriodDay2", System.Data.OleDb.OleDbType.VarWChar, 2, "UsePeriodDay2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Reason", System.Data.OleDb.OleDbType.VarWChar, 60, "Reason"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationKana", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationKana1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationName", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InstallationName1", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InstallationName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OwnerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OwnerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Reason", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Reason", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Reason1", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Reason", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Use", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Use", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Use1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Use", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodDay1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodDay11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodDay1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodDay2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodDay2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodDay21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodDay2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodYear1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodYear11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodYear1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodYear2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodYear2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodYear21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodYear2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodmonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodmonth1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodmonth11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodmonth1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodmonth2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodmonth2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UsePeriodmonth21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UsePeriodmonth2", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun3
        '
        Me.odaShinseikun3.DeleteCommand = Me.OleDbDeleteCommand3
        Me.odaShinseikun3.InsertCommand = Me.OleDbInsertCommand3
        Me.odaShinseikun3.SelectCommand = Me.OleDbSelectCommand3
        Me.odaShinseikun3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table3", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Address0201", "Address0201"), New System.Data.Common.DataColumnMapping("Address0202", "Address0202"), New System.Data.Common.DataColumnMapping("CityPlan", "CityPlan"), New System.Data.Common.DataColumnMapping("Fire", "Fire"), New System.Data.Common.DataColumnMapping("OtherAddress", "OtherAddress"), New System.Data.Common.DataColumnMapping("LoadWidth", "LoadWidth"), New System.Data.Common.DataColumnMapping("LoadLength", "LoadLength"), New System.Data.Common.DataColumnMapping("SiteArea0101", "SiteArea0101"), New System.Data.Common.DataColumnMapping("SiteArea0102", "SiteArea0102"), New System.Data.Common.DataColumnMapping("SiteArea0103", "SiteArea0103"), New System.Data.Common.DataColumnMapping("SiteArea0104", "SiteArea0104"), New System.Data.Common.DataColumnMapping("SiteArea0201", "SiteArea0201"), New System.Data.Common.DataColumnMapping("SiteArea0202", "SiteArea0202"), New System.Data.Common.DataColumnMapping("SiteArea0203", "SiteArea0203"), New System.Data.Common.DataColumnMapping("SiteArea0204", "SiteArea0204"), New System.Data.Common.DataColumnMapping("SiteAreaUse01", "SiteAreaUse01"), New System.Data.Common.DataColumnMapping("SiteAreaUse02", "SiteAreaUse02"), New System.Data.Common.DataColumnMapping("SiteAreaUse03", "SiteAreaUse03"), New System.Data.Common.DataColumnMapping("SiteAreaUse04", "SiteAreaUse04"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity1", "SiteAreaCapacity1"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity2", "SiteAreaCapacity2"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity3", "SiteAreaCapacity3"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity4", "SiteAreaCapacity4"), New System.Data.Common.DataColumnMapping("SiteAreaRatio1", "SiteAreaRatio1"), New System.Data.Common.DataColumnMapping("SiteAreaRatio2", "SiteAreaRatio2"), New System.Data.Common.DataColumnMapping("SiteAreaRatio3", "SiteAreaRatio3"), New System.Data.Common.DataColumnMapping("SiteAreaRatio4", "SiteAreaRatio4"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity", "SiteAreaCapacity"), New System.Data.Common.DataColumnMapping("SiteAreaRatio", "SiteAreaRatio"), New System.Data.Common.DataColumnMapping("SiteAreaNote", "SiteAreaNote"), New System.Data.Common.DataColumnMapping("MainUseClass", "MainUseClass"), New System.Data.Common.DataColumnMapping("MainUseName", "MainUseName"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("ConstAreaArea1", "ConstAreaArea1"), New System.Data.Common.DataColumnMapping("ConstAreaArea2", "ConstAreaArea2"), New System.Data.Common.DataColumnMapping("TotalAreaAll1", "TotalAreaAll1"), New System.Data.Common.DataColumnMapping("TotalAreaAll2", "TotalAreaAll2"), New System.Data.Common.DataColumnMapping("TotalAreaUnder1", "TotalAreaUnder1"), New System.Data.Common.DataColumnMapping("TotalAreaUnder2", "TotalAreaUnder2"), New System.Data.Common.DataColumnMapping("TotalAreaCommon1", "TotalAreaCommon1"), New System.Data.Common.DataColumnMapping("TotalAreaCommon2", "TotalAreaCommon2"), New System.Data.Common.DataColumnMapping("TotalAreaGarage1", "TotalAreaGarage1"), New System.Data.Common.DataColumnMapping("TotalAreaGarage2", "TotalAreaGarage2"), New System.Data.Common.DataColumnMapping("TotalAreaResidence1", "TotalAreaResidence1"), New System.Data.Common.DataColumnMapping("TotalAreaResidence2", "TotalAreaResidence2"), New System.Data.Common.DataColumnMapping("BuildingNumb", "BuildingNumb"), New System.Data.Common.DataColumnMapping("BuildingOther", "BuildingOther"), New System.Data.Common.DataColumnMapping("BuildingHeight1", "BuildingHeight1"), New System.Data.Common.DataColumnMapping("BuildingHeight2", "BuildingHeight2"), New System.Data.Common.DataColumnMapping("BuildingLayer0101", "BuildingLayer0101"), New System.Data.Common.DataColumnMapping("BuildingLayer0102", "BuildingLayer0102"), New System.Data.Common.DataColumnMapping("BuildingLayer0201", "BuildingLayer0201"), New System.Data.Common.DataColumnMapping("BuildingLayer0202", "BuildingLayer0202"), New System.Data.Common.DataColumnMapping("BuildingStructure1", "BuildingStructure1"), New System.Data.Common.DataColumnMapping("BuildingStructure2", "BuildingStructure2"), New System.Data.Common.DataColumnMapping("SpecialCase", "SpecialCase"), New System.Data.Common.DataColumnMapping("SpecialCaseClass", "SpecialCaseClass"), New System.Data.Common.DataColumnMapping("Permission", "Permission"), New System.Data.Common.DataColumnMapping("Permission2", "Permission2"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("SpecDate01Num", "SpecDate01Num"), New System.Data.Common.DataColumnMapping("SpecDate01Year", "SpecDate01Year"), New System.Data.Common.DataColumnMapping("SpecDate01Month", "SpecDate01Month"), New System.Data.Common.DataColumnMapping("SpecDate01Day", "SpecDate01Day"), New System.Data.Common.DataColumnMapping("SpecDate01Name", "SpecDate01Name"), New System.Data.Common.DataColumnMapping("SpecDate02Num", "SpecDate02Num"), New System.Data.Common.DataColumnMapping("SpecDate02Year", "SpecDate02Year"), New System.Data.Common.DataColumnMapping("SpecDate02Month", "SpecDate02Month"), New System.Data.Common.DataColumnMapping("SpecDate02Day", "SpecDate02Day"), New System.Data.Common.DataColumnMapping("SpecDate02Name", "SpecDate02Name"), New System.Data.Common.DataColumnMapping("SpecDate03Num", "SpecDate03Num"), New System.Data.Common.DataColumnMapping("SpecDate03Year", "SpecDate03Year"), New System.Data.Common.DataColumnMapping("SpecDate03Month", "SpecDate03Month"), New System.Data.Common.DataColumnMapping("SpecDate03Day", "SpecDate03Day"), New System.Data.Common.DataColumnMapping("SpecDate03Name", "SpecDate03Name"), New System.Data.Common.DataColumnMapping("Other", "Other"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("Fire4", "Fire4"), New System.Data.Common.DataColumnMapping("Fire4Name", "Fire4Name")})})
        Me.odaShinseikun3.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM Table3 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address01" & _
    "01 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Addr" & _
    "ess0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS N" & _
    "ULL AND Address0202 IS NULL) AND (BuildingHeight1 = ? OR ? IS NULL AND BuildingH" & _
    "eight1 IS NULL) AND (BuildingHeight2 = ? OR ? IS NULL AND BuildingHeight2 IS NUL" & _
    "L) AND (BuildingLayer0101 = ? OR ? IS NULL AND BuildingLayer0101 IS NULL) AND (Bu" & _
    "ildingLayer0102 = ? OR ? IS NULL AND BuildingLayer0102 IS NULL) AND (BuildingLaye" & _
    "r0201 = ? OR ? IS NULL AND BuildingLayer0201 IS NULL) AND (BuildingLayer0202 = ? " & _
    "OR ? IS NULL AND BuildingLayer0202 IS NULL) AND (BuildingNumb = ? OR ? IS NULL AN" & _
    "D BuildingNumb IS NULL) AND (BuildingOther = ? OR ? IS NULL AND BuildingOther IS" & _
    " NULL) AND (BuildingStructure1 = ? OR ? IS NULL AND BuildingStructure1 IS NULL) A" & _
    "ND (BuildingStructure2 = ? OR ? IS NULL AND BuildingStructure2 IS NULL) AND (City" & _
    "Plan = ? OR ? IS NULL AND CityPlan IS NULL) AND (CompletDateDay = ? OR ? IS NULL " & _
    "AND CompletDateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDa" & _
    "teMonth IS NULL) AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYear IS NU" & _
    "LL) AND (ConstAreaArea1 = ? OR ? IS NULL AND ConstAreaArea1 IS NULL) AND (ConstA" & _
    "reaArea2 = ? OR ? IS NULL AND ConstAreaArea2 IS NULL) AND (ConstClass = ? OR ? I" & _
    "S NULL AND ConstClass IS NULL) AND (Fire = ? OR ? IS NULL AND Fire IS NULL) AND " & _
    "(Fire4 = ? OR ? IS NULL AND Fire4 IS NULL) AND (Fire4Name = ? OR ? IS NULL AND F" & _
    "ire4Name IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Loa" & _
    "dLength = ? OR ? IS NULL AND LoadLength IS NULL) AND (LoadWidth = ? OR ? IS NULL " & _
    "AND LoadWidth IS NULL) AND (MainUseClass = ? OR ? IS NULL AND MainUseClass IS NUL" & _
    "L) AND (MainUseName = ? OR ? IS NULL AND MainUseName IS NULL) AND ([Note] = ? OR" & _
    " ? IS NULL AND [Note] IS NULL) AND (Other = ? OR ? IS NULL AND Other IS NULL) AND" & _
    " (OtherAddress = ? OR ? IS NULL AND OtherAddress IS NULL) AND (Permission = ? OR " & _
    "? IS NULL AND Permission IS NULL) AND (Permission2 = ? OR ? IS NULL AND Permissio" & _
    "n2 IS NULL) AND (SiteArea0101 = ? OR ? IS NULL AND SiteArea0101 IS NULL) AND (Sit" & _
    "eArea0102 = ? OR ? IS NULL AND SiteArea0102 IS NULL) AND (SiteArea0103 = ? OR ? I" & _
    "S NULL AND SiteArea0103 IS NULL) AND (SiteArea0104 = ? OR ? IS NULL AND SiteArea0" & _
    "104 IS NULL) AND (SiteArea0201 = ? OR ? IS NULL AND SiteArea0201 IS NULL) AND (Si" & _
    "teArea0202 = ? OR ? IS NULL AND SiteArea0202 IS NULL) AND (SiteArea0203 = ? OR ? " & _
    "IS NULL AND SiteArea0203 IS NULL) AND (SiteArea0204 = ? OR ? IS NULL AND SiteArea" & _
    "0204 IS NULL) AND (SiteAreaCapacity = ? OR ? IS NULL AND SiteAreaCapacity IS NULL" & _
    ") AND (SiteAreaCapacity1 = ? OR ? IS NULL AND SiteAreaCapacity1 IS NULL) AND (Sit" & _
    "eAreaCapacity2 = ? OR ? IS NULL AND SiteAreaCapacity2 IS NULL) AND (SiteAreaCapac" & _
    "ity3 = ? OR ? IS NULL AND SiteAreaCapacity3 IS NULL) AND (SiteAreaCapacity4 = ? O" & _
    "R ? IS NULL AND SiteAreaCapacity4 IS NULL) AND (SiteAreaNote = ? OR ? IS NULL AND" & _
    " SiteAreaNote IS NULL) AND (SiteAreaRatio = ? OR ? IS NULL AND SiteAreaRatio IS N" & _
    "ULL) AND (SiteAreaRatio1 = ? OR ? IS NULL AND SiteAreaRatio1 IS NULL) AND (SiteAr" & _
    "eaRatio2 = ? OR ? IS NULL AND SiteAreaRatio2 IS NULL) AND (SiteAreaRatio3 = ? OR " & _
    "? IS NULL AND SiteAreaRatio3 IS NULL) AND (SiteAreaRatio4 = ? OR ? IS NULL AND Si" & _
    "teAreaRatio4 IS NULL) AND (SiteAreaUse01 = ? OR ? IS NULL AND SiteAreaUse01 IS NU" & _
    "LL) AND (SiteAreaUse02 = ? OR ? IS NULL AND SiteAreaUse02 IS NULL) AND (SiteAreaU" & _
    "se03 = ? OR ? IS NULL AND SiteAreaUse03 IS NULL) AND (SiteAreaUse04 = ? OR ? IS N" & _
    "ULL AND SiteAreaUse04 IS NULL) AND (SpecDate01Day = ? OR ? IS NULL AND SpecDate01" & _
    "Day IS NULL) AND (SpecDate01Month = ? OR ? IS NULL AND SpecDate01Month IS NULL) A" & _
    "ND (SpecDate01Name = ? OR ? IS NULL AND SpecDate01Name IS NULL) AND (SpecDate01Nu" & _
    "m = ? OR ? IS NULL AND SpecDate01Num IS NULL) AND (SpecDate01Year = ? OR ? IS NUL" & _
    "L AND SpecDate01Year IS NULL) AND (SpecDate02Day = ? OR ? IS NULL AND SpecDate02D" & _
    "ay IS NULL) AND (SpecDate02Month = ? OR ? IS NULL AND SpecDate02Month IS NULL) AN" & _
    "D (SpecDate02Name = ? OR ? IS NULL AND SpecDate02Name IS NULL) AND (SpecDate02Num" & _
    " = ? OR ? IS NULL AND SpecDate02Num IS NULL) AND (SpecDate02Year = ? OR ? IS NULL" & _
    " AND SpecDate02Year IS NULL) AND (SpecDate03Day = ? OR ? IS NULL AND SpecDate03Da" & _
    "y IS NULL) AND (SpecDate03Month = ? OR ? IS NULL AND SpecDate03Month IS NULL) AND" & _
    " (SpecDate03Name = ? OR ? IS NULL AND SpecDate03Name IS NULL) AND (SpecDate03Num =" & _
    " ? OR ? IS NULL AND SpecDate03Num IS NULL) AND (SpecDate03Year = ? OR ? IS NULL A" & _
    "ND SpecDate03Year IS NULL) AND (SpecialCase = ? OR ? IS NULL AND SpecialCase IS N" & _
    "ULL) AND (SpecialCaseClass = ? OR ? IS NULL AND SpecialCaseClass IS NULL) AND (St" & _
    "artDateDay = ? OR ? IS NULL AND StartDateDay IS NULL) AND (StartDateMonth = ? OR " & _
    "? IS NULL AND StartDateMonth IS NULL) AND (StartDateYear = ? OR ? IS NULL AND Sta" & _
    "rtDateYear IS NULL) AND (TotalAreaAll1 = ? OR ? IS NULL AND TotalAreaAll1 IS NULL" & _
    ") AND (TotalAreaAll2 = ? OR ? IS NULL AND TotalAreaAll2 IS NULL) AND (TotalAreaCo" & _
    "mmon1 = ? OR ? IS NULL AND TotalAreaCommon1 IS NULL) AND (TotalAreaCommon2 = ? OR" & _
    " ? IS NULL AND TotalAreaCommon2 IS NULL) AND (TotalAreaGarage1 = ? OR ? IS NULL A" & _
    "ND TotalAreaGarage1 IS NULL) AND (TotalAreaGarage2 = ? OR ? IS NULL AND TotalArea" & _
    "Garage2 IS NULL) AND (TotalAreaResidence1 = ? OR ? IS NULL AND TotalAreaResidence" & _
    "1 IS NULL) AND (TotalAreaResidence2 = ? OR ? IS NULL AND TotalAreaResidence2 IS N" & _
    "ULL) AND (TotalAreaUnder1 = ? OR ? IS NULL AND TotalAreaUnder1 IS NULL) AND (Tota" & _
    "lAreaUnder2 = ? OR ? IS NULL AND TotalAreaUnder2 IS NULL)"
        Me.OleDbDeleteCommand3.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0101", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0102", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer01021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0201", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02011", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer0202", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingLayer02021", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingLayer0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumb1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingOther1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingOther", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
