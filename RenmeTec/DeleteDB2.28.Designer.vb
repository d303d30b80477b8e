Partial Public Class DeleteDB2
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ : 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使って変更してください。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.dsShinseikun = New MimeZa.dsShinseikun
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.odaShinseikun43 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun42_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun44_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand11 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun42_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun41 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun42 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun44 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand10 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun44_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand12 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun29 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun26 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun28 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun27 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand13 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun51 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun52 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand14 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun53 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand15 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun54 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand16 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun56 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand18 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun55 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand17 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun61 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand19 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun62 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand20 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun16 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand21 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun17 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand22 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun18 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand23 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun72 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand25 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun73 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand26 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun71 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand24 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun73_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand27 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun75 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand29 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand29 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand29 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand29 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun74 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand28 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun77 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand31 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand31 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand31 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand31 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun76 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand30 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand30 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand30 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand30 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun65 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand33 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand33 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand33 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand33 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun65_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand34 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand34 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand34 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand34 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun64 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand32 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand32 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand32 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand32 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun67_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand37 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand37 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand37 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand37 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun67 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand36 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand36 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand36 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand36 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun66 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand35 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand35 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand35 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand35 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun82_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand40 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand40 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand40 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand40 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun82 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand39 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand39 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand39 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand39 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun81 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand38 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand38 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand38 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand38 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun83 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand41 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand41 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand41 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand41 = New System.Data.OleDb.OleDbCommand
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'odaShinseikun43
        '
        Me.odaShinseikun43.DeleteCommand = Me.OleDbDeleteCommand8
        Me.odaShinseikun43.InsertCommand = Me.OleDbInsertCommand8
        Me.odaShinseikun43.SelectCommand = Me.OleDbSelectCommand8
        Me.odaShinseikun43.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table43", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Address0201", "Address0201"), New System.Data.Common.DataColumnMapping("Address0202", "Address0202"), New System.Data.Common.DataColumnMapping("CheckExistenceNum1", "CheckExistenceNum1"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("CheckExistenceNum2", "CheckExistenceNum2"), New System.Data.Common.DataColumnMapping("BondNumber", "BondNumber"), New System.Data.Common.DataColumnMapping("BondDateYear", "BondDateYear"), New System.Data.Common.DataColumnMapping("BondDateMonth", "BondDateMonth"), New System.Data.Common.DataColumnMapping("BondDateDay", "BondDateDay"), New System.Data.Common.DataColumnMapping("BonderName", "BonderName"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("FloorArea", "FloorArea"), New System.Data.Common.DataColumnMapping("Inspec01Num1", "Inspec01Num1"), New System.Data.Common.DataColumnMapping("Inspec01Num2", "Inspec01Num2"), New System.Data.Common.DataColumnMapping("Inspec01Name1", "Inspec01Name1"), New System.Data.Common.DataColumnMapping("Inspec01Name2", "Inspec01Name2"), New System.Data.Common.DataColumnMapping("Inspec01Bonder1", "Inspec01Bonder1"), New System.Data.Common.DataColumnMapping("Inspec01Bonder2", "Inspec01Bonder2"), New System.Data.Common.DataColumnMapping("Inspec01BondNum1", "Inspec01BondNum1"), New System.Data.Common.DataColumnMapping("Inspec01BondNum2", "Inspec01BondNum2"), New System.Data.Common.DataColumnMapping("Inspec01Year1", "Inspec01Year1"), New System.Data.Common.DataColumnMapping("Inspec01Month1", "Inspec01Month1"), New System.Data.Common.DataColumnMapping("Inspec01Day1", "Inspec01Day1"), New System.Data.Common.DataColumnMapping("Inspec01Year2", "Inspec01Year2"), New System.Data.Common.DataColumnMapping("Inspec01Month2", "Inspec01Month2"), New System.Data.Common.DataColumnMapping("Inspec01Day2", "Inspec01Day2"), New System.Data.Common.DataColumnMapping("ChangeKind", "ChangeKind"), New System.Data.Common.DataColumnMapping("ChangeOutline", "ChangeOutline"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun43.UpdateCommand = Me.OleDbUpdateCommand8
        '
        'OleDbDeleteCommand8
        '
        Me.OleDbDeleteCommand8.CommandText = "DELETE FROM Table43 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address" & _
            "0101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Ad" & _
            "dress0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS" & _
            " NULL AND Address0202 IS NULL) AND (BondDateDay = ? OR ? IS NULL AND BondDateDay" & _
            " IS NULL) AND (BondDateMonth = ? OR ? IS NULL AND BondDateMonth IS NULL) AND (Bo" & _
            "ndDateYear = ? OR ? IS NULL AND BondDateYear IS NULL) AND (BondNumber = ? OR ? I" & _
            "S NULL AND BondNumber IS NULL) AND (BonderName = ? OR ? IS NULL AND BonderName I" & _
            "S NULL) AND (ChangeKind = ? OR ? IS NULL AND ChangeKind IS NULL) AND (ChangeOutl" & _
            "ine = ? OR ? IS NULL AND ChangeOutline IS NULL) AND (CheckExistenceNum1 = ? OR ?" & _
            " IS NULL AND CheckExistenceNum1 IS NULL) AND (CheckExistenceNum2 = ? OR ? IS NUL" & _
            "L AND CheckExistenceNum2 IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND Compl" & _
            "etDateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth I" & _
            "S NULL) AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (" & _
            "ConstClass = ? OR ? IS NULL AND ConstClass IS NULL) AND (FloorArea = ? OR ? IS N" & _
            "ULL AND FloorArea IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL" & _
            ") AND (Inspec01BondNum1 = ? OR ? IS NULL AND Inspec01BondNum1 IS NULL) AND (Insp" & _
            "ec01BondNum2 = ? OR ? IS NULL AND Inspec01BondNum2 IS NULL) AND (Inspec01Bonder1" & _
            " = ? OR ? IS NULL AND Inspec01Bonder1 IS NULL) AND (Inspec01Bonder2 = ? OR ? IS " & _
            "NULL AND Inspec01Bonder2 IS NULL) AND (Inspec01Day1 = ? OR ? IS NULL AND Inspec0" & _
            "1Day1 IS NULL) AND (Inspec01Day2 = ? OR ? IS NULL AND Inspec01Day2 IS NULL) AND " & _
            "(Inspec01Month1 = ? OR ? IS NULL AND Inspec01Month1 IS NULL) AND (Inspec01Month2" & _
            " = ? OR ? IS NULL AND Inspec01Month2 IS NULL) AND (Inspec01Name1 = ? OR ? IS NUL" & _
            "L AND Inspec01Name1 IS NULL) AND (Inspec01Name2 = ? OR ? IS NULL AND Inspec01Nam" & _
            "e2 IS NULL) AND (Inspec01Num1 = ? OR ? IS NULL AND Inspec01Num1 IS NULL) AND (Ins" & _
            "pec01Num2 = ? OR ? IS NULL AND Inspec01Num2 IS NULL) AND (Inspec01Year1 = ? OR ?" & _
            " IS NULL AND Inspec01Year1 IS NULL) AND (Inspec01Year2 = ? OR ? IS NULL AND Inspe" & _
            "c01Year2 IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR" & _
            " ? IS NULL AND [Note] IS NULL) AND (StartDateDay = ? OR ? IS NULL AND StartDateDa" & _
            "y IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMonth IS NULL) AND (" & _
            "StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL)"
        Me.OleDbDeleteCommand8.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeKind", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeKind1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeKind", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeOutline", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeOutline", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ChangeOutline1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ChangeOutline", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CheckExistenceNum21", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CheckExistenceNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstClass1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FloorArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FloorArea", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum11", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum2", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01BondNum21", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01BondNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder11", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder2", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Bonder21", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Bonder2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Day21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Day2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Month21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Month2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name11", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name2", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Name21", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Num21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Num2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year11", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year2", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inspec01Year21", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inspec01Year2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand8
        '
        Me.OleDbInsertCommand8.CommandText = "INSERT INTO Table43(HousingID, Item, Address0101, Address0102, Address0201, Addre" & _
            "ss0202, CheckExistenceNum1, ConstClass, CheckExistenceNum2, BondNumber, BondDate" & _
            "Year, BondDateMonth, BondDateDay, BonderName, StartDateYear, StartDateMonth, Sta" & _
            "rtDateDay, CompletDateYear, CompletDateMonth, CompletDateDay, FloorArea, Inspec0" & _
            "1Num1, Inspec01Num2, Inspec01Name1, Inspec01Name2, Inspec01Bonder1, Inspec01Bond" & _
            "er2, Inspec01BondNum1, Inspec01BondNum2, Inspec01Year1, Inspec01Month1, Inspec0" & _
            "1Day1, Inspec01Year2, Inspec01Month2, Inspec01Day2, ChangeKind, ChangeOutline, [" & _
            "Note]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand8.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "CheckExistenceNum1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 40, "CheckExistenceNum2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateMonth"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateDay"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("FloorArea", System.Data.OleDb.OleDbType.[Double], 0, "FloorArea"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Num1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Num1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Num2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Num2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Name1", System.Data.OleDb.OleDbType.VarWChar, 40, "Inspec01Name1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Name2", System.Data.OleDb.OleDbType.VarWChar, 40, "Inspec01Name2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Bonder1", System.Data.OleDb.OleDbType.VarWChar, 20, "Inspec01Bonder1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Bonder2", System.Data.OleDb.OleDbType.VarWChar, 20, "Inspec01Bonder2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01BondNum1", System.Data.OleDb.OleDbType.VarWChar, 30, "Inspec01BondNum1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01BondNum2", System.Data.OleDb.OleDbType.VarWChar, 30, "Inspec01BondNum2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Year1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Year1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Month1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Month1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Day1", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Day1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Year2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Year2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Month2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Month2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inspec01Day2", System.Data.OleDb.OleDbType.VarWChar, 2, "Inspec01Day2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("ChangeKind", System.Data.OleDb.OleDbType.VarWChar, 30, "ChangeKind"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("ChangeOutline", System.Data.OleDb.OleDbType.VarWChar, 80, "ChangeOutline"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand8
        '
        Me.OleDbSelectCommand8.CommandText = "SELECT ID, HousingID, Item, Address0101, Address0102, Address0201, Address0202, " & _
            "CheckExistenceNum1, ConstClass, CheckExistenceNum2, BondNumber, BondDateYear, Bo" & _
            "ndDateMonth, BondDateDay, BonderName, StartDateYear, StartDateMonth, StartDateDa" & _
            "y, CompletDateYear, CompletDateMonth, CompletDateDay, FloorArea, Inspec01Num1, I" & _
            "nspec01Num2, Inspec01Name1, Inspec01Name2, Inspec01Bonder1, Inspec01Bonder2, Ins" & _
            "pec01BondNum1, Inspec01BondNum2, Inspec01Year1, Inspec01Month1, Inspec01Day1, In" & _
            "spec01Year2, Inspec01Month2, Inspec01Day2, ChangeKind, ChangeOutline, [Note] FRO" & _
            "M Table43 ORDER BY HousingID, Item"
        Me.OleDbSelectCommand8.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand8
        '
        Me.OleDbUpdateCommand8.CommandText = "UPDATE Table43 SET HousingID = ?, Item = ?, Address0101 = ?, Address0102 = ?, Add" & _
            "ress0201 = ?, Address0202 = ?, CheckExistenceNum1 = ?, ConstClass = ?, CheckExis" & _
            "tenceNum2 = ?, BondNumber = ?, BondDateYear = ?, BondDateMonth = ?, BondDateDay " & _
            "= ?, BonderName = ?, StartDateYear = ?, StartDateMonth = ?, StartDateDay = ?, Co" & _
            "mpletDateYear = ?, CompletDateMonth = ?, CompletDateDay = ?, FloorArea = ?, Insp" & _
            "ec01Num1 = ?, Inspec01Num2 = ?, Inspec01Name1 = ?, Inspec01Name2 = ?, Inspec01Bo" & _
            "nder1 = ?, Inspec01Bonder2 = ?, Inspec01BondNum1 = ?, Inspec01BondNum2 = ?, Insp" & _
            "ec01Year1 = ?, Inspec01Month1 = ?, Inspec01Day1 = ?, Inspec01Year2 = ?, Inspec01" & _
            "Month2 = ?, Inspec01Day2 = ?, ChangeKind = ?, ChangeOutline = ?, [Note] = ? WHER" & _
            "E (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address0101 IS NULL) AND (Addre" & _
            "ss0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Address0201 = ? OR ? IS NU" & _
            "LL AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS NULL AND Address0202 IS" & _
            " NULL) AND (BondDateDay = ? OR ? IS NULL AND BondDateDay IS NULL) AND (BondDateM" & _
            "onth = ? OR ? IS NULL AND BondDateMonth IS NULL) AND (BondDateYear = ? OR ? IS N" & _
            "ULL AND BondDateYear IS NULL) AND (BondNumber = ? OR ? IS NULL AND BondNumber IS" & _
            " NULL) AND (BonderName = ? OR ? IS NULL AND BonderName IS NULL) AND (ChangeKind " & _
            "= ? OR ? IS NULL AND ChangeKind IS NULL) AND (ChangeOutline = ? OR ? IS NULL AND" & _
            " ChangeOutline IS NULL) AND (CheckExistenceNum1 = ? OR ? IS NULL AND CheckExiste" & _
            "nceNum1 IS NULL) AND (CheckExistenceNum2 = ? OR ? IS NULL AND CheckExistenceNum2" & _
            " IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NULL) AND (" & _
            "CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (CompletDate" & _
            "Year = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstClass = ? OR ? IS N" & _
            "ULL AND ConstClass IS NULL) AND (FloorArea = ? OR ? IS NULL AND FloorArea IS NUL" & _
            "L) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Inspec01BondNum1 " & _
            "= ? OR ? IS NULL AND Inspec01BondNum1 IS NULL) AND (Inspec01BondNum2 = ? OR ? IS" & _
            " NULL AND Inspec01BondNum2 IS NULL) AND (Inspec01Bonder1 = ? OR ? IS NULL AND In" & _
            "spec01Bonder1 IS NULL) AND (Inspec01Bonder2 = ? OR ? IS NULL AND Inspec01Bonder2" & _
            " IS NULL) AND (Inspec01Day1 = ? OR ? IS NULL AND Inspec01Day1 IS NULL) AND (Insp" & _
            "ec01Day2 = ? OR ? IS NULL AND Inspec01Day2 IS NULL) AND (Inspec01Month1 = ? OR ?" & _
            " IS NULL AND Inspec01Month1 IS NULL) AND (Inspec01Month2 = ? OR ? IS NULL AND In" & _
            "spec01Month2 IS NULL) AND (Inspec01Name1 = ? OR ? IS NULL AND Inspec01Name1 IS N" & _
            "ULL) AND (Inspec01Name2 = ? OR ? IS NULL AND Inspec01Name2 IS NULL) AND (Inspec0" & _
            "1Num1 = ? OR ? IS NULL AND Inspec01Num1 IS NULL) AND (Inspec01Num2 = ? OR ? IS N" & _
            "ULL AND Inspec01Num2 IS NULL) AND (Inspec01Year1 = ? OR ? IS NULL AND Inspec01Ye" & _
            "ar1 IS NULL) AND (Inspec01Year2 = ? OR ? IS NULL AND Inspec01Year2 IS NULL) AND " & _
            "(Item = ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note]" & _
            " IS NULL) AND (StartDateDay = ? OR ? IS NULL AND StartDateDay IS NULL) AND (Star" & _
            "tDateMonth = ? OR ? IS NULL AND StartDateMonth IS NULL) AND (StartDateYear = ? O" & _
            "R ? IS NULL AND StartDateYear IS NULL)"
        Me.OleDbUpdateCommand8.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "CheckExistenceNum1"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 40, "CheckExistenceNum2"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
        Me.InitializeComponentPart19()
        Me.InitializeComponentPart20()
        Me.InitializeComponentPart21()
        Me.InitializeComponentPart22()
        Me.InitializeComponentPart23()
        Me.InitializeComponentPart24()
        Me.InitializeComponentPart25()
        Me.InitializeComponentPart26()
        Me.InitializeComponentPart27()
        Me.InitializeComponentPart28()
        Me.InitializeComponentPart29()
        Me.InitializeComponentPart30()
        Me.InitializeComponentPart31()
        Me.InitializeComponentPart32()
        Me.InitializeComponentPart33()
        Me.InitializeComponentPart34()
        Me.InitializeComponentPart35()
        Me.InitializeComponentPart36()
        Me.InitializeComponentPart37()
        Me.InitializeComponentPart38()
        Me.InitializeComponentPart39()
        Me.InitializeComponentPart40()
        Me.InitializeComponentPart41()
        Me.InitializeComponentPart42()
    End Sub

#End Region

End Class
