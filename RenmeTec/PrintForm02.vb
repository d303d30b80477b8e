' A Windows Forms form that holds printing components (a print document, print dialog and preview
' control), OLE DB data-access objects (a connection, three data adapters, twelve commands, a
' typed dataset and three data views), buttons, menus and form-level page and position fields. The
' constructor builds the base form and then runs InitializeComponent, and Dispose releases the
' component container before handing cleanup to the base form.
Partial Public Class PrintForm02
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Base Form construction finishes before InitializeComponent runs, so the form's own setup
    ''' always works on a fully built base object.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Components are released only on an explicit Dispose (disposing True). The finalizer path
    ''' skips them because those managed objects may already be finalized. MyBase.Dispose runs on
    ''' both paths.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The component container can be Nothing, which is why Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning a new object to a field
    ''' moves its handlers to that object.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun64 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun65 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun65_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView64 As System.Data.DataView
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents DataView65 As System.Data.DataView
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents DataView65_1 As System.Data.DataView
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand

#End Region

    ''' <summary>
    ''' Module-level fields start at 0 and keep their values between method calls, unlike locals.
    ''' </summary>
    Dim page, pageMax, LayerNum, page2 As Integer
    ''' <summary>
    ''' VB array bounds are inclusive upper limits, so this holds 3 × 2 = 6 integers, indexed (0..2,
    ''' 0..1).
    ''' </summary>
    Dim PageAttr(2, 1) As Integer
    Dim xmax, posx, posy As Single
    Dim num As Integer
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string, until assigned.
    ''' </summary>
    Dim pad As String
    Dim kpad As String

End Class
