' Declares the members of a Windows Forms form: its on-screen controls (labels, picture boxes,
' buttons, text boxes, check boxes, a combo box, a panel and a group box), a context menu,
' tooltip, help and printing components, and an OLE DB data layer of two connections, several data
' adapters with numbered select, insert, update and delete commands, two typed datasets and data
' views over their tables.
Partial Public Class AppliForm16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Friend WithEvents field can be the source of a handler declared with Handles;
    ''' assigning a new object to the field moves those handlers to the new object, and setting it
    ''' to Nothing detaches them.
    ''' </summary>
    Friend WithEvents PictureBox807 As System.Windows.Forms.PictureBox
    Friend WithEvents Label817 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fill on an OleDbDataAdapter runs its SelectCommand to load rows, and Update sends each
    ''' changed row to the insert, update or delete command that matches the row's state.
    ''' </summary>
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The number in a command's name does not attach it to an adapter; a command is used only once
    ''' it is assigned to one of an adapter's command properties.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox808 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Page content is drawn in the PrintPage event handler, which the WithEvents declaration lets
    ''' a Handles clause receive.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' Controls point at images in this list by index or key, so reordering the images changes what
    ''' those controls show.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label816 As System.Windows.Forms.Label
    ''' <summary>
    ''' HelpProvider adds help properties to other controls, shown when the user presses F1 on a
    ''' control.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label815 As System.Windows.Forms.Label
    Friend WithEvents Label812 As System.Windows.Forms.Label
    Friend WithEvents PictureBox806 As System.Windows.Forms.PictureBox
    Friend WithEvents Label811 As System.Windows.Forms.Label
    Friend WithEvents Label810 As System.Windows.Forms.Label
    Friend WithEvents PictureBox805 As System.Windows.Forms.PictureBox
    Friend WithEvents Label814 As System.Windows.Forms.Label
    Friend WithEvents Label820 As System.Windows.Forms.Label
    Friend WithEvents Label819 As System.Windows.Forms.Label
    Friend WithEvents Label818 As System.Windows.Forms.Label
    Friend WithEvents PictureBox804 As System.Windows.Forms.PictureBox
    Friend WithEvents Label813 As System.Windows.Forms.Label
    Friend WithEvents Label809 As System.Windows.Forms.Label
    Friend WithEvents Label808 As System.Windows.Forms.Label
    Friend WithEvents Label807 As System.Windows.Forms.Label
    Friend WithEvents PictureBox801 As System.Windows.Forms.PictureBox
    Friend WithEvents Label806 As System.Windows.Forms.Label
    Friend WithEvents Label805 As System.Windows.Forms.Label
    Friend WithEvents Label804 As System.Windows.Forms.Label
    Friend WithEvents Label803 As System.Windows.Forms.Label
    Friend WithEvents PictureBox802 As System.Windows.Forms.PictureBox
    Friend WithEvents Label802 As System.Windows.Forms.Label
    Friend WithEvents PictureBox803 As System.Windows.Forms.PictureBox
    Friend WithEvents Label825 As System.Windows.Forms.Label
    Friend WithEvents Label704 As System.Windows.Forms.Label
    Friend WithEvents Label824 As System.Windows.Forms.Label
    Friend WithEvents Label709 As System.Windows.Forms.Label
    Friend WithEvents Label823 As System.Windows.Forms.Label
    Friend WithEvents Label710 As System.Windows.Forms.Label
    Friend WithEvents Label711 As System.Windows.Forms.Label
    Friend WithEvents Label715 As System.Windows.Forms.Label
    Friend WithEvents Label822 As System.Windows.Forms.Label
    Friend WithEvents Label821 As System.Windows.Forms.Label
    Friend WithEvents Label716 As System.Windows.Forms.Label
    Friend WithEvents Label712 As System.Windows.Forms.Label
    Friend WithEvents Label713 As System.Windows.Forms.Label
    Friend WithEvents Label714 As System.Windows.Forms.Label
    Friend WithEvents Label707 As System.Windows.Forms.Label
    Friend WithEvents Label705 As System.Windows.Forms.Label
    Friend WithEvents Label708 As System.Windows.Forms.Label
    Friend WithEvents Label706 As System.Windows.Forms.Label
    Friend WithEvents Label801 As System.Windows.Forms.Label
    Friend WithEvents Label702 As System.Windows.Forms.Label
    Friend WithEvents Label703 As System.Windows.Forms.Label
    Friend WithEvents Label701 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label844 As System.Windows.Forms.Label
    Friend WithEvents Label842 As System.Windows.Forms.Label
    Friend WithEvents Label837 As System.Windows.Forms.Label
    Friend WithEvents Label838 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The MenuItem only appears when it is in a ContextMenu's items and that menu is assigned to a
    ''' control's ContextMenu property.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' A typed dataset whose tables are filled by adapters; rows edited in it reach the database
    ''' only when an adapter's Update is called.
    ''' </summary>
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents dsShinsei As MimeZa.dsShinsei
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' A DataView shows a filtered and sorted view of one DataTable, and edits made through it
    ''' change the rows of that table.
    ''' </summary>
    Friend WithEvents DataView77 As System.Data.DataView
    Friend WithEvents DataView76 As System.Data.DataView
    Friend WithEvents odaShinseikun77 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Tooltip text for each control is set through the extender's SetToolTip, not through a
    ''' property on the control itself.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents odaShinseikun76 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents CheckBox2601 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2602 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2603 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2604 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox204 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox209 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' When a connection is closed, an adapter's Fill or Update opens it and closes it afterwards;
    ''' when it is already open, it is left open.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinsei9 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection

    ''' <summary>
    ''' Disposing this container disposes every component added to it, which is how components
    ''' without a parent control are released.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Starts as False until code assigns it.
    ''' </summary>
    Private LayerEnabled As Boolean
    ''' <summary>
    ''' Starts at 0 until code assigns it.
    ''' </summary>
    Private SelectPosition As Integer

    ''' <summary>
    ''' Starts at 0 until code assigns it.
    ''' </summary>
    Private PanelMax As Integer

End Class
