' Declares the state of a Windows Forms form: its controls, the OLE DB connections, data adapters,
' commands and typed DataSets it reads and writes through, and a few private flags and arrays.
' Option Explicit On makes every variable in this file need a declaration, so a mistyped name
' fails at compile time instead of becoming an implicitly declared Object variable. The controls
' and components are Friend WithEvents fields, so code in the same assembly can reach them and
' methods with Handles clauses can bind to their events. The private fields after the region have
' no initializers, so the flag starts False, the integer starts at zero and each array starts as
' Nothing.
Option Explicit On 

Imports System.Data.OleDb
Imports GrapeCity.Win.Input

Partial Public Class AppliForm21
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Assigning a different object to a WithEvents field detaches the Handles-bound handlers from
    ''' the old object and attaches them to the new one. Replacing a control at run time therefore
    ''' keeps its handlers, while setting the field to Nothing silently drops them.
    ''' </summary>
    Friend WithEvents CheckBox1106 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1105 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Label is unqualified here, unlike the fields written as System.Windows.Forms.Label, so the
    ''' class it binds to depends on the imports in scope. The two forms name the same class only
    ''' while no imported namespace supplies another type called Label.
    ''' </summary>
    Friend WithEvents Label309 As Label
    ''' <summary>
    ''' ImeHandler is written without a namespace and is resolved through the imports in scope, so
    ''' removing an import can leave this declaration unresolved.
    ''' </summary>
    Friend WithEvents Furigana As ImeHandler
    Friend WithEvents CheckBox1104 As System.Windows.Forms.CheckBox
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents ComboBox228 As System.Windows.Forms.ComboBox
    Friend WithEvents Label100item As System.Windows.Forms.Label
    Friend WithEvents ComboBox1000 As System.Windows.Forms.ComboBox
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    ''' <summary>
    ''' An OleDbDataAdapter runs its SelectCommand on Fill. On Update it runs its InsertCommand,
    ''' UpdateCommand or DeleteCommand for each row whose RowState is Added, Modified or Deleted,
    ''' and skips unchanged rows.
    ''' </summary>
    Friend WithEvents odaShinsei9 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents PictureBox301 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label432 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataView presents the rows of one DataTable filtered by RowFilter and ordered by Sort
    ''' without copying them, so an edit made through the view changes the underlying table.
    ''' </summary>
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents ComboBox212 As System.Windows.Forms.ComboBox
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents ComboBox207 As System.Windows.Forms.ComboBox
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents ComboBox216 As System.Windows.Forms.ComboBox
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1103 As System.Windows.Forms.CheckBox
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents DataView56 As System.Data.DataView
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents DataView55 As System.Data.DataView
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents ComboBox204 As System.Windows.Forms.ComboBox
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun56 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label425 As System.Windows.Forms.Label
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun55 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label412 As System.Windows.Forms.Label
    ''' <summary>
    ''' MonthCalendar limits a selected range to MaxSelectionCount days, seven by default. Its
    ''' SelectionStart and SelectionEnd are equal when a single day is chosen.
    ''' </summary>
    Friend WithEvents MonthCalendar4 As System.Windows.Forms.MonthCalendar
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Each number from 1 to 10 has exactly one select, one insert, one update and one delete
    ''' command declared, in the set of four an OleDbDataAdapter can use. OleDbCommand1 to
    ''' OleDbCommand4 stand apart from those sets.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1101 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox401 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbUpdateCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' HelpProvider adds help properties to other controls and shows the help text or topic when
    ''' the user presses F1 on a control that has one.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox402 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox403 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox404 As System.Windows.Forms.PictureBox
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Calling Print on a PrintDocument raises BeginPrint and then PrintPage repeatedly while the
    ''' handler sets HasMorePages to True. It raises EndPrint last, so per-job counters must be
    ''' reset in BeginPrint or the second print starts from stale values.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PictureBox405 As System.Windows.Forms.PictureBox
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox406 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox407 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox409 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox408 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox410 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox208 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox211 As System.Windows.Forms.ComboBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Three connections are declared: ocnShinsei, ocnShinseikun and ocnMail. Fill and Update open
    ''' a closed connection themselves and close it again afterward, but leave an already open
    ''' connection open, so code that opens one by hand must close it.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1102 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' dsMail, dsShinsei and dsShinseikun are separate typed DataSets. Rows filled into one are not
    ''' seen by DataViews or adapters working against another.
    ''' </summary>
    Friend WithEvents dsMail As dsMail
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaMail As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ocnMail As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' DateChanged fires on every change of selection, including keyboard and programmatic changes,
    ''' while DateSelected fires only when the user explicitly picks a date with the mouse.
    ''' </summary>
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents dsShinsei As dsShinsei
    Friend WithEvents dsShinseikun As dsShinseikun
    ''' <summary>
    ''' ContextMenu and MenuItem are the older Windows Forms menu classes. The menu shows when it is
    ''' assigned to a control's ContextMenu property, and each MenuItem raises Click.
    ''' </summary>
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The IContainer holds non-control components so they can be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#End Region
    ''' <summary>
    ''' Being a Boolean field with no initializer, it reads False until code sets it.
    ''' </summary>
    Private LayerEnabled As Boolean
    ''' <summary>
    ''' An array field declared without bounds is Nothing until it is assigned or given a size with
    ''' ReDim. Reading its Length or any element before that throws NullReferenceException, and
    ''' ReDim without Preserve discards existing contents.
    ''' </summary>
    Private PanelName() As String
    ''' <summary>
    ''' An Integer field with no initializer starts at 0, which is also a valid first index into a
    ''' zero-based array.
    ''' </summary>
    Private SelectPosition As Integer
    Private ItemName() As String
    ''' <summary>
    ''' DispFlag holds Integers and has no initializer, so it is Nothing until assigned or sized
    ''' with ReDim.
    ''' </summary>
    Private DispFlag() As Integer
    ''' <summary>
    ''' adrs1 and adrs2 are separate arrays with no initializers, so each must be assigned or sized
    ''' on its own before any element is read.
    ''' </summary>
    Private adrs1() As String
    Private adrs2() As String
    Private Msg() As String
End Class
