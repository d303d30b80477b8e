' Declares the fields of a Windows Forms dialog, covering input controls, labels, buttons, panels
' and picture boxes, along with the OleDb connections, data adapters, commands, typed DataSets,
' DataViews and printing components behind them. Each Friend field is WithEvents, so handlers
' bound with Handles clauses follow whatever instance the field holds at the time. Option Strict
' Off permits late binding and implicit narrowing, so assigning a Double such as 2.5 to an Integer
' field compiles and rounds to 2 at run time. Three private state fields close the class.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports System.Security.Cryptography
Imports GrapeCity.Win.Input
Partial Public Class AppliForm15
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Numeric input control from the GrapeCity Input library, which the Imports above lets the
    ''' file reference by short name elsewhere.
    ''' </summary>
    Friend WithEvents Number221 As GrapeCity.Win.Input.Number
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    ''' <summary>
    ''' OleDb connection. Any adapter whose commands use it opens and closes it around Fill or
    ''' Update if it is closed, and leaves it open if it was already open.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label518 As System.Windows.Forms.Label
    Friend WithEvents Label531 As System.Windows.Forms.Label
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Button203 As System.Windows.Forms.Button
    ''' <summary>
    ''' A single ToolTip component can serve many controls, since each control's text is registered
    ''' on it through SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Panels group child controls, so hiding or disabling a panel does the same to everything
    ''' inside it.
    ''' </summary>
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents Label532 As System.Windows.Forms.Label
    Friend WithEvents Label526 As System.Windows.Forms.Label
    Friend WithEvents Label521 As System.Windows.Forms.Label
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Label516 As System.Windows.Forms.Label
    Friend WithEvents Label533 As System.Windows.Forms.Label
    Friend WithEvents Label520 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1641 As System.Windows.Forms.CheckBox
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Number224 As GrapeCity.Win.Input.Number
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents Label527 As System.Windows.Forms.Label
    Friend WithEvents Number214 As GrapeCity.Win.Input.Number
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents Label524 As System.Windows.Forms.Label
    Friend WithEvents Number215 As GrapeCity.Win.Input.Number
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Label525 As System.Windows.Forms.Label
    Friend WithEvents Number216 As GrapeCity.Win.Input.Number
    Friend WithEvents Label528 As System.Windows.Forms.Label
    ''' <summary>
    ''' Picture boxes show an image and raise Click like any other control, which lets them act as
    ''' buttons.
    ''' </summary>
    Friend WithEvents PictureBox501 As System.Windows.Forms.PictureBox
    Friend WithEvents Label529 As System.Windows.Forms.Label
    Friend WithEvents Label530 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    ''' <summary>
    ''' PrintDocument raises PrintPage once per page. Printing stops after the handler returns
    ''' unless it sets HasMorePages to True.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' The field and the typed DataSet class share the name dsMail. The MimeZa qualifier
    ''' keeps this As clause pointing at the type rather than at the field.
    ''' </summary>
    Friend WithEvents dsMail As MimeZa.dsMail
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents PictureBox502 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A data adapter fills a DataSet table through its SelectCommand and writes changed rows back
    ''' through its Insert, Update and Delete commands when Update is called.
    ''' </summary>
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' A command runs against the connection assigned to it. An adapter only uses it if the command
    ''' is set as one of the adapter's commands.
    ''' </summary>
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox503 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' The field name matches the class System.Windows.Forms.PrintDialog. The full qualification
    ''' keeps the As clause pointing at the type rather than the field.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents Button202 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each list box's SelectedIndex is -1 when nothing is selected, so any code reading a
    ''' selection has to allow for that value.
    ''' </summary>
    Friend WithEvents ListBox1511 As System.Windows.Forms.ListBox
    Friend WithEvents Label513 As System.Windows.Forms.Label
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents ListBox1531 As System.Windows.Forms.ListBox
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ListBox1521 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' This adapter's fills go into whatever table it is given, such as one in dsMail.
    ''' </summary>
    Friend WithEvents odaMail As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A second OleDb connection, separate from ocnShinsei, so the two data sources can be opened,
    ''' closed and reconfigured independently.
    ''' </summary>
    Friend WithEvents ocnMail As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label514 As System.Windows.Forms.Label
    ''' <summary>
    ''' ImageList images are addressed by zero-based index or by key, and every image is scaled to
    ''' the list's single ImageSize.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Number218 As GrapeCity.Win.Input.Number
    Friend WithEvents Number217 As GrapeCity.Win.Input.Number
    Friend WithEvents ComboBox211 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox210 As System.Windows.Forms.ComboBox
    Friend WithEvents Label200idx As System.Windows.Forms.Label
    Friend WithEvents ComboBox208 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox207 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox212 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox229 As System.Windows.Forms.TextBox
    Friend WithEvents Label519 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1644 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox228 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' HelpProvider attaches F1 help to controls through SetHelpString or SetHelpKeyword, and shows
    ''' nothing for controls it has not been given.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Number223 As GrapeCity.Win.Input.Number
    Friend WithEvents TextBox226 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox225 As System.Windows.Forms.TextBox
    Friend WithEvents Number220 As GrapeCity.Win.Input.Number
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1643 As System.Windows.Forms.CheckBox
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox204 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox201 As System.Windows.Forms.ComboBox
    Friend WithEvents Number222 As GrapeCity.Win.Input.Number
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox203 As System.Windows.Forms.ComboBox
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' A MenuItem appears only once it is added to a menu's MenuItems collection, for example that
    ''' of ContextMenu2.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' Typed DataSet classes generated from a schema expose their tables and columns as strongly
    ''' typed properties.
    ''' </summary>
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents dsShinsei As MimeZa.dsShinsei
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' A DataView shows the rows of one DataTable through its own RowFilter and Sort without
    ''' copying or changing the table.
    ''' </summary>
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1633 As System.Windows.Forms.CheckBox
    Friend WithEvents Label523 As System.Windows.Forms.Label
    Friend WithEvents odaShinsei9 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1642 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter

#Region " Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' Defaults to False until code assigns it.
    ''' </summary>
    Private LayerEnabled As Boolean
    ''' <summary>
    ''' Integer field that starts at 0 until assigned.
    ''' </summary>
    Private SelectPosition As Integer

    ''' <summary>
    ''' Integer field that starts at 0 until assigned.
    ''' </summary>
    Private PanelMax As Integer

End Class
