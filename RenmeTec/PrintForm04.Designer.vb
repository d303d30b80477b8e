Partial Public Class PrintForm04
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrintForm04))
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.dsShinseikun = New MimeZa.dsShinseikun
        Me.DataView11 = New System.Data.DataView
        Me.DataView12 = New System.Data.DataView
        Me.DataView12_1 = New System.Data.DataView
        Me.odaShinseikun11 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun12_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun12 = New System.Data.OleDb.OleDbDataAdapter
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView12_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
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
        'odaShinseikun11
        '
        Me.odaShinseikun11.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun11.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table11", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Applicant", "Applicant"), New System.Data.Common.DataColumnMapping("Applicant2", "Applicant2")})})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, Ap" & _
            "plicant2 FROM Table11 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'DataView11
        '
        Me.DataView11.Table = Me.dsShinseikun.Table11
        '
        'odaShinseikun12
        '
        Me.odaShinseikun12.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun12.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table12", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("OwnerKana", "OwnerKana"), New System.Data.Common.DataColumnMapping("OwnerName", "OwnerName"), New System.Data.Common.DataColumnMapping("OwnerMail", "OwnerMail"), New System.Data.Common.DataColumnMapping("OwnerAddress1", "OwnerAddress1"), New System.Data.Common.DataColumnMapping("OwnerAddress2", "OwnerAddress2"), New System.Data.Common.DataColumnMapping("OwnerTel", "OwnerTel"), New System.Data.Common.DataColumnMapping("RepreQuolification", "RepreQuolification"), New System.Data.Common.DataColumnMapping("RepreRegist1", "RepreRegist1"), New System.Data.Common.DataColumnMapping("RepreNum1", "RepreNum1"), New System.Data.Common.DataColumnMapping("RepreName", "RepreName"), New System.Data.Common.DataColumnMapping("RepreOffice", "RepreOffice"), New System.Data.Common.DataColumnMapping("RepreRegist2", "RepreRegist2"), New System.Data.Common.DataColumnMapping("RepreNum2", "RepreNum2"), New System.Data.Common.DataColumnMapping("RepreOfficeName", "RepreOfficeName"), New System.Data.Common.DataColumnMapping("RepreMail", "RepreMail"), New System.Data.Common.DataColumnMapping("RepreAddress1", "RepreAddress1"), New System.Data.Common.DataColumnMapping("RepreAddress2", "RepreAddress2"), New System.Data.Common.DataColumnMapping("RepreTel", "RepreTel"), New System.Data.Common.DataColumnMapping("Designer1Quolification", "Designer1Quolification"), New System.Data.Common.DataColumnMapping("Designer1Regist1", "Designer1Regist1"), New System.Data.Common.DataColumnMapping("Designer1Num1", "Designer1Num1"), New System.Data.Common.DataColumnMapping("Designer1Name", "Designer1Name"), New System.Data.Common.DataColumnMapping("Designer1Office", "Designer1Office"), New System.Data.Common.DataColumnMapping("Designer1Regist2", "Designer1Regist2"), New System.Data.Common.DataColumnMapping("Designer1Num2", "Designer1Num2"), New System.Data.Common.DataColumnMapping("Designer1OfficeName", "Designer1OfficeName"), New System.Data.Common.DataColumnMapping("Designer1Mail", "Designer1Mail"), New System.Data.Common.DataColumnMapping("Designer1Address1", "Designer1Address1"), New System.Data.Common.DataColumnMapping("Designer1Address2", "Designer1Address2"), New System.Data.Common.DataColumnMapping("Designer1Tel", "Designer1Tel"), New System.Data.Common.DataColumnMapping("Designer1Books", "Designer1Books"), New System.Data.Common.DataColumnMapping("Designer2Quolification", "Designer2Quolification"), New System.Data.Common.DataColumnMapping("Designer2Regist1", "Designer2Regist1"), New System.Data.Common.DataColumnMapping("Designer2Num1", "Designer2Num1"), New System.Data.Common.DataColumnMapping("Designer2Name", "Designer2Name"), New System.Data.Common.DataColumnMapping("Designer2Office", "Designer2Office"), New System.Data.Common.DataColumnMapping("Designer2Regist2", "Designer2Regist2"), New System.Data.Common.DataColumnMapping("Designer2Num2", "Designer2Num2"), New System.Data.Common.DataColumnMapping("Designer2OfficeName", "Designer2OfficeName"), New System.Data.Common.DataColumnMapping("Designer2Mail", "Designer2Mail"), New System.Data.Common.DataColumnMapping("Designer2Address1", "Designer2Address1"), New System.Data.Common.DataColumnMapping("Designer2Address2", "Designer2Address2"), New System.Data.Common.DataColumnMapping("Designer2Tel", "Designer2Tel"), New System.Data.Common.DataColumnMapping("Designer2Books", "Designer2Books"), New System.Data.Common.DataColumnMapping("Designer3Quolification", "Designer3Quolification"), New System.Data.Common.DataColumnMapping("Designer3Regist1", "Designer3Regist1"), New System.Data.Common.DataColumnMapping("Designer3Num1", "Designer3Num1"), New System.Data.Common.DataColumnMapping("Designer3Name", "Designer3Name"), New System.Data.Common.DataColumnMapping("Designer3Office", "Designer3Office"), New System.Data.Common.DataColumnMapping("Designer3Regist2", "Designer3Regist2"), New System.Data.Common.DataColumnMapping("Designer3Num2", "Designer3Num2"), New System.Data.Common.DataColumnMapping("Designer3OfficeName", "Designer3OfficeName"), New System.Data.Common.DataColumnMapping("Designer3Mail", "Designer3Mail"), New System.Data.Common.DataColumnMapping("Designer3Address1", "Designer3Address1"), New System.Data.Common.DataColumnMapping("Designer3Address2", "Designer3Address2"), New System.Data.Common.DataColumnMapping("Designer3Tel", "Designer3Tel"), New System.Data.Common.DataColumnMapping("Designer3Books", "Designer3Books"), New System.Data.Common.DataColumnMapping("Designer4Quolification", "Designer4Quolification"), New System.Data.Common.DataColumnMapping("Designer4Regist1", "Designer4Regist1"), New System.Data.Common.DataColumnMapping("Designer4Num1", "Designer4Num1"), New System.Data.Common.DataColumnMapping("Designer4Name", "Designer4Name"), New System.Data.Common.DataColumnMapping("Designer4Office", "Designer4Office"), New System.Data.Common.DataColumnMapping("Designer4Regist2", "Designer4Regist2"), New System.Data.Common.DataColumnMapping("Designer4Num2", "Designer4Num2"), New System.Data.Common.DataColumnMapping("Designer4OfficeName", "Designer4OfficeName"), New System.Data.Common.DataColumnMapping("Designer4Mail", "Designer4Mail"), New System.Data.Common.DataColumnMapping("Designer4Address1", "Designer4Address1"), New System.Data.Common.DataColumnMapping("Designer4Address2", "Designer4Address2"), New System.Data.Common.DataColumnMapping("Designer4Tel", "Designer4Tel"), New System.Data.Common.DataColumnMapping("Designer4Books", "Designer4Books")})})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, HousingID, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, OwnerAddres" & _
            "s2, OwnerTel, RepreQuolification, RepreRegist1, RepreNum1, RepreName, RepreOffic" & _
            "e, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, RepreAddr" & _
            "ess2, RepreTel, Designer1Quolification, Designer1Regist1, Designer1Num1, Designe" & _
            "r1Name, Designer1Office, Designer1Regist2, Designer1Num2, Designer1OfficeName, D" & _
            "esigner1Mail, Designer1Address1, Designer1Address2, Designer1Tel, Designer1Books" & _
            ", Designer2Quolification, Designer2Regist1, Designer2Num1, Designer2Name, Design" & _
            "er2Office, Designer2Regist2, Designer2Num2, Designer2OfficeName, Designer2Mail, " & _
            "Designer2Address1, Designer2Address2, Designer2Tel, Designer2Books, Designer3Quo" & _
            "lification, Designer3Regist1, Designer3Num1, Designer3Name, Designer3Office, Des" & _
            "igner3Regist2, Designer3Num2, Designer3OfficeName, Designer3Mail, Designer3Addre" & _
            "ss1, Designer3Address2, Designer3Tel, Designer3Books, Designer4Quolification, Des" & _
            "igner4Regist1, Designer4Num1, Designer4Name, Designer4Office, Designer4Regist2, D" & _
            "esigner4Num2, Designer4OfficeName, Designer4Mail, Designer4Address1, Designer4Ad" & _
            "dress2, Designer4Tel, Designer4Books FROM Table12 ORDER BY HousingID"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinseikun
        '
        'DataView12
        '
        Me.DataView12.Table = Me.dsShinseikun.Table12
        '
        'odaShinseikun12_1
        '
        Me.odaShinseikun12_1.SelectCommand = Me.OleDbSelectCommand3
        Me.odaShinseikun12_1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table12-1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("ConstName", "ConstName"), New System.Data.Common.DataColumnMapping("ConstRegist", "ConstRegist"), New System.Data.Common.DataColumnMapping("ConstNum", "ConstNum"), New System.Data.Common.DataColumnMapping("ConstOfficeName", "ConstOfficeName"), New System.Data.Common.DataColumnMapping("ConstMail", "ConstMail"), New System.Data.Common.DataColumnMapping("ConstAddress1", "ConstAddress1"), New System.Data.Common.DataColumnMapping("ConstAddress2", "ConstAddress2"), New System.Data.Common.DataColumnMapping("ConstTel", "ConstTel"), New System.Data.Common.DataColumnMapping("SiteAddress11", "SiteAddress11"), New System.Data.Common.DataColumnMapping("SiteAddress12", "SiteAddress12"), New System.Data.Common.DataColumnMapping("SiteAddress21", "SiteAddress21"), New System.Data.Common.DataColumnMapping("SiteAddress22", "SiteAddress22"), New System.Data.Common.DataColumnMapping("StructureNumber", "StructureNumber"), New System.Data.Common.DataColumnMapping("StructureKind", "StructureKind"), New System.Data.Common.DataColumnMapping("StructureKindName", "StructureKindName"), New System.Data.Common.DataColumnMapping("StructureHeight", "StructureHeight"), New System.Data.Common.DataColumnMapping("StructureStructure", "StructureStructure"), New System.Data.Common.DataColumnMapping("StructureConst1", "StructureConst1"), New System.Data.Common.DataColumnMapping("StructureConst2", "StructureConst2"), New System.Data.Common.DataColumnMapping("StructureOther", "StructureOther"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("SpecDate01Num", "SpecDate01Num"), New System.Data.Common.DataColumnMapping("SpecDate01Year", "SpecDate01Year"), New System.Data.Common.DataColumnMapping("SpecDate01Month", "SpecDate01Month"), New System.Data.Common.DataColumnMapping("SpecDate01Day", "SpecDate01Day"), New System.Data.Common.DataColumnMapping("SpecDate01Name", "SpecDate01Name"), New System.Data.Common.DataColumnMapping("SpecDate02Num", "SpecDate02Num"), New System.Data.Common.DataColumnMapping("SpecDate02Year", "SpecDate02Year"), New System.Data.Common.DataColumnMapping("SpecDate02Month", "SpecDate02Month"), New System.Data.Common.DataColumnMapping("SpecDate02Day", "SpecDate02Day"), New System.Data.Common.DataColumnMapping("SpecDate02Name", "SpecDate02Name"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT ID, HousingID, ConstName, ConstRegist, ConstNum, ConstOfficeName, ConstMail" & _
            ", ConstAddress1, ConstAddress2, ConstTel, SiteAddress11, SiteAddress12, SiteAddr" & _
            "ess21, SiteAddress22, StructureNumber, StructureKind, StructureKindName, Structu" & _
            "reHeight, StructureStructure, StructureConst1, StructureConst2, StructureOther, " & _
            "StartDateYear, StartDateMonth, StartDateDay, CompletDateYear, CompletDateMonth, " & _
            "CompletDateDay, SpecDate01Num, SpecDate01Year, SpecDate01Month, SpecDate01Day, S" & _
            "pecDate01Name, SpecDate02Num, SpecDate02Year, SpecDate02Month, SpecDate02Day, Sp" & _
            "ecDate02Name, [Note] FROM [Table12-1] ORDER BY HousingID"
        Me.OleDbSelectCommand3.Connection = Me.ocnShinseikun
        '
        'DataView12_1
        '
        Me.DataView12_1.Table = Me.dsShinseikun._Table12_1
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.ContextMenu = Me.ContextMenu1
        Me.PrintPreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintPreviewControl1.Document = Me.PrintDocument1
        Me.PrintPreviewControl1.Location = New System.Drawing.Point(0, 29)
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Size = New System.Drawing.Size(400, 544)
        Me.PrintPreviewControl1.TabIndex = 0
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
        'Button11
        '
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(4, 9)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 22)
        Me.Button11.TabIndex = 11
        Me.Button11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button11, "印刷")
        '
        'Button13
        '
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(29, 9)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 22)
        Me.Button13.TabIndex = 13
        Me.Button13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button13, "前のページ")
        '
        'Button14
        '
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.Location = New System.Drawing.Point(54, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 22)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button14, "次のページ")
        '
        'Button15
        '
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.Location = New System.Drawing.Point(79, 9)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(23, 22)
        Me.Button15.TabIndex = 15
        Me.Button15.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button15, "ヘルプ")
        '
        'Button16
        '
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.Location = New System.Drawing.Point(104, 9)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(23, 22)
        Me.Button16.TabIndex = 16
        Me.Button16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button16, "閉じる")
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(146, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(48, 19)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = ""
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(134, 34)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'PrintForm04
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(400, 573)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PrintPreviewControl1)
        Me.DockPadding.Top = 29
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me, "Kenshin.chm")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "PrintForm04"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView12_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
