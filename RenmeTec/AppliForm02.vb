' Declares the fields of a Windows Forms dialog: two private values, a panel count and a layer
' flag, plus the WithEvents fields for its labels, buttons, text boxes, panels, list box, image
' list, tool tip, help provider, context menu and printing objects. Data access is held in the
' same way, as two OLE DB connections, a set of OleDbDataAdapter fields, OleDbCommand fields
' grouped by number into select, insert, update and delete commands, two typed DataSets and
' several DataView fields. No method bodies appear here, so no field is created, wired or read in
' this code.
#Region "System.Imports"
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports C1.Win.C1FlexGrid
#End Region

Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds a panel count as an Integer; until something assigns it, the value is 0.
    ''' </summary>
    Private PanelNum As Integer
    ''' <summary>
    ''' A Boolean flag for the form's layer state; it starts False until assigned.
    ''' </summary>
    Private LayerEnabled As Boolean

    ' パネル数を定義


#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Friend WithEvents lets any method with a Handles clause for this control receive its events.
    ''' Assigning a new object to the field moves those handlers onto the new object, so replace
    ''' controls through the field rather than around it.
    ''' </summary>
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each adapter needs a SelectCommand to fill a table. Its update path uses the adapter's
    ''' insert, update and delete commands, so an adapter that lacks one of those cannot save that
    ''' kind of row change.
    ''' </summary>
    Friend WithEvents odaShinseikun64 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun65 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun65_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A DataView filters and sorts a DataTable without copying the rows. Its output stays empty
    ''' until a Table is set on it, so a bound control shows nothing before then.
    ''' </summary>
    Friend WithEvents DataView64 As System.Data.DataView
    Friend WithEvents DataView65 As System.Data.DataView
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents DataView65_1 As System.Data.DataView
    ''' <summary>
    ''' Each command number in these declarations appears with all four verbs (Select, Insert,
    ''' Update, Delete). When adding or removing a numbered set, keep all four together so the
    ''' grouping stays complete.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    ''' <summary>
    ''' HelpProvider supplies help text or help topics for controls that are registered with it; it
    ''' draws nothing by itself.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' ImageList holds images that other controls read by index or by key, so the order of its
    ''' entries matters to any control that uses an index.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' The field has the same name as the typed DataSet class, so inside this class a bare
    ''' dsShinsei means this field. The type has to be written in full as MimeZa.dsShinsei, as it
    ''' is here, or the declaration and any New of the type will not resolve.
    ''' </summary>
    Friend WithEvents dsShinsei As MimeZa.dsShinsei
    ''' <summary>
    ''' PrintDialog only reads and edits printer settings. It prints nothing unless a PrintDocument,
    ''' such as PrintDocument1 below, is given to it and then printed.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' The same name rule applies here: a bare dsShinseikun is the field, and
    ''' MimeZa.dsShinseikun is the type.
    ''' </summary>
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    ''' <summary>
    ''' PrintDocument raises PrintPage once for each page. The page handler must set HasMorePages to
    ''' True to get another page, or printing stops after the current one.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' ContextMenu and MenuItem are the older Windows Forms menu types, not ContextMenuStrip and
    ''' ToolStripMenuItem. Items and handlers must use these types to attach to this menu.
    ''' </summary>
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinseikun2_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OleDbDeleteCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand15 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' ListBox items are object references, and the text each item shows comes from ToString or
    ''' from the DisplayMember setting.
    ''' </summary>
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    Friend WithEvents odaShinsei9 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei7 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei6 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei5 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents DataView2_2 As System.Data.DataView
    Friend WithEvents DataView3 As System.Data.DataView
    ''' <summary>
    ''' The first of two OLE DB connections in this form; ocnShinseikun below is the second. A
    ''' command or adapter uses whichever connection it is given, so check the Connection on each
    ''' command when moving it.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox1006 As System.Windows.Forms.TextBox
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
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
    Friend WithEvents TextBox1005 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1001 As System.Windows.Forms.Button
    Friend WithEvents Button1002 As System.Windows.Forms.Button
    ''' <summary>
    ''' Written as OleDb.OleDbCommand instead of the System.Data.OleDb form used above. This is the
    ''' same type; the short qualifier depends on System.Data being imported for the project.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    ''' <summary>
    ''' The second connection. OleDbConnection opens nothing on creation; adapters open and close a
    ''' closed connection around Fill and Update on their own.
    ''' </summary>
    Friend WithEvents ocnShinseikun As OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand8 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As OleDb.OleDbCommand
    ''' <summary>
    ''' IContainer collects non-visual components so they can be disposed together. The field is
    ''' Nothing until it is assigned, so any code that disposes it must check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
#End Region

End Class
