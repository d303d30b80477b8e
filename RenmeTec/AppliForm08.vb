' Holds the controls, data-access objects and views of a Windows Form as Friend WithEvents fields.
' Code elsewhere in the same assembly can reach them, and handlers declared with Handles clauses
' follow whichever instance a field currently holds. The fields fall into OleDb connections, data
' adapters and their commands; DataView objects; and labels, text boxes, buttons, check boxes,
' combo and list boxes, panels and picture boxes, with printing, tooltip, help and image-list
' components alongside. Only two members are Private: an IContainer and a Boolean flag. Every
' object field starts as Nothing until assigned, so reading one earlier raises a
' NullReferenceException.
Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each numbered OleDbCommand is a standalone field that only acts for a data adapter once
    ''' assigned to that adapter's SelectCommand, InsertCommand, UpdateCommand or DeleteCommand
    ''' property. The number in a command's name is not checked against any adapter's name, so the
    ''' pairing is whatever the assignments say. Reassigning a WithEvents field moves its event
    ''' handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand23 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand22 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand22 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand23 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand23 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label383 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataView reads through to the DataTable set as its Table rather than holding rows of its
    ''' own. Setting RowFilter or Sort changes which rows it shows and in what order without
    ''' removing anything from the table. Edits, additions and deletions made through the view land
    ''' in that underlying table.
    ''' </summary>
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents DataView2_1 As System.Data.DataView
    Friend WithEvents DataView2_2 As System.Data.DataView
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand22 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand22 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button302 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button301 As System.Windows.Forms.Button
    Friend WithEvents OleDbDeleteCommand21 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 and SelectedItem as Nothing when no entry is chosen,
    ''' so code reading the selection must handle that case.
    ''' </summary>
    Friend WithEvents ComboBox301 As System.Windows.Forms.ComboBox
    Friend WithEvents Label356 As System.Windows.Forms.Label
    Friend WithEvents ComboBox303 As System.Windows.Forms.ComboBox
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Label353 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand21 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' With no selection a ListBox's SelectedIndex is -1. Indexing Items with it then throws
    ''' ArgumentOutOfRangeException, so the selection is checked before use.
    ''' </summary>
    Friend WithEvents ListBox1305 As System.Windows.Forms.ListBox
    Friend WithEvents Label300idx As System.Windows.Forms.Label
    Friend WithEvents Label351 As System.Windows.Forms.Label
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox310 As System.Windows.Forms.PictureBox
    Friend WithEvents Label350 As System.Windows.Forms.Label
    ''' <summary>
    ''' For OleDbDataAdapter fields, Fill runs the SelectCommand and opens its connection if closed,
    ''' closing it again afterward. Update walks changed rows and runs InsertCommand for Added,
    ''' UpdateCommand for Modified and DeleteCommand for Deleted rows. If the command a row needs is
    ''' Nothing, Update throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents odaShinseikun34 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand21 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand21 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataView44_2 As System.Data.DataView
    Friend WithEvents DataView44_1 As System.Data.DataView
    Friend WithEvents DataView44 As System.Data.DataView
    Friend WithEvents DataView43 As System.Data.DataView
    Friend WithEvents DataView42_2 As System.Data.DataView
    Friend WithEvents PictureBox301 As System.Windows.Forms.PictureBox
    Friend WithEvents DataView42_1 As System.Data.DataView
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents DataView42 As System.Data.DataView
    Friend WithEvents DataView41 As System.Data.DataView
    Friend WithEvents Label400_1idx As System.Windows.Forms.Label
    Friend WithEvents Label400_2idx As System.Windows.Forms.Label
    Friend WithEvents Label400_1item As System.Windows.Forms.Label
    Friend WithEvents Label400_2item As System.Windows.Forms.Label
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button308 As System.Windows.Forms.Button
    Friend WithEvents Button309 As System.Windows.Forms.Button
    Friend WithEvents Button310 As System.Windows.Forms.Button
    Friend WithEvents Button312 As System.Windows.Forms.Button
    Friend WithEvents Button313 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun34_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Many commands can share one OleDbConnection. An explicitly opened connection stays open
    ''' until Close or Dispose, while Fill and Update leave it in the state they found it.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei3 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Connections are independent objects: a transaction begun on one does not cover commands
    ''' bound to another, even when both point at the same data source.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' ToolTip is an extender. Text is attached per control through SetToolTip, and a control with
    ''' no text set shows no tip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataView34 As System.Data.DataView
    Friend WithEvents DataView34_1 As System.Data.DataView
    Friend WithEvents DataView34_2 As System.Data.DataView
    Friend WithEvents Label100item As System.Windows.Forms.Label
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox113 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Controls placed inside a Panel are hidden and disabled together with it through its Visible
    ''' and Enabled properties.
    ''' </summary>
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ocnMail As System.Data.OleDb.OleDbConnection
    Friend WithEvents dsMail As MimeZa.dsMail
    Friend WithEvents odaMail As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand23 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label2000idx As System.Windows.Forms.Label
    Friend WithEvents Label2000_1idx As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label2000_2idx As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    ''' <summary>
    ''' These short type names carry no namespace, and the file has no Imports statement. They
    ''' therefore resolve only through the project's imported namespaces and are the same Label and
    ''' PictureBox types as the fully qualified fields above.
    ''' </summary>
    Friend WithEvents Label115 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents Label118 As Label
    Friend WithEvents Label119 As Label
    Friend WithEvents Label120 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents Label131 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label135 As Label
    Friend WithEvents Label136 As Label
    Friend WithEvents Label100idx As Label
    ''' <summary>
    ''' The partial qualification OleDb.OleDbDataAdapter resolves only while System.Data is an
    ''' imported namespace. It is the same type as the fully qualified adapters elsewhere in the
    ''' class.
    ''' </summary>
    Friend WithEvents odaShinsei2 As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' HelpProvider is an extender that shows the help set for a control when the user presses F1
    ''' while that control has focus.
    ''' </summary>
    Friend WithEvents HelpProvider1 As HelpProvider
    ''' <summary>
    ''' Controls that point into an ImageList by ImageIndex depend on the order images were added,
    ''' so reordering the list changes which picture each control shows.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Inside this class the unqualified name PrintDialog means this field, not the type, so any
    ''' reference to the type here must be fully qualified, as this declaration does.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' PrintDocument.Print raises PrintPage for each page and keeps going while a handler sets
    ''' HasMorePages to True. Handlers attach through this WithEvents field.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button2312 As System.Windows.Forms.Button
    Friend WithEvents Button2313 As System.Windows.Forms.Button
    Friend WithEvents Button2314 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun2_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun2_1 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' An IContainer holds IComponent instances, and disposing the container disposes each
    ''' component added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Boolean field is False until assigned, so any code that reads it before setting it sees
    ''' False.
    ''' </summary>
    Private LayerEnabled As Boolean

End Class
