' Declares a Windows Forms form that keeps its labels, text boxes, buttons, calendar, list, combo
' box, menu, print and help components as fields, next to OLE DB connections, data adapters,
' commands, typed datasets and data views. Because the class is Partial, these declarations merge
' at compile time with any other part of the same class. The constructor's only step is a call to
' InitializeComponent. Dispose releases the components container before passing control to the
' base form.
Partial Public Class AppliForm10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend exposes these fields to the whole assembly. WithEvents lets methods with Handles
    ''' clauses bind to their events. Each field is Nothing until something assigns it, and handlers
    ''' attach only on assignment. Reassigning a field moves its Handles bindings to the new object.
    ''' </summary>
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox201 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label200idx As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents Label207 As System.Windows.Forms.Label
    ''' <summary>
    ''' The field has the same name as its type. Inside the class, the bare name dsShinseikun means
    ''' the field, so the type has to be written as MimeZa.dsShinseikun. The same applies to
    ''' dsShinsei on the next line.
    ''' </summary>
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents dsShinsei As MimeZa.dsShinsei
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A DataView filters and sorts the rows of an underlying DataTable. It works over the table's
    ''' rows and does not hold its own copy, so edits through the view reach that table.
    ''' </summary>
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents ComboBox112 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    Friend WithEvents odaShinseikun19 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataView19 As System.Data.DataView
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dispose disposes this container only when it is not Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Dim at class level declares a Private field. As a Boolean, it starts out False.
    ''' </summary>
    Dim LayerEnabled As Boolean
    ''' <summary>
    ''' In VB the number in parentheses is the upper bound, not the length. Msg therefore has seven
    ''' slots, indexes 0 through 6, and each starts as Nothing.
    ''' </summary>
    Private Msg(6) As String
    ''' <summary>
    ''' The upper bound 2 gives three Integer slots, indexes 0 to 2, all starting at zero. Reading
    ''' index 3 would throw IndexOutOfRangeException.
    ''' </summary>
    Private DispFlag(2) As Integer

    ''' <summary>
    ''' The constructor does nothing but call InitializeComponent. Any field code that depends on
    ''' the WithEvents members above should therefore run only after this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' disposing is True when Dispose() is called directly and False when called from a finalizer.
    ''' Only the True case touches the managed components container, because other managed objects
    ''' may already be finalized in the False case.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own resources are released even when
        ' disposing is False or components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
