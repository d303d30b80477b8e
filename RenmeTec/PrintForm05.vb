' Partial form class that declares a print document, a print dialog, a print preview control, an
' OLE DB connection, three data adapters with their select, insert, update and delete commands, a
' dataset and three data views, along with menus, buttons and a text box, plus fields for tracking
' pages and print positions.
Partial Public Class PrintForm05
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The base Form is constructed first so that InitializeComponent runs against a fully built
    ''' form.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This preview control is Private, unlike the Friend fields around it, so only this class can
    ''' reach it.
    ''' </summary>
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents DataView13 As System.Data.DataView
    Friend WithEvents DataView14 As System.Data.DataView
    Friend WithEvents DataView14_1 As System.Data.DataView
    Friend WithEvents odaShinseikun13 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun14_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun14 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Three sets of select, insert, update and delete commands, one set per numeric suffix.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; when disposing is False
        ' only the base class cleanup runs.
        If disposing Then
            ' The container can be Nothing if no container-owned components were ever added, so it
            ' is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

#End Region

    '変数
    Private page As Integer '現在のページを指すための変数 印刷時にものすごく重要
    Private pageMax As Integer '印刷の最大ページ
    Private LayerNum As Integer
    Private page2 As Integer
    ''' <summary>
    ''' VB array bounds are upper bounds, so this is a 3 by 2 array with indices 0 to 2 and 0 to 1,
    ''' six elements in all.
    ''' </summary>
    Private PageAttr(2, 1) As Integer
    ''' <summary>
    ''' An upper bound of 2 gives three elements, indices 0 to 2.
    ''' </summary>
    Private Constnum(2) As Integer
    Private xmax As Single '１単語ごとに印字されるべき場所を決めるための変数
    ''' <summary>
    ''' The single As clause makes both posx and posy Single.
    ''' </summary>
    Private posx, posy As Single
    Private num As Integer '数字入力用変数
    ''' <summary>
    ''' An unassigned String field holds Nothing, not an empty string.
    ''' </summary>
    Private pad As String '検索用文字列
    Private kpad As String '検索用文字列

End Class
