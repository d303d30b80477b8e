' Declares the fields and lifetime code of a Windows Forms form whose controls include text boxes,
' check boxes, combo boxes, list boxes, month calendars, picture boxes and GrapeCity Mask and
' Number input controls. It also holds three OLE DB connections, several data adapters with their
' select, insert, update and delete commands, typed datasets and data views. Each of these is a
' Friend WithEvents field, so methods can attach to their events with Handles clauses, and code
' elsewhere in the assembly can reach them. Construction runs InitializeComponent, and Dispose
' frees the components container only on an explicit dispose before handing off to the base form.
Imports Microsoft.VisualBasic

Imports System

Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Text

Imports System.Windows.Forms
Imports System.ComponentModel

Imports System.Data
Imports System.Data.OleDb

Imports Microsoft.VisualBasic.VBMath
Imports GrapeCity.Win.Input


Partial Public Class AppliForm19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object to one moves every Handles-bound
    ''' handler from the old object to the new one, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents PictureBox202 As System.Windows.Forms.PictureBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Button202 As System.Windows.Forms.Button
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents PictureBox203 As System.Windows.Forms.PictureBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents PictureBox204 As System.Windows.Forms.PictureBox
    Friend WithEvents Label209 As System.Windows.Forms.Label
    ''' <summary>
    ''' An OleDbDataAdapter's Fill runs its SelectCommand, and its Update runs the InsertCommand,
    ''' UpdateCommand or DeleteCommand for each added, modified or deleted row, so a row change
    ''' fails on Update if its matching command is not set.
    ''' </summary>
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ListBox1211 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Typed dataset field whose field name is the same as its class name. Within this class, the
    ''' name dsShinsei refers to the field instance and not the type.
    ''' </summary>
    Friend WithEvents dsShinsei As dsShinsei
    Friend WithEvents MonthCalendar2 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents PictureBox205 As System.Windows.Forms.PictureBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents PictureBox206 As System.Windows.Forms.PictureBox
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ContextMenu and MenuItem are the older Windows Forms menu classes; a MenuItem's Click event
    ''' fires only while the menu is shown, for example by right-clicking a control whose
    ''' ContextMenu is set to it.
    ''' </summary>
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents PictureBox207 As System.Windows.Forms.PictureBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    ''' <summary>
    ''' These commands stand alone as fields. An adapter runs one of them only when it is assigned
    ''' to that adapter's Select, Insert, Update or Delete command property.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents PictureBox201 As System.Windows.Forms.PictureBox
    Friend WithEvents Label200idx As System.Windows.Forms.Label
    Friend WithEvents PictureBox208 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A DataView filters and sorts one DataTable without copying its rows, so edits through the
    ''' view change the table and controls bound to the view follow later table changes.
    ''' </summary>
    Friend WithEvents DataView52 As System.Data.DataView
    Friend WithEvents DataView51 As System.Data.DataView
    ''' <summary>
    ''' GrapeCity input control fields. Their values are read through that library's properties, not
    ''' through the standard TextBox members.
    ''' </summary>
    Friend WithEvents Mask105 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox203 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox209 As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox1221 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1002 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox210 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2073 As System.Windows.Forms.Label
    Friend WithEvents Label2072 As System.Windows.Forms.Label
    Friend WithEvents Label2071 As System.Windows.Forms.Label
    Friend WithEvents TextBox313 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox104 As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox1001 As System.Windows.Forms.ListBox
    Friend WithEvents CheckBox343 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox211 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox341 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox342 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox331 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox332 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox321 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox322 As System.Windows.Forms.CheckBox
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox311 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' If an OLE DB connection is closed when Fill or Update starts, the adapter opens it and
    ''' closes it again afterward. A connection that was already open is left open.
    ''' </summary>
    Friend WithEvents ocnMail As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents odaMail As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents dsMail As dsMail
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox201 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox204 As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PrintDocument raises PrintPage once per page while printing. The handler sets HasMorePages
    ''' to ask for another page, and a PrintDialog shows settings for the document assigned to its
    ''' Document property.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox303 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox302 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox301 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox106 As System.Windows.Forms.ComboBox
    Friend WithEvents odaShinseikun52 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents odaShinseikun51 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox211 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' GrapeCity numeric entry controls, declared beside the standard text boxes.
    ''' </summary>
    Friend WithEvents Number214 As GrapeCity.Win.Input.Number
    Friend WithEvents Number213 As GrapeCity.Win.Input.Number
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' HelpProvider adds help strings or help topics to other controls only for controls that have
    ''' been registered with it.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Class-level Dim fields are Private, and each starts at its type default: this Boolean starts
    ''' False and the Integer below starts at 0.
    ''' </summary>
    Dim LayerEnabled As Boolean
    Dim PanelNum As Integer
    ''' <summary>
    ''' A VB array bound gives the highest index, so PanelName(1) holds two elements, 0 and 1, both
    ''' Nothing at first.
    ''' </summary>
    Dim PanelName(1) As String

    ''' <summary>
    ''' Seven Integer slots, indexes 0 through 6, all 0 at first.
    ''' </summary>
    Dim DispFlag(6) As Integer

    ''' <summary>
    ''' New String(100) {} makes 101 elements, indexes 0 through 100, each Nothing until assigned.
    ''' Reading one before it is set and calling a member on it throws NullReferenceException.
    ''' </summary>
    Dim adrs1 As String() = New String(100) {}
    Dim adrs2 As String() = New String(100) {}

    ''' <summary>
    ''' Nine message slots, indexes 0 through 8, each Nothing until assigned.
    ''' </summary>
    Dim Msg As String() = New String(8) {}

    ''' <summary>
    ''' InitializeComponent runs before any other code in the constructor, so any code added below
    ''' it can use the control and data fields it sets up.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Called with disposing True from Dispose() or Close on a form that is not modal, and with
    ''' False from the finalizer. Managed objects are freed only in the True case, because during
    ''' finalization they may already be collected.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The null check covers forms whose container was never created. AndAlso short-circuits,
        ' so components is not read when disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always frees its window handle and its own
        ' resources, after this class has freed its components.
        MyBase.Dispose(disposing)
    End Sub

End Class
