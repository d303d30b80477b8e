Partial Public Class DeleteDB2
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart10()
        '
        'OleDbDeleteCommand9
        '
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ResidenceNumber1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ResidenceNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseKind", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseKind1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseKind", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand9
        '
        Me.OleDbInsertCommand9.CommandText = "INSERT INTO Table29(HousingID, MainUseNum, MainUseClass1, MainUseClass2, MainUseC" & _
            "lass3, RemovalCause, StructureClass, BuildingNumber, ResidenceNumber, UseKind, Us" & _
            "eArea, BuildingPrise) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand9.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseNum", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseNum"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass1", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass1"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass2", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass2"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass3", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass3"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalCause", System.Data.OleDb.OleDbType.SmallInt, 0, "RemovalCause"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureClass", System.Data.OleDb.OleDbType.SmallInt, 0, "StructureClass"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumber", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumber"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("ResidenceNumber", System.Data.OleDb.OleDbType.SmallInt, 0, "ResidenceNumber"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseKind", System.Data.OleDb.OleDbType.SmallInt, 0, "UseKind"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea", System.Data.OleDb.OleDbType.[Double], 0, "UseArea"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingPrise", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingPrise"))
        '
        'OleDbSelectCommand9
        '
        Me.OleDbSelectCommand9.CommandText = "SELECT ID, HousingID, MainUseNum, MainUseClass1, MainUseClass2, MainUseClass3, Re" & _
            "movalCause, StructureClass, BuildingNumber, ResidenceNumber, UseKind, UseArea, Bu" & _
            "ildingPrise FROM Table29 ORDER BY HousingID"
        Me.OleDbSelectCommand9.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand9
        '
        Me.OleDbUpdateCommand9.CommandText = "UPDATE Table29 SET HousingID = ?, MainUseNum = ?, MainUseClass1 = ?, MainUseClass" & _
            "2 = ?, MainUseClass3 = ?, RemovalCause = ?, StructureClass = ?, BuildingNumber =" & _
            " ?, ResidenceNumber = ?, UseKind = ?, UseArea = ?, BuildingPrise = ? WHERE (ID =" & _
            " ?) AND (BuildingNumber = ? OR ? IS NULL AND BuildingNumber IS NULL) AND (Buildi" & _
            "ngPrise = ? OR ? IS NULL AND BuildingPrise IS NULL) AND (HousingID = ? OR ? IS N" & _
            "ULL AND HousingID IS NULL) AND (MainUseClass1 = ? OR ? IS NULL AND MainUseClass1" & _
            " IS NULL) AND (MainUseClass2 = ? OR ? IS NULL AND MainUseClass2 IS NULL) AND (Ma" & _
            "inUseClass3 = ? OR ? IS NULL AND MainUseClass3 IS NULL) AND (MainUseNum = ? OR ?" & _
            " IS NULL AND MainUseNum IS NULL) AND (RemovalCause = ? OR ? IS NULL AND RemovalC" & _
            "ause IS NULL) AND (ResidenceNumber = ? OR ? IS NULL AND ResidenceNumber IS NULL)" & _
            " AND (StructureClass = ? OR ? IS NULL AND StructureClass IS NULL) AND (UseArea =" & _
            " ? OR ? IS NULL AND UseArea IS NULL) AND (UseKind = ? OR ? IS NULL AND UseKind I" & _
            "S NULL)"
        Me.OleDbUpdateCommand9.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseNum", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseNum"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass1", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass1"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass2", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass2"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("MainUseClass3", System.Data.OleDb.OleDbType.SmallInt, 0, "MainUseClass3"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("RemovalCause", System.Data.OleDb.OleDbType.SmallInt, 0, "RemovalCause"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("StructureClass", System.Data.OleDb.OleDbType.SmallInt, 0, "StructureClass"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingNumber", System.Data.OleDb.OleDbType.SmallInt, 0, "BuildingNumber"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("ResidenceNumber", System.Data.OleDb.OleDbType.SmallInt, 0, "ResidenceNumber"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseKind", System.Data.OleDb.OleDbType.SmallInt, 0, "UseKind"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseArea", System.Data.OleDb.OleDbType.[Double], 0, "UseArea"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("BuildingPrise", System.Data.OleDb.OleDbType.[Integer], 0, "BuildingPrise"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumber", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingNumber1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingPrise", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingPrise", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingPrise1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingPrise", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseClass31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseClass3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseNum", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_MainUseNum1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MainUseNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalCause", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalCause", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RemovalCause1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RemovalCause", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ResidenceNumber", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ResidenceNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ResidenceNumber1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ResidenceNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseKind", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseKind1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseKind", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun26
        '
        Me.odaShinseikun26.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odaShinseikun26.InsertCommand = Me.OleDbInsertCommand2
        Me.odaShinseikun26.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun26.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table26", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("OwnerName", "OwnerName"), New System.Data.Common.DataColumnMapping("OwnerMail", "OwnerMail"), New System.Data.Common.DataColumnMapping("OwnerAddress1", "OwnerAddress1"), New System.Data.Common.DataColumnMapping("OwnerAddress2", "OwnerAddress2"), New System.Data.Common.DataColumnMapping("OwnerTel", "OwnerTel"), New System.Data.Common.DataColumnMapping("ConstName", "ConstName"), New System.Data.Common.DataColumnMapping("ConstOfficeName", "ConstOfficeName"), New System.Data.Common.DataColumnMapping("ConstMail", "ConstMail"), New System.Data.Common.DataColumnMapping("ConstAddress1", "ConstAddress1"), New System.Data.Common.DataColumnMapping("ConstAddress2", "ConstAddress2"), New System.Data.Common.DataColumnMapping("ConstTel", "ConstTel"), New System.Data.Common.DataColumnMapping("SuperName", "SuperName"), New System.Data.Common.DataColumnMapping("SuperOfficeName", "SuperOfficeName"), New System.Data.Common.DataColumnMapping("SuperMail", "SuperMail"), New System.Data.Common.DataColumnMapping("SuperAddress1", "SuperAddress1"), New System.Data.Common.DataColumnMapping("SuperAddress2", "SuperAddress2"), New System.Data.Common.DataColumnMapping("SuperTel", "SuperTel"), New System.Data.Common.DataColumnMapping("BondNumber", "BondNumber"), New System.Data.Common.DataColumnMapping("BondDateYear", "BondDateYear"), New System.Data.Common.DataColumnMapping("BondDateMonth", "BondDateMonth"), New System.Data.Common.DataColumnMapping("BondDateDay", "BondDateDay"), New System.Data.Common.DataColumnMapping("BonderName", "BonderName"), New System.Data.Common.DataColumnMapping("RemovalName", "RemovalName"), New System.Data.Common.DataColumnMapping("RemovalOfficeName", "RemovalOfficeName"), New System.Data.Common.DataColumnMapping("RemovalMail", "RemovalMail"), New System.Data.Common.DataColumnMapping("RemovalAddress1", "RemovalAddress1"), New System.Data.Common.DataColumnMapping("RemovalAddress2", "RemovalAddress2"), New System.Data.Common.DataColumnMapping("RemovalTel", "RemovalTel"), New System.Data.Common.DataColumnMapping("RemovelApplication", "RemovelApplication")})})
        Me.odaShinseikun26.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'odaShinseikun28
        '
        Me.odaShinseikun28.DeleteCommand = Me.OleDbDeleteCommand7
        Me.odaShinseikun28.InsertCommand = Me.OleDbInsertCommand7
        Me.odaShinseikun28.SelectCommand = Me.OleDbSelectCommand7
        Me.odaShinseikun28.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table28", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Number", "Number"), New System.Data.Common.DataColumnMapping("EstablishClass", "EstablishClass"), New System.Data.Common.DataColumnMapping("FundKind", "FundKind"), New System.Data.Common.DataColumnMapping("ConstMethod", "ConstMethod"), New System.Data.Common.DataColumnMapping("ResidenceKind", "ResidenceKind"), New System.Data.Common.DataColumnMapping("UseKind", "UseKind"), New System.Data.Common.DataColumnMapping("HouseNum1", "HouseNum1"), New System.Data.Common.DataColumnMapping("HouseNum2", "HouseNum2"), New System.Data.Common.DataColumnMapping("HouseNum3", "HouseNum3"), New System.Data.Common.DataColumnMapping("HouseNum4", "HouseNum4"), New System.Data.Common.DataColumnMapping("FloorArea1", "FloorArea1"), New System.Data.Common.DataColumnMapping("FloorArea2", "FloorArea2"), New System.Data.Common.DataColumnMapping("FloorArea3", "FloorArea3"), New System.Data.Common.DataColumnMapping("FloorArea4", "FloorArea4")})})
        Me.odaShinseikun28.UpdateCommand = Me.OleDbUpdateCommand7
        '
        'OleDbDeleteCommand7
        '
        Me.OleDbDeleteCommand7.CommandText = "DELETE FROM Table28 WHERE (ID = ?) AND (ConstMethod = ? OR ? IS NULL AND ConstMet" & _
            "hod IS NULL) AND (EstablishClass = ? OR ? IS NULL AND EstablishClass IS NULL) AN" & _
            "D (FloorArea1 = ? OR ? IS NULL AND FloorArea1 IS NULL) AND (FloorArea2 = ? OR ? " & _
            "IS NULL AND FloorArea2 IS NULL) AND (FloorArea3 = ? OR ? IS NULL AND FloorArea3 " & _
            "IS NULL) AND (FloorArea4 = ? OR ? IS NULL AND FloorArea4 IS NULL) AND (FundKind " & _
            "= ? OR ? IS NULL AND FundKind IS NULL) AND (HouseNum1 = ? OR ? IS NULL AND House" & _
            "Num1 IS NULL) AND (HouseNum2 = ? OR ? IS NULL AND HouseNum2 IS NULL) AND (HouseN" & _
            "um3 = ? OR ? IS NULL AND HouseNum3 IS NULL) AND (HouseNum4 = ? OR ? IS NULL AND " & _
            "HouseNum4 IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND ([" & _
            "Number] = ? OR ? IS NULL AND [Number] IS NULL) AND (ResidenceKind = ? OR ? IS NU" & _
            "LL AND ResidenceKind IS NULL) AND (UseKind = ? OR ? IS NULL AND UseKind IS NULL)"
        Me.OleDbDeleteCommand7.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMethod", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMethod", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMethod1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMethod", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EstablishClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EstablishClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EstablishClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EstablishClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FundKind", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FundKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FundKind1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FundKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ResidenceKind", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ResidenceKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ResidenceKind1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ResidenceKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseKind", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseKind1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseKind", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand7
        '
        Me.OleDbInsertCommand7.CommandText = "INSERT INTO Table28(HousingID, [Number], EstablishClass, FundKind, ConstMethod, R" & _
            "esidenceKind, UseKind, HouseNum1, HouseNum2, HouseNum3, HouseNum4, FloorArea1, Fl" & _
            "oorArea2, FloorArea3, FloorArea4) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?)"
        Me.OleDbInsertCommand7.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Number", System.Data.OleDb.OleDbType.SmallInt, 0, "Number"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("EstablishClass", System.Data.OleDb.OleDbType.SmallInt, 0, "EstablishClass"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("FundKind", System.Data.OleDb.OleDbType.SmallInt, 0, "FundKind"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMethod", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstMethod"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ResidenceKind", System.Data.OleDb.OleDbType.SmallInt, 0, "ResidenceKind"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseKind", System.Data.OleDb.OleDbType.SmallInt, 0, "UseKind"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("HouseNum1", System.Data.OleDb.OleDbType.SmallInt, 0, "HouseNum1"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("HouseNum2", System.Data.OleDb.OleDbType.SmallInt, 0, "HouseNum2"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("HouseNum3", System.Data.OleDb.OleDbType.SmallInt, 0, "HouseNum3"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("HouseNum4", System.Data.OleDb.OleDbType.SmallInt, 0, "HouseNum4"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea1"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea2"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea3"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4"))
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT ID, HousingID, [Number], EstablishClass, FundKind, ConstMethod, ResidenceK" & _
            "ind, UseKind, HouseNum1, HouseNum2, HouseNum3, HouseNum4, FloorArea1, FloorArea2" & _
            ", FloorArea3, FloorArea4 FROM Table28 ORDER BY HousingID, [Number]"
        Me.OleDbSelectCommand7.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand7
        '
        Me.OleDbUpdateCommand7.CommandText = "UPDATE Table28 SET HousingID = ?, [Number] = ?, EstablishClass = ?, FundKind = ?" & _
            ", ConstMethod = ?, ResidenceKind = ?, UseKind = ?, HouseNum1 = ?, HouseNum2 = ?," & _
            " HouseNum3 = ?, HouseNum4 = ?, FloorArea1 = ?, FloorArea2 = ?, FloorArea3 = ?, F" & _
            "loorArea4 = ? WHERE (ID = ?) AND (ConstMethod = ? OR ? IS NULL AND ConstMethod I" & _
            "S NULL) AND (EstablishClass = ? OR ? IS NULL AND EstablishClass IS NULL) AND (Fl" & _
            "oorArea1 = ? OR ? IS NULL AND FloorArea1 IS NULL) AND (FloorArea2 = ? OR ? IS NU" & _
            "LL AND FloorArea2 IS NULL) AND (FloorArea3 = ? OR ? IS NULL AND FloorArea3 IS NU" & _
            "LL) AND (FloorArea4 = ? OR ? IS NULL AND FloorArea4 IS NULL) AND (FundKind = ? O" & _
            "R ? IS NULL AND FundKind IS NULL) AND (HouseNum1 = ? OR ? IS NULL AND HouseNum1 " & _
            "IS NULL) AND (HouseNum2 = ? OR ? IS NULL AND HouseNum2 IS NULL) AND (HouseNum3 =" & _
            " ? OR ? IS NULL AND HouseNum3 IS NULL) AND (HouseNum4 = ? OR ? IS NULL AND House" & _
            "Num4 IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND ([Numbe" & _
            "r] = ? OR ? IS NULL AND [Number] IS NULL) AND (ResidenceKind = ? OR ? IS NULL AN" & _
            "D ResidenceKind IS NULL) AND (UseKind = ? OR ? IS NULL AND UseKind IS NULL)"
        Me.OleDbUpdateCommand7.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Number", System.Data.OleDb.OleDbType.SmallInt, 0, "Number"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("EstablishClass", System.Data.OleDb.OleDbType.SmallInt, 0, "EstablishClass"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("FundKind", System.Data.OleDb.OleDbType.SmallInt, 0, "FundKind"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMethod", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstMethod"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ResidenceKind", System.Data.OleDb.OleDbType.SmallInt, 0, "ResidenceKind"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("UseKind", System.Data.OleDb.OleDbType.SmallInt, 0, "UseKind"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("HouseNum1", System.Data.OleDb.OleDbType.SmallInt, 0, "HouseNum1"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("HouseNum2", System.Data.OleDb.OleDbType.SmallInt, 0, "HouseNum2"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("HouseNum3", System.Data.OleDb.OleDbType.SmallInt, 0, "HouseNum3"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("HouseNum4", System.Data.OleDb.OleDbType.SmallInt, 0, "HouseNum4"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea1", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea1"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea2", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea2"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea3", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea3"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea4", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea4"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMethod", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMethod", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMethod1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMethod", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EstablishClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EstablishClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EstablishClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EstablishClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FundKind", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FundKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FundKind1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FundKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HouseNum41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HouseNum4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ResidenceKind", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ResidenceKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ResidenceKind1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ResidenceKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseKind", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UseKind1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UseKind", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun27
        '
        Me.odaShinseikun27.DeleteCommand = Me.OleDbDeleteCommand13
        Me.odaShinseikun27.InsertCommand = Me.OleDbInsertCommand13
        Me.odaShinseikun27.SelectCommand = Me.OleDbSelectCommand13
        Me.odaShinseikun27.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table27", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("OwnerClass", "OwnerClass"), New System.Data.Common.DataColumnMapping("OwnerType", "OwnerType"), New System.Data.Common.DataColumnMapping("OwnerCapital", "OwnerCapital"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("CityPlan", "CityPlan"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("PeriodYear", "PeriodYear"), New System.Data.Common.DataColumnMapping("PeriodMonth", "PeriodMonth"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("MainUseNum", "MainUseNum"), New System.Data.Common.DataColumnMapping("MainUseClass1", "MainUseClass1"), New System.Data.Common.DataColumnMapping("MainUseClass2", "MainUseClass2"), New System.Data.Common.DataColumnMapping("MainUseClass3", "MainUseClass3"), New System.Data.Common.DataColumnMapping("BuildingNum1", "BuildingNum1"), New System.Data.Common.DataColumnMapping("BuildingNum2", "BuildingNum2"), New System.Data.Common.DataColumnMapping("BuildingNum3", "BuildingNum3"), New System.Data.Common.DataColumnMapping("BuildingUseClass1", "BuildingUseClass1"), New System.Data.Common.DataColumnMapping("BuildingUseClass2", "BuildingUseClass2"), New System.Data.Common.DataColumnMapping("BuildingUseClass3", "BuildingUseClass3"), New System.Data.Common.DataColumnMapping("BuildingUse1", "BuildingUse1"), New System.Data.Common.DataColumnMapping("BuildingUse2", "BuildingUse2"), New System.Data.Common.DataColumnMapping("BuildingUse3", "BuildingUse3"), New System.Data.Common.DataColumnMapping("BuildingStructure1", "BuildingStructure1"), New System.Data.Common.DataColumnMapping("BuildingStructure2", "BuildingStructure2"), New System.Data.Common.DataColumnMapping("BuildingStructure3", "BuildingStructure3"), New System.Data.Common.DataColumnMapping("BuildingFloorArea1", "BuildingFloorArea1"), New System.Data.Common.DataColumnMapping("BuildingFloorArea2", "BuildingFloorArea2"), New System.Data.Common.DataColumnMapping("BuildingFloorArea3", "BuildingFloorArea3"), New System.Data.Common.DataColumnMapping("BuildingConstExpense1", "BuildingConstExpense1"), New System.Data.Common.DataColumnMapping("BuildingConstExpense2", "BuildingConstExpense2"), New System.Data.Common.DataColumnMapping("BuildingConstExpense3", "BuildingConstExpense3"), New System.Data.Common.DataColumnMapping("BuildingLayer1", "BuildingLayer1"), New System.Data.Common.DataColumnMapping("BuildingLayer2", "BuildingLayer2"), New System.Data.Common.DataColumnMapping("BuildingLayer3", "BuildingLayer3"), New System.Data.Common.DataColumnMapping("BuildingLayerUnder1", "BuildingLayerUnder1"), New System.Data.Common.DataColumnMapping("BuildingLayerUnder2", "BuildingLayerUnder2"), New System.Data.Common.DataColumnMapping("BuildingLayerUnder3", "BuildingLayerUnder3"), New System.Data.Common.DataColumnMapping("BuildingSiteArea", "BuildingSiteArea")})})
        Me.odaShinseikun27.UpdateCommand = Me.OleDbUpdateCommand13
        '
        'OleDbDeleteCommand13
        '
        Me.OleDbDeleteCommand13.CommandText = "DELETE FROM Table27 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address0" & _
            "101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Bui" & _
            "ldingConstExpense1 = ? OR ? IS NULL AND BuildingConstExpense1 IS NULL) AND (Buil" & _
            "dingConstExpense2 = ? OR ? IS NULL AND BuildingConstExpense2 IS NULL) AND (Build" & _
            "ingConstExpense3 = ? OR ? IS NULL AND BuildingConstExpense3 IS NULL) AND (Buildi" & _
            "ngFloorArea1 = ? OR ? IS NULL AND BuildingFloorArea1 IS NULL) AND (BuildingFloor" & _
            "Area2 = ? OR ? IS NULL AND BuildingFloorArea2 IS NULL) AND (BuildingFloorArea3 =" & _
            " ? OR ? IS NULL AND BuildingFloorArea3 IS NULL) AND (BuildingLayer1 = ? OR ? IS " & _
            "NULL AND BuildingLayer1 IS NULL) AND (BuildingLayer2 = ? OR ? IS NULL AND Buildi" & _
            "ngLayer2 IS NULL) AND (BuildingLayer3 = ? OR ? IS NULL AND BuildingLayer3 IS NUL" & _
            "L) AND (BuildingLayerUnder1 = ? OR ? IS NULL AND BuildingLayerUnder1 IS NULL) AN" & _
            "D (BuildingLayerUnder2 = ? OR ? IS NULL AND BuildingLayerUnder2 IS NULL) AND (Bui" & _
            "ldingLayerUnder3 = ? OR ? IS NULL AND BuildingLayerUnder3 IS NULL) AND (BuildingN" & _
            "um1 = ? OR ? IS NULL AND BuildingNum1 IS NULL) AND (BuildingNum2 = ? OR ? IS NUL" & _
            "L AND BuildingNum2 IS NULL) AND (BuildingNum3 = ? OR ? IS NULL AND BuildingNum3 I" & _
            "S NULL) AND (BuildingSiteArea = ? OR ? IS NULL AND BuildingSiteArea IS NULL) AND " & _
            "(BuildingStructure1 = ? OR ? IS NULL AND BuildingStructure1 IS NULL) AND (Buildin" & _
            "gStructure2 = ? OR ? IS NULL AND BuildingStructure2 IS NULL) AND (BuildingStructu" & _
            "re3 = ? OR ? IS NULL AND BuildingStructure3 IS NULL) AND (BuildingUse1 = ? OR ? I" & _
            "S NULL AND BuildingUse1 IS NULL) AND (BuildingUse2 = ? OR ? IS NULL AND BuildingU" & _
            "se2 IS NULL) AND (BuildingUse3 = ? OR ? IS NULL AND BuildingUse3 IS NULL) AND (Bu" & _
            "ildingUseClass1 = ? OR ? IS NULL AND BuildingUseClass1 IS NULL) AND (BuildingUseC" & _
            "lass2 = ? OR ? IS NULL AND BuildingUseClass2 IS NULL) AND (BuildingUseClass3 = ?" & _
            " OR ? IS NULL AND BuildingUseClass3 IS NULL) AND (CityPlan = ? OR ? IS NULL AND " & _
            "CityPlan IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NUL" & _
            "L) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (Comp" & _
            "letDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstClass = ? OR" & _
            " ? IS NULL AND ConstClass IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID " & _
            "IS NULL) AND (MainUseClass1 = ? OR ? IS NULL AND MainUseClass1 IS NULL) AND (Main" & _
            "UseClass2 = ? OR ? IS NULL AND MainUseClass2 IS NULL) AND (MainUseClass3 = ? OR " & _
            "? IS NULL AND MainUseClass3 IS NULL) AND (MainUseNum = ? OR ? IS NULL AND MainUs" & _
            "eNum IS NULL) AND (OwnerCapital = ? OR ? IS NULL AND OwnerCapital IS NULL) AND (O" & _
            "wnerClass = ? OR ? IS NULL AND OwnerClass IS NULL) AND (OwnerType = ? OR ? IS NUL" & _
            "L AND OwnerType IS NULL) AND (PeriodMonth = ? OR ? IS NULL AND PeriodMonth IS NUL" & _
            "L) AND (PeriodYear = ? OR ? IS NULL AND PeriodYear IS NULL) AND (StartDateDay = ?" & _
            " OR ? IS NULL AND StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND " & _
            "StartDateMonth IS NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS " & _
            "NULL)"
        Me.OleDbDeleteCommand13.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense11", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense2", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense21", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense3", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingConstExpense31", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingConstExpense3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingFloorArea2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingFloorArea2", System.Data.DataRowVersion.Original, Nothing))

    End Sub

#End Region


End Class
