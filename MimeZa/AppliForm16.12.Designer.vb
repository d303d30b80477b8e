Partial Public Class AppliForm16
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.Button101 = New System.Windows.Forms.Button
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.ListBox1511 = New System.Windows.Forms.ListBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.Label706 = New System.Windows.Forms.Label
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.Label708 = New System.Windows.Forms.Label
        Me.Label705 = New System.Windows.Forms.Label
        Me.Label707 = New System.Windows.Forms.Label
        Me.Label701 = New System.Windows.Forms.Label
        Me.Label714 = New System.Windows.Forms.Label
        Me.Label713 = New System.Windows.Forms.Label
        Me.Label712 = New System.Windows.Forms.Label
        Me.Label100idx = New System.Windows.Forms.Label
        Me.Button102 = New System.Windows.Forms.Button
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.Label716 = New System.Windows.Forms.Label
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.Label715 = New System.Windows.Forms.Label
        Me.Label711 = New System.Windows.Forms.Label
        Me.Label710 = New System.Windows.Forms.Label
        Me.Label709 = New System.Windows.Forms.Label
        Me.Label704 = New System.Windows.Forms.Label
        Me.Label703 = New System.Windows.Forms.Label
        Me.Label702 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.TextBox224 = New System.Windows.Forms.TextBox
        Me.Label825 = New System.Windows.Forms.Label
        Me.ComboBox223 = New System.Windows.Forms.ComboBox
        Me.Label824 = New System.Windows.Forms.Label
        Me.TextBox222 = New System.Windows.Forms.TextBox
        Me.Button204 = New System.Windows.Forms.Button
        Me.ComboBox221 = New System.Windows.Forms.ComboBox
        Me.TextBox220 = New System.Windows.Forms.TextBox
        Me.Button203 = New System.Windows.Forms.Button
        Me.ComboBox219 = New System.Windows.Forms.ComboBox
        Me.Label823 = New System.Windows.Forms.Label
        Me.Label822 = New System.Windows.Forms.Label
        Me.Label821 = New System.Windows.Forms.Label
        Me.PictureBox804 = New System.Windows.Forms.PictureBox
        Me.PictureBox803 = New System.Windows.Forms.PictureBox
        Me.TextBox218 = New System.Windows.Forms.TextBox
        Me.TextBox214 = New System.Windows.Forms.TextBox
        Me.TextBox210 = New System.Windows.Forms.TextBox
        Me.ComboBox212 = New System.Windows.Forms.ComboBox
        Me.ComboBox208 = New System.Windows.Forms.ComboBox
        Me.ComboBox211 = New System.Windows.Forms.ComboBox
        Me.ComboBox207 = New System.Windows.Forms.ComboBox
        Me.ComboBox216 = New System.Windows.Forms.ComboBox
        Me.TextBox217 = New System.Windows.Forms.TextBox
        Me.Label817 = New System.Windows.Forms.Label
        Me.TextBox213 = New System.Windows.Forms.TextBox
        Me.Label816 = New System.Windows.Forms.Label
        Me.Label815 = New System.Windows.Forms.Label
        Me.Label812 = New System.Windows.Forms.Label
        Me.TextBox209 = New System.Windows.Forms.TextBox
        Me.Label811 = New System.Windows.Forms.Label
        Me.Label810 = New System.Windows.Forms.Label
        Me.Button202 = New System.Windows.Forms.Button
        Me.Label814 = New System.Windows.Forms.Label
        Me.Label820 = New System.Windows.Forms.Label
        Me.Label819 = New System.Windows.Forms.Label
        Me.Label818 = New System.Windows.Forms.Label
        Me.Label813 = New System.Windows.Forms.Label
        Me.Label809 = New System.Windows.Forms.Label
        Me.Label808 = New System.Windows.Forms.Label
        Me.PictureBox802 = New System.Windows.Forms.PictureBox
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.ComboBox204 = New System.Windows.Forms.ComboBox
        Me.TextBox205 = New System.Windows.Forms.TextBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.Button201 = New System.Windows.Forms.Button
        Me.Label807 = New System.Windows.Forms.Label
        Me.Label806 = New System.Windows.Forms.Label
        Me.Label805 = New System.Windows.Forms.Label
        Me.Label804 = New System.Windows.Forms.Label
        Me.Label803 = New System.Windows.Forms.Label
        Me.Label802 = New System.Windows.Forms.Label
        Me.Label200idx = New System.Windows.Forms.Label
        Me.PictureBox801 = New System.Windows.Forms.PictureBox
        Me.Label801 = New System.Windows.Forms.Label
        Me.TextBox235 = New System.Windows.Forms.TextBox
        Me.TextBox234 = New System.Windows.Forms.TextBox
        Me.TextBox233 = New System.Windows.Forms.TextBox
        Me.Number232 = New GrapeCity.Win.Input.Number
        Me.Number231 = New GrapeCity.Win.Input.Number
        Me.Number230 = New GrapeCity.Win.Input.Number
        Me.Number227 = New GrapeCity.Win.Input.Number
        Me.Mask215 = New GrapeCity.Win.Input.Mask
        Me.Mask203 = New GrapeCity.Win.Input.Mask
        Me.Edit201 = New GrapeCity.Win.Input.Edit
        Me.Button206 = New System.Windows.Forms.Button
        Me.Button205 = New System.Windows.Forms.Button
        Me.TextBox242 = New System.Windows.Forms.TextBox
        Me.TextBox241 = New System.Windows.Forms.TextBox
        Me.TextBox240 = New System.Windows.Forms.TextBox
        Me.TextBox239 = New System.Windows.Forms.TextBox
        Me.TextBox238 = New System.Windows.Forms.TextBox
        Me.TextBox237 = New System.Windows.Forms.TextBox
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar
        Me.ListBox2531 = New System.Windows.Forms.ListBox
        Me.ListBox2521 = New System.Windows.Forms.ListBox
        Me.ListBox2511 = New System.Windows.Forms.ListBox
        Me.Label853 = New System.Windows.Forms.Label
        Me.Label856 = New System.Windows.Forms.Label
        Me.Label855 = New System.Windows.Forms.Label
        Me.Label854 = New System.Windows.Forms.Label
        Me.Label852 = New System.Windows.Forms.Label
        Me.PictureBox807 = New System.Windows.Forms.PictureBox
        Me.PictureBox808 = New System.Windows.Forms.PictureBox
        Me.TextBox243 = New System.Windows.Forms.TextBox
        Me.Label848 = New System.Windows.Forms.Label
        Me.PictureBox806 = New System.Windows.Forms.PictureBox
        Me.Label851 = New System.Windows.Forms.Label
        Me.Label850 = New System.Windows.Forms.Label
        Me.Label849 = New System.Windows.Forms.Label
        Me.Label847 = New System.Windows.Forms.Label
        Me.Label857 = New System.Windows.Forms.Label
        Me.Label844 = New System.Windows.Forms.Label
        Me.Label842 = New System.Windows.Forms.Label
        Me.Label837 = New System.Windows.Forms.Label
        Me.Label838 = New System.Windows.Forms.Label
        Me.Label845 = New System.Windows.Forms.Label
        Me.Label841 = New System.Windows.Forms.Label
        Me.Label840 = New System.Windows.Forms.Label
        Me.Label839 = New System.Windows.Forms.Label
        Me.Label843 = New System.Windows.Forms.Label
        Me.Label836 = New System.Windows.Forms.Label
        Me.Label835 = New System.Windows.Forms.Label
        Me.TextBox229 = New System.Windows.Forms.TextBox
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label834 = New System.Windows.Forms.Label
        Me.CheckBox2604 = New System.Windows.Forms.CheckBox
        Me.CheckBox2603 = New System.Windows.Forms.CheckBox
        Me.CheckBox2602 = New System.Windows.Forms.CheckBox
        Me.CheckBox2601 = New System.Windows.Forms.CheckBox
        Me.Label833 = New System.Windows.Forms.Label
        Me.Label832 = New System.Windows.Forms.Label
        Me.Label831 = New System.Windows.Forms.Label
        Me.TextBox225 = New System.Windows.Forms.TextBox
        Me.Label830 = New System.Windows.Forms.Label
        Me.ComboBox226 = New System.Windows.Forms.ComboBox
        Me.Label829 = New System.Windows.Forms.Label
        Me.Label827 = New System.Windows.Forms.Label
        Me.TextBox236 = New System.Windows.Forms.TextBox
        Me.Label846 = New System.Windows.Forms.Label
        Me.Label826 = New System.Windows.Forms.Label
        Me.PictureBox805 = New System.Windows.Forms.PictureBox
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label001 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button001 = New System.Windows.Forms.Button
        Me.TextBox001 = New System.Windows.Forms.TextBox
        Me.Button002 = New System.Windows.Forms.Button
        Me.OleDbSelectCommand7 = New OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New OleDb.OleDbCommand
        Me.OleDbDeleteCommand7 = New OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New OleDb.OleDbCommand
        Me.OleDbDeleteCommand8 = New OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New OleDb.OleDbCommand
        Me.OleDbDeleteCommand9 = New OleDb.OleDbCommand
        Me.ocnMail = New OleDb.OleDbConnection
        Me.dsMail = New MimeZa.dsMail
        Me.odaMail = New OleDb.OleDbDataAdapter
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand3 = New OleDb.OleDbCommand
        Me.OleDbCommand4 = New OleDb.OleDbCommand
        Me.odaShinsei4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.odaShinseikun2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.odaShinsei = New System.Data.OleDb.OleDbDataAdapter
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.dsShinseikun = New MimeZa.dsShinseikun
        Me.dsShinsei = New MimeZa.dsShinsei
        Me.odaShinsei1 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun3 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataView77 = New System.Data.DataView
        Me.DataView76 = New System.Data.DataView
        Me.odaShinseikun77 = New System.Data.OleDb.OleDbDataAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.odaShinseikun76 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataView3 = New System.Data.DataView
        Me.DataView2 = New System.Data.DataView
        Me.odaShinsei10 = New System.Data.OleDb.OleDbDataAdapter
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.odaShinsei9 = New System.Data.OleDb.OleDbDataAdapter
        Me.ocnShinsei = New System.Data.OleDb.OleDbConnection
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.DataView76, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.DataView77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mask203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
        '
        'dsShinsei
        '
        Me.dsShinsei.DataSetName = "dsShinsei"
        Me.dsShinsei.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DataView2
        '
        Me.DataView2.Table = Me.dsShinseikun.Table2
        '
        'DataView3
        '
        Me.DataView3.Table = Me.dsShinseikun.Table3
        '
        'ocnShinsei
        '
        Me.ocnShinsei.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ShinSei.mdb"
        '
        'odaShinsei
        '
        Me.odaShinsei.SelectCommand = Me.OleDbSelectCommand5
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, Kana, Name, Mail, Address1, Address2, Tel FROM ShareTBL1 ORDER BY Kana"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinsei
        '
        'odaShinsei1
        '
        Me.odaShinsei1.SelectCommand = Me.OleDbSelectCommand6
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT ID, Qualification, RegistClass1, RegistNum1, Name, Office, RegistClass2, " & _
            "RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books FROM ShareTBL2 ORDE" & _
            "R BY Name"
        Me.OleDbSelectCommand6.Connection = Me.ocnShinsei
        '
        'odaShinsei4
        '
        Me.odaShinsei4.SelectCommand = Me.OleDbSelectCommand7
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT ID, Name, Name2 FROM ShareTBL5 ORDER BY Name"
        Me.OleDbSelectCommand7.Connection = Me.ocnShinsei
        '
        'odaShinsei9
        '
        Me.odaShinsei9.SelectCommand = Me.OleDbSelectCommand8
        '
        'OleDbSelectCommand8
        '
        Me.OleDbSelectCommand8.CommandText = "SELECT ID, Structure FROM ShareTBL10 ORDER BY Structure"
        Me.OleDbSelectCommand8.Connection = Me.ocnShinsei
        '
        'ocnShinseikun
        '
        Me.ocnShinseikun.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'odaShinseikun76
        '
        Me.odaShinseikun76.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaShinseikun76.InsertCommand = Me.OleDbInsertCommand1
        Me.odaShinseikun76.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun76.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table76", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Law10", "Law10"), New System.Data.Common.DataColumnMapping("Law20", "Law20"), New System.Data.Common.DataColumnMapping("Law21", "Law21"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2")})})
        Me.odaShinseikun76.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Table76 WHERE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant " & _
            "IS NULL) AND (Applicant2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Director " & _
            "= ? OR ? IS NULL AND Director IS NULL) AND (HousingID = ? OR ? IS NULL AND Housi" & _
            "ngID IS NULL) AND (Law10 = ? OR ? IS NULL AND Law10 IS NULL) AND (Law20 = ? OR ?" & _
            " IS NULL AND Law20 IS NULL) AND (Law21 = ? OR ? IS NULL AND Law21 IS NULL) AND (P" & _
            "assesDay = ? OR ? IS NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NUL" & _
            "L AND PassesMonth IS NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS NUL" & _
            "L)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law10", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law101", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law20", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law201", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law21", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law211", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Table76(HousingID, Law10, Law20, Law21, Director, PassesYear, PassesMo" & _
            "nth, PassesDay, Applicant, Applicant2) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law10", System.Data.OleDb.OleDbType.VarWChar, 6, "Law10"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law21", System.Data.OleDb.OleDbType.VarWChar, 6, "Law21"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, Law10, Law20, Law21, Director, PassesYear, PassesMonth, Pas" & _
            "sesDay, Applicant, Applicant2 FROM Table76 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Table76 SET HousingID = ?, Law10 = ?, Law20 = ?, Law21 = ?, Director = ?, P" & _
            "assesYear = ?, PassesMonth = ?, PassesDay = ?, Applicant = ?, Applicant2 = ? WHE" & _
            "RE (ID = ?) AND (Applicant = ? OR ? IS NULL AND Applicant IS NULL) AND (Applican" & _
            "t2 = ? OR ? IS NULL AND Applicant2 IS NULL) AND (Director = ? OR ? IS NULL AND D" & _
            "irector IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Law" & _
            "10 = ? OR ? IS NULL AND Law10 IS NULL) AND (Law20 = ? OR ? IS NULL AND Law20 IS " & _
            "NULL) AND (Law21 = ? OR ? IS NULL AND Law21 IS NULL) AND (PassesDay = ? OR ? IS " & _
            "NULL AND PassesDay IS NULL) AND (PassesMonth = ? OR ? IS NULL AND PassesMonth IS " & _
            "NULL) AND (PassesYear = ? OR ? IS NULL AND PassesYear IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.Integer, 0, "HousingID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law10", System.Data.OleDb.OleDbType.VarWChar, 6, "Law10"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law20", System.Data.OleDb.OleDbType.VarWChar, 6, "Law20"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Law21", System.Data.OleDb.OleDbType.VarWChar, 6, "Law21"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 20, "Director"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesYear"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesMonth"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, "PassesDay"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, "Applicant2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant2", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Applicant21", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Applicant2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law10", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law101", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law20", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law201", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law21", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Law211", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Law21", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PassesYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PassesYear", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnMail
        '
        Me.ocnMail.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Mail.mdb"
        '
        'odaMail
        '
        Me.odaMail.SelectCommand = Me.OleDbCommand3
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT 郵便番号, 都道府県, 住所 FROM [郵便番号テーブル]"
        Me.OleDbCommand3.Connection = Me.ocnMail
        '
        'dsMail
        '
        Me.dsMail.DataSetName = "dsMail"
        Me.dsMail.Locale = New System.Globalization.CultureInfo("ja-JP")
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
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument1
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label806.TabIndex = 0
        Me.Label806.Text = "【ﾆ.住　　所】"
        Me.Label806.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label805
        '
        Me.Label805.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label805.Location = New System.Drawing.Point(56, 104)
        Me.Label805.Name = "Label805"
        Me.Label805.Size = New System.Drawing.Size(88, 20)
        Me.Label805.TabIndex = 0
        Me.Label805.Text = "【ﾊ.郵便番号】"
        Me.Label805.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label804
        '
        Me.Label804.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label804.Location = New System.Drawing.Point(56, 84)
        Me.Label804.Name = "Label804"
        Me.Label804.Size = New System.Drawing.Size(112, 20)
        Me.Label804.TabIndex = 0
        Me.Label804.Text = "【ｲ.氏名のフリガナ】"
        Me.Label804.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label803
        '
        Me.Label803.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label803.Location = New System.Drawing.Point(56, 64)
        Me.Label803.Name = "Label803"
        Me.Label803.Size = New System.Drawing.Size(80, 20)
        Me.Label803.TabIndex = 0
        Me.Label803.Text = "【ﾛ.氏　　名】"
        Me.Label803.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label802
        '
        Me.Label802.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label802.Location = New System.Drawing.Point(32, 40)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(72, 20)
        Me.Label802.TabIndex = 0
        Me.Label802.Text = "【1.申請者】"
        Me.Label802.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200idx
        '
        Me.Label200idx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView77, "HousingID"))
        Me.Label200idx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200idx.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label200idx.Location = New System.Drawing.Point(40, 8)
        Me.Label200idx.Name = "Label200idx"
        Me.Label200idx.Size = New System.Drawing.Size(16, 13)
        Me.Label200idx.TabIndex = 0
        Me.Label200idx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox801
        '
        Me.PictureBox801.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox801.Location = New System.Drawing.Point(32, 32)
        Me.PictureBox801.Name = "PictureBox801"
        Me.PictureBox801.Size = New System.Drawing.Size(576, 1)
        Me.PictureBox801.TabIndex = 0
        Me.PictureBox801.TabStop = False
        '
        'Label801
        '
        Me.Label801.AutoSize = True
        Me.Label801.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label801.Location = New System.Drawing.Point(320, 8)
        Me.Label801.Name = "Label801"
        Me.Label801.Size = New System.Drawing.Size(61, 18)
        Me.Label801.TabIndex = 0
        Me.Label801.Text = "(第二面)"
        '
        'odaShinseikun77
        '
        Me.odaShinseikun77.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odaShinseikun77.InsertCommand = Me.OleDbInsertCommand2
        Me.odaShinseikun77.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun77.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table77", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("ApplicantKana", "ApplicantKana"), New System.Data.Common.DataColumnMapping("ApplicantName", "ApplicantName"), New System.Data.Common.DataColumnMapping("ApplicantMail", "ApplicantMail"), New System.Data.Common.DataColumnMapping("ApplicantAddress1", "ApplicantAddress1"), New System.Data.Common.DataColumnMapping("ApplicantAddress2", "ApplicantAddress2"), New System.Data.Common.DataColumnMapping("ApplicantTel", "ApplicantTel"), New System.Data.Common.DataColumnMapping("DesignerQuolification", "DesignerQuolification"), New System.Data.Common.DataColumnMapping("DesignerRegist1", "DesignerRegist1"), New System.Data.Common.DataColumnMapping("DesignerNum1", "DesignerNum1"), New System.Data.Common.DataColumnMapping("DesignerName", "DesignerName"), New System.Data.Common.DataColumnMapping("DesignerOffice", "DesignerOffice"), New System.Data.Common.DataColumnMapping("DesignerRegist2", "DesignerRegist2"), New System.Data.Common.DataColumnMapping("DesignerNum2", "DesignerNum2"), New System.Data.Common.DataColumnMapping("DesignerOfficeName", "DesignerOfficeName"), New System.Data.Common.DataColumnMapping("DesignerMail", "DesignerMail"), New System.Data.Common.DataColumnMapping("DesignerAddress1", "DesignerAddress1"), New System.Data.Common.DataColumnMapping("DesignerAddress2", "DesignerAddress2"), New System.Data.Common.DataColumnMapping("DesignerTel", "DesignerTel"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Address0201", "Address0201"), New System.Data.Common.DataColumnMapping("Address0202", "Address0202"), New System.Data.Common.DataColumnMapping("SiteAreaUse", "SiteAreaUse"), New System.Data.Common.DataColumnMapping("OtherAddress", "OtherAddress"), New System.Data.Common.DataColumnMapping("StructureClass", "StructureClass"), New System.Data.Common.DataColumnMapping("StructureName", "StructureName"), New System.Data.Common.DataColumnMapping("StructureHeight", "StructureHeight"), New System.Data.Common.DataColumnMapping("StructureConst1", "StructureConst1"), New System.Data.Common.DataColumnMapping("StructureConst2", "StructureConst2"), New System.Data.Common.DataColumnMapping("StructureArea1", "StructureArea1"), New System.Data.Common.DataColumnMapping("StructureArea2", "StructureArea2"), New System.Data.Common.DataColumnMapping("StructureNum1", "StructureNum1"), New System.Data.Common.DataColumnMapping("StructureNum2", "StructureNum2"), New System.Data.Common.DataColumnMapping("StructureOther", "StructureOther"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun77.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Table77 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Addres" & _
            "s0101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (" & _
            "Address0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address0202 = ? OR ?" & _
            " IS NULL AND Address0202 IS NULL) AND (ApplicantAddress1 = ? OR ? IS NULL AND A" & _
            "pplicantAddress1 IS NULL) AND (ApplicantAddress2 = ? OR ? IS NULL AND Applicant" & _
            "Address2 IS NULL) AND (ApplicantKana = ? OR ? IS NULL AND ApplicantKana IS NULL" & _
            ") AND (ApplicantMail = ? OR ? IS NULL AND ApplicantMail IS NULL) AND (Applicant" & _
            "Name = ? OR ? IS NULL AND ApplicantName IS NULL) AND (ApplicantTel = ? OR ? IS " & _
            "NULL AND ApplicantTel IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletD" & _
            "ateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS " & _
            "NULL) AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (De" & _
            "signerAddress1 = ? OR ? IS NULL AND DesignerAddress1 IS NULL) AND (DesignerAddr" & _
            "ess2 = ? OR ? IS NULL AND DesignerAddress2 IS NULL) AND (DesignerMail = ? OR ? " & _
            "IS NULL AND DesignerMail IS NULL) AND (DesignerName = ? OR ? IS NULL AND Design" & _
            "erName IS NULL) AND (DesignerNum1 = ? OR ? IS NULL AND DesignerNum1 IS NULL) AN" & _
            "D (DesignerNum2 = ? OR ? IS NULL AND DesignerNum2 IS NULL) AND (DesignerOffice " & _
            "= ? OR ? IS NULL AND DesignerOffice IS NULL) AND (DesignerOfficeName = ? OR ? I" & _
            "S NULL AND DesignerOfficeName IS NULL) AND (DesignerQuolification = ? OR ? IS N" & _
            "ULL AND DesignerQuolification IS NULL) AND (DesignerRegist1 = ? OR ? IS NULL AN" & _
            "D DesignerRegist1 IS NULL) AND (DesignerRegist2 = ? OR ? IS NULL AND DesignerRe" & _
            "gist2 IS NULL) AND (DesignerTel = ? OR ? IS NULL AND DesignerTel IS NULL) AND (H" & _
            "ousingID = ? OR ? IS NULL AND HousingID IS NULL) AND ([Note] = ? OR ? IS NULL AN" & _
            "D [Note] IS NULL) AND (OtherAddress = ? OR ? IS NULL AND OtherAddress IS NULL) A" & _
            "ND (SiteAreaUse = ? OR ? IS NULL AND SiteAreaUse IS NULL) AND (StartDateDay = ? " & _
            "OR ? IS NULL AND StartDateDay IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND " & _
            "StartDateMonth IS NULL) AND (StartDateYear = ? OR ? IS NULL AND StartDateYear IS" & _
            " NULL) AND (StructureArea1 = ? OR ? IS NULL AND StructureArea1 IS NULL) AND (Str" & _
            "uctureArea2 = ? OR ? IS NULL AND StructureArea2 IS NULL) AND (StructureClass = ?" & _
            " OR ? IS NULL AND StructureClass IS NULL) AND (StructureConst1 = ? OR ? IS NULL " & _
            "AND StructureConst1 IS NULL) AND (StructureConst2 = ? OR ? IS NULL AND Structure" & _
            "Const2 IS NULL) AND (StructureHeight = ? OR ? IS NULL AND StructureHeight IS NU" & _
            "LL) AND (StructureName = ? OR ? IS NULL AND StructureName IS NULL) AND (Structur" & _
            "eNum1 = ? OR ? IS NULL AND StructureNum1 IS NULL) AND (StructureNum2 = ? OR ? I" & _
            "S NULL AND StructureNum2 IS NULL) AND (StructureOther = ? OR ? IS NULL AND Struc" & _
            "tureOther IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0202", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantKana1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantKana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantName1", System.Data.OleDb.OleDbType.VarWChar, 64, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ApplicantTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicantTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompletDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompletDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOffice1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOffice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerQuolification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerQuolification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerRegist21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerRegist2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DesignerTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DesignerTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OtherAddress1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OtherAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SiteAreaUse1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteAreaUse", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateDay1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateDay", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateMonth1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateMonth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StartDateYear1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StartDateYear", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureArea21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureArea2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureClass", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureClass1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureClass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst2", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_StructureConst21", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StructureConst2", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
