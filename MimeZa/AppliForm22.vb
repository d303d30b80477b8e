Partial Public Class AppliForm22
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field in this block is declared WithEvents, so a Handles clause on a field follows
    ''' whatever object the field holds. Assigning a new instance moves those handlers to it, and
    ''' setting the field to Nothing detaches them. Friend makes every field reachable from any code
    ''' in the same assembly, not only from this form.
    ''' </summary>
    Friend WithEvents Label271 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox245 keeps its content as a String in Text, so any numeric use of it needs a
    ''' conversion, and that conversion can throw when the text is not a number.
    ''' </summary>
    Friend WithEvents TextBox245 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox246 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Assigning a new Image to this PictureBox does not dispose the image it showed before. Code
    ''' that loads images repeatedly must dispose the old ones itself, or their memory stays held.
    ''' </summary>
    Friend WithEvents PictureBox208 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' SelectedIndex on a ListBox is -1 while nothing is selected. Code that indexes Items with it
    ''' must check for that first, or the call throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ListBox1201 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1202 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox209 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox210 As System.Windows.Forms.PictureBox
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click for a mouse press, for Enter or Space while it has focus, and for
    ''' PerformClick. A handler bound through this field runs in every one of those cases.
    ''' </summary>
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label275 As System.Windows.Forms.Label
    ''' <summary>
    ''' With a DropDownStyle that allows typing, Text can hold a value that is not among Items,
    ''' while SelectedIndex stays -1. Reading Text and reading SelectedItem can therefore disagree.
    ''' </summary>
    Friend WithEvents ComboBox104 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox225 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox211 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox208 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents Label200idx As System.Windows.Forms.Label
    Friend WithEvents PictureBox201 As System.Windows.Forms.PictureBox
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents TextBox228 As System.Windows.Forms.TextBox
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    ''' <summary>
    ''' Controls placed inside a GroupBox take their Location relative to it. Disposing it disposes
    ''' them too, and disabling it makes each child report Enabled as False.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' OleDb commands bind parameters by position, not by name. Parameters must be added in the
    ''' same order as the ? placeholders in CommandText, so reordering the SQL without reordering
    ''' the parameters sends values to the wrong columns.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' ExecuteNonQuery throws InvalidOperationException when this command's Connection is Nothing
    ''' or closed. Only an adapter's Update opens the connection on the command's behalf.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label236 As System.Windows.Forms.Label
    ''' <summary>
    ''' HelpProvider1 gives other controls extra help properties, such as a help string or keyword,
    ''' which are set through this object. It shows that help when the user presses F1 on a control
    ''' that has them.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' Controls that use these images refer to them by index or by key. Removing or inserting an
    ''' image shifts the indexes after it and changes what those controls display.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Number, Edit and Mask come from the GrapeCity input library, not from Windows Forms. Their
    ''' value properties and events follow that library, so TextBox behaviour cannot be assumed for
    ''' them.
    ''' </summary>
    Friend WithEvents Number231 As GrapeCity.Win.Input.Number
    ''' <summary>
    ''' This field has the same name as its type. Inside this class the bare name PrintDialog binds
    ''' to the field, so creating or referring to the type here needs the full
    ''' System.Windows.Forms.PrintDialog.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents Number230 As GrapeCity.Win.Input.Number
    ''' <summary>
    ''' Each call to Print raises PrintPage once per page. A handler asks for another page by
    ''' setting e.HasMorePages to True. Any position carried from page to page must be kept outside
    ''' the handler, since every page is a fresh call.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Number229 As GrapeCity.Win.Input.Number
    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Button205 As System.Windows.Forms.Button
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' ocnShinsei, ocnShinseikun and ocnMail are three separate OleDbConnection objects. Opening,
    ''' closing or disposing one has no effect on the other two.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Fill opens a closed connection and closes it again afterwards, but leaves an open one open.
    ''' Update sends each changed row through InsertCommand, UpdateCommand or DeleteCommand, chosen
    ''' by its RowState, and throws if the command it needs is Nothing.
    ''' </summary>
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A single ToolTip serves any number of controls. Each control's tip text is set through
    ''' SetToolTip on this object rather than on the control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' When a Panel is hidden or disabled, every control inside it is hidden or disabled as well,
    ''' whatever its own Visible or Enabled setting. Those settings take effect again when the Panel
    ''' is shown or enabled.
    ''' </summary>
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' ConnectionString can only be changed while this connection is closed. Setting it on an open
    ''' connection throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A DataView filters and sorts the rows of its table without copying them. Edits made through
    ''' DataView61, DataView62, DataView2 or DataView3 change the underlying table rows directly.
    ''' </summary>
    Friend WithEvents DataView62 As System.Data.DataView
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label108 As System.Windows.Forms.Label
    ''' <summary>
    ''' A row's position in a DataView follows its RowFilter and Sort, not its position in the
    ''' table. Index 0 of the view can be any row of the table, and rows added or edited move in or
    ''' out of the view as they match the filter.
    ''' </summary>
    Friend WithEvents DataView61 As System.Data.DataView
    Friend WithEvents Edit221 As GrapeCity.Win.Input.Edit
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox250 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox251 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox252 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox204 As System.Windows.Forms.ComboBox
    Friend WithEvents dsMail As MimeZa.dsMail
    Friend WithEvents TextBox209 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' When SelectionMode allows more than one selection, SelectedIndex reports only the first
    ''' selected entry. SelectedIndices and SelectedItems give all of them.
    ''' </summary>
    Friend WithEvents ListBox1204 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents odaShinsei9 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' A command run directly with ExecuteNonQuery, ExecuteScalar or ExecuteReader must have an
    ''' open Connection before the call. Unlike Fill, these methods do not open the connection
    ''' themselves.
    ''' </summary>
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents PictureBox202 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button202 As System.Windows.Forms.Button
    ''' <summary>
    ''' Items can hold any object. The list shows each one through DisplayMember or ToString, and
    ''' SelectedItem returns the object itself, not the text shown for it.
    ''' </summary>
    Friend WithEvents ComboBox219 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox203 As System.Windows.Forms.PictureBox
    Friend WithEvents odaMail As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox204 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A transaction started on one connection cannot include commands that run on another. Work
    ''' spread over ocnMail and the other connections cannot be committed or rolled back as one
    ''' unit.
    ''' </summary>
    Friend WithEvents ocnMail As System.Data.OleDb.OleDbConnection
    Friend WithEvents PictureBox205 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox206 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents Mask215 As GrapeCity.Win.Input.Mask
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Mask203 As GrapeCity.Win.Input.Mask
    Friend WithEvents PictureBox207 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Edit201 As GrapeCity.Win.Input.Edit
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox226 As System.Windows.Forms.ComboBox
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Button210 As System.Windows.Forms.Button
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Button209 As System.Windows.Forms.Button
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox222 As System.Windows.Forms.TextBox
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox244 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox220 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' By default a row that Update writes successfully is accepted, and its RowState becomes
    ''' Unchanged. Calling Update again without further edits sends nothing to the database.
    ''' </summary>
    Friend WithEvents odaShinseikun61 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox212 As System.Windows.Forms.ComboBox
    Friend WithEvents odaShinseikun62 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox207 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox253 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox216 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox249 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Components added to this container are disposed with it. Anything created outside it must be
    ''' disposed separately or it stays alive.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' This starts as False and SelectPosition as 0, the Visual Basic defaults, until code assigns
    ''' them. Code that runs before that sees these values, not Nothing.
    ''' </summary>
    Private LayerEnabled As Boolean
    ''' <summary>
    ''' Being Private, these two fields can be read or changed from any part of this partial class,
    ''' including the other files that declare it, but not from other classes.
    ''' </summary>
    Private SelectPosition As Integer

End Class
