Option Strict Off
Option Explicit On

Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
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
        Me.dsShinseikun = New MimeZa.dsShinseikun
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DataView16 = New System.Data.DataView
        Me.DataView2 = New System.Data.DataView
        Me.DataView2_1 = New System.Data.DataView
        Me.DataView2_2 = New System.Data.DataView
        Me.DataView3 = New System.Data.DataView
        Me.DataView4 = New System.Data.DataView
        Me.DataView5 = New System.Data.DataView
        Me.odaShinseikun16 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun5 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.odaShinseikun2_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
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
        'DataView16
        '
        Me.DataView16.Table = Me.dsShinseikun.Table16
        '
        'odaShinseikun16
        '
        Me.odaShinseikun16.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun16.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table16", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2"), New System.Data.Common.DataColumnMapping("Designer", "Designer"), New System.Data.Common.DataColumnMapping("Designer2", "Designer2"), New System.Data.Common.DataColumnMapping("BondNumber", "BondNumber"), New System.Data.Common.DataColumnMapping("BondDateYear", "BondDateYear"), New System.Data.Common.DataColumnMapping("BondDateMonth", "BondDateMonth"), New System.Data.Common.DataColumnMapping("BondDateDay", "BondDateDay"), New System.Data.Common.DataColumnMapping("BonderName", "BonderName"), New System.Data.Common.DataColumnMapping("BondNote", "BondNote")})})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, A" & _
            "pplicant2, Designer, Designer2, BondNumber, BondDateYear, BondDateMonth, BondDat" & _
            "eDay, BonderName, BondNote FROM Table16 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'odaShinseikun2_1
        '
        Me.odaShinseikun2_1.DeleteCommand = Me.OleDbDeleteCommand3
        Me.odaShinseikun2_1.InsertCommand = Me.OleDbInsertCommand3
        Me.odaShinseikun2_1.SelectCommand = Me.OleDbSelectCommand3
        Me.odaShinseikun2_1.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM [Table2-1] WHERE (ID = ?) AND (Equip1Address1 = ? OR ? IS NULL AND Eq" & _
            "uip1Address1 IS NULL) AND (Equip1Address2 = ? OR ? IS NULL AND Equip1Address2 IS" & _
            " NULL) AND (Equip1Books = ? OR ? IS NULL AND Equip1Books IS NULL) AND (Equip1Mai" & _
            "l = ? OR ? IS NULL AND Equip1Mail IS NULL) AND (Equip1Name = ? OR ? IS NULL AND " & _
            "Equip1Name IS NULL) AND (Equip1Num = ? OR ? IS NULL AND Equip1Num IS NULL) AND (" & _
            "Equip1OfficeName = ? OR ? IS NULL AND Equip1OfficeName IS NULL) AND (Equip1Tel = " & _
            "? OR ? IS NULL AND Equip1Tel IS NULL) AND (Equip2Address1 = ? OR ? IS NULL AND E" & _
            "quip2Address1 IS NULL) AND (Equip2Address2 = ? OR ? IS NULL AND Equip2Address2 I" & _
            "S NULL) AND (Equip2Books = ? OR ? IS NULL AND Equip2Books IS NULL) AND (Equip2Ma" & _
            "il = ? OR ? IS NULL AND Equip2Mail IS NULL) AND (Equip2Name = ? OR ? IS NULL AND" & _
            " Equip2Name IS NULL) AND (Equip2Num = ? OR ? IS NULL AND Equip2Num IS NULL) AND " & _
            "(Equip2OfficeName = ? OR ? IS NULL AND Equip2OfficeName IS NULL) AND (Equip2Tel " & _
            "= ? OR ? IS NULL AND Equip2Tel IS NULL) AND (Equip3Address1 = ? OR ? IS NULL AND" & _
            " Equip3Address1 IS NULL) AND (Equip3Address2 = ? OR ? IS NULL AND Equip3Address2" & _
            " IS NULL) AND (Equip3Books = ? OR ? IS NULL AND Equip3Books IS NULL) AND (Equip3" & _
            "Mail = ? OR ? IS NULL AND Equip3Mail IS NULL) AND (Equip3Name = ? OR ? IS NULL A" & _
            "ND Equip3Name IS NULL) AND (Equip3Num = ? OR ? IS NULL AND Equip3Num IS NULL) AN" & _
            "D (Equip3OfficeName = ? OR ? IS NULL AND Equip3OfficeName IS NULL) AND (Equip3Te" & _
            "l = ? OR ? IS NULL AND Equip3Tel IS NULL) AND (Equip4Address1 = ? OR ? IS NULL A" & _
            "ND Equip4Address1 IS NULL) AND (Equip4Address2 = ? OR ? IS NULL AND Equip4Addres" & _
            "s2 IS NULL) AND (Equip4Books = ? OR ? IS NULL AND Equip4Books IS NULL) AND (Equip" & _
            "4Mail = ? OR ? IS NULL AND Equip4Mail IS NULL) AND (Equip4Name = ? OR ? IS NULL " & _
            "AND Equip4Name IS NULL) AND (Equip4Num = ? OR ? IS NULL AND Equip4Num IS NULL) A" & _
            "ND (Equip4OfficeName = ? OR ? IS NULL AND Equip4OfficeName IS NULL) AND (Equip4Te" & _
            "l = ? OR ? IS NULL AND Equip4Tel IS NULL) AND (HousingID = ? OR ? IS NULL AND Ho" & _
            "usingID IS NULL) AND (Super1Address1 = ? OR ? IS NULL AND Super1Address1 IS NULL" & _
            ") AND (Super1Address2 = ? OR ? IS NULL AND Super1Address2 IS NULL) AND (Super1Bo" & _
            "oks = ? OR ? IS NULL AND Super1Books IS NULL) AND (Super1Mail = ? OR ? IS NULL A" & _
            "ND Super1Mail IS NULL) AND (Super1Name = ? OR ? IS NULL AND Super1Name IS NULL) " & _
            "AND (Super1Num1 = ? OR ? IS NULL AND Super1Num1 IS NULL) AND (Super1Num2 = ? OR " & _
            "? IS NULL AND Super1Num2 IS NULL) AND (Super1Office = ? OR ? IS NULL AND Super1Of" & _
            "fice IS NULL) AND (Super1OfficeName = ? OR ? IS NULL AND Super1OfficeName IS NULL" & _
            ") AND (Super1Quolification = ? OR ? IS NULL AND Super1Quolification IS NULL) AND " & _
            "(Super1Regist1 = ? OR ? IS NULL AND Super1Regist1 IS NULL) AND (Super1Regist2 = " & _
            "? OR ? IS NULL AND Super1Regist2 IS NULL) AND (Super1Tel = ? OR ? IS NULL AND Su" & _
            "per1Tel IS NULL) AND (Super2Address1 = ? OR ? IS NULL AND Super2Address1 IS NULL" & _
            ") AND (Super2Address2 = ? OR ? IS NULL AND Super2Address2 IS NULL) AND (Super2Bo" & _
            "oks = ? OR ? IS NULL AND Super2Books IS NULL) AND (Super2Mail = ? OR ? IS NULL A" & _
            "ND Super2Mail IS NULL) AND (Super2Name = ? OR ? IS NULL AND Super2Name IS NULL) " & _
            "AND (Super2Num1 = ? OR ? IS NULL AND Super2Num1 IS NULL) AND (Super2Num2 = ? OR " & _
            "? IS NULL AND Super2Num2 IS NULL) AND (Super2Office = ? OR ? IS NULL AND Super2Of" & _
            "fice IS NULL) AND (Super2OfficeName = ? OR ? IS NULL AND Super2OfficeName IS NULL" & _
            ") AND (Super2Quolification = ? OR ? IS NULL AND Super2Quolification IS NULL) AND " & _
            "(Super2Regist1 = ? OR ? IS NULL AND Super2Regist1 IS NULL) AND (Super2Regist2 = " & _
            "? OR ? IS NULL AND Super2Regist2 IS NULL) AND (Super2Tel = ? OR ? IS NULL AND Su" & _
            "per2Tel IS NULL)"
        Me.OleDbDeleteCommand3.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address1", System.Data.OleDb.OleDbType.WChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address11", System.Data.OleDb.OleDbType.WChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address2", System.Data.OleDb.OleDbType.WChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Address21", System.Data.OleDb.OleDbType.WChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Books", System.Data.OleDb.OleDbType.WChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Books1", System.Data.OleDb.OleDbType.WChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Mail", System.Data.OleDb.OleDbType.WChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Mail1", System.Data.OleDb.OleDbType.WChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Name", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Name1", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Num", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Num1", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1OfficeName", System.Data.OleDb.OleDbType.WChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1OfficeName1", System.Data.OleDb.OleDbType.WChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Tel", System.Data.OleDb.OleDbType.WChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip1Tel1", System.Data.OleDb.OleDbType.WChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip1Tel", System.Data.DataRowVersion.Original, Nothing))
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

    End Sub

#End Region

End Class
