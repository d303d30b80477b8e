' Holds the state of a Windows Forms application form: its controls, printing objects, two OleDb
' connections with their data adapters and command objects, two typed datasets with data views,
' and a few private flags and message slots. The constructor runs the base form constructor and
' then InitializeComponent, where these fields are expected to receive their instances; until then
' each reference field is Nothing. Dispose releases whatever the components container holds, then
' hands off to the base form. Option Strict Off lets this class use late binding and implicit
' narrowing conversions, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On
Imports System
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing

Partial Public Class AppliForm09
    Inherits System.Windows.Forms.Form
#Region " 領域：ローカル変数"
    ''' <summary>
    ''' Container that Dispose releases when the form is disposed explicitly; it can stay Nothing,
    ''' so Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any method in this class whose Handles clause
    ''' names one of them is attached when the field is assigned and detached when the field is
    ''' reassigned or set to Nothing.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents Button102 As System.Windows.Forms.Button
    ''' <summary>
    ''' The form holds two separate OleDb connections, this one and ocnShinseikun, each opened and
    ''' closed on its own.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label

    ''' <summary>
    ''' The command objects come in numbered sets of select, insert, update and delete. A
    ''' DataAdapter uses such a set to fill a table and, on Update, to write added, changed and
    ''' deleted rows back to the database.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label125 As System.Windows.Forms.Label
    ''' <summary>
    ''' The field has the same name as its typed dataset class. In the As clause the name resolves
    ''' to the type, while in expressions inside this class it refers to this field.
    ''' </summary>
    Friend WithEvents dsShinsei As dsShinsei
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents PictureBox102 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinseikun16 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView16 As System.Data.DataView
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox113 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Declared with Dim at class level, so it is private to the form; it starts as False.
    ''' </summary>
    Dim LayerEnabled As Boolean
    ''' <summary>
    ''' Visual Basic array bounds give the upper index, so Msg holds seven strings at indices 0 to
    ''' 6, each Nothing until assigned.
    ''' </summary>
    Private Msg(6) As String
    ''' <summary>
    ''' DispFlag holds four integers at indices 0 to 3, all starting at 0.
    ''' </summary>
    Private DispFlag(3) As Integer

#End Region

    ''' <summary>
    ''' MyBase.New must run first so the base Form exists before InitializeComponent creates and
    ''' configures controls on it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. On the finalizer path the managed
        ' components may already be finalized, so they are left alone.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths so the Form can release its own resources and window
        ' handle.
        MyBase.Dispose(disposing)
    End Sub

End Class
