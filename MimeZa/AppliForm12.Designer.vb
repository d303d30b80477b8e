Partial Public Class AppliForm12
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで必要です。 "
    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
        Me.dsShinseikun = New dsShinseikun
        Me.dsShinsei = New dsShinsei
        Me.DataView1 = New System.Data.DataView
        Me.DataView17 = New System.Data.DataView
        Me.odaShinseikun1 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun17 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Label001 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.ComboBox111 = New System.Windows.Forms.ComboBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button103 = New System.Windows.Forms.Button
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.ListBox1101 = New System.Windows.Forms.ListBox
        Me.Label100idx = New System.Windows.Forms.Label
        Me.PictureBox301 = New System.Windows.Forms.PictureBox
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.Label321 = New System.Windows.Forms.Label
        Me.Label322 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument1
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'ocnShinsei
        '
        Me.ocnShinsei.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ShinSei.mdb"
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
        'DataView1
        '
        Me.DataView1.Table = Me.dsShinseikun.Table1
        '
        'DataView17
        '
        Me.DataView17.Table = Me.dsShinseikun.Table17
        '
        'odaShinseikun1
        '
        Me.odaShinseikun1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaShinseikun1.InsertCommand = Me.OleDbInsertCommand1
        Me.odaShinseikun1.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("Designer", "Designer"), New System.Data.Common.DataColumnMapping("Designer2", "Designer2")})})
        Me.odaShinseikun1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Table1 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant " & _
            "IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Designer " & _
            "= ? OR ? IS NULL AND Designer IS NULL) AND (Designer2 = ? OR ? IS NULL AND Desig" & _
            "ner2 IS NULL) AND (Director = ? OR ? IS NULL AND Director IS NULL) AND (HousingI" & _
            "D = ? OR ? IS NULL AND HousingID IS NULL) AND (PassesDay = ? OR ? IS NULL AND Pa" & _
            "ssesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND " & _
            "(PassesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Table1(HousingID, Director, PassesYear, PassesMonth, PassesDay, Appli" & _
            "cant, Applicant2, Designer, Designer2) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer2"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, Ap" & _
            "plicant2, Designer, Designer2 FROM Table1 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Table1 SET HousingID = ?, Director = ?, PassesYear = ?, PassesMonth = ?, P" & _
            "assesDay = ?, Applicant = ?, Applicant2 = ?, Designer = ?, Designer2 = ? WHERE (" & _
            "ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant IS NULL) AND (Applicant2 " & _
            "= ? OR ? IS NULL AND Applicant2 IS NULL) AND (Designer = ? OR ? IS NULL AND Desi" & _
            "gner IS NULL) AND (Designer2 = ? OR ? IS NULL AND Designer2 IS NULL) AND (Direct" & _
            "or = ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND Ho" & _
            "usingID IS NULL) AND (PassesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (Pas" & _
            "sesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS N" & _
            "ULL AND PassesYear IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Designer2", System.Data.OleDb.OleDbType.VarWChar, 64, "Designer2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Designer21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Designer2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun17
        '
        Me.odaShinseikun17.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odaShinseikun17.InsertCommand = Me.OleDbInsertCommand2
        Me.odaShinseikun17.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun17.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table17", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("BondNumber", "BondNumber"), New System.Data.Common.DataColumnMapping("BondDateYear", "BondDateYear"), New System.Data.Common.DataColumnMapping("BondDateMonth", "BondDateMonth"), New System.Data.Common.DataColumnMapping("BondDateDay", "BondDateDay"), New System.Data.Common.DataColumnMapping("BonderName", "BonderName"), New System.Data.Common.DataColumnMapping("BondNote", "BondNote")})})
        Me.odaShinseikun17.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Table17 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant I" & _
            "S NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (BondDateDa" & _
            "y = ? OR ? IS NULL AND BondDateDay IS NULL) AND (BondDateMonth = ? OR ? IS NULL " & _
            "AND BondDateMonth IS NULL) AND (BondDateYear = ? OR ? IS NULL AND BondDateYear I" & _
            "S NULL) AND (BondNote = ? OR ? IS NULL AND BondNote IS NULL) AND (BondNumber = ?" & _
            " OR ? IS NULL AND BondNumber IS NULL) AND (BonderName = ? OR ? IS NULL AND Bonder" & _
            "Name IS NULL) AND (Director = ? OR ? IS NULL AND Director IS NULL) AND (HousingI" & _
            "D = ? OR ? IS NULL AND HousingID IS NULL) AND (PassesDay = ? OR ? IS NULL AND Pas" & _
            "sesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (P" & _
            "assesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNote", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNote", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNote1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNote", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO Table17(HousingID, Director, PassesYear, PassesMonth, PassesDay, Appli" & _
            "cant, Applicant2, BondNumber, BondDateYear, BondDateMonth, BondDateDay, BonderNa" & _
            "me, BondNote) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNote", System.Data.OleDb.OleDbType.VarWChar, 80, "BondNote"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, Ap" & _
            "plicant2, BondNumber, BondDateYear, BondDateMonth, BondDateDay, BonderName, Bond" & _
            "Note FROM Table17 ORDER BY HousingID"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNote1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNote", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNumber1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BonderName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BonderName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.CommandText = "UPDATE Table17 SET HousingID = ?, Director = ?, PassesYear = ?, PassesMonth = ?, P" & _
            "assesDay = ?, Applicant = ?, Applicant2 = ?, BondNumber = ?, BondDateYear = ?, B" & _
            "ondDateMonth = ?, BondDateDay = ?, BonderName = ?, BondNote = ? WHERE (ID = ?) A" & _
            "ND (Applicant = ? OR ? IS NULL AND Applicant IS NULL) AND (Applicant2 = ? OR ? I" & _
            "S NULL AND Applicant2 IS NULL) AND (BondDateDay = ? OR ? IS NULL AND BondDateDay" & _
            " IS NULL) AND (BondDateMonth = ? OR ? IS NULL AND BondDateMonth IS NULL) AND (Bon" & _
            "dDateYear = ? OR ? IS NULL AND BondDateYear IS NULL) AND (BondNote = ? OR ? IS N" & _
            "ULL AND BondNote IS NULL) AND (BondNumber = ? OR ? IS NULL AND BondNumber IS NUL" & _
            "L) AND (BonderName = ? OR ? IS NULL AND BonderName IS NULL) AND (Director = ? OR" & _
            " ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS" & _
            " NULL) AND (PassesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = " & _
            "? OR ? IS NULL AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NULL AND Pass" & _
            "esYear IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNote", System.Data.OleDb.OleDbType.VarWChar, 80, "BondNote"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BondNote", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BondNote", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinsei
        '
        Me.odaShinsei.DeleteCommand = Me.OleDbDeleteCommand3
        Me.odaShinsei.InsertCommand = Me.OleDbInsertCommand3
        Me.odaShinsei.SelectCommand = Me.OleDbSelectCommand3
        Me.odaShinsei.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Kana", "Kana"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel")})})
        Me.odaShinsei.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM ShareTBL1 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 " & _
            "IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Kana = ? OR ?" & _
            " IS NULL AND Kana IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (Nam" & _
            "e = ? OR ? IS NULL AND Name IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS NULL)"
        Me.OleDbDeleteCommand3.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO ShareTBL1(Kana, Name, Mail, Address1, Address2, Tel) VALUES (?, ?, ?," & _
            " ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Kana", System.Data.OleDb.OleDbType.VarWChar, 64, "Kana"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT ID, Kana, Name, Mail, Address1, Address2, Tel FROM ShareTBL1 ORDER BY Kana"
        Me.OleDbSelectCommand3.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE ShareTBL1 SET Kana = ?, Name = ?, Mail = ?, Address1 = ?, Address2 = ?, Te" & _
            "l = ? WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 IS NULL) AND (A" & _
            "ddress2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Kana = ? OR ? IS NULL AND K" & _
            "ana IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (Name = ? OR ? IS " & _
            "NULL AND Name IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS NULL)"
        Me.OleDbUpdateCommand3.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Kana", System.Data.OleDb.OleDbType.VarWChar, 64, "Kana"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinsei1
        '
        Me.odaShinsei1.DeleteCommand = Me.OleDbDeleteCommand4
        Me.odaShinsei1.InsertCommand = Me.OleDbInsertCommand4
        Me.odaShinsei1.SelectCommand = Me.OleDbSelectCommand4
        Me.odaShinsei1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Qualification", "Qualification"), New System.Data.Common.DataColumnMapping("RegistClass1", "RegistClass1"), New System.Data.Common.DataColumnMapping("RegistNum1", "RegistNum1"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Office", "Office"), New System.Data.Common.DataColumnMapping("RegistClass2", "RegistClass2"), New System.Data.Common.DataColumnMapping("RegistNum2", "RegistNum2"), New System.Data.Common.DataColumnMapping("OfficeName", "OfficeName"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel"), New System.Data.Common.DataColumnMapping("Books", "Books")})})
        Me.odaShinsei1.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM ShareTBL2 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 " & _
            "IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Books = ? OR " & _
            "? IS NULL AND Books IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (N" & _
            "ame = ? OR ? IS NULL AND Name IS NULL) AND (Office = ? OR ? IS NULL AND Office I" & _
            "S NULL) AND (OfficeName = ? OR ? IS NULL AND OfficeName IS NULL) AND (Qualificat" & _
            "ion = ? OR ? IS NULL AND Qualification IS NULL) AND (RegistClass1 = ? OR ? IS NU" & _
            "LL AND RegistClass1 IS NULL) AND (RegistClass2 = ? OR ? IS NULL AND RegistClass2" & _
            " IS NULL) AND (RegistNum1 = ? OR ? IS NULL AND RegistNum1 IS NULL) AND (RegistNu" & _
            "m2 = ? OR ? IS NULL AND RegistNum2 IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS" & _
            " NULL)"
        Me.OleDbDeleteCommand4.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO ShareTBL2(Qualification, RegistClass1, RegistNum1, Name, Office, Regi" & _
            "stClass2, RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books) VALUES (" & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand4.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, "Qualification"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, "RegistClass1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Name"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Office"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, "RegistClass2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "OfficeName"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Books", System.Data.OleDb.OleDbType.VarWChar, 40, "Books"))
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT ID, Qualification, RegistClass1, RegistNum1, Name, Office, RegistClass2, R" & _
            "egistNum2, OfficeName, Mail, Address1, Address2, Tel, Books FROM ShareTBL2 ORDER" & _
            " BY Name"
        Me.OleDbSelectCommand4.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE ShareTBL2 SET Qualification = ?, RegistClass1 = ?, RegistNum1 = ?, Name = " & _
            "?, Office = ?, RegistClass2 = ?, RegistNum2 = ?, OfficeName = ?, Mail = ?, Addre" & _
            "ss1 = ?, Address2 = ?, Tel = ?, Books = ? WHERE (ID = ?) AND (Address1 = ? OR ? " & _
            "IS NULL AND Address1 IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NUL" & _
            "L) AND (Books = ? OR ? IS NULL AND Books IS NULL) AND (Mail = ? OR ? IS NULL AND" & _
            " Mail IS NULL) AND (Name = ? OR ? IS NULL AND Name IS NULL) AND (Office = ? OR ?" & _
            " IS NULL AND Office IS NULL) AND (OfficeName = ? OR ? IS NULL AND OfficeName IS " & _
            "NULL) AND (Qualification = ? OR ? IS NULL AND Qualification IS NULL) AND (Regist" & _
            "Class1 = ? OR ? IS NULL AND RegistClass1 IS NULL) AND (RegistClass2 = ? OR ? IS " & _
            "NULL AND RegistClass2 IS NULL) AND (RegistNum1 = ? OR ? IS NULL AND RegistNum1 I" & _
            "S NULL) AND (RegistNum2 = ? OR ? IS NULL AND RegistNum2 IS NULL) AND (Tel = ? OR" & _
            " ? IS NULL AND Tel IS NULL)"
        Me.OleDbUpdateCommand4.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, "Qualification"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, "RegistClass1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Name"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Office"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, "RegistClass2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "OfficeName"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Books", System.Data.OleDb.OleDbType.VarWChar, 40, "Books"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinsei4
        '
        Me.odaShinsei4.DeleteCommand = Me.OleDbDeleteCommand5
        Me.odaShinsei4.InsertCommand = Me.OleDbInsertCommand5
        Me.odaShinsei4.SelectCommand = Me.OleDbSelectCommand5
        Me.odaShinsei4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL5", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Name2", "Name2")})})
        Me.odaShinsei4.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM ShareTBL5 WHERE (ID = ?) AND (Name = ? OR ? IS NULL AND Name IS NULL)" & _
            " AND (Name2 = ? OR ? IS NULL AND Name2 IS NULL)"
        Me.OleDbDeleteCommand5.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO ShareTBL5(Name, Name2) VALUES (?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name2", System.Data.OleDb.OleDbType.VarWChar, 64, "Name2"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, Name, Name2 FROM ShareTBL5 ORDER BY Name"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE ShareTBL5 SET Name = ?, Name2 = ? WHERE (ID = ?) AND (Name = ? OR ? IS NUL" & _
            "L AND Name IS NULL) AND (Name2 = ? OR ? IS NULL AND Name2 IS NULL)"
        Me.OleDbUpdateCommand5.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name2", System.Data.OleDb.OleDbType.VarWChar, 64, "Name2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(132, 34)
        Me.GroupBox1.TabIndex = 40008
        Me.GroupBox1.TabStop = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Silver
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(4, 9)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 22)
        Me.Button11.TabIndex = 11
        Me.Button11.TabStop = False
        Me.Button11.Text = "見"
        Me.ToolTip1.SetToolTip(Me.Button11, "申請書の印刷プレビュー")
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Silver
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button12.Location = New System.Drawing.Point(29, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 22)
        Me.Button12.TabIndex = 12
        Me.Button12.TabStop = False
        Me.Button12.Text = "印"
        Me.ToolTip1.SetToolTip(Me.Button12, "申請書の印刷")
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Silver
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(54, 9)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 22)
        Me.Button13.TabIndex = 13
        Me.Button13.TabStop = False
        Me.Button13.Text = "FD"
        Me.ToolTip1.SetToolTip(Me.Button13, "ＦＤの作成")
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Silver
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.Location = New System.Drawing.Point(79, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 22)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.Button14.Text = "？"
        Me.ToolTip1.SetToolTip(Me.Button14, "ヘルプ")
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Silver
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.Location = New System.Drawing.Point(104, 9)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(23, 22)
        Me.Button15.TabIndex = 15
        Me.Button15.TabStop = False
        Me.Button15.Text = "×"
        Me.ToolTip1.SetToolTip(Me.Button15, "閉じる")
        '
        'Panel0
        '
        Me.Panel0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel0.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel0.Controls.Add(Me.Button4)
        Me.Panel0.Controls.Add(Me.Button1)
        Me.Panel0.Controls.Add(Me.Button2)
        Me.Panel0.Controls.Add(Me.Label001)
        Me.Panel0.Location = New System.Drawing.Point(0, 30)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(672, 30)
        Me.Panel0.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(504, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "参照"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(556, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "削除"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(608, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "クリア"
        '
        'Label001
        '
        Me.Label001.AutoSize = True
        Me.Label001.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label001.Location = New System.Drawing.Point(24, 5)
        Me.Label001.Name = "Label001"
        Me.Label001.Size = New System.Drawing.Size(0, 18)
        Me.Label001.TabIndex = 0
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel10.AutoScroll = True
        Me.Panel10.AutoScrollMinSize = New System.Drawing.Size(0, 532)
        Me.Panel10.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.TextBox101)
        Me.Panel10.Controls.Add(Me.TextBox102)
        Me.Panel10.Controls.Add(Me.TextBox103)
        Me.Panel10.Controls.Add(Me.TextBox104)
        Me.Panel10.Controls.Add(Me.TextBox105)
        Me.Panel10.Controls.Add(Me.TextBox106)
        Me.Panel10.Controls.Add(Me.TextBox107)
        Me.Panel10.Controls.Add(Me.TextBox108)
        Me.Panel10.Controls.Add(Me.TextBox109)
        Me.Panel10.Controls.Add(Me.TextBox110)
        Me.Panel10.Controls.Add(Me.ComboBox111)
        Me.Panel10.Controls.Add(Me.TextBox112)
        Me.Panel10.Controls.Add(Me.Button101)
        Me.Panel10.Controls.Add(Me.Button102)
        Me.Panel10.Controls.Add(Me.Button103)
        Me.Panel10.Controls.Add(Me.MonthCalendar1)
        Me.Panel10.Controls.Add(Me.ListBox1101)
        Me.Panel10.Controls.Add(Me.Label100idx)
        Me.Panel10.Controls.Add(Me.PictureBox301)
        Me.Panel10.Controls.Add(Me.Label301)
        Me.Panel10.Controls.Add(Me.Label302)
        Me.Panel10.Controls.Add(Me.Label303)
        Me.Panel10.Controls.Add(Me.Label304)
        Me.Panel10.Controls.Add(Me.Label305)
        Me.Panel10.Controls.Add(Me.Label306)
        Me.Panel10.Controls.Add(Me.Label307)
        Me.Panel10.Controls.Add(Me.Label308)
        Me.Panel10.Controls.Add(Me.Label309)
        Me.Panel10.Controls.Add(Me.Label310)
        Me.Panel10.Controls.Add(Me.Label311)
        Me.Panel10.Controls.Add(Me.Label312)
        Me.Panel10.Controls.Add(Me.Label313)
        Me.Panel10.Controls.Add(Me.Label314)
        Me.Panel10.Controls.Add(Me.Label315)
        Me.Panel10.Controls.Add(Me.Label316)
        Me.Panel10.Controls.Add(Me.Label317)
        Me.Panel10.Controls.Add(Me.Label318)
        Me.Panel10.Controls.Add(Me.Label319)
        Me.Panel10.Controls.Add(Me.Label320)
        Me.Panel10.Controls.Add(Me.Label321)
        Me.Panel10.Controls.Add(Me.Label322)
        Me.Panel10.Controls.Add(Me.Label323)
        Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(672, 492)
        Me.Panel10.TabIndex = 10000
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "Director"))
        Me.TextBox101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox101.Location = New System.Drawing.Point(240, 148)
        Me.TextBox101.MaxLength = 20
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(160, 20)
        Me.TextBox101.TabIndex = 101
        Me.TextBox101.Text = ""
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "PassesYear"))
        Me.TextBox102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox102.Location = New System.Drawing.Point(416, 176)
        Me.TextBox102.MaxLength = 2
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(32, 20)
        Me.TextBox102.TabIndex = 102
        Me.TextBox102.Text = ""
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "PassesMonth"))
        Me.TextBox103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox103.Location = New System.Drawing.Point(472, 176)
        Me.TextBox103.MaxLength = 2
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(32, 20)
        Me.TextBox103.TabIndex = 103
        Me.TextBox103.Text = ""
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "PassesDay"))
        Me.TextBox104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox104.Location = New System.Drawing.Point(528, 176)
        Me.TextBox104.MaxLength = 2
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(32, 20)
        Me.TextBox104.TabIndex = 104
        Me.TextBox104.Text = ""
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "Applicant"))
        Me.TextBox105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox105.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox105.Location = New System.Drawing.Point(240, 208)
        Me.TextBox105.MaxLength = 64
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(320, 20)
        Me.TextBox105.TabIndex = 105
        Me.TextBox105.Text = ""
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "Applicant2"))
        Me.TextBox106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox106.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox106.Location = New System.Drawing.Point(240, 232)
        Me.TextBox106.MaxLength = 64
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(320, 20)
        Me.TextBox106.TabIndex = 106
        Me.TextBox106.Text = ""
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "BondNumber"))
        Me.TextBox107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox107.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox107.Location = New System.Drawing.Point(240, 304)
        Me.TextBox107.MaxLength = 18
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(144, 20)
        Me.TextBox107.TabIndex = 107
        Me.TextBox107.Text = ""
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "BondDateYear"))
        Me.TextBox108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox108.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox108.Location = New System.Drawing.Point(240, 332)
        Me.TextBox108.MaxLength = 2
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(32, 20)
        Me.TextBox108.TabIndex = 108
        Me.TextBox108.Text = ""
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox109.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "BondDateMonth"))
        Me.TextBox109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox109.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox109.Location = New System.Drawing.Point(296, 332)
        Me.TextBox109.MaxLength = 2
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(32, 20)
        Me.TextBox109.TabIndex = 109
        Me.TextBox109.Text = ""
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox110.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "BondDateDay"))
        Me.TextBox110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox110.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox110.Location = New System.Drawing.Point(352, 332)
        Me.TextBox110.MaxLength = 2
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(32, 20)
        Me.TextBox110.TabIndex = 110
        Me.TextBox110.Text = ""
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox111
        '
        Me.ComboBox111.BackColor = System.Drawing.Color.LightCyan
        Me.ComboBox111.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "BonderName"))
        Me.ComboBox111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox111.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox111.Location = New System.Drawing.Point(240, 360)
        Me.ComboBox111.MaxLength = 20
        Me.ComboBox111.Name = "ComboBox111"
        Me.ComboBox111.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox111.TabIndex = 111
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "BondNote"))
        Me.TextBox112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox112.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox112.Location = New System.Drawing.Point(240, 388)
        Me.TextBox112.MaxLength = 80
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(368, 20)
        Me.TextBox112.TabIndex = 112
        Me.TextBox112.Text = ""
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Silver
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button101.Location = New System.Drawing.Point(584, 176)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(40, 20)
        Me.Button101.TabIndex = 0
        Me.Button101.TabStop = False
        Me.Button101.Text = "選択"
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Silver
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button102.Location = New System.Drawing.Point(568, 208)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(40, 20)
        Me.Button102.TabIndex = 0
        Me.Button102.TabStop = False
        Me.Button102.Text = "選択"
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Silver
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button103.Location = New System.Drawing.Point(412, 332)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(40, 20)
        Me.Button103.TabIndex = 0
        Me.Button103.TabStop = False
        Me.Button103.Text = "選択"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Location = New System.Drawing.Point(-120, 152)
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
        Me.ListBox1101.DisplayMember = "ShareTBL5.Name"
        Me.ListBox1101.Location = New System.Drawing.Point(656, 24)
        Me.ListBox1101.Name = "ListBox1101"
        Me.ListBox1101.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1101.TabIndex = 0
        Me.ListBox1101.TabStop = False
        Me.ListBox1101.Visible = False
        '
        'Label100idx
        '
        Me.Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView17, "HousingID"))
        Me.Label100idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100idx.Location = New System.Drawing.Point(24, 48)
        Me.Label100idx.Name = "Label100idx"
        Me.Label100idx.Size = New System.Drawing.Size(24, 13)
        Me.Label100idx.TabIndex = 0
        Me.Label100idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox301
        '
        Me.PictureBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox301.Location = New System.Drawing.Point(32, 264)
        Me.PictureBox301.Name = "PictureBox301"
        Me.PictureBox301.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox301.TabIndex = 0
        Me.PictureBox301.TabStop = False
        '
        'Label301
        '
        Me.Label301.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.Location = New System.Drawing.Point(16, 8)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(560, 20)
        Me.Label301.TabIndex = 0
        Me.Label301.Text = "第十三号様式（第三条、第三条の三関係）"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.Location = New System.Drawing.Point(120, 36)
        Me.Label302.Name = "Label302"
        Me.Label302.TabIndex = 0
        Me.Label302.Text = "計画変更確認申請書（工作物）"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.Location = New System.Drawing.Point(296, 68)
        Me.Label303.Name = "Label303"
        Me.Label303.TabIndex = 0
        Me.Label303.Text = "（第一面）"
        '
        'Label304
        '
        Me.Label304.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label304.Location = New System.Drawing.Point(32, 96)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(592, 40)
        Me.Label304.TabIndex = 0
        Me.Label304.Text = "建築基準法第８８条第１項において準用する同法第６条第１項又は第６条の２第１項の規定による計画の変更の確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label305
        '
        Me.Label305.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label305.Location = New System.Drawing.Point(32, 148)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(200, 20)
        Me.Label305.TabIndex = 0
        Me.Label305.Text = "建築主事又は指定確認検査機関"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label306
        '
        Me.Label306.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.Location = New System.Drawing.Point(408, 148)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(24, 20)
        Me.Label306.TabIndex = 0
        Me.Label306.Text = "様"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label307
        '
        Me.Label307.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label307.Location = New System.Drawing.Point(384, 176)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(32, 20)
        Me.Label307.TabIndex = 0
        Me.Label307.Text = "平成"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label308
        '
        Me.Label308.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label308.Location = New System.Drawing.Point(452, 176)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(20, 20)
        Me.Label308.TabIndex = 0
        Me.Label308.Text = "年"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label309
        '
        Me.Label309.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label309.Location = New System.Drawing.Point(508, 176)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(20, 20)
        Me.Label309.TabIndex = 0
        Me.Label309.Text = "月"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label310
        '
        Me.Label310.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label310.Location = New System.Drawing.Point(564, 176)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(20, 20)
        Me.Label310.TabIndex = 0
        Me.Label310.Text = "日"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label311
        '
        Me.Label311.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label311.Location = New System.Drawing.Point(32, 208)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(200, 20)
        Me.Label311.TabIndex = 0
        Me.Label311.Text = "申請者氏名"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label312
        '
        Me.Label312.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label312.Location = New System.Drawing.Point(616, 208)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(20, 20)
        Me.Label312.TabIndex = 0
        Me.Label312.Text = "印"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label313
        '
        Me.Label313.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label313.Location = New System.Drawing.Point(32, 276)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(400, 20)
        Me.Label313.TabIndex = 0
        Me.Label313.Text = "【計画を変更する工作物の直前の確認】"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label314
        '
        Me.Label314.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.Location = New System.Drawing.Point(48, 304)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(160, 20)
        Me.Label314.TabIndex = 0
        Me.Label314.Text = "【確認済証番号】"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label315
        '
        Me.Label315.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label315.Location = New System.Drawing.Point(216, 304)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(20, 20)
        Me.Label315.TabIndex = 0
        Me.Label315.Text = "第"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label316
        '
        Me.Label316.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.Location = New System.Drawing.Point(392, 304)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(20, 20)
        Me.Label316.TabIndex = 0
        Me.Label316.Text = "号"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label317
        '
        Me.Label317.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label317.Location = New System.Drawing.Point(48, 332)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(152, 20)
        Me.Label317.TabIndex = 0
        Me.Label317.Text = "【確認済証交付年月日】"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label318
        '
        Me.Label318.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.Location = New System.Drawing.Point(204, 332)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(32, 20)
        Me.Label318.TabIndex = 0
        Me.Label318.Text = "平成"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label319
        '
        Me.Label319.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label319.Location = New System.Drawing.Point(276, 332)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(20, 20)
        Me.Label319.TabIndex = 0
        Me.Label319.Text = "年"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label320
        '
        Me.Label320.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label320.Location = New System.Drawing.Point(332, 332)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(20, 20)
        Me.Label320.TabIndex = 0
        Me.Label320.Text = "月"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label321
        '
        Me.Label321.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label321.Location = New System.Drawing.Point(388, 332)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(20, 20)
        Me.Label321.TabIndex = 0
        Me.Label321.Text = "日"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label322
        '
        Me.Label322.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label322.Location = New System.Drawing.Point(48, 360)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(160, 20)
        Me.Label322.TabIndex = 0
        Me.Label322.Text = "【確認済証交付者】"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label323
        '
        Me.Label323.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label323.Location = New System.Drawing.Point(48, 388)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(160, 20)
        Me.Label323.TabIndex = 0
        Me.Label323.Text = "【計画変更の概要】"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'AppliForm12
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(672, 553)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel0)
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me, "Kenshin.chm")
        Me.MaximizeBox = False
        Me.Name = "AppliForm12"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
