' Declares the controls, data objects and state fields of a Windows form that pairs an OLE DB
' connection and adapter with labels, buttons, panels and printing components. The constructor
' builds the base form and then runs InitializeComponent, and Dispose releases the component
' container before the base form.
Option Strict Off
Option Explicit On
Imports GrapeCity.Win.Input

Partial Public Class AppliForm23
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles clauses attach to the events of each field
    ''' below.
    ''' </summary>
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Button1001 As System.Windows.Forms.Button
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button1002 As System.Windows.Forms.Button
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer

    'フォーム表示数
    Private MaxPage As Integer
    'フォーム表示スイッチ
    Private DispFlag(3) As Integer
    ''' <summary>
    ''' adrs1 and adrs2 each hold 101 strings, at indices 0 to 100.
    ''' </summary>
    Private adrs1(100) As String
    Private adrs2(100) As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on explicit disposal and only when it was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs in every case, so the base form is always disposed.
        MyBase.Dispose(disposing)
    End Sub

End Class
