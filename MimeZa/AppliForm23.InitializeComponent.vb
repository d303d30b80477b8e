Partial Public Class AppliForm23
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使って変更してください。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm23))
        Me.CheckBox1006 = New System.Windows.Forms.CheckBox
        Me.CheckBox1003 = New System.Windows.Forms.CheckBox
        Me.CheckBox1004 = New System.Windows.Forms.CheckBox
        Me.CheckBox1001 = New System.Windows.Forms.CheckBox
        Me.CheckBox1002 = New System.Windows.Forms.CheckBox
        Me.Label1199 = New System.Windows.Forms.Label
        Me.Label1166 = New System.Windows.Forms.Label
        Me.Label1155 = New System.Windows.Forms.Label
        Me.TextBox127 = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.CheckBox1401 = New System.Windows.Forms.CheckBox
        Me.CheckBox1402 = New System.Windows.Forms.CheckBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.Button1004 = New System.Windows.Forms.Button
        Me.Mask109 = New GrapeCity.Win.Input.Mask
        Me.ocnMail = New System.Data.OleDb.OleDbConnection
        Me.dsMail = New MimeZa.dsMail
        Me.odaMail = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.DataView90 = New System.Data.DataView
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.ComboBox106 = New System.Windows.Forms.ComboBox
        Me.ComboBox105 = New System.Windows.Forms.ComboBox
        Me.ComboBox110 = New System.Windows.Forms.ComboBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.ComboBox113 = New System.Windows.Forms.ComboBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.ListBox1101 = New System.Windows.Forms.ListBox
        Me.odaShinsei10 = New System.Data.OleDb.OleDbDataAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button1003 = New System.Windows.Forms.Button
        Me.ListBox1301 = New System.Windows.Forms.ListBox
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter
        Me.Button001 = New System.Windows.Forms.Button
        Me.Button002 = New System.Windows.Forms.Button
        Me.Label100number = New System.Windows.Forms.Label
        Me.odaShinseikun90 = New System.Data.OleDb.OleDbDataAdapter
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label001 = New System.Windows.Forms.Label
        Me.Label002 = New System.Windows.Forms.Label
        Me.Label003 = New System.Windows.Forms.Label
        Me.Label005 = New System.Windows.Forms.Label
        Me.Label004 = New System.Windows.Forms.Label
        Me.dsShinsei = New MimeZa.dsShinsei
        Me.dsShinseikun = New MimeZa.dsShinseikun
        Me.Label136 = New System.Windows.Forms.Label
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.ListBox1201 = New System.Windows.Forms.ListBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.ComboBox103 = New System.Windows.Forms.ComboBox
        Me.ComboBox102 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox126 = New System.Windows.Forms.TextBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label1233 = New System.Windows.Forms.Label
        Me.Label1277 = New System.Windows.Forms.Label
        Me.ComboBox125 = New System.Windows.Forms.ComboBox
        Me.Label1299 = New System.Windows.Forms.Label
        Me.Label1266 = New System.Windows.Forms.Label
        Me.Label1222 = New System.Windows.Forms.Label
        Me.Label1211 = New System.Windows.Forms.Label
        Me.Label1200 = New System.Windows.Forms.Label
        Me.CheckBox1007 = New System.Windows.Forms.CheckBox
        Me.CheckBox1005 = New System.Windows.Forms.CheckBox
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Button1001 = New System.Windows.Forms.Button
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Button1002 = New System.Windows.Forms.Button
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Panel10.SuspendLayout()
        CType(Me.DataView90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'odaShinseikun90
        '
        Me.odaShinseikun90.DeleteCommand = Me.OleDbDeleteCommand4
        Me.odaShinseikun90.InsertCommand = Me.OleDbInsertCommand4
        Me.odaShinseikun90.SelectCommand = Me.OleDbSelectCommand4
        Me.odaShinseikun90.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table90", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Number", "Number"), New System.Data.Common.DataColumnMapping("RepreName", "RepreName"), New System.Data.Common.DataColumnMapping("RepreQuolification", "RepreQuolification"), New System.Data.Common.DataColumnMapping("RepreRegist1", "RepreRegist1"), New System.Data.Common.DataColumnMapping("RepreNum1", "RepreNum1"), New System.Data.Common.DataColumnMapping("RepreOffice", "RepreOffice"), New System.Data.Common.DataColumnMapping("RepreRegist2", "RepreRegist2"), New System.Data.Common.DataColumnMapping("RepreNum2", "RepreNum2"), New System.Data.Common.DataColumnMapping("RepreOfficeName", "RepreOfficeName"), New System.Data.Common.DataColumnMapping("RepreMail", "RepreMail"), New System.Data.Common.DataColumnMapping("RepreAddress1", "RepreAddress1"), New System.Data.Common.DataColumnMapping("RepreAddress2", "RepreAddress2"), New System.Data.Common.DataColumnMapping("RepreTel", "RepreTel"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Consignment1", "Consignment1"), New System.Data.Common.DataColumnMapping("Consignment2", "Consignment2"), New System.Data.Common.DataColumnMapping("Consignment3", "Consignment3"), New System.Data.Common.DataColumnMapping("Consignment4", "Consignment4"), New System.Data.Common.DataColumnMapping("Consignment5", "Consignment5"), New System.Data.Common.DataColumnMapping("Consignment6", "Consignment6"), New System.Data.Common.DataColumnMapping("Consignment7", "Consignment7"), New System.Data.Common.DataColumnMapping("CreateYear", "CreateYear"), New System.Data.Common.DataColumnMapping("CreateMonth", "CreateMonth"), New System.Data.Common.DataColumnMapping("CreateDay", "CreateDay"), New System.Data.Common.DataColumnMapping("ConsignmentAddress1", "ConsignmentAddress1"), New System.Data.Common.DataColumnMapping("ConsignmentAddress2", "ConsignmentAddress2"), New System.Data.Common.DataColumnMapping("ConsignmentName", "ConsignmentName"), New System.Data.Common.DataColumnMapping("PrintFlag", "PrintFlag")})})
        Me.odaShinseikun90.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM Table90 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address" & _
            "0101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Co" & _
            "nsignment1 = ? OR ? IS NULL AND Consignment1 IS NULL) AND (Consignment2 = ? OR ?" & _
            " IS NULL AND Consignment2 IS NULL) AND (Consignment3 = ? OR ? IS NULL AND Consig" & _
            "nment3 IS NULL) AND (Consignment4 = ? OR ? IS NULL AND Consignment4 IS NULL) AND" & _
            " (Consignment5 = ? OR ? IS NULL AND Consignment5 IS NULL) AND (Consignment6 = ? " & _
            "OR ? IS NULL AND Consignment6 IS NULL) AND (Consignment7 = ? OR ? IS NULL AND Co" & _
            "nsignment7 IS NULL) AND (ConsignmentAddress1 = ? OR ? IS NULL AND ConsignmentAdd" & _
            "ress1 IS NULL) AND (ConsignmentAddress2 = ? OR ? IS NULL AND ConsignmentAddress2" & _
            " IS NULL) AND (ConsignmentName = ? OR ? IS NULL AND ConsignmentName IS NULL) AND" & _
            " (CreateDay = ? OR ? IS NULL AND CreateDay IS NULL) AND (CreateMonth = ? OR ? IS" & _
            " NULL AND CreateMonth IS NULL) AND (CreateYear = ? OR ? IS NULL AND CreateYear I" & _
            "S NULL) AND ([Number] = ? OR ? IS NULL AND [Number] IS NULL) AND (PrintFlag = ? " & _
            "OR ? IS NULL AND PrintFlag IS NULL) AND (RepreAddress1 = ? OR ? IS NULL AND Repr" & _
            "eAddress1 IS NULL) AND (RepreAddress2 = ? OR ? IS NULL AND RepreAddress2 IS NULL" & _
            ") AND (RepreMail = ? OR ? IS NULL AND RepreMail IS NULL) AND (RepreName = ? OR ?" & _
            " IS NULL AND RepreName IS NULL) AND (RepreNum1 = ? OR ? IS NULL AND RepreNum1 IS" & _
            " NULL) AND (RepreNum2 = ? OR ? IS NULL AND RepreNum2 IS NULL) AND (RepreOffice =" & _
            " ? OR ? IS NULL AND RepreOffice IS NULL) AND (RepreOfficeName = ? OR ? IS NULL A" & _
            "ND RepreOfficeName IS NULL) AND (RepreQuolification = ? OR ? IS NULL AND RepreQu" & _
            "olification IS NULL) AND (RepreRegist1 = ? OR ? IS NULL AND RepreRegist1 IS NULL" & _
            ") AND (RepreRegist2 = ? OR ? IS NULL AND RepreRegist2 IS NULL) AND (RepreTel = ?" & _
            " OR ? IS NULL AND RepreTel IS NULL)"
        Me.OleDbDeleteCommand4.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment5", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment51", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment6", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment61", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment7", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment71", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentAddress11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentAddress2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentAddress21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentName", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentName1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateDay", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateDay1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateMonth", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateMonth1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateYear", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateYear1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PrintFlag", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PrintFlag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PrintFlag1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PrintFlag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreMail", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreMail1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreName", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreName1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOffice1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreQuolification1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreTel", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreTel1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreTel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO Table90(ID, [Number], RepreName, RepreQuolification, RepreRegist1, R" & _
            "epreNum1, RepreOffice, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, Repr" & _
            "eAddress1, RepreAddress2, RepreTel, Address0101, Address0102, Consignment1, Cons" & _
            "ignment2, Consignment3, Consignment4, Consignment5, Consignment6, Consignment7, " & _
            "CreateYear, CreateMonth, CreateDay, ConsignmentAddress1, ConsignmentAddress2, Co" & _
            "nsignmentName, PrintFlag) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand4.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Number", System.Data.OleDb.OleDbType.VarWChar, 255, "Number"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreName", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreName"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreQuolification"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreRegist1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreNum1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreOffice"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreRegist2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreNum2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreOfficeName"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreMail", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreMail"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreAddress1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreAddress2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreTel", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreTel"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 255, "Address0101"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 255, "Address0102"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment1", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment2", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment3", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment4", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment5", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment5"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment6", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment6"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment7", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment7"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CreateYear", System.Data.OleDb.OleDbType.VarWChar, 255, "CreateYear"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CreateMonth", System.Data.OleDb.OleDbType.VarWChar, 255, "CreateMonth"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CreateDay", System.Data.OleDb.OleDbType.VarWChar, 255, "CreateDay"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConsignmentAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, "ConsignmentAddress1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConsignmentAddress2", System.Data.OleDb.OleDbType.VarWChar, 255, "ConsignmentAddress2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConsignmentName", System.Data.OleDb.OleDbType.VarWChar, 255, "ConsignmentName"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("PrintFlag", System.Data.OleDb.OleDbType.SmallInt, 0, "PrintFlag"))
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT ID, [Number], RepreName, RepreQuolification, RepreRegist1, RepreNum1, Rep" & _
            "reOffice, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, Re" & _
            "preAddress2, RepreTel, Address0101, Address0102, Consignment1, Consignment2, Con" & _
            "signment3, Consignment4, Consignment5, Consignment6, Consignment7, CreateYear, C" & _
            "reateMonth, CreateDay, ConsignmentAddress1, ConsignmentAddress2, ConsignmentName" & _
            ", PrintFlag FROM Table90"
        Me.OleDbSelectCommand4.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE Table90 SET ID = ?, [Number] = ?, RepreName = ?, RepreQuolification = ?, " & _
            "RepreRegist1 = ?, RepreNum1 = ?, RepreOffice = ?, RepreRegist2 = ?, RepreNum2 = " & _
            "?, RepreOfficeName = ?, RepreMail = ?, RepreAddress1 = ?, RepreAddress2 = ?, Rep" & _
            "reTel = ?, Address0101 = ?, Address0102 = ?, Consignment1 = ?, Consignment2 = ?," & _
            " Consignment3 = ?, Consignment4 = ?, Consignment5 = ?, Consignment6 = ?, Consign" & _
            "ment7 = ?, CreateYear = ?, CreateMonth = ?, CreateDay = ?, ConsignmentAddress1 =" & _
            " ?, ConsignmentAddress2 = ?, ConsignmentName = ?, PrintFlag = ? WHERE (ID = ?) A" & _
            "ND (Address0101 = ? OR ? IS NULL AND Address0101 IS NULL) AND (Address0102 = ? O" & _
            "R ? IS NULL AND Address0102 IS NULL) AND (Consignment1 = ? OR ? IS NULL AND Cons" & _
            "ignment1 IS NULL) AND (Consignment2 = ? OR ? IS NULL AND Consignment2 IS NULL) A" & _
            "ND (Consignment3 = ? OR ? IS NULL AND Consignment3 IS NULL) AND (Consignment4 = " & _
            "? OR ? IS NULL AND Consignment4 IS NULL) AND (Consignment5 = ? OR ? IS NULL AND " & _
            "Consignment5 IS NULL) AND (Consignment6 = ? OR ? IS NULL AND Consignment6 IS NUL" & _
            "L) AND (Consignment7 = ? OR ? IS NULL AND Consignment7 IS NULL) AND (Consignment" & _
            "Address1 = ? OR ? IS NULL AND ConsignmentAddress1 IS NULL) AND (ConsignmentAddre" & _
            "ss2 = ? OR ? IS NULL AND ConsignmentAddress2 IS NULL) AND (ConsignmentName = ? O" & _
            "R ? IS NULL AND ConsignmentName IS NULL) AND (CreateDay = ? OR ? IS NULL AND Cre" & _
            "ateDay IS NULL) AND (CreateMonth = ? OR ? IS NULL AND CreateMonth IS NULL) AND (" & _
            "CreateYear = ? OR ? IS NULL AND CreateYear IS NULL) AND ([Number] = ? OR ? IS NU" & _
            "LL AND [Number] IS NULL) AND (PrintFlag = ? OR ? IS NULL AND PrintFlag IS NULL) " & _
            "AND (RepreAddress1 = ? OR ? IS NULL AND RepreAddress1 IS NULL) AND (RepreAddress" & _
            "2 = ? OR ? IS NULL AND RepreAddress2 IS NULL) AND (RepreMail = ? OR ? IS NULL AN" & _
            "D RepreMail IS NULL) AND (RepreName = ? OR ? IS NULL AND RepreName IS NULL) AND " & _
            "(RepreNum1 = ? OR ? IS NULL AND RepreNum1 IS NULL) AND (RepreNum2 = ? OR ? IS NU" & _
            "LL AND RepreNum2 IS NULL) AND (RepreOffice = ? OR ? IS NULL AND RepreOffice IS N" & _
            "ULL) AND (RepreOfficeName = ? OR ? IS NULL AND RepreOfficeName IS NULL) AND (Rep" & _
            "reQuolification = ? OR ? IS NULL AND RepreQuolification IS NULL) AND (RepreRegis" & _
            "t1 = ? OR ? IS NULL AND RepreRegist1 IS NULL) AND (RepreRegist2 = ? OR ? IS NULL" & _
            " AND RepreRegist2 IS NULL) AND (RepreTel = ? OR ? IS NULL AND RepreTel IS NULL)"
        Me.OleDbUpdateCommand4.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Number", System.Data.OleDb.OleDbType.VarWChar, 255, "Number"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreName", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreName"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreQuolification"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreRegist1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreNum1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreOffice"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreRegist2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreNum2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreOfficeName"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreMail", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreMail"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreAddress1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreAddress2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RepreTel", System.Data.OleDb.OleDbType.VarWChar, 255, "RepreTel"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 255, "Address0101"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 255, "Address0102"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment1", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment2", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment3", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment4", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment5", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment5"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment6", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment6"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Consignment7", System.Data.OleDb.OleDbType.SmallInt, 0, "Consignment7"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CreateYear", System.Data.OleDb.OleDbType.VarWChar, 255, "CreateYear"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CreateMonth", System.Data.OleDb.OleDbType.VarWChar, 255, "CreateMonth"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("CreateDay", System.Data.OleDb.OleDbType.VarWChar, 255, "CreateDay"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConsignmentAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, "ConsignmentAddress1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConsignmentAddress2", System.Data.OleDb.OleDbType.VarWChar, 255, "ConsignmentAddress2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConsignmentName", System.Data.OleDb.OleDbType.VarWChar, 255, "ConsignmentName"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("PrintFlag", System.Data.OleDb.OleDbType.SmallInt, 0, "PrintFlag"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment5", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment51", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment6", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment61", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment7", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Consignment71", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Consignment7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentAddress11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentAddress2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentAddress21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentName", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConsignmentName1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConsignmentName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateDay", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateDay1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateMonth", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateMonth1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateYear", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CreateYear1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Number1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Number", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PrintFlag", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PrintFlag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PrintFlag1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PrintFlag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreAddress21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreMail", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreMail1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreName", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreName1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreNum21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOffice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOffice1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOfficeName", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreQuolification", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreQuolification1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreRegist21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreTel", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RepreTel1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RepreTel", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnShinsei
        '
        Me.ocnShinsei.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ShinSei.mdb"
        '
        'odaShinsei
        '
        Me.odaShinsei.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaShinsei.InsertCommand = Me.OleDbInsertCommand1
        Me.odaShinsei.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinsei.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Kana", "Kana"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel")})})
        Me.odaShinsei.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM ShareTBL1 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 " & _
            "IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Kana = ? OR ?" & _
            " IS NULL AND Kana IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (Nam" & _
            "e = ? OR ? IS NULL AND Name IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO ShareTBL1(Kana, Name, Mail, Address1, Address2, Tel) VALUES (?, ?, ?," & _
            " ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Kana", System.Data.OleDb.OleDbType.VarWChar, 64, "Kana"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, Kana, Name, Mail, Address1, Address2, Tel FROM ShareTBL1 ORDER BY Kana"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE ShareTBL1 SET Kana = ?, Name = ?, Mail = ?, Address1 = ?, Address2 = ?, Te" & _
            "l = ? WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 IS NULL) AND (A" & _
            "ddress2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Kana = ? OR ? IS NULL AND Ka" & _
            "na IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (Name = ? OR ? IS N" & _
            "ULL AND Name IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Kana", System.Data.OleDb.OleDbType.VarWChar, 64, "Kana"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinsei1
        '
        Me.odaShinsei1.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odaShinsei1.InsertCommand = Me.OleDbInsertCommand2
        Me.odaShinsei1.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinsei1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Qualification", "Qualification"), New System.Data.Common.DataColumnMapping("RegistClass1", "RegistClass1"), New System.Data.Common.DataColumnMapping("RegistNum1", "RegistNum1"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Office", "Office"), New System.Data.Common.DataColumnMapping("RegistClass2", "RegistClass2"), New System.Data.Common.DataColumnMapping("RegistNum2", "RegistNum2"), New System.Data.Common.DataColumnMapping("OfficeName", "OfficeName"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel"), New System.Data.Common.DataColumnMapping("Books", "Books")})})
        Me.odaShinsei1.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM ShareTBL2 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 " & _
            "IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Books = ? OR " & _
            "? IS NULL AND Books IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (N" & _
            "ame = ? OR ? IS NULL AND Name IS NULL) AND (Office = ? OR ? IS NULL AND Office I" & _
            "S NULL) AND (OfficeName = ? OR ? IS NULL AND OfficeName IS NULL) AND (Qualificat" & _
            "ion = ? OR ? IS NULL AND Qualification IS NULL) AND (RegistClass1 = ? OR ? IS NU" & _
            "LL AND RegistClass1 IS NULL) AND (RegistClass2 = ? OR ? IS NULL AND RegistClass2" & _
            " IS NULL) AND (RegistNum1 = ? OR ? IS NULL AND RegistNum1 IS NULL) AND (RegistNu" & _
            "m2 = ? OR ? IS NULL AND RegistNum2 IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS" & _
            " NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO ShareTBL2(Qualification, RegistClass1, RegistNum1, Name, Office, Regi" & _
            "stClass2, RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books) VALUES (" & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, "Qualification"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, "RegistClass1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Name"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Office"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, "RegistClass2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "OfficeName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Books", System.Data.OleDb.OleDbType.VarWChar, 40, "Books"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, Qualification, RegistClass1, RegistNum1, Name, Office, RegistClass2, " & _
            "RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books FROM ShareTBL2 ORDE" & _
            "R BY Name"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE ShareTBL2 SET Qualification = ?, RegistClass1 = ?, RegistNum1 = ?, Name =" & _
            " ?, Office = ?, RegistClass2 = ?, RegistNum2 = ?, OfficeName = ?, Mail = ?, Addr" & _
            "ess1 = ?, Address2 = ?, Tel = ?, Books = ? WHERE (ID = ?) AND (Address1 = ? OR ?" & _
            " IS NULL AND Address1 IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NU" & _
            "LL) AND (Books = ? OR ? IS NULL AND Books IS NULL) AND (Mail = ? OR ? IS NULL AN" & _
            "D Mail IS NULL) AND (Name = ? OR ? IS NULL AND Name IS NULL) AND (Office = ? OR " & _
            "? IS NULL AND Office IS NULL) AND (OfficeName = ? OR ? IS NULL AND OfficeName IS" & _
            " NULL) AND (Qualification = ? OR ? IS NULL AND Qualification IS NULL) AND (Regis" & _
            "tClass1 = ? OR ? IS NULL AND RegistClass1 IS NULL) AND (RegistClass2 = ? OR ? IS" & _
            " NULL AND RegistClass2 IS NULL) AND (RegistNum1 = ? OR ? IS NULL AND RegistNum1 " & _
            "IS NULL) AND (RegistNum2 = ? OR ? IS NULL AND RegistNum2 IS NULL) AND (Tel = ? O" & _
            "R ? IS NULL AND Tel IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, "Qualification"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, "RegistClass1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Name"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Office"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, "RegistClass2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "OfficeName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Books", System.Data.OleDb.OleDbType.VarWChar, 40, "Books"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinsei10
        '
        Me.odaShinsei10.DeleteCommand = Me.OleDbDeleteCommand3
        Me.odaShinsei10.InsertCommand = Me.OleDbInsertCommand3
        Me.odaShinsei10.SelectCommand = Me.OleDbSelectCommand3
        Me.odaShinsei10.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL11", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2")})})
        Me.odaShinsei10.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM ShareTBL11 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1" & _
            " IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Mail = ? OR " & _
            "? IS NULL AND Mail IS NULL)"
        Me.OleDbDeleteCommand3.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO ShareTBL11(Mail, Address1, Address2) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT ID, Mail, Address1, Address2 FROM ShareTBL11 ORDER BY Address1, Address2"
        Me.OleDbSelectCommand3.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE ShareTBL11 SET Mail = ?, Address1 = ?, Address2 = ? WHERE (ID = ?) AND (Add" & _
            "ress1 = ? OR ? IS NULL AND Address1 IS NULL) AND (Address2 = ? OR ? IS NULL AND " & _
            "Address2 IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL)"
        Me.OleDbUpdateCommand3.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnMail
        '
        Me.ocnMail.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Mail.mdb"
        '
        'odaMail
        '
        Me.odaMail.DeleteCommand = Me.OleDbCommand1
        Me.odaMail.InsertCommand = Me.OleDbCommand2
        Me.odaMail.SelectCommand = Me.OleDbCommand3
        Me.odaMail.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "郵便番号テーブル", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("郵便番号", "郵便番号"), New System.Data.Common.DataColumnMapping("都道府県", "都道府県"), New System.Data.Common.DataColumnMapping("住所", "住所")})})
        Me.odaMail.UpdateCommand = Me.OleDbCommand4
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.CommandText = "DELETE FROM [郵便番号テーブル] WHERE (郵便番号 = ?) AND (住所 = ? OR ? IS NULL AND 住所 I" & _
            "S NULL) AND (都道府県 = ? OR ? IS NULL AND 都道府県 IS NULL)"
        Me.OleDbCommand1.Connection = Me.ocnMail
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "郵便番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbCommand2
        '
        Me.OleDbCommand2.CommandText = "INSERT INTO [郵便番号テーブル] (郵便番号, 都道府県, 住所) VALUES (?, ?, ?)"
        Me.OleDbCommand2.Connection = Me.ocnMail
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, "郵便番号"))
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, "都道府県"))
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("住所", System.Data.OleDb.OleDbType.VarWChar, 40, "住所"))
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT 郵便番号, 都道府県, 住所 FROM [郵便番号テーブル]"
        Me.OleDbCommand3.Connection = Me.ocnMail
        '
        'OleDbCommand4
        '
        Me.OleDbCommand4.CommandText = "UPDATE [郵便番号テーブル] SET 郵便番号 = ?, 都道府県 = ?, 住所 = ? WHERE (郵便番号 = ?) AND (住所 = ?" & _
            " OR ? IS NULL AND 住所 IS NULL) AND (都道府県 = ? OR ? IS NULL AND 都道府県 IS NULL)"
        Me.OleDbCommand4.Connection = Me.ocnMail
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, "郵便番号"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, "都道府県"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住所", System.Data.OleDb.OleDbType.VarWChar, 40, "住所"))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "郵便番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住所1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_都道府県1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataView90
        '
        Me.DataView90.Table = Me.dsShinseikun.Table90
        '
        'ContextMenu2
        '
        Me.ContextMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "中止"
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'dsShinsei
        '
        Me.dsShinsei.DataSetName = "dsShinsei"
        Me.dsShinsei.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'dsMail
        '
        Me.dsMail.DataSetName = "dsMail"
        Me.dsMail.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(107, 34)
        Me.GroupBox1.TabIndex = 20001
        Me.GroupBox1.TabStop = False
        '
        'Button11
        '
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(4, 9)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 22)
        Me.Button11.TabIndex = 11
        Me.Button11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button11, "委任状の印刷プレビュー")
        '
        'Button12
        '
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(29, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 22)
        Me.Button12.TabIndex = 12
        Me.Button12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button12, "委任状の印刷")
        '
        'Button14
        '
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.Location = New System.Drawing.Point(54, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 22)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button14, "ヘルプ")
        '
        'Button15
        '
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.Location = New System.Drawing.Point(79, 9)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(23, 22)
        Me.Button15.TabIndex = 15
        Me.Button15.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button15, "閉じる")
        '
        'Panel0
        '
        Me.Panel0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel0.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel0.Controls.Add(Me.Button1)
        Me.Panel0.Controls.Add(Me.Button2)
        Me.Panel0.Controls.Add(Me.Button3)
        Me.Panel0.Controls.Add(Me.Label133)
        Me.Panel0.Controls.Add(Me.Label001)
        Me.Panel0.Controls.Add(Me.Label134)
        Me.Panel0.Controls.Add(Me.Label002)
        Me.Panel0.Controls.Add(Me.Label135)
        Me.Panel0.Controls.Add(Me.Label003)
        Me.Panel0.Controls.Add(Me.Label004)
        Me.Panel0.Controls.Add(Me.Label136)
        Me.Panel0.Controls.Add(Me.Label005)
        Me.Panel0.Controls.Add(Me.Label1)
        Me.Panel0.Location = New System.Drawing.Point(0, 30)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(672, 30)
        Me.Panel0.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(616, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "クリア"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(568, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "削除"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(520, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.TabStop = False
        Me.Button3.Text = "新規"
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(16, 5)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(56, 18)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "委任状 No."
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label001
        '
        Me.Label001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label001.Location = New System.Drawing.Point(72, 5)
        Me.Label001.Name = "Label001"
        Me.Label001.Size = New System.Drawing.Size(20, 18)
        Me.Label001.TabIndex = 0
        Me.Label001.Text = ""
        Me.Label001.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(92, 5)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(12, 18)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "-"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label002
        '
        Me.Label002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label002.Location = New System.Drawing.Point(104, 5)
        Me.Label002.Name = "Label002"
        Me.Label002.Size = New System.Drawing.Size(20, 18)
        Me.Label002.TabIndex = 0
        Me.Label002.Text = ""
        Me.Label002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(124, 5)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(12, 18)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "-"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label003
        '
        Me.Label003.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label003.Location = New System.Drawing.Point(136, 5)
        Me.Label003.Name = "Label003"
        Me.Label003.Size = New System.Drawing.Size(20, 18)
        Me.Label003.TabIndex = 0
        Me.Label003.Text = ""
        Me.Label003.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(240, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ページ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label004
        '
        Me.Label004.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label004.Location = New System.Drawing.Point(280, 5)
        Me.Label004.Name = "Label004"
        Me.Label004.Size = New System.Drawing.Size(24, 18)
        Me.Label004.TabIndex = 0
        Me.Label004.Text = ""
        Me.Label004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(304, 5)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(12, 18)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "/"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label005
        '
        Me.Label005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label005.Location = New System.Drawing.Point(316, 5)
        Me.Label005.Name = "Label005"
        Me.Label005.Size = New System.Drawing.Size(24, 18)
        Me.Label005.TabIndex = 0
        Me.Label005.Text = ""
        Me.Label005.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button002
        '
        Me.Button002.BackColor = System.Drawing.Color.Silver
        Me.Button002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button002.Image = CType(resources.GetObject("Button002.Image"), System.Drawing.Image)
        Me.Button002.Location = New System.Drawing.Point(320, 5)
        Me.Button002.Name = "Button002"
        Me.Button002.Size = New System.Drawing.Size(20, 20)
        Me.Button002.TabIndex = 0
        Me.Button002.TabStop = False
        '
        'Button001
        '
        Me.Button001.BackColor = System.Drawing.Color.Silver
        Me.Button001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button001.Image = CType(resources.GetObject("Button001.Image"), System.Drawing.Image)
        Me.Button001.Location = New System.Drawing.Point(300, 5)
        Me.Button001.Name = "Button001"
        Me.Button001.Size = New System.Drawing.Size(20, 20)
        Me.Button001.TabIndex = 0
        Me.Button001.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel10.AutoScroll = True
        Me.Panel10.AutoScrollMinSize = New System.Drawing.Size(0, 548)
        Me.Panel10.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.ListBox1301)
        Me.Panel10.Controls.Add(Me.ListBox1201)
        Me.Panel10.Controls.Add(Me.ListBox1101)
        Me.Panel10.Controls.Add(Me.MonthCalendar1)
        Me.Panel10.Controls.Add(Me.Label132)
        Me.Panel10.Controls.Add(Me.TextBox127)
        Me.Panel10.Controls.Add(Me.Label131)
        Me.Panel10.Controls.Add(Me.TextBox126)
        Me.Panel10.Controls.Add(Me.Button1003)
        Me.Panel10.Controls.Add(Me.ComboBox125)
        Me.Panel10.Controls.Add(Me.Label1299)
        Me.Panel10.Controls.Add(Me.Label128)
        Me.Panel10.Controls.Add(Me.CheckBox1402)
        Me.Panel10.Controls.Add(Me.CheckBox1401)
        Me.Panel10.Controls.Add(Me.Label1277)
        Me.Panel10.Controls.Add(Me.Button1004)
        Me.Panel10.Controls.Add(Me.Label1266)
        Me.Panel10.Controls.Add(Me.TextBox124)
        Me.Panel10.Controls.Add(Me.Label1233)
        Me.Panel10.Controls.Add(Me.TextBox123)
        Me.Panel10.Controls.Add(Me.Label1222)
        Me.Panel10.Controls.Add(Me.TextBox122)
        Me.Panel10.Controls.Add(Me.Label1211)
        Me.Panel10.Controls.Add(Me.Label121)
        Me.Panel10.Controls.Add(Me.CheckBox1007)
        Me.Panel10.Controls.Add(Me.Label120)
        Me.Panel10.Controls.Add(Me.CheckBox1006)
        Me.Panel10.Controls.Add(Me.Label119)
        Me.Panel10.Controls.Add(Me.CheckBox1005)
        Me.Panel10.Controls.Add(Me.Label118)
        Me.Panel10.Controls.Add(Me.CheckBox1004)
        Me.Panel10.Controls.Add(Me.Label117)
        Me.Panel10.Controls.Add(Me.CheckBox1003)
        Me.Panel10.Controls.Add(Me.Label116)
        Me.Panel10.Controls.Add(Me.CheckBox1002)
        Me.Panel10.Controls.Add(Me.Label115)
        Me.Panel10.Controls.Add(Me.CheckBox1001)
        Me.Panel10.Controls.Add(Me.Label1200)
        Me.Panel10.Controls.Add(Me.TextBox114)
        Me.Panel10.Controls.Add(Me.Button1002)
        Me.Panel10.Controls.Add(Me.ComboBox113)
        Me.Panel10.Controls.Add(Me.Label1199)
        Me.Panel10.Controls.Add(Me.Label1166)
        Me.Panel10.Controls.Add(Me.Label1155)
        Me.Panel10.Controls.Add(Me.TextBox112)
        Me.Panel10.Controls.Add(Me.Label114)
        Me.Panel10.Controls.Add(Me.TextBox111)
        Me.Panel10.Controls.Add(Me.ComboBox110)
        Me.Panel10.Controls.Add(Me.Label113)
        Me.Panel10.Controls.Add(Me.Mask109)
        Me.Panel10.Controls.Add(Me.Label112)
        Me.Panel10.Controls.Add(Me.TextBox108)
        Me.Panel10.Controls.Add(Me.Label111)
        Me.Panel10.Controls.Add(Me.TextBox107)
        Me.Panel10.Controls.Add(Me.Label110)
        Me.Panel10.Controls.Add(Me.ComboBox106)
        Me.Panel10.Controls.Add(Me.Label109)
        Me.Panel10.Controls.Add(Me.ComboBox105)
        Me.Panel10.Controls.Add(Me.Label108)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.TextBox104)
        Me.Panel10.Controls.Add(Me.Label105)
        Me.Panel10.Controls.Add(Me.ComboBox103)
        Me.Panel10.Controls.Add(Me.Label104)
        Me.Panel10.Controls.Add(Me.ComboBox102)
        Me.Panel10.Controls.Add(Me.Label103)
        Me.Panel10.Controls.Add(Me.Button1001)
        Me.Panel10.Controls.Add(Me.TextBox101)
        Me.Panel10.Controls.Add(Me.Label107)
        Me.Panel10.Controls.Add(Me.Label102)
        Me.Panel10.Controls.Add(Me.Label100number)
        Me.Panel10.Controls.Add(Me.Label101)
        Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(672, 492)
        Me.Panel10.TabIndex = 10000
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(256, 8)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(160, 28)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "委　任　状"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100number
        '
        Me.Label100number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "Number"))
        Me.Label100number.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100number.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100number.Location = New System.Drawing.Point(40, 8)
        Me.Label100number.Name = "Label100number"
        Me.Label100number.Size = New System.Drawing.Size(16, 13)
        Me.Label100number.TabIndex = 0
        Me.Label100number.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(32, 44)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(80, 20)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "（代理者）"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(56, 64)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(80, 20)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "【氏　　名】"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreName"))
        Me.TextBox101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox101.Location = New System.Drawing.Point(144, 64)
        Me.TextBox101.MaxLength = 20
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(104, 20)
        Me.TextBox101.TabIndex = 101
        Me.TextBox101.Text = ""
        '
        'Button1001
        '
        Me.Button1001.BackColor = System.Drawing.Color.Silver
        Me.Button1001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1001.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1001.Location = New System.Drawing.Point(256, 64)
        Me.Button1001.Name = "Button1001"
        Me.Button1001.Size = New System.Drawing.Size(40, 20)
        Me.Button1001.TabIndex = 0
        Me.Button1001.TabStop = False
        Me.Button1001.Text = "選択"
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(56, 84)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(80, 20)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "【資　　格】"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox102
        '
        Me.ComboBox102.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox102.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreQuolification"))
        Me.ComboBox102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox102.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox102.ItemHeight = 13
        Me.ComboBox102.Location = New System.Drawing.Point(144, 84)
        Me.ComboBox102.MaxLength = 4
        Me.ComboBox102.Name = "ComboBox102"
        Me.ComboBox102.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox102.TabIndex = 102
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(196, 84)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(52, 20)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "建築士"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox103
        '
        Me.ComboBox103.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox103.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreRegist1"))
        Me.ComboBox103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox103.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox103.ItemHeight = 13
        Me.ComboBox103.Location = New System.Drawing.Point(256, 84)
        Me.ComboBox103.MaxLength = 12
        Me.ComboBox103.Name = "ComboBox103"
        Me.ComboBox103.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox103.TabIndex = 103
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(364, 84)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(48, 20)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "登録第"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreNum1"))
        Me.TextBox104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox104.Location = New System.Drawing.Point(412, 84)
        Me.TextBox104.MaxLength = 10
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(80, 20)
        Me.TextBox104.TabIndex = 104
        Me.TextBox104.Text = ""
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(496, 84)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 20)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "号"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(56, 104)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(88, 20)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "【事務所名】"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox105
        '
        Me.ComboBox105.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox105.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreOffice"))
        Me.ComboBox105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox105.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox105.ItemHeight = 13
        Me.ComboBox105.Location = New System.Drawing.Point(144, 104)
        Me.ComboBox105.MaxLength = 4
        Me.ComboBox105.Name = "ComboBox105"
        Me.ComboBox105.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox105.TabIndex = 105
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(196, 104)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(92, 20)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "建築士事務所"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox106
        '
        Me.ComboBox106.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox106.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreRegist2"))
        Me.ComboBox106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox106.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox106.ItemHeight = 13
        Me.ComboBox106.Location = New System.Drawing.Point(288, 104)
        Me.ComboBox106.MaxLength = 8
        Me.ComboBox106.Name = "ComboBox106"
        Me.ComboBox106.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox106.TabIndex = 106
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(372, 104)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(72, 20)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "知事登録第"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreNum2"))
        Me.TextBox107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox107.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox107.Location = New System.Drawing.Point(444, 104)
        Me.TextBox107.MaxLength = 10
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(80, 20)
        Me.TextBox107.TabIndex = 107
        Me.TextBox107.Text = ""
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(528, 104)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 20)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "号"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreOfficeName"))
        Me.TextBox108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox108.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox108.Location = New System.Drawing.Point(144, 124)
        Me.TextBox108.MaxLength = 30
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(400, 20)
        Me.TextBox108.TabIndex = 108
        Me.TextBox108.Text = ""
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(56, 144)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(88, 20)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "【郵便番号】"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mask109
        '
        Me.Mask109.BackColor = System.Drawing.Color.LightCyan
        Me.Mask109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Mask109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreMail"))
        Me.Mask109.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.Mask109.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mask109.Location = New System.Drawing.Point(144, 144)
        Me.Mask109.Name = "Mask109"
        Me.Mask109.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Mask109.Size = New System.Drawing.Size(72, 20)
        Me.Mask109.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.Mask109.TabIndex = 109
        Me.Mask109.Value = ""
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(56, 164)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(88, 20)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "【所 在 地】"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox110
        '
        Me.ComboBox110.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox110.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreAddress1"))
        Me.ComboBox110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox110.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox110.ItemHeight = 13
        Me.ComboBox110.Location = New System.Drawing.Point(144, 164)
        Me.ComboBox110.MaxLength = 4
        Me.ComboBox110.Name = "ComboBox110"
        Me.ComboBox110.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox110.TabIndex = 110
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreAddress2"))
        Me.TextBox111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox111.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox111.Location = New System.Drawing.Point(232, 164)
        Me.TextBox111.MaxLength = 50
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(312, 20)
        Me.TextBox111.TabIndex = 111
        Me.TextBox111.Text = ""
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(56, 184)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(88, 20)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "【電話番号】"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "RepreTel"))
        Me.TextBox112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox112.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox112.Location = New System.Drawing.Point(144, 184)
        Me.TextBox112.MaxLength = 15
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(120, 20)
        Me.TextBox112.TabIndex = 112
        Me.TextBox112.Text = ""
        '
        'Label1155
        '
        Me.Label1155.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1155.Location = New System.Drawing.Point(32, 216)
        Me.Label1155.Name = "Label1155"
        Me.Label1155.Size = New System.Drawing.Size(520, 20)
        Me.Label1155.TabIndex = 0
        Me.Label1155.Text = "　私は、上記の者を代理人と定め、下記の建築物等に関する次の事項を委任します。"
        Me.Label1155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1166
        '
        Me.Label1166.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1166.Location = New System.Drawing.Point(312, 240)
        Me.Label1166.Name = "Label1166"
        Me.Label1166.Size = New System.Drawing.Size(24, 20)
        Me.Label1166.TabIndex = 0
        Me.Label1166.Text = "記"
        Me.Label1166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1199
        '
        Me.Label1199.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1199.Location = New System.Drawing.Point(56, 264)
        Me.Label1199.Name = "Label1199"
        Me.Label1199.Size = New System.Drawing.Size(88, 20)
        Me.Label1199.TabIndex = 0
        Me.Label1199.Text = "【所 在 地】"
        Me.Label1199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox113
        '
        Me.ComboBox113.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox113.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox113.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "Address0101"))
        Me.ComboBox113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox113.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox113.ItemHeight = 13
        Me.ComboBox113.Location = New System.Drawing.Point(144, 264)
        Me.ComboBox113.MaxLength = 4
        Me.ComboBox113.Name = "ComboBox113"
        Me.ComboBox113.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox113.TabIndex = 113
        '
        'Button1002
        '
        Me.Button1002.BackColor = System.Drawing.Color.Silver
        Me.Button1002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1002.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1002.Location = New System.Drawing.Point(552, 264)
        Me.Button1002.Name = "Button1002"
        Me.Button1002.Size = New System.Drawing.Size(40, 20)
        Me.Button1002.TabIndex = 0
        Me.Button1002.TabStop = False
        Me.Button1002.Text = "選択"
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox114.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "Address0102"))
        Me.TextBox114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox114.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox114.Location = New System.Drawing.Point(232, 264)
        Me.TextBox114.MaxLength = 50
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(312, 20)
        Me.TextBox114.TabIndex = 114
        Me.TextBox114.Text = ""
        '
        'Label1200
        '
        Me.Label1200.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1200.Location = New System.Drawing.Point(56, 288)
        Me.Label1200.Name = "Label1200"
        Me.Label1200.Size = New System.Drawing.Size(88, 20)
        Me.Label1200.TabIndex = 0
        Me.Label1200.Text = "【委任事項】"
        Me.Label1200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1001
        '
        Me.CheckBox1001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1001.Location = New System.Drawing.Point(144, 288)
        Me.CheckBox1001.Name = "CheckBox1001"
        Me.CheckBox1001.Size = New System.Drawing.Size(360, 20)
        Me.CheckBox1001.TabIndex = 1001
        Me.CheckBox1001.TabStop = False
        Me.CheckBox1001.Text = "建築確認申請に関する一切の件"
        '
        'Label115
        '
        Me.Label115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "Consignment1"))
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label115.Location = New System.Drawing.Point(8, 288)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(16, 13)
        Me.Label115.TabIndex = 0
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1002
        '
        Me.CheckBox1002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1002.Location = New System.Drawing.Point(144, 308)
        Me.CheckBox1002.Name = "CheckBox1002"
        Me.CheckBox1002.Size = New System.Drawing.Size(360, 20)
        Me.CheckBox1002.TabIndex = 1002
        Me.CheckBox1002.TabStop = False
        Me.CheckBox1002.Text = "計画変更確認申請に関する一切の件"
        '
        'Label116
        '
        Me.Label116.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "Consignment2"))
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label116.Location = New System.Drawing.Point(8, 308)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(16, 13)
        Me.Label116.TabIndex = 0
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1003
        '
        Me.CheckBox1003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1003.Location = New System.Drawing.Point(144, 328)
        Me.CheckBox1003.Name = "CheckBox1003"
        Me.CheckBox1003.Size = New System.Drawing.Size(360, 20)
        Me.CheckBox1003.TabIndex = 1003
        Me.CheckBox1003.TabStop = False
        Me.CheckBox1003.Text = "中間検査申請に関する一切の件"
        '
        'Label117
        '
        Me.Label117.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "Consignment3"))
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label117.Location = New System.Drawing.Point(8, 328)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(16, 13)
        Me.Label117.TabIndex = 0
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1004
        '
        Me.CheckBox1004.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1004.Location = New System.Drawing.Point(144, 348)
        Me.CheckBox1004.Name = "CheckBox1004"
        Me.CheckBox1004.Size = New System.Drawing.Size(360, 20)
        Me.CheckBox1004.TabIndex = 1004
        Me.CheckBox1004.TabStop = False
        Me.CheckBox1004.Text = "完了検査申請に関する一切の件"
        '
        'Label118
        '
        Me.Label118.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "Consignment4"))
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label118.Location = New System.Drawing.Point(8, 348)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(16, 13)
        Me.Label118.TabIndex = 0
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1005
        '
        Me.CheckBox1005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1005.Location = New System.Drawing.Point(144, 368)
        Me.CheckBox1005.Name = "CheckBox1005"
        Me.CheckBox1005.Size = New System.Drawing.Size(360, 20)
        Me.CheckBox1005.TabIndex = 1005
        Me.CheckBox1005.TabStop = False
        Me.CheckBox1005.Text = "許可申請に関する一切の件"
        '
        'Label119
        '
        Me.Label119.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "Consignment5"))
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label119.Location = New System.Drawing.Point(8, 368)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(16, 13)
        Me.Label119.TabIndex = 0
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1006
        '
        Me.CheckBox1006.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1006.Location = New System.Drawing.Point(144, 388)
        Me.CheckBox1006.Name = "CheckBox1006"
        Me.CheckBox1006.Size = New System.Drawing.Size(360, 20)
        Me.CheckBox1006.TabIndex = 1006
        Me.CheckBox1006.TabStop = False
        Me.CheckBox1006.Text = "工事届・除却届に関する一切の件"
        '
        'Label120
        '
        Me.Label120.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "Consignment6"))
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label120.Location = New System.Drawing.Point(8, 388)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(16, 13)
        Me.Label120.TabIndex = 0
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1007
        '
        Me.CheckBox1007.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1007.Location = New System.Drawing.Point(144, 408)
        Me.CheckBox1007.Name = "CheckBox1007"
        Me.CheckBox1007.Size = New System.Drawing.Size(360, 20)
        Me.CheckBox1007.TabIndex = 1007
        Me.CheckBox1007.TabStop = False
        Me.CheckBox1007.Text = "上記に係る書類の受領及び補正に関する一切の件"
        '
        'Label121
        '
        Me.Label121.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "Consignment7"))
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label121.Location = New System.Drawing.Point(8, 408)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(16, 13)
        Me.Label121.TabIndex = 0
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1211
        '
        Me.Label1211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1211.Location = New System.Drawing.Point(352, 436)
        Me.Label1211.Name = "Label1211"
        Me.Label1211.Size = New System.Drawing.Size(32, 20)
        Me.Label1211.TabIndex = 0
        Me.Label1211.Text = "平成"
        Me.Label1211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox122.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox122.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "CreateYear"))
        Me.TextBox122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox122.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox122.Location = New System.Drawing.Point(388, 436)
        Me.TextBox122.MaxLength = 2
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(32, 20)
        Me.TextBox122.TabIndex = 122
        Me.TextBox122.Text = ""
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1222
        '
        Me.Label1222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1222.Location = New System.Drawing.Point(424, 436)
        Me.Label1222.Name = "Label1222"
        Me.Label1222.Size = New System.Drawing.Size(16, 20)
        Me.Label1222.TabIndex = 0
        Me.Label1222.Text = "年"
        Me.Label1222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox123.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox123.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "CreateMonth"))
        Me.TextBox123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox123.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox123.Location = New System.Drawing.Point(444, 436)
        Me.TextBox123.MaxLength = 2
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(32, 20)
        Me.TextBox123.TabIndex = 123
        Me.TextBox123.Text = ""
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1233
        '
        Me.Label1233.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1233.Location = New System.Drawing.Point(480, 436)
        Me.Label1233.Name = "Label1233"
        Me.Label1233.Size = New System.Drawing.Size(16, 20)
        Me.Label1233.TabIndex = 0
        Me.Label1233.Text = "月"
        Me.Label1233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox124.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "CreateDay"))
        Me.TextBox124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox124.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox124.Location = New System.Drawing.Point(500, 436)
        Me.TextBox124.MaxLength = 2
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(32, 20)
        Me.TextBox124.TabIndex = 124
        Me.TextBox124.Text = ""
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1266
        '
        Me.Label1266.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1266.Location = New System.Drawing.Point(536, 436)
        Me.Label1266.Name = "Label1266"
        Me.Label1266.Size = New System.Drawing.Size(16, 20)
        Me.Label1266.TabIndex = 0
        Me.Label1266.Text = "日"
        Me.Label1266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1004
        '
        Me.Button1004.BackColor = System.Drawing.Color.Silver
        Me.Button1004.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1004.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1004.Location = New System.Drawing.Point(312, 436)
        Me.Button1004.Name = "Button1004"
        Me.Button1004.Size = New System.Drawing.Size(37, 20)
        Me.Button1004.TabIndex = 0
        Me.Button1004.TabStop = False
        Me.Button1004.Text = "選択"
        '
        'Label1277
        '
        Me.Label1277.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1277.Location = New System.Drawing.Point(32, 468)
        Me.Label1277.Name = "Label1277"
        Me.Label1277.Size = New System.Drawing.Size(80, 20)
        Me.Label1277.TabIndex = 0
        Me.Label1277.Text = "（委任者）"
        Me.Label1277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1401
        '
        Me.CheckBox1401.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1401.Location = New System.Drawing.Point(144, 468)
        Me.CheckBox1401.Name = "CheckBox1401"
        Me.CheckBox1401.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox1401.TabIndex = 1401
        Me.CheckBox1401.TabStop = False
        Me.CheckBox1401.Text = "建築主"
        '
        'CheckBox1402
        '
        Me.CheckBox1402.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1402.Location = New System.Drawing.Point(224, 468)
        Me.CheckBox1402.Name = "CheckBox1402"
        Me.CheckBox1402.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox1402.TabIndex = 1402
        Me.CheckBox1402.TabStop = False
        Me.CheckBox1402.Text = "設置者"
        '
        'Label128
        '
        Me.Label128.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "PrintFlag"))
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label128.Location = New System.Drawing.Point(8, 468)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(16, 13)
        Me.Label128.TabIndex = 0
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1299
        '
        Me.Label1299.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1299.Location = New System.Drawing.Point(56, 492)
        Me.Label1299.Name = "Label1299"
        Me.Label1299.Size = New System.Drawing.Size(88, 20)
        Me.Label1299.TabIndex = 0
        Me.Label1299.Text = "【住　　所】"
        Me.Label1299.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox125
        '
        Me.ComboBox125.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox125.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox125.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "ConsignmentAddress1"))
        Me.ComboBox125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox125.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox125.ItemHeight = 13
        Me.ComboBox125.Location = New System.Drawing.Point(144, 492)
        Me.ComboBox125.MaxLength = 4
        Me.ComboBox125.Name = "ComboBox125"
        Me.ComboBox125.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox125.TabIndex = 125
        '
        'Button1003
        '
        Me.Button1003.BackColor = System.Drawing.Color.Silver
        Me.Button1003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1003.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1003.Location = New System.Drawing.Point(552, 492)
        Me.Button1003.Name = "Button1003"
        Me.Button1003.Size = New System.Drawing.Size(40, 20)
        Me.Button1003.TabIndex = 0
        Me.Button1003.TabStop = False
        Me.Button1003.Text = "選択"
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox126.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "ConsignmentAddress2"))
        Me.TextBox126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox126.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox126.Location = New System.Drawing.Point(232, 492)
        Me.TextBox126.MaxLength = 50
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(312, 20)
        Me.TextBox126.TabIndex = 126
        Me.TextBox126.Text = ""
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(56, 512)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(48, 20)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "【氏名】"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox127.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox127.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView90, "ConsignmentName"))
        Me.TextBox127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox127.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox127.Location = New System.Drawing.Point(144, 512)
        Me.TextBox127.MaxLength = 32
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(240, 20)
        Me.TextBox127.TabIndex = 127
        Me.TextBox127.Text = ""
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(392, 512)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(16, 20)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "印"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Location = New System.Drawing.Point(656, 0)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ScrollChange = 1
        Me.MonthCalendar1.TabIndex = 0
        Me.MonthCalendar1.TabStop = False
        Me.MonthCalendar1.Visible = False
        '
        'ListBox1101
        '
        Me.ListBox1101.ContextMenu = Me.ContextMenu2
        Me.ListBox1101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1101.DataSource = Me.dsShinsei
        Me.ListBox1101.DisplayMember = "ShareTBL2.Name"
        Me.ListBox1101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1101.ItemHeight = 13
        Me.ListBox1101.Location = New System.Drawing.Point(656, 0)
        Me.ListBox1101.Name = "ListBox1101"
        Me.ListBox1101.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1101.TabIndex = 1101
        Me.ListBox1101.TabStop = False
        Me.ListBox1101.Visible = False
        '
        'ListBox1201
        '
        Me.ListBox1201.ContextMenu = Me.ContextMenu2
        Me.ListBox1201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1201.ItemHeight = 13
        Me.ListBox1201.Location = New System.Drawing.Point(656, 0)
        Me.ListBox1201.Name = "ListBox1201"
        Me.ListBox1201.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1201.TabIndex = 1201
        Me.ListBox1201.TabStop = False
        Me.ListBox1201.Visible = False
        '
        'ListBox1301
        '
        Me.ListBox1301.ContextMenu = Me.ContextMenu2
        Me.ListBox1301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1301.DataSource = Me.dsShinsei
        Me.ListBox1301.DisplayMember = "ShareTBL1.Name"
        Me.ListBox1301.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1301.ItemHeight = 13
        Me.ListBox1301.Location = New System.Drawing.Point(656, 0)
        Me.ListBox1301.Name = "ListBox1301"
        Me.ListBox1301.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1301.TabIndex = 1301
        Me.ListBox1301.TabStop = False
        Me.ListBox1301.Visible = False
        '
        'AppliForm23
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(672, 553)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Button001)
        Me.Controls.Add(Me.Button002)
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me, "Kenshin.chm")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AppliForm23"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel10.ResumeLayout(False)
        CType(Me.DataView90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel0.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
