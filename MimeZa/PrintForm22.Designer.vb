Partial Public Class PrintForm22
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使って変更してください。
    'コード エディタを使って変更しないでください。
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinseikun61 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataView61 As System.Data.DataView
    Friend WithEvents odaShinseikun62 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataView62 As System.Data.DataView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.dsShinseikun = New MimeZa.dsShinseikun
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection
        Me.odaShinseikun61 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.DataView61 = New System.Data.DataView
        Me.odaShinseikun62 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.DataView62 = New System.Data.DataView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.MenuItem1.Text = "全体表示"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "２００％"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "１５０％"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "１００％"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 4
        Me.MenuItem5.Text = "７５％"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 5
        Me.MenuItem6.Text = "５０％"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 6
        Me.MenuItem7.Text = "２５％"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(228, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ページ"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(176, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(48, 19)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = ""
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.PrintPreviewControl1.Zoom = 0.3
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
        'odaShinseikun61
        '
        Me.odaShinseikun61.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun61.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table61", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("NotificationName", "NotificationName"), New System.Data.Common.DataColumnMapping("NotificationName2", "NotificationName2")})})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, PassesYear, PassesMonth, PassesDay, Director, NotificationN" & _
            "ame, NotificationName2 FROM Table61 ORDER BY HousingID"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'DataView61
        '
        Me.DataView61.Table = Me.dsShinseikun.Table61
        '
        'odaShinseikun62
        '
        Me.odaShinseikun62.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun62.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table62", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("OwnerKana", "OwnerKana"), New System.Data.Common.DataColumnMapping("OwnerName", "OwnerName"), New System.Data.Common.DataColumnMapping("OwnerMail", "OwnerMail"), New System.Data.Common.DataColumnMapping("OwnerAddress1", "OwnerAddress1"), New System.Data.Common.DataColumnMapping("OwnerAddress2", "OwnerAddress2"), New System.Data.Common.DataColumnMapping("OwnerTel", "OwnerTel"), New System.Data.Common.DataColumnMapping("RepreQuolification", "RepreQuolification"), New System.Data.Common.DataColumnMapping("RepreRegist1", "RepreRegist1"), New System.Data.Common.DataColumnMapping("RepreNum1", "RepreNum1"), New System.Data.Common.DataColumnMapping("RepreName", "RepreName"), New System.Data.Common.DataColumnMapping("RepreOffice", "RepreOffice"), New System.Data.Common.DataColumnMapping("RepreRegist2", "RepreRegist2"), New System.Data.Common.DataColumnMapping("RepreNum2", "RepreNum2"), New System.Data.Common.DataColumnMapping("RepreOfficeName", "RepreOfficeName"), New System.Data.Common.DataColumnMapping("RepreMail", "RepreMail"), New System.Data.Common.DataColumnMapping("RepreAddress1", "RepreAddress1"), New System.Data.Common.DataColumnMapping("RepreAddress2", "RepreAddress2"), New System.Data.Common.DataColumnMapping("RepreTel", "RepreTel"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("InstallationKana", "InstallationKana"), New System.Data.Common.DataColumnMapping("InstallationName", "InstallationName"), New System.Data.Common.DataColumnMapping("Area", "Area"), New System.Data.Common.DataColumnMapping("Use", "Use"), New System.Data.Common.DataColumnMapping("BuildingStructure1", "BuildingStructure1"), New System.Data.Common.DataColumnMapping("BuildingStructure2", "BuildingStructure2"), New System.Data.Common.DataColumnMapping("BuildingLayer1", "BuildingLayer1"), New System.Data.Common.DataColumnMapping("BuildingLayer2", "BuildingLayer2"), New System.Data.Common.DataColumnMapping("SiteArea", "SiteArea"), New System.Data.Common.DataColumnMapping("ConstAreaArea", "ConstAreaArea"), New System.Data.Common.DataColumnMapping("TotalArea", "TotalArea"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("UsePeriodYear1", "UsePeriodYear1"), New System.Data.Common.DataColumnMapping("UsePeriodmonth1", "UsePeriodmonth1"), New System.Data.Common.DataColumnMapping("UsePeriodDay1", "UsePeriodDay1"), New System.Data.Common.DataColumnMapping("UsePeriodYear2", "UsePeriodYear2"), New System.Data.Common.DataColumnMapping("UsePeriodmonth2", "UsePeriodmonth2"), New System.Data.Common.DataColumnMapping("UsePeriodDay2", "UsePeriodDay2"), New System.Data.Common.DataColumnMapping("BondNumber", "BondNumber"), New System.Data.Common.DataColumnMapping("BondDateYear", "BondDateYear"), New System.Data.Common.DataColumnMapping("BondDateMonth", "BondDateMonth"), New System.Data.Common.DataColumnMapping("BondDateDay", "BondDateDay"), New System.Data.Common.DataColumnMapping("BonderName", "BonderName"), New System.Data.Common.DataColumnMapping("TemporaryUseNum", "TemporaryUseNum"), New System.Data.Common.DataColumnMapping("TemporaryUseYear", "TemporaryUseYear"), New System.Data.Common.DataColumnMapping("TemporaryUseMonth", "TemporaryUseMonth"), New System.Data.Common.DataColumnMapping("TemporaryUseDay", "TemporaryUseDay"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, HousingID, OwnerKana, OwnerName, OwnerMail, OwnerAddress1, OwnerAddre" & _
            "ss2, OwnerTel, RepreQuolification, RepreRegist1, RepreNum1, RepreName, RepreOffi" & _
            "ce, RepreRegist2, RepreNum2, RepreOfficeName, RepreMail, RepreAddress1, RepreAdd" & _
            "ress2, RepreTel, Address0101, Address0102, InstallationKana, InstallationName, A" & _
            "rea, Use, BuildingStructure1, BuildingStructure2, BuildingLayer1, BuildingLayer2" & _
            ", SiteArea, ConstAreaArea, TotalArea, StartDateYear, StartDateMonth, StartDateDa" & _
            "y, CompletDateYear, CompletDateMonth, CompletDateDay, UsePeriodYear1, UsePeriodmo" & _
            "nth1, UsePeriodDay1, UsePeriodYear2, UsePeriodmonth2, UsePeriodDay2, BondNumber, " & _
            "BondDateYear, BondDateMonth, BondDateDay, BonderName, TemporaryUseNum, Temporary" & _
            "UseYear, TemporaryUseMonth, TemporaryUseDay, [Note] FROM Table62 ORDER BY Housi" & _
            "ngID"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinseikun
        '
        'DataView62
        '
        Me.DataView62.Table = Me.dsShinseikun.Table62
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
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(4, 9)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 22)
        Me.Button11.TabIndex = 11
        Me.Button11.TabStop = False
        Me.Button11.Text = "印"
        Me.ToolTip1.SetToolTip(Me.Button11, "印刷")
        '
        'Button12
        '
        Me.Button12.ContextMenu = Me.ContextMenu1
        Me.Button12.Location = New System.Drawing.Point(29, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 22)
        Me.Button12.TabIndex = 12
        Me.Button12.TabStop = False
        Me.Button12.Text = "倍"
        Me.ToolTip1.SetToolTip(Me.Button12, "表示倍率")
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(54, 9)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 22)
        Me.Button13.TabIndex = 13
        Me.Button13.TabStop = False
        Me.Button13.Text = "◀"
        Me.ToolTip1.SetToolTip(Me.Button13, "前のページ")
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(79, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 22)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.Button14.Text = "▶"
        Me.ToolTip1.SetToolTip(Me.Button14, "次のページ")
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(104, 9)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(23, 22)
        Me.Button15.TabIndex = 15
        Me.Button15.TabStop = False
        Me.Button15.Text = "？"
        Me.ToolTip1.SetToolTip(Me.Button15, "ヘルプ")
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(129, 9)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(23, 22)
        Me.Button16.TabIndex = 16
        Me.Button16.TabStop = False
        Me.Button16.Text = "閉"
        Me.ToolTip1.SetToolTip(Me.Button16, "閉じる")
        '
        'PrintForm22
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(400, 573)
        Me.Controls.Add(Me.PrintPreviewControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.DockPadding.Top = 29
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me, "Kenshin.chm")
        Me.MinimizeBox = False
        Me.Name = "PrintForm22"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
