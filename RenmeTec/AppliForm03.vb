' Declares the fields of a Windows Forms form: OLE DB connections, commands and data adapters,
' data views and typed datasets for data access, plus text boxes, combo boxes, a list box,
' buttons, labels, panels, a month calendar, a picture box, and tooltip, help, image list, context
' menu and printing components. Every component field is declared WithEvents, so event handlers
' can be bound to it with Handles clauses. The class ends with two private fields holding the
' layer number to display and a Boolean flag. No methods are declared here, so no call order is
' set by this code.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports GrapeCity.Win.Input

Partial Public Class AppliForm03
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Every field below uses its fully qualified type name, so these Imports matter only to code
    ''' that refers to types by short name. Friend makes each field reachable from any code in the
    ''' same assembly, not just this form.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand18 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A DataView sorts and filters the rows of one DataTable without copying them. Edits made
    ''' through the view change the underlying table.
    ''' </summary>
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents DataView2_2 As System.Data.DataView
    Friend WithEvents DataView3 As System.Data.DataView
    ''' <summary>
    ''' Commands come in select/insert/update/delete sets. An OleDbDataAdapter runs its
    ''' SelectCommand during Fill and, during Update, runs the insert, update or delete command
    ''' matching each changed row's state.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox1006 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox1004 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1003 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1002 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1005 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1001 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2099 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2095 As System.Windows.Forms.TextBox
    Friend WithEvents Button1001 As System.Windows.Forms.Button
    Friend WithEvents TextBox2094 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2093 As System.Windows.Forms.TextBox
    Friend WithEvents Button1002 As System.Windows.Forms.Button
    Friend WithEvents TextBox2092 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2088 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2087 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2086 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2085 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2084 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' An OleDbConnection. A data adapter that finds its connection closed opens it for Fill or
    ''' Update and closes it again afterward.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' An adapter fills and saves tables of the typed datasets. Which table and which command set
    ''' it uses is set wherever its properties are assigned.
    ''' </summary>
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' This is a second connection, separate from the one declared above. Adapters bound to
    ''' different connections can fill or update at different times without sharing connection
    ''' state.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei5 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TextBox2097 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei6 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ComboBox2096 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei7 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ComboBox2091 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun66 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei9 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' This view and the adapter beside it share a numeric suffix. Nothing in these declarations
    ''' ties one to the other, so any link is made where their properties are set.
    ''' </summary>
    Friend WithEvents DataView66 As System.Data.DataView
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    Friend WithEvents odaShinseikun67 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' ToolTip and HelpProvider are extender components. They add per-control properties, tooltip
    ''' text and help strings, rather than showing anything on their own.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataView67 As System.Data.DataView
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinseikun67_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataView67_1 As System.Data.DataView
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents odaShinseikun As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents TextBox2090 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2089 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2098 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A MonthCalendar raises DateChanged and DateSelected when the user picks a day. A handler is
    ''' needed to copy the chosen date into any text box.
    ''' </summary>
    Friend WithEvents MonthCalendar1001 As System.Windows.Forms.MonthCalendar
    Friend WithEvents OleDbInsertCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand18 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Panel0 and Panel10 are containers. Showing or hiding one shows or hides every control placed
    ''' inside it.
    ''' </summary>
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents OleDbDeleteCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' The field shares its name with its type, System.Windows.Forms.PrintDialog. Inside this class
    ''' the bare name refers to the field.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' PrintDocument.Print raises PrintPage once per page and stops when a handler leaves
    ''' HasMorePages False. Page content must therefore be drawn in a PrintPage handler.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    ''' <summary>
    ''' The typed dataset fields are named like their types. Through WithEvents, assigning a new
    ''' instance moves any Handles-bound handlers to that instance.
    ''' </summary>
    Friend WithEvents dsShinsei As dsShinsei
    Friend WithEvents dsShinseikun As dsShinseikun
    ''' <summary>
    ''' ContextMenu and MenuItem are the older menu classes. A ContextMenu appears only when a
    ''' control's ContextMenu property points to it.
    ''' </summary>
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand15 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Because every component field is WithEvents, assigning a new object to any of them detaches
    ''' Handles-bound handlers from the old object and attaches them to the new one. Assigning
    ''' Nothing leaves them unbound.
    ''' </summary>
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun2_2 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' These buttons raise Click only while enabled and visible. Their parent panel's visibility
    ''' also hides them.
    ''' </summary>
    Friend WithEvents Button2314 As System.Windows.Forms.Button
    Friend WithEvents Button2313 As System.Windows.Forms.Button
    Friend WithEvents Button2312 As System.Windows.Forms.Button
    Friend WithEvents Button2310 As System.Windows.Forms.Button
    Friend WithEvents Button2315 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button2311 As System.Windows.Forms.Button

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer


#End Region

    ''' <summary>
    ''' As an Integer field, the layer number starts at 0 until code assigns it. Code reading it
    ''' before assignment sees layer 0.
    ''' </summary>
    Private PanelNum As Integer '表示するレイヤー
    ''' <summary>
    ''' A Boolean field starts as False. Any behavior keyed on this flag stays off until code sets
    ''' it to True.
    ''' </summary>
    Private LayerEnabled As Boolean
End Class
