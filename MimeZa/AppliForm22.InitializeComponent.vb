Partial Public Class AppliForm22
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使って変更してください。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm22))
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.ComboBox248 = New System.Windows.Forms.ComboBox
        Me.TextBox223 = New System.Windows.Forms.TextBox
        Me.TextBox224 = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.dsShinsei = New MimeZa.dsShinsei
        Me.dsShinseikun = New MimeZa.dsShinseikun
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.Label112 = New System.Windows.Forms.Label
        Me.ListBox1203 = New System.Windows.Forms.ListBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox234 = New System.Windows.Forms.TextBox
        Me.TextBox233 = New System.Windows.Forms.TextBox
        Me.TextBox232 = New System.Windows.Forms.TextBox
        Me.TextBox237 = New System.Windows.Forms.TextBox
        Me.TextBox236 = New System.Windows.Forms.TextBox
        Me.TextBox235 = New System.Windows.Forms.TextBox
        Me.TextBox240 = New System.Windows.Forms.TextBox
        Me.TextBox239 = New System.Windows.Forms.TextBox
        Me.TextBox238 = New System.Windows.Forms.TextBox
        Me.TextBox243 = New System.Windows.Forms.TextBox
        Me.TextBox242 = New System.Windows.Forms.TextBox
        Me.TextBox241 = New System.Windows.Forms.TextBox
        Me.TextBox247 = New System.Windows.Forms.TextBox
        Me.Label271 = New System.Windows.Forms.Label
        Me.TextBox245 = New System.Windows.Forms.TextBox
        Me.TextBox246 = New System.Windows.Forms.TextBox
        Me.PictureBox208 = New System.Windows.Forms.PictureBox
        Me.ListBox1201 = New System.Windows.Forms.ListBox
        Me.ListBox1202 = New System.Windows.Forms.ListBox
        Me.PictureBox209 = New System.Windows.Forms.PictureBox
        Me.PictureBox210 = New System.Windows.Forms.PictureBox
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label273 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label274 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.Label275 = New System.Windows.Forms.Label
        Me.ComboBox104 = New System.Windows.Forms.ComboBox
        Me.ComboBox225 = New System.Windows.Forms.ComboBox
        Me.ComboBox211 = New System.Windows.Forms.ComboBox
        Me.ComboBox208 = New System.Windows.Forms.ComboBox
        Me.TextBox213 = New System.Windows.Forms.TextBox
        Me.Label200idx = New System.Windows.Forms.Label
        Me.PictureBox201 = New System.Windows.Forms.PictureBox
        Me.Label203 = New System.Windows.Forms.Label
        Me.TextBox228 = New System.Windows.Forms.TextBox
        Me.Label202 = New System.Windows.Forms.Label
        Me.TextBox227 = New System.Windows.Forms.TextBox
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.Label236 = New System.Windows.Forms.Label
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Number231 = New GrapeCity.Win.Input.Number
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.Number230 = New GrapeCity.Win.Input.Number
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.Number229 = New GrapeCity.Win.Input.Number
        Me.Button206 = New System.Windows.Forms.Button
        Me.Label105 = New System.Windows.Forms.Label
        Me.Button205 = New System.Windows.Forms.Button
        Me.Label104 = New System.Windows.Forms.Label
        Me.Button203 = New System.Windows.Forms.Button
        Me.Label103 = New System.Windows.Forms.Label
        Me.Button204 = New System.Windows.Forms.Button
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Button102 = New System.Windows.Forms.Button
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.Label272 = New System.Windows.Forms.Label
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
        Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter
        Me.ListBox1101 = New System.Windows.Forms.ListBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Label001 = New System.Windows.Forms.Label
        Me.odaShinseikun3 = New System.Data.OleDb.OleDbDataAdapter
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.odaShinseikun2 = New System.Data.OleDb.OleDbDataAdapter
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label100idx = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.Label109 = New System.Windows.Forms.Label
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.DataView62 = New System.Data.DataView
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.Label110 = New System.Windows.Forms.Label
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.Label108 = New System.Windows.Forms.Label
        Me.DataView61 = New System.Data.DataView
        Me.Edit221 = New GrapeCity.Win.Input.Edit
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox250 = New System.Windows.Forms.TextBox
        Me.TextBox251 = New System.Windows.Forms.TextBox
        Me.TextBox252 = New System.Windows.Forms.TextBox
        Me.TextBox205 = New System.Windows.Forms.TextBox
        Me.ComboBox204 = New System.Windows.Forms.ComboBox
        Me.dsMail = New MimeZa.dsMail
        Me.TextBox209 = New System.Windows.Forms.TextBox
        Me.ListBox1204 = New System.Windows.Forms.ListBox
        Me.TextBox217 = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.odaShinsei9 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
        Me.Button201 = New System.Windows.Forms.Button
        Me.Button001 = New System.Windows.Forms.Button
        Me.TextBox001 = New System.Windows.Forms.TextBox
        Me.Button002 = New System.Windows.Forms.Button
        Me.odaShinsei10 = New System.Data.OleDb.OleDbDataAdapter
        Me.Button3 = New System.Windows.Forms.Button
        Me.DataView2 = New System.Data.DataView
        Me.DataView3 = New System.Data.DataView
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
        Me.PictureBox202 = New System.Windows.Forms.PictureBox
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.Button202 = New System.Windows.Forms.Button
        Me.ComboBox219 = New System.Windows.Forms.ComboBox
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.PictureBox203 = New System.Windows.Forms.PictureBox
        Me.odaMail = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.PictureBox204 = New System.Windows.Forms.PictureBox
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.ocnMail = New System.Data.OleDb.OleDbConnection
        Me.PictureBox205 = New System.Windows.Forms.PictureBox
        Me.PictureBox206 = New System.Windows.Forms.PictureBox
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.Mask215 = New GrapeCity.Win.Input.Mask
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.Mask203 = New GrapeCity.Win.Input.Mask
        Me.PictureBox207 = New System.Windows.Forms.PictureBox
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.Label224 = New System.Windows.Forms.Label
        Me.Edit201 = New GrapeCity.Win.Input.Edit
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.ComboBox226 = New System.Windows.Forms.ComboBox
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Button210 = New System.Windows.Forms.Button
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.Label227 = New System.Windows.Forms.Label
        Me.Button209 = New System.Windows.Forms.Button
        Me.Button208 = New System.Windows.Forms.Button
        Me.Button207 = New System.Windows.Forms.Button
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.TextBox222 = New System.Windows.Forms.TextBox
        Me.Button101 = New System.Windows.Forms.Button
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.TextBox244 = New System.Windows.Forms.TextBox
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.TextBox220 = New System.Windows.Forms.TextBox
        Me.TextBox218 = New System.Windows.Forms.TextBox
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.Label234 = New System.Windows.Forms.Label
        Me.TextBox214 = New System.Windows.Forms.TextBox
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.TextBox210 = New System.Windows.Forms.TextBox
        Me.odaShinseikun61 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.ComboBox212 = New System.Windows.Forms.ComboBox
        Me.odaShinseikun62 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.ComboBox207 = New System.Windows.Forms.ComboBox
        Me.TextBox253 = New System.Windows.Forms.TextBox
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.ComboBox216 = New System.Windows.Forms.ComboBox
        Me.TextBox249 = New System.Windows.Forms.TextBox
        Me.Panel10.SuspendLayout()
        CType(Me.DataView61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        CType(Me.DataView62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.Number231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'odaShinseikun61
        '
        Me.odaShinseikun61.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaShinseikun61.InsertCommand = Me.OleDbInsertCommand1
        Me.odaShinseikun61.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun61.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table61", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("NotificationName", "NotificationName"), New System.Data.Common.DataColumnMapping("NotificationName2", "NotificationName2")})})
        Me.odaShinseikun61.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Table61 WHERE (ID = ?) AND (Director = ? OR ? IS NULL AND Director IS" & _
            " NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (NotificationNa" & _
            "me = ? OR ? IS NULL AND NotificationName IS NULL) AND (NotificationName2 = ? OR " & _
            "? IS NULL AND NotificationName2 IS NULL) AND (PassesDay = ? OR ? IS NULL AND Pass" & _
            "esDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS NULL) AND (Pa" & _
            "ssesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Table61(HousingID, PassesYear, PassesMonth, PassesDay, Director, Noti" & _
            "ficationName, NotificationName2) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("NotificationName", System.Data.OleDb.OleDbType.VarWChar, 64, "NotificationName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("NotificationName2", System.Data.OleDb.OleDbType.VarWChar, 64, "NotificationName2"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, PassesYear, PassesMonth, PassesDay, Director, NotificationN" & _
            "ame, NotificationName2 FROM Table61 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Table61 SET HousingID = ?, PassesYear = ?, PassesMonth = ?, PassesDay = ?," & _
            " Director = ?, NotificationName = ?, NotificationName2 = ? WHERE (ID = ?) AND (Di" & _
            "rector = ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AN" & _
            "D HousingID IS NULL) AND (NotificationName = ? OR ? IS NULL AND NotificationName" & _
            " IS NULL) AND (NotificationName2 = ? OR ? IS NULL AND NotificationName2 IS NULL)" & _
            " AND (PassesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR " & _
            "? IS NULL AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYe" & _
            "ar IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("NotificationName", System.Data.OleDb.OleDbType.VarWChar, 64, "NotificationName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("NotificationName2", System.Data.OleDb.OleDbType.VarWChar, 64, "NotificationName2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NotificationName21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NotificationName2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnShinsei
        '
        Me.ocnShinsei.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ShinSei.mdb"
        '
        'odaShinsei
        '
        Me.odaShinsei.DeleteCommand = Me.OleDbDeleteCommand7
        Me.odaShinsei.InsertCommand = Me.OleDbInsertCommand7
        Me.odaShinsei.SelectCommand = Me.OleDbSelectCommand7
        Me.odaShinsei.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Kana", "Kana"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel")})})
        Me.odaShinsei.UpdateCommand = Me.OleDbUpdateCommand7
        '
        'OleDbDeleteCommand7
        '
        Me.OleDbDeleteCommand7.CommandText = "DELETE FROM ShareTBL1 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 " & _
            "IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Kana = ? OR ?" & _
            " IS NULL AND Kana IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (Nam" & _
            "e = ? OR ? IS NULL AND Name IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS NULL)"
        Me.OleDbDeleteCommand7.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand7
        '
        Me.OleDbInsertCommand7.CommandText = "INSERT INTO ShareTBL1(Kana, Name, Mail, Address1, Address2, Tel) VALUES (?, ?, ?," & _
            " ?, ?, ?)"
        Me.OleDbInsertCommand7.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Kana", System.Data.OleDb.OleDbType.VarWChar, 64, "Kana"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT ID, Kana, Name, Mail, Address1, Address2, Tel FROM ShareTBL1 ORDER BY Kana"
        Me.OleDbSelectCommand7.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand7
        '
        Me.OleDbUpdateCommand7.CommandText = "UPDATE ShareTBL1 SET Kana = ?, Name = ?, Mail = ?, Address1 = ?, Address2 = ?, Te" & _
            "l = ? WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 IS NULL) AND (A" & _
            "ddress2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Kana = ? OR ? IS NULL AND Ka" & _
            "na IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (Name = ? OR ? IS N" & _
            "ULL AND Name IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS NULL)"
        Me.OleDbUpdateCommand7.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Kana", System.Data.OleDb.OleDbType.VarWChar, 64, "Kana"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Kana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinsei1
        '
        Me.odaShinsei1.DeleteCommand = Me.OleDbDeleteCommand8
        Me.odaShinsei1.InsertCommand = Me.OleDbInsertCommand8
        Me.odaShinsei1.SelectCommand = Me.OleDbSelectCommand8
        Me.odaShinsei1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Qualification", "Qualification"), New System.Data.Common.DataColumnMapping("RegistClass1", "RegistClass1"), New System.Data.Common.DataColumnMapping("RegistNum1", "RegistNum1"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Office", "Office"), New System.Data.Common.DataColumnMapping("RegistClass2", "RegistClass2"), New System.Data.Common.DataColumnMapping("RegistNum2", "RegistNum2"), New System.Data.Common.DataColumnMapping("OfficeName", "OfficeName"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2"), New System.Data.Common.DataColumnMapping("Tel", "Tel"), New System.Data.Common.DataColumnMapping("Books", "Books")})})
        Me.odaShinsei1.UpdateCommand = Me.OleDbUpdateCommand8
        '
        'OleDbDeleteCommand8
        '
        Me.OleDbDeleteCommand8.CommandText = "DELETE FROM ShareTBL2 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 " & _
            "IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Books = ? OR " & _
            "? IS NULL AND Books IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (N" & _
            "ame = ? OR ? IS NULL AND Name IS NULL) AND (Office = ? OR ? IS NULL AND Office I" & _
            "S NULL) AND (OfficeName = ? OR ? IS NULL AND OfficeName IS NULL) AND (Qualificat" & _
            "ion = ? OR ? IS NULL AND Qualification IS NULL) AND (RegistClass1 = ? OR ? IS NU" & _
            "LL AND RegistClass1 IS NULL) AND (RegistClass2 = ? OR ? IS NULL AND RegistClass2" & _
            " IS NULL) AND (RegistNum1 = ? OR ? IS NULL AND RegistNum1 IS NULL) AND (RegistNu" & _
            "m2 = ? OR ? IS NULL AND RegistNum2 IS NULL) AND (Tel = ? OR ? IS NULL AND Tel IS" & _
            " NULL)"
        Me.OleDbDeleteCommand8.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand8
        '
        Me.OleDbInsertCommand8.CommandText = "INSERT INTO ShareTBL2(Qualification, RegistClass1, RegistNum1, Name, Office, Regi" & _
            "stClass2, RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books) VALUES (" & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand8.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, "Qualification"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, "RegistClass1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Name"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Office"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, "RegistClass2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "OfficeName"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Books", System.Data.OleDb.OleDbType.VarWChar, 40, "Books"))
        '
        'OleDbSelectCommand8
        '
        Me.OleDbSelectCommand8.CommandText = "SELECT ID, Qualification, RegistClass1, RegistNum1, Name, Office, RegistClass2, " & _
            "RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books FROM ShareTBL2 ORDE" & _
            "R BY Name"
        Me.OleDbSelectCommand8.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand8
        '
        Me.OleDbUpdateCommand8.CommandText = "UPDATE ShareTBL2 SET Qualification = ?, RegistClass1 = ?, RegistNum1 = ?, Name =" & _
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
        Me.OleDbUpdateCommand8.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, "Qualification"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, "RegistClass1"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum1"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Name"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Office"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, "RegistClass2"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum2"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "OfficeName"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Books", System.Data.OleDb.OleDbType.VarWChar, 40, "Books"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinsei4
        '
        Me.odaShinsei4.DeleteCommand = Me.OleDbDeleteCommand6
        Me.odaShinsei4.InsertCommand = Me.OleDbInsertCommand6
        Me.odaShinsei4.SelectCommand = Me.OleDbSelectCommand6
        Me.odaShinsei4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL5", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Name2", "Name2")})})
        Me.odaShinsei4.UpdateCommand = Me.OleDbUpdateCommand6
        '
        'OleDbDeleteCommand6
        '
        Me.OleDbDeleteCommand6.CommandText = "DELETE FROM ShareTBL5 WHERE (ID = ?) AND (Name = ? OR ? IS NULL AND Name IS NULL)" & _
            " AND (Name2 = ? OR ? IS NULL AND Name2 IS NULL)"
        Me.OleDbDeleteCommand6.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand6
        '
        Me.OleDbInsertCommand6.CommandText = "INSERT INTO ShareTBL5(Name, Name2) VALUES (?, ?)"
        Me.OleDbInsertCommand6.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name2", System.Data.OleDb.OleDbType.VarWChar, 64, "Name2"))
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT ID, Name, Name2 FROM ShareTBL5 ORDER BY Name"
        Me.OleDbSelectCommand6.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand6
        '
        Me.OleDbUpdateCommand6.CommandText = "UPDATE ShareTBL5 SET Name = ?, Name2 = ? WHERE (ID = ?) AND (Name = ? OR ? IS NULL" & _
            " AND Name IS NULL) AND (Name2 = ? OR ? IS NULL AND Name2 IS NULL)"
        Me.OleDbUpdateCommand6.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name2", System.Data.OleDb.OleDbType.VarWChar, 64, "Name2"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name2", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinsei10
        '
        Me.odaShinsei10.DeleteCommand = Me.OleDbDeleteCommand9
        Me.odaShinsei10.InsertCommand = Me.OleDbInsertCommand9
        Me.odaShinsei10.SelectCommand = Me.OleDbSelectCommand9
        Me.odaShinsei10.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL11", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Mail", "Mail"), New System.Data.Common.DataColumnMapping("Address1", "Address1"), New System.Data.Common.DataColumnMapping("Address2", "Address2")})})
        Me.odaShinsei10.UpdateCommand = Me.OleDbUpdateCommand9
        '
        'OleDbDeleteCommand9
        '
        Me.OleDbDeleteCommand9.CommandText = "DELETE FROM ShareTBL11 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1" & _
            " IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Mail = ? OR " & _
            "? IS NULL AND Mail IS NULL)"
        Me.OleDbDeleteCommand9.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand9
        '
        Me.OleDbInsertCommand9.CommandText = "INSERT INTO ShareTBL11(Mail, Address1, Address2) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand9.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        '
        'OleDbSelectCommand9
        '
        Me.OleDbSelectCommand9.CommandText = "SELECT ID, Mail, Address1, Address2 FROM ShareTBL11 ORDER BY Address1, Address2"
        Me.OleDbSelectCommand9.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand9
        '
        Me.OleDbUpdateCommand9.CommandText = "UPDATE ShareTBL11 SET Mail = ?, Address1 = ?, Address2 = ? WHERE (ID = ?) AND (Add" & _
            "ress1 = ? OR ? IS NULL AND Address1 IS NULL) AND (Address2 = ? OR ? IS NULL AND " & _
            "Address2 IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL)"
        Me.OleDbUpdateCommand9.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinsei9
        '
        Me.odaShinsei9.DeleteCommand = Me.OleDbDeleteCommand5
        Me.odaShinsei9.InsertCommand = Me.OleDbInsertCommand5
        Me.odaShinsei9.SelectCommand = Me.OleDbSelectCommand5
        Me.odaShinsei9.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ShareTBL10", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Structure", "Structure")})})
        Me.odaShinsei9.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM ShareTBL10 WHERE (ID = ?) AND (Structure = ? OR ? IS NULL AND Struct" & _
            "ure IS NULL)"
        Me.OleDbDeleteCommand5.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO ShareTBL10(Structure) VALUES (?)"
        Me.OleDbInsertCommand5.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, Structure FROM ShareTBL10 ORDER BY Structure"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinsei
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE ShareTBL10 SET Structure = ? WHERE (ID = ?) AND (Structure = ? OR ? IS NUL" & _
            "L AND Structure IS NULL)"
        Me.OleDbUpdateCommand5.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Structure", System.Data.OleDb.OleDbType.VarWChar, 26, "Structure"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Structure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Structure", System.Data.DataRowVersion.Original, Nothing))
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
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm22))
        '
        'Button11
        '
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(4, 9)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 22)
        Me.Button11.TabIndex = 11
        Me.Button11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button11, "申請書の印刷プレビュー")
        '
        'Button12
        '
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(29, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 22)
        Me.Button12.TabIndex = 12
        Me.Button12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button12, "申請書の印刷")
        '
        'Button13
        '
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(54, 9)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 22)
        Me.Button13.TabIndex = 13
        Me.Button13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button13, "ＦＤの作成")
        '
        'Button14
        '
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.Location = New System.Drawing.Point(79, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 22)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button14, "ヘルプ")
        '
        'Button15
        '
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.Location = New System.Drawing.Point(104, 9)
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
        Me.Panel0.Controls.Add(Me.Button4)
        Me.Panel0.Controls.Add(Me.Button3)
        Me.Panel0.Controls.Add(Me.Label001)
        Me.Panel0.Location = New System.Drawing.Point(0, 30)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(672, 30)
        Me.Panel0.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(520, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "参照"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(616, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "クリア"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(568, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.TabStop = False
        Me.Button3.Text = "削除"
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
        'Button002
        '
        Me.Button002.BackColor = System.Drawing.Color.Silver
        Me.Button002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button002.Image = CType(resources.GetObject("Button002.Image"), System.Drawing.Image)
        Me.Button002.Location = New System.Drawing.Point(376, 5)
        Me.Button002.Name = "Button002"
        Me.Button002.Size = New System.Drawing.Size(20, 20)
        Me.Button002.TabIndex = 0
        Me.Button002.TabStop = False
        '
        'TextBox001
        '
        Me.TextBox001.BackColor = System.Drawing.Color.White
        Me.TextBox001.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox001.Location = New System.Drawing.Point(320, 5)
        Me.TextBox001.Name = "TextBox001"
        Me.TextBox001.ReadOnly = True
        Me.TextBox001.Size = New System.Drawing.Size(56, 20)
        Me.TextBox001.TabIndex = 0
        Me.TextBox001.TabStop = False
        Me.TextBox001.Text = ""
        Me.TextBox001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'odaShinseikun62
        '
        Me.odaShinseikun62.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odaShinseikun62.InsertCommand = Me.OleDbInsertCommand2
        Me.odaShinseikun62.SelectCommand = Me.OleDbSelectCommand2
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.Label214.TabIndex = 0
        Me.Label214.Text = "【ﾊ.建築士事務所名】"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(320, 8)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(61, 20)
        Me.Label201.TabIndex = 0
        Me.Label201.Text = "(第二面)"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(32, 40)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(184, 20)
        Me.Label202.TabIndex = 0
        Me.Label202.Text = "【1.建築主】"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(56, 84)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(112, 20)
        Me.Label203.TabIndex = 0
        Me.Label203.Text = "【ｲ.氏名のフリガナ】"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label204
        '
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(56, 64)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(80, 20)
        Me.Label204.TabIndex = 0
        Me.Label204.Text = "【ﾛ.氏　　名】"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(56, 104)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(88, 20)
        Me.Label205.TabIndex = 0
        Me.Label205.Text = "【ﾊ.郵便番号】"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(56, 124)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(80, 20)
        Me.Label206.TabIndex = 0
        Me.Label206.Text = "【ﾆ.住　　所】"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(56, 144)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(88, 20)
        Me.Label207.TabIndex = 0
        Me.Label207.Text = "【ﾎ.電話番号】"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.Location = New System.Drawing.Point(32, 176)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(72, 20)
        Me.Label208.TabIndex = 0
        Me.Label208.Text = "【2.代理者】"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.Location = New System.Drawing.Point(56, 200)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(80, 20)
        Me.Label209.TabIndex = 0
        Me.Label209.Text = "【ｲ.資　　格】"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label213
        '
        Me.Label213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label213.Location = New System.Drawing.Point(56, 220)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(80, 20)
        Me.Label213.TabIndex = 0
        Me.Label213.Text = "【ﾛ.氏　　名】"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200idx
        '
        Me.Label200idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView62, "HousingID"))
        Me.Label200idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label200idx.Location = New System.Drawing.Point(32, 8)
        Me.Label200idx.Name = "Label200idx"
        Me.Label200idx.Size = New System.Drawing.Size(24, 13)
        Me.Label200idx.TabIndex = 0
        Me.Label200idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label256.Location = New System.Drawing.Point(32, 684)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(88, 20)
        Me.Label256.TabIndex = 0
        Me.Label256.Text = "【7.建築確認】"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label257
        '
        Me.Label257.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.Location = New System.Drawing.Point(56, 704)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(112, 20)
        Me.Label257.TabIndex = 0
        Me.Label257.Text = "【ｲ.確認済証番号】"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label258
        '
        Me.Label258.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.Location = New System.Drawing.Point(224, 704)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(16, 20)
        Me.Label258.TabIndex = 0
        Me.Label258.Text = "第"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label259
        '
        Me.Label259.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label259.Location = New System.Drawing.Point(354, 704)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(16, 20)
        Me.Label259.TabIndex = 0
        Me.Label259.Text = "号"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label260
        '
        Me.Label260.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.Location = New System.Drawing.Point(56, 724)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(152, 20)
        Me.Label260.TabIndex = 0
        Me.Label260.Text = "【ﾛ.確認済証交付年月日】"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label261
        '
        Me.Label261.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.Location = New System.Drawing.Point(272, 724)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(32, 20)
        Me.Label261.TabIndex = 0
        Me.Label261.Text = "平成"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label262
        '
        Me.Label262.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.Location = New System.Drawing.Point(332, 724)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(16, 20)
        Me.Label262.TabIndex = 0
        Me.Label262.Text = "年"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label263
        '
        Me.Label263.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.Location = New System.Drawing.Point(378, 724)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(16, 20)
        Me.Label263.TabIndex = 0
        Me.Label263.Text = "月"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(424, 724)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(16, 20)
        Me.Label264.TabIndex = 0
        Me.Label264.Text = "日"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label265
        '
        Me.Label265.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.Location = New System.Drawing.Point(56, 744)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(128, 20)
        Me.Label265.TabIndex = 0
        Me.Label265.Text = "【ﾊ.確認済証交付者】"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.Location = New System.Drawing.Point(32, 780)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(88, 20)
        Me.Label266.TabIndex = 0
        Me.Label266.Text = "【8.仮使用の承認】"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label267
        '
        Me.Label267.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.Location = New System.Drawing.Point(56, 800)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(112, 20)
        Me.Label267.TabIndex = 0
        Me.Label267.Text = "【ｲ.承認番号】"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label268
        '
        Me.Label268.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.Location = New System.Drawing.Point(224, 800)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(16, 20)
        Me.Label268.TabIndex = 0
        Me.Label268.Text = "第"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label269
        '
        Me.Label269.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.Location = New System.Drawing.Point(354, 800)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(16, 20)
        Me.Label269.TabIndex = 0
        Me.Label269.Text = "号"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label270
        '
        Me.Label270.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label270.Location = New System.Drawing.Point(56, 820)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(80, 20)
        Me.Label270.TabIndex = 0
        Me.Label270.Text = "【ﾛ.承認年月日】"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label271
        '
        Me.Label271.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label271.Location = New System.Drawing.Point(272, 820)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(32, 20)
        Me.Label271.TabIndex = 0
        Me.Label271.Text = "平成"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label272
        '
        Me.Label272.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label272.Location = New System.Drawing.Point(332, 820)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(16, 20)
        Me.Label272.TabIndex = 0
        Me.Label272.Text = "年"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label273
        '
        Me.Label273.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label273.Location = New System.Drawing.Point(378, 820)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(16, 20)
        Me.Label273.TabIndex = 0
        Me.Label273.Text = "月"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label274
        '
        Me.Label274.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label274.Location = New System.Drawing.Point(424, 820)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(16, 20)
        Me.Label274.TabIndex = 0
        Me.Label274.Text = "日"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label275
        '
        Me.Label275.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label275.Location = New System.Drawing.Point(32, 852)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(80, 20)
        Me.Label275.TabIndex = 0
        Me.Label275.Text = "【9.備　　考】"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox208
        '
        Me.PictureBox208.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox208.Location = New System.Drawing.Point(32, 772)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox208.TabIndex = 0
        Me.PictureBox208.TabStop = False
        '
        'PictureBox209
        '
        Me.PictureBox209.BackColor = System.Drawing.Color.FloralWhite
        Me.PictureBox209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Regular), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox209.Location = New System.Drawing.Point(32, 844)
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.Size = New System.Drawing.Size(588, 1)
        Me.PictureBox209.TabIndex = 0
        Me.PictureBox209.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel10.AutoScroll = True
        Me.Panel10.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.TextBox106)
        Me.Panel10.Controls.Add(Me.Button101)
        Me.Panel10.Controls.Add(Me.ComboBox104)
        Me.Panel10.Controls.Add(Me.TextBox103)
        Me.Panel10.Controls.Add(Me.TextBox102)
        Me.Panel10.Controls.Add(Me.TextBox101)
        Me.Panel10.Controls.Add(Me.MonthCalendar1)
        Me.Panel10.Controls.Add(Me.ListBox1101)
        Me.Panel10.Controls.Add(Me.Label101)
        Me.Panel10.Controls.Add(Me.TextBox105)
        Me.Panel10.Controls.Add(Me.Label103)
        Me.Panel10.Controls.Add(Me.Label102)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.Label105)
        Me.Panel10.Controls.Add(Me.Label110)
        Me.Panel10.Controls.Add(Me.Label109)
        Me.Panel10.Controls.Add(Me.Label108)
        Me.Panel10.Controls.Add(Me.Label100idx)
        Me.Panel10.Controls.Add(Me.Button102)
        Me.Panel10.Controls.Add(Me.Label112)
        Me.Panel10.Controls.Add(Me.Label111)
        Me.Panel10.Controls.Add(Me.Label107)
        Me.Panel10.Controls.Add(Me.Label104)
        Me.Panel10.DockPadding.Top = 60
        Me.Panel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(672, 492)
        Me.Panel10.TabIndex = 10000
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView61, "NotificationName2"))
        Me.TextBox106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox106.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox106.Location = New System.Drawing.Point(240, 268)
        Me.TextBox106.MaxLength = 32
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(320, 20)
        Me.TextBox106.TabIndex = 106
        Me.TextBox106.Text = ""
        '
        'DataView61
        '
        Me.DataView61.Table = Me.dsShinseikun.Table61
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Silver
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button101.Location = New System.Drawing.Point(240, 228)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(40, 20)
        Me.Button101.TabIndex = 0
        Me.Button101.TabStop = False
        Me.Button101.Text = "選択"
        '
        'ComboBox104
        '
        Me.ComboBox104.BackColor = System.Drawing.Color.LightGreen
        Me.ComboBox104.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox104.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView61, "Director"))
        Me.ComboBox104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox104.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox104.ItemHeight = 13
        Me.ComboBox104.Location = New System.Drawing.Point(64, 160)
        Me.ComboBox104.MaxLength = 10
        Me.ComboBox104.Name = "ComboBox104"
        Me.ComboBox104.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox104.TabIndex = 104
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox103.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView61, "PassesDay"))
        Me.TextBox103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox103.Location = New System.Drawing.Point(548, 192)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(32, 20)
        Me.TextBox103.TabIndex = 103
        Me.TextBox103.Text = ""
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox102.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView61, "PassesMonth"))
        Me.TextBox102.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox102.Location = New System.Drawing.Point(484, 192)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(32, 20)
        Me.TextBox102.TabIndex = 102
        Me.TextBox102.Text = ""
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView61, "PassesYear"))
        Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox101.Location = New System.Drawing.Point(420, 192)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(32, 20)
        Me.TextBox101.TabIndex = 101
        Me.TextBox101.Text = ""
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.Azure
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Location = New System.Drawing.Point(-112, 96)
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
        Me.ListBox1101.Location = New System.Drawing.Point(656, 72)
        Me.ListBox1101.Name = "ListBox1101"
        Me.ListBox1101.Size = New System.Drawing.Size(320, 134)
        Me.ListBox1101.TabIndex = 0
        Me.ListBox1101.TabStop = False
        Me.ListBox1101.Visible = False
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(16, 8)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(256, 20)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "第六十九号様式（Ａ４）"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView61, "NotificationName"))
        Me.TextBox105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox105.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TextBox105.Location = New System.Drawing.Point(240, 248)
        Me.TextBox105.MaxLength = 32
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(320, 20)
        Me.TextBox105.TabIndex = 105
        Me.TextBox105.Text = ""
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(328, 80)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(61, 18)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "(第一面)"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(224, 48)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(259, 22)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "安全上の措置等に関する計画届"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(216, 160)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(18, 16)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "様"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(176, 160)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(32, 16)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "知事"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(584, 192)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(16, 20)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "日"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(520, 192)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 20)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "月"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(456, 192)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 20)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "年"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100idx
        '
        Me.Label100idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView61, "HousingID"))
        Me.Label100idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label100idx.Location = New System.Drawing.Point(40, 48)
        Me.Label100idx.Name = "Label100idx"
        Me.Label100idx.Size = New System.Drawing.Size(16, 13)
        Me.Label100idx.TabIndex = 0
        Me.Label100idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Silver
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button102.Location = New System.Drawing.Point(336, 192)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(40, 20)
        Me.Button102.TabIndex = 0
        Me.Button102.TabStop = False
        Me.Button102.Text = "選択"
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(584, 248)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(16, 20)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "印"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(160, 248)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(72, 20)
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "届出者氏名"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(384, 192)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(32, 20)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "平成"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(64, 104)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(504, 32)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "　建築基準法第９０条の３の規定により、安全上の措置等に関する計画を届け出ます。"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'DataView2
        '
        Me.DataView2.Table = Me.dsShinseikun.Table2
        '
        'DataView3
        '
        Me.DataView3.Table = Me.dsShinseikun.Table3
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
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM Table3 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address0" & _
            "101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Add" & _
            "ress0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS " & _
            "NULL AND Address0202 IS NULL) AND (BuildingHeight1 = ? OR ? IS NULL AND Building" & _
            "Height1 IS NULL) AND (BuildingHeight2 = ? OR ? IS NULL AND BuildingHeight2 IS NU" & _
            "LL) AND (BuildingLayer0101 = ? OR ? IS NULL AND BuildingLayer0101 IS NULL) AND (" & _
            "BuildingLayer0102 = ? OR ? IS NULL AND BuildingLayer0102 IS NULL) AND (BuildingL" & _
            "ayer0201 = ? OR ? IS NULL AND BuildingLayer0201 IS NULL) AND (BuildingLayer0202 " & _
            "= ? OR ? IS NULL AND BuildingLayer0202 IS NULL) AND (BuildingNumb = ? OR ? IS NU" & _
            "LL AND BuildingNumb IS NULL) AND (BuildingOther = ? OR ? IS NULL AND BuildingOth" & _
            "er IS NULL) AND (BuildingStructure1 = ? OR ? IS NULL AND BuildingStructure1 IS N" & _
            "ULL) AND (BuildingStructure2 = ? OR ? IS NULL AND BuildingStructure2 IS NULL) AN" & _
            "D (CityPlan = ? OR ? IS NULL AND CityPlan IS NULL) AND (CompletDateDay = ? OR ? " & _
            "IS NULL AND CompletDateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND C" & _
            "ompletDateMonth IS NULL) AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYe" & _
            "ar IS NULL) AND (ConstAreaArea1 = ? OR ? IS NULL AND ConstAreaArea1 IS NULL) AND" & _
            " (ConstAreaArea2 = ? OR ? IS NULL AND ConstAreaArea2 IS NULL) AND (ConstClass = " & _
            "? OR ? IS NULL AND ConstClass IS NULL) AND (Fire = ? OR ? IS NULL AND Fire IS NU" & _
            "LL) AND (Fire4 = ? OR ? IS NULL AND Fire4 IS NULL) AND (Fire4Name = ? OR ? IS NU" & _
            "LL AND Fire4Name IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL)" & _
            " AND (LoadLength = ? OR ? IS NULL AND LoadLength IS NULL) AND (LoadWidth = ? OR " & _
            "? IS NULL AND LoadWidth IS NULL) AND (MainUseClass = ? OR ? IS NULL AND MainUseC" & _
            "lass IS NULL) AND (MainUseName = ? OR ? IS NULL AND MainUseName IS NULL) AND ([N" & _
            "ote] = ? OR ? IS NULL AND [Note] IS NULL) AND (Other = ? OR ? IS NULL AND Other " & _
            "IS NULL) AND (OtherAddress = ? OR ? IS NULL AND OtherAddress IS NULL) AND (Permi" & _
            "ssion = ? OR ? IS NULL AND Permission IS NULL) AND (Permission2 = ? OR ? IS NULL" & _
            " AND Permission2 IS NULL) AND (SiteArea0101 = ? OR ? IS NULL AND SiteArea0101 IS" & _
            " NULL) AND (SiteArea0102 = ? OR ? IS NULL AND SiteArea0102 IS NULL) AND (SiteAre" & _
            "a0103 = ? OR ? IS NULL AND SiteArea0103 IS NULL) AND (SiteArea0104 = ? OR ? IS N" & _
            "ULL AND SiteArea0104 IS NULL) AND (SiteArea0201 = ? OR ? IS NULL AND SiteArea020" & _
            "1 IS NULL) AND (SiteArea0202 = ? OR ? IS NULL AND SiteArea0202 IS NULL) AND (Sit" & _
            "eArea0203 = ? OR ? IS NULL AND SiteArea0203 IS NULL) AND (SiteArea0204 = ? OR ? " & _
            "IS NULL AND SiteArea0204 IS NULL) AND (SiteAreaCapacity = ? OR ? IS NULL AND Sit" & _
            "eAreaCapacity IS NULL) AND (SiteAreaCapacity1 = ? OR ? IS NULL AND SiteAreaCapac" & _
            "ity1 IS NULL) AND (SiteAreaCapacity2 = ? OR ? IS NULL AND SiteAreaCapacity2 IS N" & _
            "ULL) AND (SiteAreaCapacity3 = ? OR ? IS NULL AND SiteAreaCapacity3 IS NULL) AND " & _
            "(SiteAreaCapacity4 = ? OR ? IS NULL AND SiteAreaCapacity4 IS NULL) AND (SiteArea" & _
            "Note = ? OR ? IS NULL AND SiteAreaNote IS NULL) AND (SiteAreaRatio = ? OR ? IS N" & _
            "ULL AND SiteAreaRatio IS NULL) AND (SiteAreaRatio1 = ? OR ? IS NULL AND SiteArea" & _
            "Ratio1 IS NULL) AND (SiteAreaRatio2 = ? OR ? IS NULL AND SiteAreaRatio2 IS NULL)" & _
            " AND (SiteAreaRatio3 = ? OR ? IS NULL AND SiteAreaRatio3 IS NULL) AND (SiteAreaR" & _
            "atio4 = ? OR ? IS NULL AND SiteAreaRatio4 IS NULL) AND (SiteAreaUse01 = ? OR ? I" & _
            "S NULL AND SiteAreaUse01 IS NULL) AND (SiteAreaUse02 = ? OR ? IS NULL AND SiteAr" & _
            "eaUse02 IS NULL) AND (SiteAreaUse03 = ? OR ? IS NULL AND SiteAreaUse03 IS NULL) " & _
            "AND (SiteAreaUse04 = ? OR ? IS NULL AND SiteAreaUse04 IS NULL) AND (SpecDate01Da" & _
            "y = ? OR ? IS NULL AND SpecDate01Day IS NULL) AND (SpecDate01Month = ? OR ? IS N" & _
            "ULL AND SpecDate01Month IS NULL) AND (SpecDate01Name = ? OR ? IS NULL AND SpecDa" & _
            "te01Name IS NULL) AND (SpecDate01Num = ? OR ? IS NULL AND SpecDate01Num IS NULL)" & _
            " AND (SpecDate01Year = ? OR ? IS NULL AND SpecDate01Year IS NULL) AND (SpecDate0" & _
            "2Day = ? OR ? IS NULL AND SpecDate02Day IS NULL) AND (SpecDate02Month = ? OR ? I" & _
            "S NULL AND SpecDate02Month IS NULL) AND (SpecDate02Name = ? OR ? IS NULL AND Spe" & _
            "cDate02Name IS NULL) AND (SpecDate02Num = ? OR ? IS NULL AND SpecDate02Num IS NU" & _
            "LL) AND (SpecDate02Year = ? OR ? IS NULL AND SpecDate02Year IS NULL) AND (SpecDa" & _
            "te03Day = ? OR ? IS NULL AND SpecDate03Day IS NULL) AND (SpecDate03Month = ? OR " & _
            "? IS NULL AND SpecDate03Month IS NULL) AND (SpecDate03Name = ? OR ? IS NULL AND " & _
            "SpecDate03Name IS NULL) AND (SpecDate03Num = ? OR ? IS NULL AND SpecDate03Num IS" & _
            " NULL) AND (SpecDate03Year = ? OR ? IS NULL AND SpecDate03Year IS NULL) AND (Spe" & _
            "cialCase = ? OR ? IS NULL AND SpecialCase IS NULL) AND (SpecialCaseClass = ? OR " & _
            "? IS NULL AND SpecialCaseClass IS NULL) AND (StartDateDay = ? OR ? IS NULL AND S" & _
            "tartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMonth IS " & _
            "NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL) AND (TotalA" & _
            "reaAll1 = ? OR ? IS NULL AND TotalAreaAll1 IS NULL) AND (TotalAreaAll2 = ? OR ? " & _
            "IS NULL AND TotalAreaAll2 IS NULL) AND (TotalAreaCommon1 = ? OR ? IS NULL AND To" & _
            "talAreaCommon1 IS NULL) AND (TotalAreaCommon2 = ? OR ? IS NULL AND TotalAreaComm" & _
            "on2 IS NULL) AND (TotalAreaGarage1 = ? OR ? IS NULL AND TotalAreaGarage1 IS NULL" & _
            ") AND (TotalAreaGarage2 = ? OR ? IS NULL AND TotalAreaGarage2 IS NULL) AND (Tota" & _
            "lAreaResidence1 = ? OR ? IS NULL AND TotalAreaResidence1 IS NULL) AND (TotalArea" & _
            "Residence2 = ? OR ? IS NULL AND TotalAreaResidence2 IS NULL) AND (TotalAreaUnder" & _
            "1 = ? OR ? IS NULL AND TotalAreaUnder1 IS NULL) AND (TotalAreaUnder2 = ? OR ? IS" & _
            " NULL AND TotalAreaUnder2 IS NULL)"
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
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingHeight21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingHeight2", System.Data.DataRowVersion.Original, Nothing))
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
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure1", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BuildingStructure11", System.Data.OleDb.OleDbType.VarWChar, 26, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuildingStructure1", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region

End Class
