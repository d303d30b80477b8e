Partial Public Class PrintForm07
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
    Friend WithEvents odaShinseikun31 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun32 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun32_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun32_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun33 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun34 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun34_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun34_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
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
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrintForm07))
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
        Me.DataView31 = New System.Data.DataView
        Me.DataView32 = New System.Data.DataView
        Me.DataView32_1 = New System.Data.DataView
        Me.DataView32_2 = New System.Data.DataView
        Me.DataView33 = New System.Data.DataView
        Me.DataView34 = New System.Data.DataView
        Me.DataView34_1 = New System.Data.DataView
        Me.DataView34_2 = New System.Data.DataView
        Me.ocnShinseikun1 = New System.Data.OleDb.OleDbConnection
        Me.odaShinseikun31 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun32 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun32_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun32_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun33 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun34 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun34_1 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaShinseikun34_2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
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
        CType(Me.DataView31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView32_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView32_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView34_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView34_2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'odaShinseikun31
        '
        Me.odaShinseikun31.SelectCommand = Me.OleDbSelectCommand1
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, Director, PassesYear, PassesMonth, PassesDay, Applicant, Ap" & _
            "plicant2, SuperName, SuperName2, Item FROM Table31 ORDER BY HousingID, Item"
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun1
        '
        'ocnShinseikun1
        '
        Me.ocnShinseikun1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\Shinseikun.mdb"
        '
        'odaShinseikun32_2
        '
        Me.odaShinseikun32_2.DeleteCommand = Me.OleDbDeleteCommand4
        Me.odaShinseikun32_2.InsertCommand = Me.OleDbInsertCommand4
        Me.odaShinseikun32_2.SelectCommand = Me.OleDbSelectCommand4
        Me.odaShinseikun32_2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table32-2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Equip2Name", "Equip2Name"), New System.Data.Common.DataColumnMapping("Equip2OfficeName", "Equip2OfficeName"), New System.Data.Common.DataColumnMapping("Equip2Mail", "Equip2Mail"), New System.Data.Common.DataColumnMapping("Equip2Address1", "Equip2Address1"), New System.Data.Common.DataColumnMapping("Equip2Address2", "Equip2Address2"), New System.Data.Common.DataColumnMapping("Equip2Tel", "Equip2Tel"), New System.Data.Common.DataColumnMapping("Equip2Num", "Equip2Num"), New System.Data.Common.DataColumnMapping("Equip2Books", "Equip2Books"), New System.Data.Common.DataColumnMapping("Equip3Name", "Equip3Name"), New System.Data.Common.DataColumnMapping("Equip3OfficeName", "Equip3OfficeName"), New System.Data.Common.DataColumnMapping("Equip3Mail", "Equip3Mail"), New System.Data.Common.DataColumnMapping("Equip3Address1", "Equip3Address1"), New System.Data.Common.DataColumnMapping("Equip3Address2", "Equip3Address2"), New System.Data.Common.DataColumnMapping("Equip3Tel", "Equip3Tel"), New System.Data.Common.DataColumnMapping("Equip3Num", "Equip3Num"), New System.Data.Common.DataColumnMapping("Equip3Books", "Equip3Books"), New System.Data.Common.DataColumnMapping("Equip4Name", "Equip4Name"), New System.Data.Common.DataColumnMapping("Equip4OfficeName", "Equip4OfficeName"), New System.Data.Common.DataColumnMapping("Equip4Mail", "Equip4Mail"), New System.Data.Common.DataColumnMapping("Equip4Address1", "Equip4Address1"), New System.Data.Common.DataColumnMapping("Equip4Address2", "Equip4Address2"), New System.Data.Common.DataColumnMapping("Equip4Tel", "Equip4Tel"), New System.Data.Common.DataColumnMapping("Equip4Num", "Equip4Num"), New System.Data.Common.DataColumnMapping("Equip4Books", "Equip4Books"), New System.Data.Common.DataColumnMapping("ConstName", "ConstName"), New System.Data.Common.DataColumnMapping("ConstRegist", "ConstRegist"), New System.Data.Common.DataColumnMapping("ConstNum", "ConstNum"), New System.Data.Common.DataColumnMapping("ConstOfficeName", "ConstOfficeName"), New System.Data.Common.DataColumnMapping("ConstMail", "ConstMail"), New System.Data.Common.DataColumnMapping("ConstAddress1", "ConstAddress1"), New System.Data.Common.DataColumnMapping("ConstAddress2", "ConstAddress2"), New System.Data.Common.DataColumnMapping("ConstTel", "ConstTel"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun32_2.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM [Table32-2] WHERE (ID = ?) AND (ConstAddress1 = ? OR ? IS NULL AND C" & _
            "onstAddress1 IS NULL) AND (ConstAddress2 = ? OR ? IS NULL AND ConstAddress2 IS " & _
            "NULL) AND (ConstMail = ? OR ? IS NULL AND ConstMail IS NULL) AND (ConstName = ?" & _
            " OR ? IS NULL AND ConstName IS NULL) AND (ConstNum = ? OR ? IS NULL AND ConstNum" & _
            " IS NULL) AND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL) AND" & _
            " (ConstRegist = ? OR ? IS NULL AND ConstRegist IS NULL) AND (ConstTel = ? OR ? I" & _
            "S NULL AND ConstTel IS NULL) AND (Equip2Address1 = ? OR ? IS NULL AND Equip2Add" & _
            "ress1 IS NULL) AND (Equip2Address2 = ? OR ? IS NULL AND Equip2Address2 IS NULL)" & _
            " AND (Equip2Books = ? OR ? IS NULL AND Equip2Books IS NULL) AND (Equip2Mail = ?" & _
            " OR ? IS NULL AND Equip2Mail IS NULL) AND (Equip2Name = ? OR ? IS NULL AND Equi" & _
            "p2Name IS NULL) AND (Equip2Num = ? OR ? IS NULL AND Equip2Num IS NULL) AND (Equ" & _
            "ip2OfficeName = ? OR ? IS NULL AND Equip2OfficeName IS NULL) AND (Equip2Tel = ?" & _
            " OR ? IS NULL AND Equip2Tel IS NULL) AND (Equip3Address1 = ? OR ? IS NULL AND Eq" & _
            "uip3Address1 IS NULL) AND (Equip3Address2 = ? OR ? IS NULL AND Equip3Address2 I" & _
            "S NULL) AND (Equip3Books = ? OR ? IS NULL AND Equip3Books IS NULL) AND (Equip3Ma" & _
            "il = ? OR ? IS NULL AND Equip3Mail IS NULL) AND (Equip3Name = ? OR ? IS NULL AND" & _
            " Equip3Name IS NULL) AND (Equip3Num = ? OR ? IS NULL AND Equip3Num IS NULL) AND " & _
            "(Equip3OfficeName = ? OR ? IS NULL AND Equip3OfficeName IS NULL) AND (Equip3Tel " & _
            "= ? OR ? IS NULL AND Equip3Tel IS NULL) AND (Equip4Address1 = ? OR ? IS NULL AND" & _
            " Equip4Address1 IS NULL) AND (Equip4Address2 = ? OR ? IS NULL AND Equip4Address2" & _
            " IS NULL) AND (Equip4Books = ? OR ? IS NULL AND Equip4Books IS NULL) AND (Equip4" & _
            "Mail = ? OR ? IS NULL AND Equip4Mail IS NULL) AND (Equip4Name = ? OR ? IS NULL A" & _
            "ND Equip4Name IS NULL) AND (Equip4Num = ? OR ? IS NULL AND Equip4Num IS NULL) AN" & _
            "D (Equip4OfficeName = ? OR ? IS NULL AND Equip4OfficeName IS NULL) AND (Equip4Te" & _
            "l = ? OR ? IS NULL AND Equip4Tel IS NULL) AND (HousingID = ? OR ? IS NULL AND Ho" & _
            "usingID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR" & _
            " ? IS NULL AND [Note] IS NULL)"
        Me.OleDbDeleteCommand4.Connection = Me.ocnShinseikun1
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
    End Sub

End Class
