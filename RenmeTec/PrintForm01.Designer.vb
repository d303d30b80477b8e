Partial Public Class PrintForm01
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrintForm01))
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.dsShinseikun = New dsShinseikun
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.DataView1 = New System.Data.DataView
        Me.odaShinseikun1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.DataView2 = New System.Data.DataView
        Me.odaShinseikun2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.DataView2_1 = New System.Data.DataView
        Me.odaShinseikun2_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.DataView2_2 = New System.Data.DataView
        Me.odaShinseikun2_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.DataView3 = New System.Data.DataView
        Me.odaShinseikun3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.DataView4 = New System.Data.DataView
        Me.odaShinseikun4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.DataView5 = New System.Data.DataView
        Me.odaShinseikun5 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.GroupBox1.SuspendLayout()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 34)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(4, 9)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 22)
        Me.Button11.TabIndex = 11
        Me.Button11.TabStop = False
        Me.Button11.Text = "印"
        Me.ToolTip1.SetToolTip(Me.Button11, "印刷")
        '
        'Button12
        '
        Me.Button12.ContextMenu = Me.ContextMenu1
        Me.Button12.Location = New System.Drawing.Point(31, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(25, 22)
        Me.Button12.TabIndex = 12
        Me.Button12.TabStop = False
        Me.Button12.Text = "倍"
        Me.ToolTip1.SetToolTip(Me.Button12, "拡大率")
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(58, 9)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(25, 22)
        Me.Button13.TabIndex = 13
        Me.Button13.TabStop = False
        Me.Button13.Text = "◀"
        Me.ToolTip1.SetToolTip(Me.Button13, "前のページ")
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(85, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(25, 22)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.Button14.Text = "▶"
        Me.ToolTip1.SetToolTip(Me.Button14, "次のページ")
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(112, 9)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(25, 22)
        Me.Button15.TabIndex = 15
        Me.Button15.TabStop = False
        Me.Button15.Text = "？"
        Me.ToolTip1.SetToolTip(Me.Button15, "ヘルプ")
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(139, 9)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(25, 22)
        Me.Button16.TabIndex = 16
        Me.Button16.TabStop = False
        Me.Button16.Text = "×"
        Me.ToolTip1.SetToolTip(Me.Button16, "閉じる")
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(176, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ページ"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(216, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(56, 19)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = ""
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.ContextMenu = Me.ContextMenu1
        Me.PrintPreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintPreviewControl1.Document = Me.PrintDocument1
        Me.PrintPreviewControl1.Location = New System.Drawing.Point(0, 29)
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Size = New System.Drawing.Size(400, 544)
        Me.PrintPreviewControl1.TabIndex = 0
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem5, Me.MenuItem6, Me.MenuItem7})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "自動"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "200%"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "150%"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "100%"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 4
        Me.MenuItem5.Text = "75%"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 5
        Me.MenuItem6.Text = "50%"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 6
        Me.MenuItem7.Text = "25%"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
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
        'DataView1
        '
        Me.DataView1.Table = Me.dsShinseikun.Table1
        '
        'odaShinseikun1
        '
        Me.odaShinseikun1.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("Designer", "Designer"), New System.Data.Common.DataColumnMapping("Designer2", "Designer2")})})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, Ap" & _
        "plicant2, Designer, Designer2 FROM Table1 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'DataView2
        '
        Me.DataView2.Table = Me.dsShinseikun.Table2
        '
        'odaShinseikun2
        '
        Me.odaShinseikun2.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("OwnerKana", "OwnerKana"), New System.Data.Common.DataColumnMapping("OwnerName", "OwnerName"), New System.Data.Common.DataColumnMapping("OwnerMail", "OwnerMail"), New System.Data.Common.DataColumnMapping("OwnerAddress1", "OwnerAddress1"), New System.Data.Common.DataColumnMapping("OwnerAddress2", "OwnerAddress2"), New System.Data.Common.DataColumnMapping("OwnerTel", "OwnerTel"), New System.Data.Common.DataColumnMapping("RepreQuolification", "RepreQuolification"), New System.Data.Common.DataColumnMapping("RepreRegist1", "RepreRegist1"), New System.Data.Common.DataColumnMapping("RepreNum1", "RepreNum1"), New System.Data.Common.DataColumnMapping("RepreName", "RepreName"), New System.Data.Common.DataColumnMapping("RepreOffice", "RepreOffice"), New System.Data.Common.DataColumnMapping("RepreRegist2", "RepreRegist2"), New System.Data.Common.DataColumnMapping("RepreNum2", "RepreNum2"), New System.Data.Common.DataColumnMapping("RepreOfficeName", "RepreOfficeName"), New System.Data.Common.DataColumnMapping("RepreMail", "RepreMail"), New System.Data.Common.DataColumnMapping("RepreAddress1", "RepreAddress1"), New System.Data.Common.DataColumnMapping("RepreAddress2", "RepreAddress2"), New System.Data.Common.DataColumnMapping("RepreTel", "RepreTel"), New System.Data.Common.DataColumnMapping("Designer1Quolification", "Designer1Quolification"), New System.Data.Common.DataColumnMapping("Designer1Regist1", "Designer1Regist1"), New System.Data.Common.DataColumnMapping("Designer1Num1", "Designer1Num1"), New System.Data.Common.DataColumnMapping("Designer1Name", "Designer1Name"), New System.Data.Common.DataColumnMapping("Designer1Office", "Designer1Office"), New System.Data.Common.DataColumnMapping("Designer1Regist2", "Designer1Regist2"), New System.Data.Common.DataColumnMapping("Designer1Num2", "Designer1Num2"), New System.Data.Common.DataColumnMapping("Designer1OfficeName", "Designer1OfficeName"), New System.Data.Common.DataColumnMapping("Designer1Mail", "Designer1Mail"), New System.Data.Common.DataColumnMapping("Designer1Address1", "Designer1Address1"), New System.Data.Common.DataColumnMapping("Designer1Address2", "Designer1Address2"), New System.Data.Common.DataColumnMapping("Designer1Tel", "Designer1Tel"), New System.Data.Common.DataColumnMapping("Designer1Books", "Designer1Books"), New System.Data.Common.DataColumnMapping("Designer2Quolification", "Designer2Quolification"), New System.Data.Common.DataColumnMapping("Designer2Regist1", "Designer2Regist1"), New System.Data.Common.DataColumnMapping("Designer2Num1", "Designer2Num1"), New System.Data.Common.DataColumnMapping("Designer2Name", "Designer2Name"), New System.Data.Common.DataColumnMapping("Designer2Office", "Designer2Office"), New System.Data.Common.DataColumnMapping("Designer2Regist2", "Designer2Regist2"), New System.Data.Common.DataColumnMapping("Designer2Num2", "Designer2Num2"), New System.Data.Common.DataColumnMapping("Designer2OfficeName", "Designer2OfficeName"), New System.Data.Common.DataColumnMapping("Designer2Mail", "Designer2Mail"), New System.Data.Common.DataColumnMapping("Designer2Address1", "Designer2Address1"), New System.Data.Common.DataColumnMapping("Designer2Address2", "Designer2Address2"), New System.Data.Common.DataColumnMapping("Designer2Tel", "Designer2Tel"), New System.Data.Common.DataColumnMapping("Designer2Books", "Designer2Books"), New System.Data.Common.DataColumnMapping("Designer3Quolification", "Designer3Quolification"), New System.Data.Common.DataColumnMapping("Designer3Regist1", "Designer3Regist1"), New System.Data.Common.DataColumnMapping("Designer3Num1", "Designer3Num1"), New System.Data.Common.DataColumnMapping("Designer3Name", "Designer3Name"), New System.Data.Common.DataColumnMapping("Designer3Office", "Designer3Office"), New System.Data.Common.DataColumnMapping("Designer3Regist2", "Designer3Regist2"), New System.Data.Common.DataColumnMapping("Designer3Num2", "Designer3Num2"), New System.Data.Common.DataColumnMapping("Designer3OfficeName", "Designer3OfficeName"), New System.Data.Common.DataColumnMapping("Designer3Mail", "Designer3Mail"), New System.Data.Common.DataColumnMapping("Designer3Address1", "Designer3Address1"), New System.Data.Common.DataColumnMapping("Designer3Address2", "Designer3Address2"), New System.Data.Common.DataColumnMapping("Designer3Tel", "Designer3Tel"), New System.Data.Common.DataColumnMapping("Designer3Books", "Designer3Books"), New System.Data.Common.DataColumnMapping("Designer4Quolification", "Designer4Quolification"), New System.Data.Common.DataColumnMapping("Designer4Regist1", "Designer4Regist1"), New System.Data.Common.DataColumnMapping("Designer4Num1", "Designer4Num1"), New System.Data.Common.DataColumnMapping("Designer4Name", "Designer4Name"), New System.Data.Common.DataColumnMapping("Designer4Office", "Designer4Office"), New System.Data.Common.DataColumnMapping("Designer4Regist2", "Designer4Regist2"), New System.Data.Common.DataColumnMapping("Designer4Num2", "Designer4Num2"), New System.Data.Common.DataColumnMapping("Designer4OfficeName", "Designer4OfficeName"), New System.Data.Common.DataColumnMapping("Designer4Mail", "Designer4Mail"), New System.Data.Common.DataColumnMapping("Designer4Address1", "Designer4Address1"), New System.Data.Common.DataColumnMapping("Designer4Address2", "Designer4Address2"), New System.Data.Common.DataColumnMapping("Designer4Tel", "Designer4Tel"), New System.Data.Common.DataColumnMapping("Designer4Books", "Designer4Books"), New System.Data.Common.DataColumnMapping("Designer5sw", "Designer5sw"), New System.Data.Common.DataColumnMapping("Designer5Name", "Designer5Name"), New System.Data.Common.DataColumnMapping("Designer5Quolification", "Designer5Quolification"), New System.Data.Common.DataColumnMapping("Designer6sw", "Designer6sw"), New System.Data.Common.DataColumnMapping("Designer6Name", "Designer6Name"), New System.Data.Common.DataColumnMapping("Designer6Quolification", "Designer6Quolification"), New System.Data.Common.DataColumnMapping("Designer7sw", "Designer7sw"), New System.Data.Common.DataColumnMapping("Designer7Name1", "Designer7Name1"), New System.Data.Common.DataColumnMapping("Designer7Quolification1", "Designer7Quolification1"), New System.Data.Common.DataColumnMapping("Designer7Name2", "Designer7Name2"), New System.Data.Common.DataColumnMapping("Designer7Quolification2", "Designer7Quolification2"), New System.Data.Common.DataColumnMapping("Designer7Name3", "Designer7Name3"), New System.Data.Common.DataColumnMapping("Designer7Quolification3", "Designer7Quolification3"), New System.Data.Common.DataColumnMapping("Designer8sw", "Designer8sw"), New System.Data.Common.DataColumnMapping("Designer8Name1", "Designer8Name1"), New System.Data.Common.DataColumnMapping("Designer8Quolification1", "Designer8Quolification1"), New System.Data.Common.DataColumnMapping("Designer8Name2", "Designer8Name2"), New System.Data.Common.DataColumnMapping("Designer8Quolification2", "Designer8Quolification2"), New System.Data.Common.DataColumnMapping("Designer8Name3", "Designer8Name3"), New System.Data.Common.DataColumnMapping("Designer8Quolification3", "Designer8Quolification3")})})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, HousingID, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, OwnerAddress2, OwnerTel, " & _
        "RepreQuolification, RepreRegist1, RepreNum1, RepreName, RepreOffice, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, RepreAddress2, RepreTel, " & _
        "Designer1Quolification, Designer1Regist1, Designer1Num1, Designer1Name, Designer1Office, Designer1Regist2, Designer1Num2, Designer1OfficeName, Designer1Mail, Designer1Address1, Designer1Address2, Designer1Tel, Designer1Books, " & _
        "Designer2Quolification, Designer2Regist1, Designer2Num1, Designer2Name, Designer2Office, Designer2Regist2, Designer2Num2, Designer2OfficeName, Designer2Mail, Designer2Address1, Designer2Address2, Designer2Tel, Designer2Books, " & _
        "Designer3Quolification, Designer3Regist1, Designer3Num1, Designer3Name, Designer3Office, Designer3Regist2, Designer3Num2, Designer3OfficeName, Designer3Mail, Designer3Address1, Designer3Address2, Designer3Tel, Designer3Books, " & _
        "Designer4Quolification, Designer4Regist1, Designer4Num1, Designer4Name, Designer4Office, Designer4Regist2, Designer4Num2, Designer4OfficeName, Designer4Mail, Designer4Address1, Designer4Address2, Designer4Tel, Designer4Books, " & _
        "Designer5sw, Designer5Name, Designer5Quolification, Designer6sw, Designer6Name, Designer6Quolification, " & _
        "Designer7sw, Designer7Name1, Designer7Quolification1, Designer7Name2, Designer7Quolification2, Designer7Name3, Designer7Quolification3, " & _
        "Designer8sw, Designer8Name1, Designer8Quolification1, Designer8Name2, Designer8Quolification2, Designer8Name3, Designer8Quolification3 " & _
        "FROM Table2 ORDER BY HousingID"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinseikun
        '
        'DataView2_1
        '
        Me.DataView2_1.Table = Me.dsShinseikun._Table2_1
        '
        'odaShinseikun2_1
        '
        Me.odaShinseikun2_1.SelectCommand = Me.OleDbSelectCommand3
        Me.odaShinseikun2_1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table2-1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Equip1Name", "Equip1Name"), New System.Data.Common.DataColumnMapping("Equip1OfficeName", "Equip1OfficeName"), New System.Data.Common.DataColumnMapping("Equip1Mail", "Equip1Mail"), New System.Data.Common.DataColumnMapping("Equip1Address1", "Equip1Address1"), New System.Data.Common.DataColumnMapping("Equip1Address2", "Equip1Address2"), New System.Data.Common.DataColumnMapping("Equip1Tel", "Equip1Tel"), New System.Data.Common.DataColumnMapping("Equip1Num", "Equip1Num"), New System.Data.Common.DataColumnMapping("Equip1Books", "Equip1Books"), New System.Data.Common.DataColumnMapping("Equip2Name", "Equip2Name"), New System.Data.Common.DataColumnMapping("Equip2OfficeName", "Equip2OfficeName"), New System.Data.Common.DataColumnMapping("Equip2Mail", "Equip2Mail"), New System.Data.Common.DataColumnMapping("Equip2Address1", "Equip2Address1"), New System.Data.Common.DataColumnMapping("Equip2Address2", "Equip2Address2"), New System.Data.Common.DataColumnMapping("Equip2Tel", "Equip2Tel"), New System.Data.Common.DataColumnMapping("Equip2Num", "Equip2Num"), New System.Data.Common.DataColumnMapping("Equip2Books", "Equip2Books"), New System.Data.Common.DataColumnMapping("Equip3Name", "Equip3Name"), New System.Data.Common.DataColumnMapping("Equip3OfficeName", "Equip3OfficeName"), New System.Data.Common.DataColumnMapping("Equip3Mail", "Equip3Mail"), New System.Data.Common.DataColumnMapping("Equip3Address1", "Equip3Address1"), New System.Data.Common.DataColumnMapping("Equip3Address2", "Equip3Address2"), New System.Data.Common.DataColumnMapping("Equip3Tel", "Equip3Tel"), New System.Data.Common.DataColumnMapping("Equip3Num", "Equip3Num"), New System.Data.Common.DataColumnMapping("Equip3Books", "Equip3Books"), New System.Data.Common.DataColumnMapping("Equip4Name", "Equip4Name"), New System.Data.Common.DataColumnMapping("Equip4OfficeName", "Equip4OfficeName"), New System.Data.Common.DataColumnMapping("Equip4Mail", "Equip4Mail"), New System.Data.Common.DataColumnMapping("Equip4Address1", "Equip4Address1"), New System.Data.Common.DataColumnMapping("Equip4Address2", "Equip4Address2"), New System.Data.Common.DataColumnMapping("Equip4Tel", "Equip4Tel"), New System.Data.Common.DataColumnMapping("Equip4Num", "Equip4Num"), New System.Data.Common.DataColumnMapping("Equip4Books", "Equip4Books"), New System.Data.Common.DataColumnMapping("Super1Quolification", "Super1Quolification"), New System.Data.Common.DataColumnMapping("Super1Regist1", "Super1Regist1"), New System.Data.Common.DataColumnMapping("Super1Num1", "Super1Num1"), New System.Data.Common.DataColumnMapping("Super1Name", "Super1Name"), New System.Data.Common.DataColumnMapping("Super1Office", "Super1Office"), New System.Data.Common.DataColumnMapping("Super1Regist2", "Super1Regist2"), New System.Data.Common.DataColumnMapping("Super1Num2", "Super1Num2"), New System.Data.Common.DataColumnMapping("Super1OfficeName", "Super1OfficeName"), New System.Data.Common.DataColumnMapping("Super1Mail", "Super1Mail"), New System.Data.Common.DataColumnMapping("Super1Address1", "Super1Address1"), New System.Data.Common.DataColumnMapping("Super1Address2", "Super1Address2"), New System.Data.Common.DataColumnMapping("Super1Tel", "Super1Tel"), New System.Data.Common.DataColumnMapping("Super1Books", "Super1Books"), New System.Data.Common.DataColumnMapping("Super2Quolification", "Super2Quolification"), New System.Data.Common.DataColumnMapping("Super2Regist1", "Super2Regist1"), New System.Data.Common.DataColumnMapping("Super2Num1", "Super2Num1"), New System.Data.Common.DataColumnMapping("Super2Name", "Super2Name"), New System.Data.Common.DataColumnMapping("Super2Office", "Super2Office"), New System.Data.Common.DataColumnMapping("Super2Regist2", "Super2Regist2"), New System.Data.Common.DataColumnMapping("Super2Num2", "Super2Num2"), New System.Data.Common.DataColumnMapping("Super2OfficeName", "Super2OfficeName"), New System.Data.Common.DataColumnMapping("Super2Mail", "Super2Mail"), New System.Data.Common.DataColumnMapping("Super2Address1", "Super2Address1"), New System.Data.Common.DataColumnMapping("Super2Address2", "Super2Address2"), New System.Data.Common.DataColumnMapping("Super2Tel", "Super2Tel"), New System.Data.Common.DataColumnMapping("Super2Books", "Super2Books")})})
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT ID, HousingID, Equip1Name, Equip1OfficeName, Equip1Mail, Equip1Address1, E" & _
        "quip1Address2, Equip1Tel, Equip1Num, Equip1Books, Equip2Name, Equip2OfficeName, " & _
        "Equip2Mail, Equip2Address1, Equip2Address2, Equip2Tel, Equip2Num, Equip2Books, E" & _
        "quip3Name, Equip3OfficeName, Equip3Mail, Equip3Address1, Equip3Address2, Equip3Te" & _
        "l, Equip3Num, Equip3Books, Equip4Name, Equip4OfficeName, Equip4Mail, Equip4Addres" & _
        "s1, Equip4Address2, Equip4Tel, Equip4Num, Equip4Books, Super1Quolification, Super" & _
        "1Regist1, Super1Num1, Super1Name, Super1Office, Super1Regist2, Super1Num2, Super" & _
        "1OfficeName, Super1Mail, Super1Address1, Super1Address2, Super1Tel, Super1Books," & _
        " Super2Quolification, Super2Regist1, Super2Num1, Super2Name, Super2Office, Super" & _
        "2Regist2, Super2Num2, Super2OfficeName, Super2Mail, Super2Address1, Super2Addres" & _
        "s2, Super2Tel, Super2Books FROM [Table2-1] ORDER BY HousingID"
        Me.OleDbSelectCommand3.Connection = Me.ocnShinseikun
        '
        'DataView2_2
        '
        Me.DataView2_2.Table = Me.dsShinseikun._Table2_2
        '
        'odaShinseikun2_2
        '
        Me.odaShinseikun2_2.SelectCommand = Me.OleDbSelectCommand7
        Me.odaShinseikun2_2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table2-2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Super3Quolification", "Super3Quolification"), New System.Data.Common.DataColumnMapping("Super3Regist1", "Super3Regist1"), New System.Data.Common.DataColumnMapping("Super3Num1", "Super3Num1"), New System.Data.Common.DataColumnMapping("Super3Name", "Super3Name"), New System.Data.Common.DataColumnMapping("Super3Office", "Super3Office"), New System.Data.Common.DataColumnMapping("Super3Regist2", "Super3Regist2"), New System.Data.Common.DataColumnMapping("Super3Num2", "Super3Num2"), New System.Data.Common.DataColumnMapping("Super3OfficeName", "Super3OfficeName"), New System.Data.Common.DataColumnMapping("Super3Mail", "Super3Mail"), New System.Data.Common.DataColumnMapping("Super3Address1", "Super3Address1"), New System.Data.Common.DataColumnMapping("Super3Address2", "Super3Address2"), New System.Data.Common.DataColumnMapping("Super3Tel", "Super3Tel"), New System.Data.Common.DataColumnMapping("Super3Books", "Super3Books"), New System.Data.Common.DataColumnMapping("Super4Quolification", "Super4Quolification"), New System.Data.Common.DataColumnMapping("Super4Regist1", "Super4Regist1"), New System.Data.Common.DataColumnMapping("Super4Num1", "Super4Num1"), New System.Data.Common.DataColumnMapping("Super4Name", "Super4Name"), New System.Data.Common.DataColumnMapping("Super4Office", "Super4Office"), New System.Data.Common.DataColumnMapping("Super4Regist2", "Super4Regist2"), New System.Data.Common.DataColumnMapping("Super4Num2", "Super4Num2"), New System.Data.Common.DataColumnMapping("Super4OfficeName", "Super4OfficeName"), New System.Data.Common.DataColumnMapping("Super4Mail", "Super4Mail"), New System.Data.Common.DataColumnMapping("Super4Address1", "Super4Address1"), New System.Data.Common.DataColumnMapping("Super4Address2", "Super4Address2"), New System.Data.Common.DataColumnMapping("Super4Tel", "Super4Tel"), New System.Data.Common.DataColumnMapping("Super4Books", "Super4Books"), New System.Data.Common.DataColumnMapping("ConstName", "ConstName"), New System.Data.Common.DataColumnMapping("ConstRegist", "ConstRegist"), New System.Data.Common.DataColumnMapping("ConstNum", "ConstNum"), New System.Data.Common.DataColumnMapping("ConstOfficeName", "ConstOfficeName"), New System.Data.Common.DataColumnMapping("ConstMail", "ConstMail"), New System.Data.Common.DataColumnMapping("ConstAddress1", "ConstAddress1"), New System.Data.Common.DataColumnMapping("ConstAddress2", "ConstAddress2"), New System.Data.Common.DataColumnMapping("ConstTel", "ConstTel"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT ID, HousingID, Super3Quolification, Super3Regist1, Super3Num1, Super3Name, Super3Office, Super3Regist2, Super3Num2, Super3OfficeName, Super3Mail, Super3Address1, Super3Address2, Super3Tel, Super3Books, Super4Quolification, Super4Regist1, Super4Num1, Super4Name, Super4Office, Super4Regist2, Super4Num2, Super4OfficeName, Super4Mail, Super4Address1, Super4Address2, Super4Tel, Super4Books, ConstName, ConstRegist, ConstNum, ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, ConstTel, [Note] FROM [Table2-2] ORDER BY HousingID"
        Me.OleDbSelectCommand7.Connection = Me.ocnShinseikun
        '
        'DataView3
        '
        Me.DataView3.Table = Me.dsShinseikun.Table3
        '
        'odaShinseikun3
        '
        Me.odaShinseikun3.SelectCommand = Me.OleDbSelectCommand4
        Me.odaShinseikun3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table3", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Address0201", "Address0201"), New System.Data.Common.DataColumnMapping("Address0202", "Address0202"), New System.Data.Common.DataColumnMapping("CityPlan", "CityPlan"), New System.Data.Common.DataColumnMapping("Fire", "Fire"), New System.Data.Common.DataColumnMapping("OtherAddress", "OtherAddress"), New System.Data.Common.DataColumnMapping("LoadWidth", "LoadWidth"), New System.Data.Common.DataColumnMapping("LoadLength", "LoadLength"), New System.Data.Common.DataColumnMapping("SiteArea0101", "SiteArea0101"), New System.Data.Common.DataColumnMapping("SiteArea0102", "SiteArea0102"), New System.Data.Common.DataColumnMapping("SiteArea0103", "SiteArea0103"), New System.Data.Common.DataColumnMapping("SiteArea0104", "SiteArea0104"), New System.Data.Common.DataColumnMapping("SiteArea0201", "SiteArea0201"), New System.Data.Common.DataColumnMapping("SiteArea0202", "SiteArea0202"), New System.Data.Common.DataColumnMapping("SiteArea0203", "SiteArea0203"), New System.Data.Common.DataColumnMapping("SiteArea0204", "SiteArea0204"), New System.Data.Common.DataColumnMapping("SiteAreaUse01", "SiteAreaUse01"), New System.Data.Common.DataColumnMapping("SiteAreaUse02", "SiteAreaUse02"), New System.Data.Common.DataColumnMapping("SiteAreaUse03", "SiteAreaUse03"), New System.Data.Common.DataColumnMapping("SiteAreaUse04", "SiteAreaUse04"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity1", "SiteAreaCapacity1"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity2", "SiteAreaCapacity2"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity3", "SiteAreaCapacity3"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity4", "SiteAreaCapacity4"), New System.Data.Common.DataColumnMapping("SiteAreaRatio1", "SiteAreaRatio1"), New System.Data.Common.DataColumnMapping("SiteAreaRatio2", "SiteAreaRatio2"), New System.Data.Common.DataColumnMapping("SiteAreaRatio3", "SiteAreaRatio3"), New System.Data.Common.DataColumnMapping("SiteAreaRatio4", "SiteAreaRatio4"), New System.Data.Common.DataColumnMapping("SiteAreaCapacity", "SiteAreaCapacity"), New System.Data.Common.DataColumnMapping("SiteAreaRatio", "SiteAreaRatio"), New System.Data.Common.DataColumnMapping("SiteAreaNote", "SiteAreaNote"), New System.Data.Common.DataColumnMapping("MainUseClass", "MainUseClass"), New System.Data.Common.DataColumnMapping("MainUseName", "MainUseName"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("ConstAreaArea1", "ConstAreaArea1"), New System.Data.Common.DataColumnMapping("ConstAreaArea2", "ConstAreaArea2"), New System.Data.Common.DataColumnMapping("TotalAreaAll1", "TotalAreaAll1"), New System.Data.Common.DataColumnMapping("TotalAreaAll2", "TotalAreaAll2"), New System.Data.Common.DataColumnMapping("TotalAreaUnder1", "TotalAreaUnder1"), New System.Data.Common.DataColumnMapping("TotalAreaUnder2", "TotalAreaUnder2"), New System.Data.Common.DataColumnMapping("TotalAreaCommon1", "TotalAreaCommon1"), New System.Data.Common.DataColumnMapping("TotalAreaCommon2", "TotalAreaCommon2"), New System.Data.Common.DataColumnMapping("TotalAreaGarage1", "TotalAreaGarage1"), New System.Data.Common.DataColumnMapping("TotalAreaGarage2", "TotalAreaGarage2"), New System.Data.Common.DataColumnMapping("TotalAreaResidence1", "TotalAreaResidence1"), New System.Data.Common.DataColumnMapping("TotalAreaResidence2", "TotalAreaResidence2"), New System.Data.Common.DataColumnMapping("BuildingNumb", "BuildingNumb"), New System.Data.Common.DataColumnMapping("BuildingOther", "BuildingOther"), New System.Data.Common.DataColumnMapping("BuildingHeight1", "BuildingHeight1"), New System.Data.Common.DataColumnMapping("BuildingHeight2", "BuildingHeight2"), New System.Data.Common.DataColumnMapping("BuildingLayer0101", "BuildingLayer0101"), New System.Data.Common.DataColumnMapping("BuildingLayer0102", "BuildingLayer0102"), New System.Data.Common.DataColumnMapping("BuildingLayer0201", "BuildingLayer0201"), New System.Data.Common.DataColumnMapping("BuildingLayer0202", "BuildingLayer0202"), New System.Data.Common.DataColumnMapping("BuildingStructure1", "BuildingStructure1"), New System.Data.Common.DataColumnMapping("BuildingStructure2", "BuildingStructure2"), New System.Data.Common.DataColumnMapping("SpecialCase", "SpecialCase"), New System.Data.Common.DataColumnMapping("SpecialCaseClass", "SpecialCaseClass"), New System.Data.Common.DataColumnMapping("Permission", "Permission"), New System.Data.Common.DataColumnMapping("Permission2", "Permission2"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("SpecDate01Num", "SpecDate01Num"), New System.Data.Common.DataColumnMapping("SpecDate01Year", "SpecDate01Year"), New System.Data.Common.DataColumnMapping("SpecDate01Month", "SpecDate01Month"), New System.Data.Common.DataColumnMapping("SpecDate01Day", "SpecDate01Day"), New System.Data.Common.DataColumnMapping("SpecDate01Name", "SpecDate01Name"), New System.Data.Common.DataColumnMapping("SpecDate02Num", "SpecDate02Num"), New System.Data.Common.DataColumnMapping("SpecDate02Year", "SpecDate02Year"), New System.Data.Common.DataColumnMapping("SpecDate02Month", "SpecDate02Month"), New System.Data.Common.DataColumnMapping("SpecDate02Day", "SpecDate02Day"), New System.Data.Common.DataColumnMapping("SpecDate02Name", "SpecDate02Name"), New System.Data.Common.DataColumnMapping("SpecDate03Num", "SpecDate03Num"), New System.Data.Common.DataColumnMapping("SpecDate03Year", "SpecDate03Year"), New System.Data.Common.DataColumnMapping("SpecDate03Month", "SpecDate03Month"), New System.Data.Common.DataColumnMapping("SpecDate03Day", "SpecDate03Day"), New System.Data.Common.DataColumnMapping("SpecDate03Name", "SpecDate03Name"), New System.Data.Common.DataColumnMapping("Other", "Other"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("Fire4", "Fire4"), New System.Data.Common.DataColumnMapping("Fire4Name", "Fire4Name")})})
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT ID, HousingID, Address0101, Address0102, Address0201, Address0202, CityPla" & _
        "n, Fire, OtherAddress, LoadWidth, LoadLength, SiteArea0101, SiteArea0102, SiteAre" & _
        "a0103, SiteArea0104, SiteArea0201, SiteArea0202, SiteArea0203, SiteArea0204, Site" & _
        "AreaUse01, SiteAreaUse02, SiteAreaUse03, SiteAreaUse04, SiteAreaCapacity1, SiteAr" & _
        "eaCapacity2, SiteAreaCapacity3, SiteAreaCapacity4, SiteAreaRatio1, SiteAreaRatio2" & _
        ", SiteAreaRatio3, SiteAreaRatio4, SiteAreaCapacity, SiteAreaRatio, SiteAreaNote, " & _
        "MainUseClass, MainUseName, ConstClass, ConstAreaArea1, ConstAreaArea2, TotalArea" & _
        "All1, TotalAreaAll2, TotalAreaUnder1, TotalAreaUnder2, TotalAreaCommon1, TotalAr" & _
        "eaCommon2, TotalAreaGarage1, TotalAreaGarage2, TotalAreaResidence1, TotalAreaResi" & _
        "dence2, BuildingNumb, BuildingOther, BuildingHeight1, BuildingHeight2, BuildingLa" & _
        "yer0101, BuildingLayer0102, BuildingLayer0201, BuildingLayer0202, BuildingStructu" & _
        "re1, BuildingStructure2, SpecialCase, SpecialCaseClass, Permission, Permission2, " & _
        "StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, C" & _
        "ompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01Day, Spe" & _
        "cDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day, SpecD" & _
        "ate02Name, SpecDate03Num, SpecDate03Year, SpecDate03Month, SpecDate03Day, SpecDat" & _
        "e03Name, Other, [Note], Fire4, Fire4Name FROM Table3 ORDER BY HousingID"
        Me.OleDbSelectCommand4.Connection = Me.ocnShinseikun
        '
        'DataView4
        '
        Me.DataView4.Table = Me.dsShinseikun.Table4
        '
        'odaShinseikun4
        '
        Me.odaShinseikun4.SelectCommand = Me.OleDbSelectCommand5
        Me.odaShinseikun4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table4", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Number", "Number"), New System.Data.Common.DataColumnMapping("UseClass1", "UseClass1"), New System.Data.Common.DataColumnMapping("UseName1", "UseName1"), New System.Data.Common.DataColumnMapping("UseClass2", "UseClass2"), New System.Data.Common.DataColumnMapping("UseName2", "UseName2"), New System.Data.Common.DataColumnMapping("UseClass3", "UseClass3"), New System.Data.Common.DataColumnMapping("UseName3", "UseName3"), New System.Data.Common.DataColumnMapping("UseClass4", "UseClass4"), New System.Data.Common.DataColumnMapping("UseName4", "UseName4"), New System.Data.Common.DataColumnMapping("UseClass5", "UseClass5"), New System.Data.Common.DataColumnMapping("UseName5", "UseName5"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("Structure1", "Structure1"), New System.Data.Common.DataColumnMapping("Structure2", "Structure2"), New System.Data.Common.DataColumnMapping("FireResist", "FireResist"), New System.Data.Common.DataColumnMapping("LayerNumb1", "LayerNumb1"), New System.Data.Common.DataColumnMapping("LayerNumb2", "LayerNumb2"), New System.Data.Common.DataColumnMapping("LayerNumb3", "LayerNumb3"), New System.Data.Common.DataColumnMapping("LayerNumb4", "LayerNumb4"), New System.Data.Common.DataColumnMapping("HeightMax", "HeightMax"), New System.Data.Common.DataColumnMapping("HeightEavesMax", "HeightEavesMax"), New System.Data.Common.DataColumnMapping("EquipmentKind1", "EquipmentKind1"), New System.Data.Common.DataColumnMapping("EquipmentKind2", "EquipmentKind2"), New System.Data.Common.DataColumnMapping("CheckExistence", "CheckExistence"), New System.Data.Common.DataColumnMapping("CheckExistenceClass", "CheckExistenceClass"), New System.Data.Common.DataColumnMapping("CheckExistenceNum1", "CheckExistenceNum1"), New System.Data.Common.DataColumnMapping("CheckExistenceNum2", "CheckExistenceNum2"), New System.Data.Common.DataColumnMapping("FloorArea0101", "FloorArea0101"), New System.Data.Common.DataColumnMapping("FloorArea0102", "FloorArea0102"), New System.Data.Common.DataColumnMapping("FloorArea0103", "FloorArea0103"), New System.Data.Common.DataColumnMapping("FloorArea0201", "FloorArea0201"), New System.Data.Common.DataColumnMapping("FloorArea0202", "FloorArea0202"), New System.Data.Common.DataColumnMapping("FloorArea0203", "FloorArea0203"), New System.Data.Common.DataColumnMapping("FloorArea0301", "FloorArea0301"), New System.Data.Common.DataColumnMapping("FloorArea0302", "FloorArea0302"), New System.Data.Common.DataColumnMapping("FloorArea0303", "FloorArea0303"), New System.Data.Common.DataColumnMapping("FloorArea0401", "FloorArea0401"), New System.Data.Common.DataColumnMapping("FloorArea0402", "FloorArea0402"), New System.Data.Common.DataColumnMapping("FloorArea0403", "FloorArea0403"), New System.Data.Common.DataColumnMapping("FloorArea0501", "FloorArea0501"), New System.Data.Common.DataColumnMapping("FloorArea0502", "FloorArea0502"), New System.Data.Common.DataColumnMapping("FloorArea0503", "FloorArea0503"), New System.Data.Common.DataColumnMapping("FloorArea0601", "FloorArea0601"), New System.Data.Common.DataColumnMapping("FloorArea0602", "FloorArea0602"), New System.Data.Common.DataColumnMapping("FloorArea0603", "FloorArea0603"), New System.Data.Common.DataColumnMapping("FloorArea0701", "FloorArea0701"), New System.Data.Common.DataColumnMapping("FloorArea0702", "FloorArea0702"), New System.Data.Common.DataColumnMapping("FloorArea0703", "FloorArea0703"), New System.Data.Common.DataColumnMapping("FloorArea0801", "FloorArea0801"), New System.Data.Common.DataColumnMapping("FloorArea0802", "FloorArea0802"), New System.Data.Common.DataColumnMapping("FloorArea0803", "FloorArea0803"), New System.Data.Common.DataColumnMapping("FloorArea0901", "FloorArea0901"), New System.Data.Common.DataColumnMapping("FloorArea0902", "FloorArea0902"), New System.Data.Common.DataColumnMapping("FloorArea0903", "FloorArea0903"), New System.Data.Common.DataColumnMapping("FloorArea1001", "FloorArea1001"), New System.Data.Common.DataColumnMapping("FloorArea1002", "FloorArea1002"), New System.Data.Common.DataColumnMapping("FloorArea1003", "FloorArea1003"), New System.Data.Common.DataColumnMapping("Roof", "Roof"), New System.Data.Common.DataColumnMapping("Wall", "Wall"), New System.Data.Common.DataColumnMapping("Eaves", "Eaves"), New System.Data.Common.DataColumnMapping("FloorHeight", "FloorHeight"), New System.Data.Common.DataColumnMapping("RestRoom", "RestRoom"), New System.Data.Common.DataColumnMapping("Other", "Other"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, HousingID, [Number], UseClass1, UseName1, UseClass2, UseName2, UseClas" & _
        "s3, UseName3, UseClass4, UseName4, UseClass5, UseName5, ConstClass, Structure1, S" & _
        "tructure2, FireResist, LayerNumb1, LayerNumb2, LayerNumb3, LayerNumb4, HeightMax" & _
        ", HeightEavesMax, EquipmentKind1, EquipmentKind2, CheckExistence, CheckExistence" & _
        "Class, CheckExistenceNum1, CheckExistenceNum2, FloorArea0101, FloorArea0102, Floo" & _
        "rArea0103, FloorArea0201, FloorArea0202, FloorArea0203, FloorArea0301, FloorArea0" & _
        "302, FloorArea0303, FloorArea0401, FloorArea0402, FloorArea0403, FloorArea0501, F" & _
        "loorArea0502, FloorArea0503, FloorArea0601, FloorArea0602, FloorArea0603, FloorAr" & _
        "ea0701, FloorArea0702, FloorArea0703, FloorArea0801, FloorArea0802, FloorArea0803" & _
        ", FloorArea0901, FloorArea0902, FloorArea0903, FloorArea1001, FloorArea1002, Floo" & _
        "rArea1003, Roof, Wall, Eaves, FloorHeight, RestRoom, Other, [Note] FROM Table4 OR" & _
        "DER BY HousingID, [Number]"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinseikun
        '
        'DataView5
        '
        Me.DataView5.Table = Me.dsShinseikun.Table5
        '
        'odaShinseikun5
        '
        Me.odaShinseikun5.SelectCommand = Me.OleDbSelectCommand6
        Me.odaShinseikun5.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table5", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Numb", "Numb"), New System.Data.Common.DataColumnMapping("Floor", "Floor"), New System.Data.Common.DataColumnMapping("Diameter", "Diameter"), New System.Data.Common.DataColumnMapping("Vdistance", "Vdistance"), New System.Data.Common.DataColumnMapping("FloorHeight", "FloorHeight"), New System.Data.Common.DataColumnMapping("CeilingHeight", "CeilingHeight"), New System.Data.Common.DataColumnMapping("UseClass1", "UseClass1"), New System.Data.Common.DataColumnMapping("UseName1", "UseName1"), New System.Data.Common.DataColumnMapping("UseArea1", "UseArea1"), New System.Data.Common.DataColumnMapping("UseClass2", "UseClass2"), New System.Data.Common.DataColumnMapping("UseName2", "UseName2"), New System.Data.Common.DataColumnMapping("UseArea2", "UseArea2"), New System.Data.Common.DataColumnMapping("UseClass3", "UseClass3"), New System.Data.Common.DataColumnMapping("UseName3", "UseName3"), New System.Data.Common.DataColumnMapping("UseArea3", "UseArea3"), New System.Data.Common.DataColumnMapping("UseClass4", "UseClass4"), New System.Data.Common.DataColumnMapping("UseName4", "UseName4"), New System.Data.Common.DataColumnMapping("UseArea4", "UseArea4"), New System.Data.Common.DataColumnMapping("UseClass5", "UseClass5"), New System.Data.Common.DataColumnMapping("UseName5", "UseName5"), New System.Data.Common.DataColumnMapping("UseArea5", "UseArea5"), New System.Data.Common.DataColumnMapping("UseClass6", "UseClass6"), New System.Data.Common.DataColumnMapping("UseName6", "UseName6"), New System.Data.Common.DataColumnMapping("UseArea6", "UseArea6"), New System.Data.Common.DataColumnMapping("Other", "Other"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT ID, HousingID, Numb, Floor, Diameter, Vdistance, FloorHeight, CeilingHeig" & _
        "ht, UseClass1, UseName1, UseArea1, UseClass2, UseName2, UseArea2, UseClass3, UseN" & _
        "ame3, UseArea3, UseClass4, UseName4, UseArea4, UseClass5, UseName5, UseArea5, Use" & _
        "Class6, UseName6, UseArea6, Other, [Note] FROM Table5 ORDER BY HousingID, Numb, " & _
        "Floor"
        Me.OleDbSelectCommand6.Connection = Me.ocnShinseikun
        '
        'PrintForm01
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(400, 573)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PrintPreviewControl1)
        Me.DockPadding.Top = 29
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me, "Kenshin.chm")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "PrintForm01"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
