Imports System
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.win32
Imports System.Drawing.Printing
Imports System.Printing
Imports EasyAppliClass.FunctionClass
Imports System.ComponentModel

Partial Public Class AppliForm04
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls placed inside GroupBox1 follow it: hiding or disabling the group box hides or
    ''' disables every child control it contains, and moving it moves them with it.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Because these fields are WithEvents, any method with a Handles clause naming one of them is
    ''' attached to whatever object the field holds. Assigning a new button to the field moves that
    ''' handler to the new object, and setting the field to Nothing detaches it.
    ''' </summary>
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    ''' <summary>
    ''' OLE DB binds command parameters by position to the "?" placeholders, not by name. The order
    ''' of each command's Parameters collection must match the placeholder order in its CommandText,
    ''' so adding or moving a column means reordering the parameters to match.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' A MonthCalendar allows a range to be selected, up to MaxSelectionCount days, which defaults
    ''' to 7. Code that needs one date should read SelectionStart, and that value is a DateTime
    ''' whose time part is midnight.
    ''' </summary>
    Friend WithEvents MonthCalendar2001 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Mask2075 As GrapeCity.Win.Input.Mask
    ''' <summary>
    ''' ComboBox SelectedIndex is -1 while no item is chosen, and item indexes start at 0. Any code
    ''' that maps a selected index back to an array or list has to handle -1 before indexing.
    ''' </summary>
    Friend WithEvents ComboBox2072 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2076 As System.Windows.Forms.ComboBox
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A command run directly through ExecuteReader, ExecuteNonQuery or ExecuteScalar does not open
    ''' its connection itself, unlike an adapter's Fill. If its Connection is closed, the call
    ''' throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' One ToolTip component holds the tip text for many controls, and each control has at most one
    ''' text. A second SetToolTip call for the same control replaces its text, and an empty or
    ''' Nothing text removes the tip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fill does not clear the target table first. Without a primary key on that table, a second
    ''' Fill appends every row again as duplicates. With a key, rows that are already there are
    ''' refreshed in place, and Fill returns the count of rows added or refreshed.
    ''' </summary>
    Friend WithEvents odaShinsei8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Update returns the number of rows it saved. When an update or delete command reports zero
    ''' affected rows, Update throws DBConcurrencyException and stops at that row, unless
    ''' ContinueUpdateOnError is set, so the rows after it stay unsent.
    ''' </summary>
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label266 As System.Windows.Forms.Label
    ''' <summary>
    ''' ocnShinsei, ocnShinseikun and ocnMail are separate connection objects. A transaction started
    ''' on one can only be attached to commands whose Connection is that same object, so work that
    ''' goes through more than one of them runs under separate transactions.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fill and Update on an OleDbDataAdapter open a closed connection and close it again
    ''' afterwards, but leave an already open connection open. Update sends each changed row through
    ''' the Insert, Update or Delete command that matches its RowState. If a row's state has no
    ''' matching command, Update throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Calling Open on a connection that is already open throws InvalidOperationException, while
    ''' Close on a closed connection does nothing. Code that opens ocnShinseikun itself should check
    ''' State first, or leave opening and closing to the adapters.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A DataView reads and writes through to the DataTable it wraps, so edits made through a view
    ''' change the table's rows. A RowFilter or Sort set on one view does not affect the other views
    ''' over the same table.
    ''' </summary>
    Friend WithEvents DataView12_1 As System.Data.DataView
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' RowFilter uses DataColumn expression syntax: a string value needs single quotes, and a
    ''' column name with spaces or symbols needs square brackets. A filter with a syntax error or an
    ''' unknown column throws at the moment it is assigned, and Count then reflects only the rows
    ''' that pass the filter.
    ''' </summary>
    Friend WithEvents DataView12 As System.Data.DataView
    Friend WithEvents DataView11 As System.Data.DataView
    Friend WithEvents Label856 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label1000idx As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox2073 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2071 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CheckedChanged is raised when Checked changes from code as well as from a click. Handlers on
    ''' these boxes also run while values are loaded or bound, and they can run before the rest of
    ''' the form is filled in.
    ''' </summary>
    Friend WithEvents CheckBox2088 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2074 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2089 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2090 As System.Windows.Forms.CheckBox
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents TextBox2077 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2083 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2078 As System.Windows.Forms.TextBox
    Friend WithEvents Number2086 As GrapeCity.Win.Input.Number
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents PictureBox207 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents odaShinseikun11 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TextBox2087 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    ''' <summary>
    ''' Where panels overlap inside the same parent, only the front one is seen. BringToFront
    ''' changes only the z-order, so Visible and Enabled on the panels behind it are left as they
    ''' were.
    ''' </summary>
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents odaShinsei2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' ListBox items are indexed from 0 in the order they were added, and SelectedIndex is -1 when
    ''' nothing is selected. Setting SelectedIndex from code raises SelectedIndexChanged the same
    ''' way a click does.
    ''' </summary>
    Friend WithEvents ListBox2201 As System.Windows.Forms.ListBox
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextChanged is raised whenever Text is assigned from code with a different value, so any
    ''' handler on this box also runs when the page label is changed programmatically.
    ''' </summary>
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox1006 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    ''' <summary>
    ''' Sort takes column names separated by commas, each with an optional ASC or DESC, for example
    ''' "HousingID DESC". An unknown column name throws as soon as the property is set, and row
    ''' indexes in the view follow the sort order, not the table order.
    ''' </summary>
    Friend WithEvents DataView4 As System.Data.DataView
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents ListBox2241 As System.Windows.Forms.ListBox
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' A row made with AddNew on a DataView is not part of the table until EndEdit is called on it,
    ''' and CancelEdit discards it. Until then the table's Rows.Count and the dataset's HasChanges
    ''' do not include it.
    ''' </summary>
    Friend WithEvents DataView2_2 As System.Data.DataView
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2045 As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox2056 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2054 As System.Windows.Forms.ComboBox
    Friend WithEvents Mask2040 As GrapeCity.Win.Input.Mask
    Friend WithEvents ListBox2211 As System.Windows.Forms.ListBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2301 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button2302 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button2303 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button2311 As System.Windows.Forms.Button
    Friend WithEvents TextBox2031 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' HelpProvider1.HelpNamespace holds the help file name or URL passed to Help.ShowHelp. A topic
    ''' path given with HelpNavigator.Topic is looked up inside that file.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Button2315 As System.Windows.Forms.Button
    Friend WithEvents Button2316 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row. It returns Nothing when the query
    ''' yields no rows and DBNull.Value when that column is null, so a caller must test for both
    ''' before converting the result.
    ''' </summary>
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button2307 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button2308 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the controls, components is Private, so code outside this class cannot reach it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Mask2027 As GrapeCity.Win.Input.Mask
    ''' <summary>
    ''' Every image is kept at ImageList1.ImageSize, so pictures of another size are scaled when
    ''' added. Controls refer to the images by index or key, and removing an image shifts the
    ''' indexes of the images after it down by one.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Mask2015 As GrapeCity.Win.Input.Mask
    Friend WithEvents Button2309 As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' Inside this class the name PrintDialog refers to this field, not to the Windows Forms type
    ''' of the same name. ShowDialog returns DialogResult.OK or Cancel, and the printer chosen
    ''' reaches a PrintDocument only through the dialog's Document or PrinterSettings.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents Mask2003 As GrapeCity.Win.Input.Mask
    ''' <summary>
    ''' PrintDocument1 raises PrintPage once per page and stops after any page whose handler leaves
    ''' HasMorePages False. Output that spans several pages has to keep its own position between
    ''' calls.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Edit2001 As GrapeCity.Win.Input.Edit
    Friend WithEvents TextBox2030 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox2026 As System.Windows.Forms.TextBox
    Friend WithEvents odaMail As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TextBox2022 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2018 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2014 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2310 As System.Windows.Forms.Button
    Friend WithEvents TextBox2010 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2006 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox201 As System.Windows.Forms.PictureBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents dsMail As MimeZa.dsMail
    Friend WithEvents Button2312 As System.Windows.Forms.Button
    Friend WithEvents Label230 As System.Windows.Forms.Label
    ''' <summary>
    ''' ConnectionString can be changed only while the connection is closed; assigning it while
    ''' ocnMail is open throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents ocnMail As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button2313 As System.Windows.Forms.Button
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button2314 As System.Windows.Forms.Button
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinseikun2_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox2041 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox204 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2043 As System.Windows.Forms.TextBox
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2032 As System.Windows.Forms.ComboBox
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents TextBox2044 As System.Windows.Forms.TextBox
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2036 As System.Windows.Forms.ComboBox
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox2033 As System.Windows.Forms.ComboBox
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox2037 As System.Windows.Forms.ComboBox
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox2039 As System.Windows.Forms.TextBox
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox2034 As System.Windows.Forms.TextBox
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents TextBox2035 As System.Windows.Forms.TextBox
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents TextBox2038 As System.Windows.Forms.TextBox
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents TextBox2042 As System.Windows.Forms.TextBox
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents TextBox2002 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox202 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2005 As System.Windows.Forms.TextBox
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents TextBox2009 As System.Windows.Forms.TextBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents TextBox2013 As System.Windows.Forms.TextBox
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents TextBox2017 As System.Windows.Forms.TextBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox2021 As System.Windows.Forms.TextBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox2025 As System.Windows.Forms.TextBox
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox2029 As System.Windows.Forms.TextBox
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox2004 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox203 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox2016 As System.Windows.Forms.ComboBox
    Friend WithEvents Label211 As System.Windows.Forms.Label
    ''' <summary>
    ''' A MenuItem belongs to one menu at a time, and adding it to another menu removes it from the
    ''' first. Its Click event fires only while it is Enabled and Visible.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents ComboBox2028 As System.Windows.Forms.ComboBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ContextMenu appears on right-click only for controls whose ContextMenu property is set to
    ''' it, and SourceControl tells which of those controls opened it.
    ''' </summary>
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents ComboBox2007 As System.Windows.Forms.ComboBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    ''' <summary>
    ''' Changes to rows in dsShinseikun, dsShinsei and dsMail stay in memory until the rows are
    ''' passed to an adapter's Update. Calling AcceptChanges before Update marks the rows unchanged,
    ''' so Update then sends nothing for them.
    ''' </summary>
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents ComboBox2019 As System.Windows.Forms.ComboBox
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents dsShinsei As dsShinsei
    Friend WithEvents ComboBox2011 As System.Windows.Forms.ComboBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2023 As System.Windows.Forms.ComboBox
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2008 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1201 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2020 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2012 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2024 As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label

    ''' <summary>
    ''' PanelNum and LayerEnabled are instance fields that start at 0 and False each time the form
    ''' is created. Two open copies of this form each keep their own values, and nothing carries
    ''' over when a form is closed and reopened.
    ''' </summary>
    Private PanelNum As Integer
    Private LayerEnabled As Boolean
    ''' <summary>
    ''' PanelName, Constnum, adrs1, adrs2, Msg and DispFlag are declared without bounds, so each is
    ''' Nothing until a ReDim or an array assignment gives it storage. Reading Length or indexing
    ''' any of them before that throws NullReferenceException, and a ReDim without Preserve discards
    ''' whatever the array already held.
    ''' </summary>
    Private PanelName() As String
    ''' <summary>
    ''' After a ReDim, each Integer slot in Constnum and DispFlag reads 0 until it is set. A flag
    ''' array used as on-or-off markers therefore starts with every marker off.
    ''' </summary>
    Private Constnum() As Integer
    ''' <summary>
    ''' After a ReDim, each String slot in adrs1, adrs2 and Msg is Nothing, not an empty string.
    ''' Concatenating a Nothing slot with + or &amp; gives the other text unchanged, but calling a
    ''' String method such as Length or Trim on it throws NullReferenceException.
    ''' </summary>
    Private adrs1() As String
    Private adrs2() As String
    Private Msg() As String
    Private DispFlag() As Integer
End Class
