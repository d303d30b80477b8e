Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0204", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0205", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0205", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0206", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation02061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0206", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0301", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03011", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0301", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0302", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03021", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0302", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0303", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03031", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0303", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0304", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03041", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0304", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0305", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03051", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0305", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0306", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation03061", System.Data.OleDb.OleDbType.VarWChar, 96, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0306", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun34_1
        '
        Me.odaShinseikun34_1.DeleteCommand = Me.OleDbDeleteCommand23
        Me.odaShinseikun34_1.InsertCommand = Me.OleDbInsertCommand23
        Me.odaShinseikun34_1.SelectCommand = Me.OleDbSelectCommand23
        Me.odaShinseikun34_1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table34-1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Situation0401", "Situation0401"), New System.Data.Common.DataColumnMapping("Situation0402", "Situation0402"), New System.Data.Common.DataColumnMapping("Situation0403", "Situation0403"), New System.Data.Common.DataColumnMapping("Situation0404", "Situation0404"), New System.Data.Common.DataColumnMapping("Situation0405", "Situation0405"), New System.Data.Common.DataColumnMapping("Situation0406", "Situation0406"), New System.Data.Common.DataColumnMapping("Situation0501", "Situation0501"), New System.Data.Common.DataColumnMapping("Situation0502", "Situation0502"), New System.Data.Common.DataColumnMapping("Situation0503", "Situation0503"), New System.Data.Common.DataColumnMapping("Situation0504", "Situation0504"), New System.Data.Common.DataColumnMapping("Situation0505", "Situation0505"), New System.Data.Common.DataColumnMapping("Situation0506", "Situation0506"), New System.Data.Common.DataColumnMapping("Situation0601", "Situation0601"), New System.Data.Common.DataColumnMapping("Situation0602", "Situation0602"), New System.Data.Common.DataColumnMapping("Situation0603", "Situation0603"), New System.Data.Common.DataColumnMapping("Situation0604", "Situation0604"), New System.Data.Common.DataColumnMapping("Situation0605", "Situation0605"), New System.Data.Common.DataColumnMapping("Situation0606", "Situation0606")})})
        Me.odaShinseikun34_1.UpdateCommand = Me.OleDbUpdateCommand23
        '
        'OleDbDeleteCommand23
        '
        Me.OleDbDeleteCommand23.CommandText = "DELETE FROM [Table34-1] WHERE (ID = ?) AND (HousingID = ? OR ? IS NULL AND Housi" & _
            "ngID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND (Situation0401 = " & _
            "? OR ? IS NULL AND Situation0401 IS NULL) AND (Situation0402 = ? OR ? IS NULL AN" & _
            "D Situation0402 IS NULL) AND (Situation0403 = ? OR ? IS NULL AND Situation0403 I" & _
            "S NULL) AND (Situation0404 = ? OR ? IS NULL AND Situation0404 IS NULL) AND (Situ" & _
            "ation0405 = ? OR ? IS NULL AND Situation0405 IS NULL) AND (Situation0406 = ? OR ?" & _
            " IS NULL AND Situation0406 IS NULL) AND (Situation0501 = ? OR ? IS NULL AND Situ" & _
            "ation0501 IS NULL) AND (Situation0502 = ? OR ? IS NULL AND Situation0502 IS NULL" & _
            ") AND (Situation0503 = ? OR ? IS NULL AND Situation0503 IS NULL) AND (Situation05" & _
            "04 = ? OR ? IS NULL AND Situation0504 IS NULL) AND (Situation0505 = ? OR ? IS NUL" & _
            "L AND Situation0505 IS NULL) AND (Situation0506 = ? OR ? IS NULL AND Situation05" & _
            "06 IS NULL) AND (Situation0601 = ? OR ? IS NULL AND Situation0601 IS NULL) AND (S" & _
            "ituation0602 = ? OR ? IS NULL AND Situation0602 IS NULL) AND (Situation0603 = ? O" & _
            "R ? IS NULL AND Situation0603 IS NULL) AND (Situation0604 = ? OR ? IS NULL AND Si" & _
            "tuation0604 IS NULL) AND (Situation0605 = ? OR ? IS NULL AND Situation0605 IS NUL" & _
            "L) AND (Situation0606 = ? OR ? IS NULL AND Situation0606 IS NULL)"
        Me.OleDbDeleteCommand23.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0401", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0401", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0401", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0402", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0403", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0404", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0405", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0406", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0406", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0406", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0502", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0503", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0503", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0503", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0504", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0504", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0504", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0505", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0505", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0505", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0506", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0506", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0506", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0601", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0601", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06011", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0601", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0602", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0602", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06021", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0602", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0603", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0603", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06031", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0603", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0604", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0604", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06041", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0604", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0605", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0605", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06051", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0605", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0606", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0606", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06061", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0606", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand23
        '
        Me.OleDbInsertCommand23.CommandText = "INSERT INTO [Table34-1] (HousingID, Item, Situation0401, Situation0402, Situation" & _
            "0403, Situation0404, Situation0405, Situation0406, Situation0501, Situation0502," & _
            " Situation0503, Situation0504, Situation0505, Situation0506, Situation0601, Situ" & _
            "ation0602, Situation0603, Situation0604, Situation0605, Situation0606) VALUES (?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand23.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0401", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0401"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0402", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0402"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0403", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0403"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0404", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0404"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0405", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0405"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0406", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0406"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0501", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0501"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0502", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0502"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0503", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0503"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0504", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0504"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0505", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0505"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0506", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0506"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0601", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0601"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0602", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0602"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0603", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0603"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0604", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0604"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0605", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0605"))
        Me.OleDbInsertCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0606", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0606"))
        '
        'OleDbSelectCommand23
        '
        Me.OleDbSelectCommand23.CommandText = "SELECT ID, HousingID, Item, Situation0401, Situation0402, Situation0403, Situation" & _
            "0404, Situation0405, Situation0406, Situation0501, Situation0502, Situation0503, " & _
            "Situation0504, Situation0505, Situation0506, Situation0601, Situation0602, Situa" & _
            "tion0603, Situation0604, Situation0605, Situation0606 FROM [Table34-1] ORDER BY H" & _
            "ousingID, Item"
        Me.OleDbSelectCommand23.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand23
        '
        Me.OleDbUpdateCommand23.CommandText = "UPDATE [Table34-1] SET HousingID = ?, Item = ?, Situation0401 = ?, Situation0402 " & _
            "= ?, Situation0403 = ?, Situation0404 = ?, Situation0405 = ?, Situation0406 = ?," & _
            " Situation0501 = ?, Situation0502 = ?, Situation0503 = ?, Situation0504 = ?, Sit" & _
            "uation0505 = ?, Situation0506 = ?, Situation0601 = ?, Situation0602 = ?, Situati" & _
            "on0603 = ?, Situation0604 = ?, Situation0605 = ?, Situation0606 = ? WHERE (ID = ?" & _
            ") AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Item = ? OR ? IS N" & _
            "ULL AND Item IS NULL) AND (Situation0401 = ? OR ? IS NULL AND Situation0401 IS N" & _
            "ULL) AND (Situation0402 = ? OR ? IS NULL AND Situation0402 IS NULL) AND (Situati" & _
            "on0403 = ? OR ? IS NULL AND Situation0403 IS NULL) AND (Situation0404 = ? OR ? IS" & _
            " NULL AND Situation0404 IS NULL) AND (Situation0405 = ? OR ? IS NULL AND Situati" & _
            "on0405 IS NULL) AND (Situation0406 = ? OR ? IS NULL AND Situation0406 IS NULL) AN" & _
            "D (Situation0501 = ? OR ? IS NULL AND Situation0501 IS NULL) AND (Situation0502 =" & _
            " ? OR ? IS NULL AND Situation0502 IS NULL) AND (Situation0503 = ? OR ? IS NULL AN" & _
            "D Situation0503 IS NULL) AND (Situation0504 = ? OR ? IS NULL AND Situation0504 IS" & _
            " NULL) AND (Situation0505 = ? OR ? IS NULL AND Situation0505 IS NULL) AND (Situat" & _
            "ion0506 = ? OR ? IS NULL AND Situation0506 IS NULL) AND (Situation0601 = ? OR ? I" & _
            "S NULL AND Situation0601 IS NULL) AND (Situation0602 = ? OR ? IS NULL AND Situat" & _
            "ion0602 IS NULL) AND (Situation0603 = ? OR ? IS NULL AND Situation0603 IS NULL) A" & _
            "ND (Situation0604 = ? OR ? IS NULL AND Situation0604 IS NULL) AND (Situation0605 " & _
            "= ? OR ? IS NULL AND Situation0605 IS NULL) AND (Situation0606 = ? OR ? IS NULL A" & _
            "ND Situation0606 IS NULL)"
        Me.OleDbUpdateCommand23.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0401", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0401"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0402", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0402"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0403", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0403"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0404", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0404"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0405", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0405"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0406", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0406"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0501", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0501"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0502", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0502"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0503", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0503"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0504", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0504"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0505", System.Data.OleDb.OleDbType.VarWChar, 50, "Situation0505"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0506", System.Data.OleDb.OleDbType.VarWChar, 60, "Situation0506"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0601", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0601"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0602", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0602"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0603", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0603"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0604", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0604"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0605", System.Data.OleDb.OleDbType.VarWChar, 70, "Situation0605"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0606", System.Data.OleDb.OleDbType.VarWChar, 84, "Situation0606"))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0401", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0401", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0401", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0402", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0403", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0404", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0405", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0406", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0406", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0406", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05011", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0502", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05021", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0503", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0503", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05031", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0503", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0504", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0504", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05041", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0504", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0505", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0505", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05051", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0505", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0506", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0506", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05061", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0506", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0601", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0601", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06011", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0601", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0602", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0602", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06021", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0602", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0603", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0603", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06031", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0603", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0604", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0604", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06041", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0604", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0605", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0605", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06051", System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0605", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0606", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0606", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand23.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06061", System.Data.OleDb.OleDbType.VarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0606", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataView34
        '
        Me.DataView34.Table = Me.dsShinseikun.Table34
        '
        'DataView34_1
        '
        Me.DataView34_1.Table = Me.dsShinseikun._Table34_1
        '
        'DataView34_2
        '
        Me.DataView34_2.Table = Me.dsShinseikun._Table34_2
        '
        'odaShinseikun2_2
        '
        Me.odaShinseikun2_2.DeleteCommand = Me.OleDbDeleteCommand21
        Me.odaShinseikun2_2.InsertCommand = Me.OleDbInsertCommand21
        Me.odaShinseikun2_2.SelectCommand = Me.OleDbSelectCommand21
        Me.odaShinseikun2_2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table2-2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Super3Quolification", "Super3Quolification"), New System.Data.Common.DataColumnMapping("Super3Regist1", "Super3Regist1"), New System.Data.Common.DataColumnMapping("Super3Num1", "Super3Num1"), New System.Data.Common.DataColumnMapping("Super3Name", "Super3Name"), New System.Data.Common.DataColumnMapping("Super3Office", "Super3Office"), New System.Data.Common.DataColumnMapping("Super3Regist2", "Super3Regist2"), New System.Data.Common.DataColumnMapping("Super3Num2", "Super3Num2"), New System.Data.Common.DataColumnMapping("Super3OfficeName", "Super3OfficeName"), New System.Data.Common.DataColumnMapping("Super3Mail", "Super3Mail"), New System.Data.Common.DataColumnMapping("Super3Address1", "Super3Address1"), New System.Data.Common.DataColumnMapping("Super3Address2", "Super3Address2"), New System.Data.Common.DataColumnMapping("Super3Tel", "Super3Tel"), New System.Data.Common.DataColumnMapping("Super3Books", "Super3Books"), New System.Data.Common.DataColumnMapping("Super4Quolification", "Super4Quolification"), New System.Data.Common.DataColumnMapping("Super4Regist1", "Super4Regist1"), New System.Data.Common.DataColumnMapping("Super4Num1", "Super4Num1"), New System.Data.Common.DataColumnMapping("Super4Name", "Super4Name"), New System.Data.Common.DataColumnMapping("Super4Office", "Super4Office"), New System.Data.Common.DataColumnMapping("Super4Regist2", "Super4Regist2"), New System.Data.Common.DataColumnMapping("Super4Num2", "Super4Num2"), New System.Data.Common.DataColumnMapping("Super4OfficeName", "Super4OfficeName"), New System.Data.Common.DataColumnMapping("Super4Mail", "Super4Mail"), New System.Data.Common.DataColumnMapping("Super4Address1", "Super4Address1"), New System.Data.Common.DataColumnMapping("Super4Address2", "Super4Address2"), New System.Data.Common.DataColumnMapping("Super4Tel", "Super4Tel"), New System.Data.Common.DataColumnMapping("Super4Books", "Super4Books"), New System.Data.Common.DataColumnMapping("ConstName", "ConstName"), New System.Data.Common.DataColumnMapping("ConstRegist", "ConstRegist"), New System.Data.Common.DataColumnMapping("ConstNum", "ConstNum"), New System.Data.Common.DataColumnMapping("ConstOfficeName", "ConstOfficeName"), New System.Data.Common.DataColumnMapping("ConstMail", "ConstMail"), New System.Data.Common.DataColumnMapping("ConstAddress1", "ConstAddress1"), New System.Data.Common.DataColumnMapping("ConstAddress2", "ConstAddress2"), New System.Data.Common.DataColumnMapping("ConstTel", "ConstTel"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun2_2.UpdateCommand = Me.OleDbUpdateCommand21
        '
        'OleDbDeleteCommand21
        '
        Me.OleDbDeleteCommand21.CommandText = "DELETE FROM [Table2-2] WHERE (ID = ?) AND (ConstAddress1 = ? OR ? IS NULL AND Con" & _
            "stAddress1 IS NULL) AND (ConstAddress2 = ? OR ? IS NULL AND ConstAddress2 IS NUL" & _
            "L) AND (ConstMail = ? OR ? IS NULL AND ConstMail IS NULL) AND (ConstName = ? OR " & _
            "? IS NULL AND ConstName IS NULL) AND (ConstNum = ? OR ? IS NULL AND ConstNum IS " & _
            "NULL) AND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL) AND (Con" & _
            "stRegist = ? OR ? IS NULL AND ConstRegist IS NULL) AND (ConstTel = ? OR ? IS NULL" & _
            " AND ConstTel IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND" & _
            " ([Note] = ? OR ? IS NULL AND [Note] IS NULL) AND (Super3Address1 = ? OR ? IS NUL" & _
            "L AND Super3Address1 IS NULL) AND (Super3Address2 = ? OR ? IS NULL AND Super3Addr" & _
            "ess2 IS NULL) AND (Super3Books = ? OR ? IS NULL AND Super3Books IS NULL) AND (Su" & _
            "per3Mail = ? OR ? IS NULL AND Super3Mail IS NULL) AND (Super3Name = ? OR ? IS NUL" & _
            "L AND Super3Name IS NULL) AND (Super3Num1 = ? OR ? IS NULL AND Super3Num1 IS NULL" & _
            ") AND (Super3Num2 = ? OR ? IS NULL AND Super3Num2 IS NULL) AND (Super3Office = ? " & _
            "OR ? IS NULL AND Super3Office IS NULL) AND (Super3OfficeName = ? OR ? IS NULL AND" & _
            " Super3OfficeName IS NULL) AND (Super3Quolification = ? OR ? IS NULL AND Super3Qu" & _
            "olification IS NULL) AND (Super3Regist1 = ? OR ? IS NULL AND Super3Regist1 IS NUL" & _
            "L) AND (Super3Regist2 = ? OR ? IS NULL AND Super3Regist2 IS NULL) AND (Super3Tel " & _
            "= ? OR ? IS NULL AND Super3Tel IS NULL) AND (Super4Address1 = ? OR ? IS NULL AND " & _
            "Super4Address1 IS NULL) AND (Super4Address2 = ? OR ? IS NULL AND Super4Address2 " & _
            "IS NULL) AND (Super4Books = ? OR ? IS NULL AND Super4Books IS NULL) AND (Super4Ma" & _
            "il = ? OR ? IS NULL AND Super4Mail IS NULL) AND (Super4Name = ? OR ? IS NULL AND " & _
            "Super4Name IS NULL) AND (Super4Num1 = ? OR ? IS NULL AND Super4Num1 IS NULL) AND " & _
            "(Super4Num2 = ? OR ? IS NULL AND Super4Num2 IS NULL) AND (Super4Office = ? OR ? I" & _
            "S NULL AND Super4Office IS NULL) AND (Super4OfficeName = ? OR ? IS NULL AND Super" & _
            "4OfficeName IS NULL) AND (Super4Quolification = ? OR ? IS NULL AND Super4Quolific" & _
            "ation IS NULL) AND (Super4Regist1 = ? OR ? IS NULL AND Super4Regist1 IS NULL) AND" & _
            " (Super4Regist2 = ? OR ? IS NULL AND Super4Regist2 IS NULL) AND (Super4Tel = ? OR" & _
            " ? IS NULL AND Super4Tel IS NULL)"
        Me.OleDbDeleteCommand21.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Num21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Quolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Quolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Quolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Super3Regist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Super3Regist1", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
