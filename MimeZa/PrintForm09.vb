' Declares the controls, OLE DB data components and printing objects of a Windows form, along with
' form-level fields for page counts, drawing positions and area ratios. The data fields are OLE DB
' connections, commands, adapters, a typed dataset and data views; the printing fields are a
' PrintDocument, a print dialog and a preview control. The constructor runs InitializeComponent,
' which must set up these fields before anything else uses them. Dispose releases the components
' container first and then the base form.
Imports System.Data.OleDb
Imports System.Drawing.Printing


Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets event handlers in this class attach to these fields with Handles clauses,
    ''' and Friend makes them reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand3 As OleDbCommand
    Friend WithEvents DataView16 As DataView
    Friend WithEvents odaShinseikun16 As OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand4 As OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As OleDbCommand
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents OleDbDeleteCommand3 As OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As OleDbCommand
    Friend WithEvents DataView4 As DataView
    Friend WithEvents Label1 As Label
    Friend WithEvents OleDbSelectCommand4 As OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDbCommand
    Friend WithEvents MenuItem1 As MenuItem
    Friend WithEvents OleDbSelectCommand2 As OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As OleDbCommand
    Friend WithEvents DataView2 As DataView
    Friend WithEvents OleDbUpdateCommand5 As OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As OleDbCommand
    Friend WithEvents DataView3 As DataView
    Friend WithEvents odaShinseikun4 As OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand7 As OleDbCommand
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents HelpProvider1 As HelpProvider
    Friend WithEvents Button13 As Button
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents PrintDocument1 As PrintDocument
    Friend WithEvents odaShinseikun2_2 As OleDbDataAdapter
    Friend WithEvents DataView2_2 As DataView
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents ContextMenu1 As ContextMenu
    Friend WithEvents DataView2_1 As DataView
    Friend WithEvents odaShinseikun2 As OleDbDataAdapter
    Friend WithEvents odaShinseikun2_1 As OleDbDataAdapter
    Friend WithEvents Button16 As Button
    Friend WithEvents odaShinseikun3 As OleDbDataAdapter
    Friend WithEvents DataView5 As DataView
    Friend WithEvents odaShinseikun5 As OleDbDataAdapter
    Friend WithEvents MenuItem7 As MenuItem
    Friend WithEvents MenuItem4 As MenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents MenuItem5 As MenuItem
    Friend WithEvents MenuItem6 As MenuItem
    Friend WithEvents MenuItem3 As MenuItem
    Friend WithEvents TextBox1 As TextBox
    ''' <summary>
    ''' Unlike the other controls, this preview control is Private, so code outside this class
    ''' cannot reach it.
    ''' </summary>
    Private WithEvents PrintPreviewControl1 As PrintPreviewControl
    Friend WithEvents ocnShinseikun As OleDbConnection
    Friend WithEvents MenuItem2 As MenuItem
    Friend WithEvents OleDbSelectCommand3 As OleDbCommand

    ''' <summary>
    ''' Container for the components that Dispose must release; it stays Nothing unless something
    ''' assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region " グローバル変数宣言 "
    Private page As Integer
    Private pageMax As Integer
    Private LayerNum As Integer '積層合成台帳の段数
    ''' <summary>
    ''' With an upper bound of 9, this array holds ten ridge numbers at indices 0 through 9.
    ''' </summary>
    Private RidgeN(9) As Integer '積層合成台帳の棟番号
    Private RidgeCount As Integer '合成台帳の棟数
    Private page2 As Integer '合成台帳の全ページ数
    Private page3 As Integer '積層台帳の全ページ数
    ''' <summary>
    ''' The bounds 200 and 3 give 201 rows (0 to 200) by 4 columns (0 to 3), which is 804 integers.
    ''' A page index above 200 would raise an IndexOutOfRangeException.
    ''' </summary>
    Private PageAttr(200, 3) As Integer '合成台帳のページ属性
    Private RNum As Integer '配置数
    Private FNum As Integer
    Private SiteAreaTotalCapacity As Double '敷地面積あたりの総容量
    Private SiteAreaTotalRatio As Double '敷地面積あたりの台数
    Private ConstAreaRatio As Double '建築面積あたりの台数
    Private TotalAreaTotal As Double '延べ床面積の搭載量
    Private TotalAreaCapacity As Double '延べ床面積あたりの容量
    ''' <summary>
    ''' These are Single because System.Drawing graphics methods take float coordinates.
    ''' </summary>
    Private xmax As Single
    Private posx As Single '横方向の座標
    Private posy As Single '縦方向の座標
    Private num As Integer             'ページ数カウント用
    ''' <summary>
    ''' The unit and label strings below stay Nothing until assigned, so any code that reads them
    ''' must assign them first.
    ''' </summary>
    Private meter As String
    Private mmeter As String
    Private hebe As String              '平米
    Private psnt As String              '㎡
    Private tou As String
    Private kai As String
    Private pad As String
    Private kpad As String
#End Region

    ''' <summary>
    ''' MyBase.New must run first so the base form is built before InitializeComponent fills in its
    ''' fields. Until then, every control field is still Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The null check covers the case where no components container was created. MyBase.Dispose
    ''' runs either way, so the base form still releases its own resources.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
