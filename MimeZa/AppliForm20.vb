' Declares the fields of a Windows Forms window. One group is on-screen controls: labels, text
' boxes, combo boxes, list boxes, buttons, picture boxes, panels and a group box. The other group
' is OleDb connections, data adapters, numbered sets of select, insert, update and delete
' commands, standalone commands, data views, a typed mail dataset, and print, help, tooltip and
' image-list components. Every field inside the region is Friend WithEvents, so any method of the
' class can handle their events through Handles clauses, and other code in the same assembly can
' reach them. Below the region sits the form's own state: LayerEnabled, SelectPosition and the
' arrays PanelName, ItemName, DispFlag, adrs1, adrs2 and Msg. Those arrays are declared without
' bounds, so each stays Nothing until some code allocates it, and indexing one before that raises
' NullReferenceException.
Partial Public Class AppliForm20
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナにより生成されたコード "

    ''' <summary>
    ''' The digit suffix groups OleDbCommand fields into sets, so OleDbDeleteCommand7 belongs with
    ''' OleDbSelectCommand7, OleDbInsertCommand7 and OleDbUpdateCommand7. Ten such complete sets,
    ''' numbered 1 to 10, are declared. Each set matches the four commands an OleDbDataAdapter uses:
    ''' select for Fill, and insert, update or delete for Update, chosen by each changed row's
    ''' RowState.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' DataView1, DataView2, DataView3, DataView53 and DataView54 are views, not copies. A DataView
    ''' sorts and filters the rows of one DataTable without duplicating them, and edits made through
    ''' it change that table's rows, so the changes are what a later adapter Update sends.
    ''' </summary>
    Friend WithEvents DataView2 As System.Data.DataView
    ''' <summary>
    ''' Assigning a new object to a WithEvents field detaches the Handles-clause handlers from the
    ''' old object and attaches them to the new one. Setting the field to Nothing leaves the
    ''' handlers attached to no object.
    ''' </summary>
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents DataView3 As System.Data.DataView
    ''' <summary>
    ''' ocnShinseikun is one of three OleDbConnection fields, beside ocnShinsei and ocnMail. An
    ''' adapter's Fill or Update opens a closed connection itself and closes it again afterwards,
    ''' but leaves an already open one open, so code that opens one of these explicitly must also
    ''' close it.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox229 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The adapter suffixes, such as 10 here or 1, 2 and 3 on the odaShinseikun adapters, are no
    ''' proof of which numbered command set an adapter uses. That binding is a property setting of
    ''' each adapter, not something these declarations fix.
    ''' </summary>
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' ToolTip1 and HelpProvider1 are extender components rather than controls placed on the form.
    ''' They hold tip or help text keyed by control, and a control shows that text only after it has
    ''' been registered with them.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ComboBox208 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox211 As System.Windows.Forms.ComboBox
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents Label231 As System.Windows.Forms.Label
    ''' <summary>
    ''' An ImageList keeps all its images at one shared ImageSize and color depth, so an image added
    ''' at another size is scaled to that size when drawn.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Inside this class the bare name PrintDialog resolves to this field rather than to the type.
    ''' Any reference to the type therefore needs System.Windows.Forms.PrintDialog written in full,
    ''' as this declaration does.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' Calling Print on a PrintDocument raises BeginPrint, then raises PrintPage once per page for
    ''' as long as the handler sets HasMorePages to True, and then raises EndPrint. Output is drawn
    ''' only inside the PrintPage handler, through the Graphics object it receives.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    ''' <summary>
    ''' Replacing a PictureBox's Image does not dispose the image it held before, so the old bitmap
    ''' keeps its memory until it is disposed.
    ''' </summary>
    Friend WithEvents PictureBox208 As System.Windows.Forms.PictureBox
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox209 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox210 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataView54 As System.Data.DataView
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents DataView53 As System.Data.DataView
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Edit230, Edit201, Mask203, Mask215 and the ImeHandler field Furigana are types from the
    ''' GrapeCity.Win.Input library. The form cannot load unless that assembly is referenced and
    ''' present at run time.
    ''' </summary>
    Friend WithEvents Edit230 As GrapeCity.Win.Input.Edit
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button210 As System.Windows.Forms.Button
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button209 As System.Windows.Forms.Button
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Furigana As GrapeCity.Win.Input.ImeHandler
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents odaShinsei9 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label200idx As System.Windows.Forms.Label
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents PictureBox211 As System.Windows.Forms.PictureBox
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents PictureBox201 As System.Windows.Forms.PictureBox
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents TextBox231 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox207 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox206 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox205 As System.Windows.Forms.PictureBox
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents PictureBox204 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox203 As System.Windows.Forms.PictureBox
    Friend WithEvents Button202 As System.Windows.Forms.Button
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents PictureBox202 As System.Windows.Forms.PictureBox
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    ''' <summary>
    ''' ocnMail, odaMail and dsMail are declared as their own connection, adapter and dataset
    ''' fields, apart from the Shinsei connections and adapters.
    ''' </summary>
    Friend WithEvents ocnMail As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaMail As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' OleDbCommand1 to OleDbCommand4 stand outside the numbered adapter sets. A bare command runs
    ''' only when code calls ExecuteNonQuery, ExecuteScalar or ExecuteReader on it. It raises
    ''' InvalidOperationException if its Connection is not open at that moment.
    ''' </summary>
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents Mask215 As GrapeCity.Win.Input.Mask
    Friend WithEvents Mask203 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents Edit201 As GrapeCity.Win.Input.Edit
    Friend WithEvents ComboBox226 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox212 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbUpdateCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' dsMail, dsShinsei and dsShinseikun are typed datasets from the MimeZa namespace. Their
    ''' schema fixes the tables, columns and constraints, so data filled into them must fit that
    ''' schema or Fill raises a constraint error.
    ''' </summary>
    Friend WithEvents dsMail As MimeZa.dsMail
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Button205 As System.Windows.Forms.Button
    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents ComboBox207 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbDeleteCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents ComboBox216 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox209 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' During Update, rows are sent one at a time. If an update or delete command affects zero
    ''' rows, the adapter raises DBConcurrencyException unless ContinueUpdateOnError is set.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox204 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox224 As System.Windows.Forms.ComboBox
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents PictureBox212 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListBox reports SelectedIndex as -1 and SelectedItem as Nothing when no row is selected.
    ''' Code reading ListBox1101, ListBox1201 or ListBox1202 must allow for that case.
    ''' </summary>
    Friend WithEvents ListBox1202 As System.Windows.Forms.ListBox
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ListBox1201 As System.Windows.Forms.ListBox
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A ComboBox likewise gives SelectedIndex -1 and SelectedItem Nothing when nothing is chosen.
    ''' Reading the selection of ComboBox1000 or the other combo boxes without checking for this can
    ''' fail on an empty choice.
    ''' </summary>
    Friend WithEvents ComboBox1000 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox228 As System.Windows.Forms.ComboBox
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents TextBox246 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox245 As System.Windows.Forms.TextBox
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    ''' <summary>
    ''' OleDb commands bind parameters by position to ? placeholders, not by name. Parameters of
    ''' OleDbSelectCommand3 and every other command here must therefore be added in the order their
    ''' placeholders appear in CommandText.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label

    ''' <summary>
    ''' components is an IContainer that holds the non-visual components added to it. Because
    ''' IContainer is IDisposable, disposing it releases the components it holds.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#End Region

    'レイヤーの使用可否（True=有効、False=無効）
    Private LayerEnabled As Boolean
    'パネル名称
    Private PanelName() As String
    '選択位置
    Private SelectPosition As Integer
    '項目名
    Private ItemName() As String
    '表示フラグ
    Private DispFlag() As Integer
    '画面用アドレス1
    Private adrs1() As String
    '画面用アドレス2
    Private adrs2() As String
    'メッセージ
    Private Msg() As String

End Class
