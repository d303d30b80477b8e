' Declares the parts of a Windows Forms window that works with two OLE DB data sources:
' connections, data adapters with their select, insert, update and delete commands, two typed
' datasets with data views over them, printing, help and tooltip components, and the labels, text
' boxes, list box, combo box, calendar and buttons on its panels. Every field starts as Nothing.
' The constructor's only step is InitializeComponent, so any setup of these fields happens there
' before the new form is returned. Dispose releases the components container first and then lets
' the base form clean up.
Partial Public Class AppliForm12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handlers bound to them with Handles move
    ''' automatically when a field is assigned a new object: they are detached from the old object
    ''' and attached to the new one. Assigning Nothing leaves those handlers with no source.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' A DataView filters and sorts a table's rows without copying them, so a row edited through
    ''' the view is the same row the dataset holds.
    ''' </summary>
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents dsShinsei As dsShinsei
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents PictureBox301 As System.Windows.Forms.PictureBox
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents ComboBox111 As System.Windows.Forms.ComboBox
    Friend WithEvents DataView17 As System.Data.DataView
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinseikun17 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' Holds the components that need disposing. It can stay Nothing when none were added, and
    ''' Dispose checks for that case.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Private LayerEnabled As Boolean
    ''' <summary>
    ''' With an upper bound of 6 this array has seven string slots, indices 0 through 6, and each is
    ''' Nothing until it is set.
    ''' </summary>
    Private Msg(6) As String
    ''' <summary>
    ''' With an upper bound of 2 this array holds three integers, indices 0 through 2, and all of
    ''' them start at 0.
    ''' </summary>
    Private DispFlag(2) As Integer

    ''' <summary>
    ''' InitializeComponent has to run before the form is shown or any field is used, because every
    ''' WithEvents field above is Nothing until it is assigned.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only when disposing is True, which is the case for an explicit
        ' Dispose call. During finalization other managed objects may already have been collected,
        ' so in that case only the base class cleans up.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last, so the form's own handle and child controls are released after
        ' the container. It runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

End Class
