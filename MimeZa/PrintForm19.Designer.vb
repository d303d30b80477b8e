Option Strict Off
Option Explicit On

Partial Public Class PrintForm19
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinseikun51 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinseikun52 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataView51 As System.Data.DataView
    Friend WithEvents DataView52 As System.Data.DataView

    'メモ : 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使って変更してください。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrintForm19))
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.dsShinseikun = New MimeZa.dsShinseikun()
        Me.ocnShinseikun = New System.Data.OleDb.OleDbConnection()
        Me.odaShinseikun51 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.odaShinseikun52 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.DataView51 = New System.Data.DataView()
        Me.DataView52 = New System.Data.DataView()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView52, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Size = New System.Drawing.Size(40, 20)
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
        'PrintForm19
        '
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        'odaShinseikun51
        '
        Me.odaShinseikun51.SelectCommand = Me.OleDbSelectCommand1
        Me.odaShinseikun51.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table51", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("PassesYear", "PassesYear"), New System.Data.Common.DataColumnMapping("PassesMonth", "PassesMonth"), New System.Data.Common.DataColumnMapping("PassesDay", "PassesDay"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("ConstMail", "ConstMail"), New System.Data.Common.DataColumnMapping("ConstAddress1", "ConstAddress1"), New System.Data.Common.DataColumnMapping("ConstAddress2", "ConstAddress2"), New System.Data.Common.DataColumnMapping("ConstName", "ConstName"), New System.Data.Common.DataColumnMapping("ConstTel", "ConstTel")})})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, HousingID, PassesYear, PassesMonth, PassesDay, Director, ConstMail, Co" & _
            "nstAddress1, ConstAddress2, ConstName, ConstTel FROM Table51 ORDER BY HousingID" & _
            ""
        Me.OleDbSelectCommand1.Connection = Me.ocnShinseikun
        '
        'odaShinseikun52
        '
        Me.odaShinseikun52.SelectCommand = Me.OleDbSelectCommand2
        Me.odaShinseikun52.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table52", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("RemovalAddress1", "RemovalAddress1"), New System.Data.Common.DataColumnMapping("RemovalAddress2", "RemovalAddress2"), New System.Data.Common.DataColumnMapping("RemovalDateYear", "RemovalDateYear"), New System.Data.Common.DataColumnMapping("RemovalDateMonth", "RemovalDateMonth"), New System.Data.Common.DataColumnMapping("RemovalDateDay", "RemovalDateDay"), New System.Data.Common.DataColumnMapping("MainUseNum", "MainUseNum"), New System.Data.Common.DataColumnMapping("MainUseClass1", "MainUseClass1"), New System.Data.Common.DataColumnMapping("MainUseClass2", "MainUseClass2"), New System.Data.Common.DataColumnMapping("MainUseClass3", "MainUseClass3"), New System.Data.Common.DataColumnMapping("RemovalCause", "RemovalCause"), New System.Data.Common.DataColumnMapping("StructureClass", "StructureClass"), New System.Data.Common.DataColumnMapping("BuildingNumb", "BuildingNumb"), New System.Data.Common.DataColumnMapping("HouseNumb", "HouseNumb"), New System.Data.Common.DataColumnMapping("HouseUse", "HouseUse"), New System.Data.Common.DataColumnMapping("FloorArea", "FloorArea"), New System.Data.Common.DataColumnMapping("BuildingPrise", "BuildingPrise")})})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, HousingID, RemovalAddress1, RemovalAddress2, RemovalDateYear, Removal" & _
            "DateMonth, RemovalDateDay, MainUseNum, MainUseClass1, MainUseClass2, MainUseClass" & _
            "3, RemovalCause, StructureClass, BuildingNumb, HouseNumb, HouseUse, FloorArea, B" & _
            "uildingPrise FROM Table52 ORDER BY HousingID"
        Me.OleDbSelectCommand2.Connection = Me.ocnShinseikun
        '
        'DataView51
        '
        Me.DataView51.Table = Me.dsShinseikun.Table51
        '
        'DataView52
        '
        Me.DataView52.Table = Me.dsShinseikun.Table52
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
        'PrintForm19
        '
        Me.AutoScale = False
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
        Me.Name = "PrintForm19"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
