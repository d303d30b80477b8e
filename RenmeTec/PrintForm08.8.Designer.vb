Partial Public Class PrintForm08
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents ocnShinseikun1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinseikun41 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun42 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun42_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun42_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun43 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun44 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun44_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun44_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button

#End Region

    Dim page, pageMax, LayerNum, page2 As Integer
    ' One row per page (at most one per table), column 0 the layer and column 1 its sub-page.
    Dim PageAttr(5, 1) As Integer
    Dim num As Integer
    Dim pad As String
    Dim kpad As String

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrintForm08))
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
        Me.dsShinseikun = New dsShinseikun
        Me.DataView41 = New System.Data.DataView
        Me.DataView42 = New System.Data.DataView
        Me.DataView42_1 = New System.Data.DataView
        Me.DataView42_2 = New System.Data.DataView
        Me.DataView43 = New System.Data.DataView
        Me.DataView44 = New System.Data.DataView
        Me.DataView44_1 = New System.Data.DataView
        Me.DataView44_2 = New System.Data.DataView
        Me.ocnShinseikun1 = New System.Data.OleDb.OleDbConnection
        Me.odaShinseikun41 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun42 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun42_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun42_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun43 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun44 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun44_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun44_2 = New System.Data.OleDb.OleDbDataAdapter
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
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView42_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView42_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView44_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView44_2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(180, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ページ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(224, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(56, 20)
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
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "Kenshin.chm"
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
        'Button12
        '
        Me.Button12.ContextMenu = Me.ContextMenu1
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(29, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 22)
        Me.Button12.TabIndex = 12
        Me.Button12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button12, "表示倍率")
        '
        'Button13
        '
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(54, 9)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 22)
        Me.Button13.TabIndex = 13
        Me.Button13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button13, "前のページ")
        '
        'Button14
        '
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.Location = New System.Drawing.Point(79, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 22)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button14, "次のページ")
        '
        'Button15
        '
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.Location = New System.Drawing.Point(104, 9)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(23, 22)
        Me.Button15.TabIndex = 15
        Me.Button15.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button15, "ヘルプ")
        '
        'Button16
        '
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.Location = New System.Drawing.Point(129, 9)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(23, 22)
        Me.Button16.TabIndex = 16
        Me.Button16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button16, "閉じる")
        '
        'dsShinseikun
        '
        Me.dsShinseikun.DataSetName = "dsShinseikun"
        Me.dsShinseikun.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'ocnShinseikun1
        '
        Me.ocnShinseikun1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'odaShinseikun43
        '
        Me.odaShinseikun43.SelectCommand = Me.OleDbSelectCommand5
        Me.odaShinseikun43.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table43", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Address0201", "Address0201"), New System.Data.Common.DataColumnMapping("Address0202", "Address0202"), New System.Data.Common.DataColumnMapping("CheckExistenceNum1", "CheckExistenceNum1"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("CheckExistenceNum2", "CheckExistenceNum2"), New System.Data.Common.DataColumnMapping("BondNumber", "BondNumber"), New System.Data.Common.DataColumnMapping("BondDateYear", "BondDateYear"), New System.Data.Common.DataColumnMapping("BondDateMonth", "BondDateMonth"), New System.Data.Common.DataColumnMapping("BondDateDay", "BondDateDay"), New System.Data.Common.DataColumnMapping("BonderName", "BonderName"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("FloorArea", "FloorArea"), New System.Data.Common.DataColumnMapping("Inspec01Num1", "Inspec01Num1"), New System.Data.Common.DataColumnMapping("Inspec01Num2", "Inspec01Num2"), New System.Data.Common.DataColumnMapping("Inspec01Name1", "Inspec01Name1"), New System.Data.Common.DataColumnMapping("Inspec01Name2", "Inspec01Name2"), New System.Data.Common.DataColumnMapping("Inspec01Bonder1", "Inspec01Bonder1"), New System.Data.Common.DataColumnMapping("Inspec01Bonder2", "Inspec01Bonder2"), New System.Data.Common.DataColumnMapping("Inspec01BondNum1", "Inspec01BondNum1"), New System.Data.Common.DataColumnMapping("Inspec01BondNum2", "Inspec01BondNum2"), New System.Data.Common.DataColumnMapping("Inspec01Year1", "Inspec01Year1"), New System.Data.Common.DataColumnMapping("Inspec01Month1", "Inspec01Month1"), New System.Data.Common.DataColumnMapping("Inspec01Day1", "Inspec01Day1"), New System.Data.Common.DataColumnMapping("Inspec01Year2", "Inspec01Year2"), New System.Data.Common.DataColumnMapping("Inspec01Month2", "Inspec01Month2"), New System.Data.Common.DataColumnMapping("Inspec01Day2", "Inspec01Day2"), New System.Data.Common.DataColumnMapping("ChangeKind", "ChangeKind"), New System.Data.Common.DataColumnMapping("ChangeOutline", "ChangeOutline"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun43.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, HousingID, Item, Address0101, Address0102, Address0201, Address0202, " &
            "CheckExistenceNum1, ConstClass, CheckExistenceNum2, BondNumber, BondDateYear, Bo" &
            "ndDateMonth, BondDateDay, BonderName, StartDateYear, StartDateMonth, StartDateDa" &
            "y, CompletDateYear, CompletDateMonth, CompletDateDay, FloorArea, Inspec01Num1, I" &
            "nspec01Num2, Inspec01Name1, Inspec01Name2, Inspec01Bonder1, Inspec01Bonder2, Ins" &
            "pec01BondNum1, Inspec01BondNum2, Inspec01Year1, Inspec01Month1, Inspec01Day1, In" &
            "spec01Year2, Inspec01Month2, Inspec01Day2, ChangeKind, ChangeOutline, [Note] FRO" &
            "M Table43 ORDER BY HousingID, Item"
        Me.OleDbSelectCommand5.Connection = Me.ocnShinseikun1
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE Table43 SET HousingID = ?, Item = ?, Address0101 = ?, Address0102 = ?, Add" &
            "ress0201 = ?, Address0202 = ?, CheckExistenceNum1 = ?, ConstClass = ?, CheckExis" &
            "tenceNum2 = ?, BondNumber = ?, BondDateYear = ?, BondDateMonth = ?, BondDateDay " &
            "= ?, BonderName = ?, StartDateYear = ?, StartDateMonth = ?, StartDateDay = ?, Co" &
            "mpletDateYear = ?, CompletDateMonth = ?, CompletDateDay = ?, FloorArea = ?, Insp" &
            "ec01Num1 = ?, Inspec01Num2 = ?, Inspec01Name1 = ?, Inspec01Name2 = ?, Inspec01Bo" &
            "nder1 = ?, Inspec01Bonder2 = ?, Inspec01BondNum1 = ?, Inspec01BondNum2 = ?, Insp" &
            "ec01Year1 = ?, Inspec01Month1 = ?, Inspec01Day1 = ?, Inspec01Year2 = ?, Inspec01" &
            "Month2 = ?, Inspec01Day2 = ?, ChangeKind = ?, ChangeOutline = ?, [Note] = ? WHER" &
            "E (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address0101 IS NULL) AND (Addre" &
            "ss0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Address0201 = ? OR ? IS NU" &
            "LL AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS NULL AND Address0202 IS" &
            " NULL) AND (BondDateDay = ? OR ? IS NULL AND BondDateDay IS NULL) AND (BondDateM" &
            "onth = ? OR ? IS NULL AND BondDateMonth IS NULL) AND (BondDateYear = ? OR ? IS N" &
            "ULL AND BondDateYear IS NULL) AND (BondNumber = ? OR ? IS NULL AND BondNumber IS" &
            " NULL) AND (BonderName = ? OR ? IS NULL AND BonderName IS NULL) AND (ChangeKind " &
            "= ? OR ? IS NULL AND ChangeKind IS NULL) AND (ChangeOutline = ? OR ? IS NULL AND" &
            " ChangeOutline IS NULL) AND (CheckExistenceNum1 = ? OR ? IS NULL AND CheckExiste" &
            "nceNum1 IS NULL) AND (CheckExistenceNum2 = ? OR ? IS NULL AND CheckExistenceNum2" &
            " IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND CompletDateDay IS NULL) AND (" &
            "CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth IS NULL) AND (CompletDate" &
            "Year = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (ConstClass = ? OR ? IS N" &
            "ULL AND ConstClass IS NULL) AND (FloorArea = ? OR ? IS NULL AND FloorArea IS NUL" &
            "L) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) AND (Inspec01BondNum1 " &
            "= ? OR ? IS NULL AND Inspec01BondNum1 IS NULL) AND (Inspec01BondNum2 = ? OR ? IS" &
            " NULL AND Inspec01BondNum2 IS NULL) AND (Inspec01Bonder1 = ? OR ? IS NULL AND In" &
            "spec01Bonder1 IS NULL) AND (Inspec01Bonder2 = ? OR ? IS NULL AND Inspec01Bonder2" &
            " IS NULL) AND (Inspec01Day1 = ? OR ? IS NULL AND Inspec01Day1 IS NULL) AND (Insp" &
            "ec01Day2 = ? OR ? IS NULL AND Inspec01Day2 IS NULL) AND (Inspec01Month1 = ? OR ?" &
            " IS NULL AND Inspec01Month1 IS NULL) AND (Inspec01Month2 = ? OR ? IS NULL AND In" &
            "spec01Month2 IS NULL) AND (Inspec01Name1 = ? OR ? IS NULL AND Inspec01Name1 IS N" &
            "ULL) AND (Inspec01Name2 = ? OR ? IS NULL AND Inspec01Name2 IS NULL) AND (Inspec0" &
            "1Num1 = ? OR ? IS NULL AND Inspec01Num1 IS NULL) AND (Inspec01Num2 = ? OR ? IS N" &
            "ULL AND Inspec01Num2 IS NULL) AND (Inspec01Year1 = ? OR ? IS NULL AND Inspec01Ye" &
            "ar1 IS NULL) AND (Inspec01Year2 = ? OR ? IS NULL AND Inspec01Year2 IS NULL) AND " &
            "(Item = ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR ? IS NULL AND [Note]" &
            " IS NULL) AND (StartDateDay = ? OR ? IS NULL AND StartDateDay IS NULL) AND (Star" &
            "tDateMonth = ? OR ? IS NULL AND StartDateMonth IS NULL) AND (StartDateYear = ? O" &
            "R ? IS NULL AND StartDateYear IS NULL)"
        Me.OleDbUpdateCommand5.Connection = Me.ocnShinseikun1
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0101"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0102"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, "Address0201"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address0202", System.Data.OleDb.OleDbType.VarWChar, 100, "Address0202"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "CheckExistenceNum1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstClass", System.Data.OleDb.OleDbType.SmallInt, 0, "ConstClass"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CheckExistenceNum2", System.Data.OleDb.OleDbType.VarWChar, 40, "CheckExistenceNum2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondNumber", System.Data.OleDb.OleDbType.VarWChar, 18, "BondNumber"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateYear"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateMonth"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BondDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "BondDateDay"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("BonderName", System.Data.OleDb.OleDbType.VarWChar, 20, "BonderName"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateYear"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateMonth", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateMonth"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartDateDay", System.Data.OleDb.OleDbType.VarWChar, 2, "StartDateDay"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompletDateYear", System.Data.OleDb.OleDbType.VarWChar, 2, "CompletDateYear"))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

End Class
