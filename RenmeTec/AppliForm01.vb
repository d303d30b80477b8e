Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

#End Region


#Region "Windows フォーム デザイナ コード生成で必要な宣言"

    ''' <summary>
    ''' Declares the fields of a Windows Forms form: labels, buttons, text, combo, list and check
    ''' boxes, GrapeCity input controls, panels, picture boxes and calendars, alongside two OLE DB
    ''' connections with their data adapters, commands, typed datasets and data views. Every field
    ''' in the designer region except components is WithEvents, so a Handles clause anywhere in the
    ''' class binds to whatever object the field holds, and assigning a new object moves those
    ''' handlers to it. An adapter moves rows between a connection and a dataset table: Fill reads
    ''' through its SelectCommand, and Update writes through its Insert, Update and Delete commands.
    ''' The private fields at the end hold flags, counters and arrays that stay at False, 0 or
    ''' Nothing until assigned.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' On Update, an OleDbDataAdapter picks InsertCommand, UpdateCommand or DeleteCommand from each
    ''' row's RowState. If a row needs a command the adapter lacks, Update throws
    ''' InvalidOperationException, and rows already sent stay written.
    ''' </summary>
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fill and Update open a closed connection themselves and close it again afterwards. A
    ''' connection that was already open is left open.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' OLE DB commands bind parameters by position, not by name. Each ? in the SQL takes the
    ''' parameter at the same index in Parameters, so reordering either the placeholders or the
    ''' collection silently swaps values instead of raising an error.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' When an update or delete command used by an adapter affects zero rows, Update throws
    ''' DBConcurrencyException for that row unless ContinueUpdateOnError is True. In that case the
    ''' row gets an error set and the remaining rows are still sent. For example, a WHERE clause
    ''' that compares original values matches nothing after the record has changed, and the 0 rows
    ''' affected triggers the exception.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' With AcceptChangesDuringUpdate left at True, Update accepts each row it writes successfully.
    ''' Deleted rows leave the table and added or modified rows become Unchanged, so a second Update
    ''' right after sends nothing for them.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A parameter whose Value is Nothing is not sent at all, and the command then fails for the
    ''' missing value. A database NULL has to be passed as DBNull.Value.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A command run directly with ExecuteReader, ExecuteScalar or ExecuteNonQuery does not open
    ''' its connection. Calling it while the connection is closed throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' An insert parameter with SourceColumn set takes its value from the current version of that
    ''' column in the row, and a DBNull there is sent as NULL. A parameter without SourceColumn
    ''' keeps whatever Value was last assigned to it.
    ''' </summary>
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row. It returns Nothing when there are
    ''' no rows and DBNull.Value when that cell is NULL. CInt of Nothing gives 0, but CInt of
    ''' DBNull.Value throws InvalidCastException, so the two empty cases behave differently.
    ''' </summary>
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Controls placed in a GroupBox belong to its Controls collection, not the form's, so a loop
    ''' over Me.Controls sees only the GroupBox and must recurse into it to reach them. Disabling
    ''' the GroupBox disables every child with it.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Button.PerformClick raises Click only when the button can be selected, so it does nothing
    ''' while the button is disabled or hidden.
    ''' </summary>
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Furigana As GrapeCity.Win.Input.ImeHandler
    ''' <summary>
    ''' HelpProvider is an extender provider: help strings are stored on it per control, not on the
    ''' controls. Removing this field drops all of them.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' ExecuteNonQuery returns the number of rows affected for INSERT, UPDATE and DELETE, and -1
    ''' for other statements. A result of 0 means the statement ran but matched no rows, not that it
    ''' failed.
    ''' </summary>
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Controls that pick an image by index refer to its position in this list. Inserting or
    ''' removing an image shifts every later index by one.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Inside this class the bare name PrintDialog resolves to this field, not to the type.
    ''' Creating a new dialog here needs the full name System.Windows.Forms.PrintDialog.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' Print raises PrintPage once per page, and another page follows only while the handler sets
    ''' e.HasMorePages to True. Any page counter kept across those events must be reset before the
    ''' next Print. Otherwise a second run starts past the last page and prints only a blank sheet.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Assigning a new Image to PictureBox.Image does not dispose the previous one. An image made
    ''' by Image.FromFile keeps its file locked until that Image object itself is disposed.
    ''' </summary>
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents PictureBox201 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' While an OleDbTransaction is pending on a connection, every command run on that connection
    ''' must have its Transaction property set to it; otherwise the command throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label1201 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents PictureBox203 As System.Windows.Forms.PictureBox
    Friend WithEvents Label216 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fill appends to its target table. Without a primary key, filling twice doubles every row.
    ''' With a key, a fetched row whose key already exists overwrites the existing row instead of
    ''' being added again. Fill returns the count of rows added or refreshed.
    ''' </summary>
    Friend WithEvents odaMail As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents PictureBox202 As System.Windows.Forms.PictureBox
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting EnforceConstraints to False lets rows that break unique keys, non-null columns or
    ''' relations stay in the tables. Setting it back to True rechecks all rows at once and throws
    ''' ConstraintException on the first breach.
    ''' </summary>
    Friend WithEvents dsMail As dsMail
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents PictureBox204 As System.Windows.Forms.PictureBox
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    ''' <summary>
    ''' An OleDbTransaction belongs to one connection only. Writes through this connection and
    ''' through ocnShinsei or ocnShinseikun cannot be committed or rolled back together.
    ''' </summary>
    Friend WithEvents ocnMail As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents PictureBox205 As System.Windows.Forms.PictureBox
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents PictureBox206 As System.Windows.Forms.PictureBox
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents PictureBox207 As System.Windows.Forms.PictureBox
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents PictureBox208 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbSelectCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand12 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' TextBox.Text is never Nothing, and an empty box gives "". CInt("") and CDbl("") throw
    ''' InvalidCastException while Val("") returns 0, so the choice of conversion decides what an
    ''' unedited box yields.
    ''' </summary>
    Friend WithEvents TextBox3089 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3090 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3091 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3092 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox3093 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3094 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3095 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With the default DropDown style the user can type text that matches no item. Text then holds
    ''' the typed string while SelectedIndex is -1 and SelectedItem is Nothing. Only DropDownList
    ''' limits Text to the items.
    ''' </summary>
    Friend WithEvents ComboBox3096 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3097 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3098 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3099 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox3100 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3101 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3105 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3106 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3108 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox3109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3112 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ListBox has SelectedIndex -1 when nothing is selected. Reading Items(SelectedIndex) in
    ''' that state throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ListBox4105 As System.Windows.Forms.ListBox
    Friend WithEvents Button4005 As System.Windows.Forms.Button
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Update walks a table's rows in their order and sends each row's own statement as it goes, so
    ''' inserts, updates and deletes are interleaved. Writing child rows before their parent, or
    ''' deleting a parent first, can be refused by foreign keys in the database.
    ''' </summary>
    Friend WithEvents odaShinsei11 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' MaxLength, 32767 by default, limits only what the user types or pastes. Assigning Text in
    ''' code is not cut to it. TextChanged fires for each keystroke and also when code assigns a
    ''' different Text.
    ''' </summary>
    Friend WithEvents TextBox4028 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox1006 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1008 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1007 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand10 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A DataView filters and sorts its table without copying rows, so an edit made through a view
    ''' changes the underlying table row. Changing RowFilter or Sort renumbers the view's indexes at
    ''' once.
    ''' </summary>
    Friend WithEvents DataView5 As System.Data.DataView
    Friend WithEvents DataView4 As System.Data.DataView
    Friend WithEvents DataView3 As System.Data.DataView
    ''' <summary>
    ''' Two views over the same table keep their own RowFilter and Sort but share the rows, so a row
    ''' deleted through one disappears from the other too. Setting a RowFilter that names a column
    ''' the table lacks throws EvaluateException at once.
    ''' </summary>
    Friend WithEvents DataView2_2 As System.Data.DataView
    Friend WithEvents DataView2_1 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView
    ''' <summary>
    ''' Find on a DataView searches by the Sort columns and throws ArgumentException while Sort is
    ''' empty. AddNew creates a DataRowView whose row joins the table only at EndEdit, and
    ''' CancelEdit discards it.
    ''' </summary>
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents TextBox4059 As System.Windows.Forms.TextBox
    Friend WithEvents Number4060 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbInsertCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Number4061 As GrapeCity.Win.Input.Number
    Friend WithEvents Number4062 As GrapeCity.Win.Input.Number
    Friend WithEvents TextBox4063 As System.Windows.Forms.TextBox
    Friend WithEvents Number4064 As GrapeCity.Win.Input.Number
    Friend WithEvents Number4065 As GrapeCity.Win.Input.Number
    Friend WithEvents Number4066 As GrapeCity.Win.Input.Number
    Friend WithEvents TextBox4067 As System.Windows.Forms.TextBox
    Friend WithEvents Number4068 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Number4069 As GrapeCity.Win.Input.Number
    Friend WithEvents Number4070 As GrapeCity.Win.Input.Number
    Friend WithEvents TextBox4071 As System.Windows.Forms.TextBox
    Friend WithEvents Number4072 As GrapeCity.Win.Input.Number
    Friend WithEvents Number4073 As GrapeCity.Win.Input.Number
    Friend WithEvents Number4074 As GrapeCity.Win.Input.Number
    Friend WithEvents Number4075 As GrapeCity.Win.Input.Number
    Friend WithEvents Number4076 As GrapeCity.Win.Input.Number
    Friend WithEvents Number4077 As GrapeCity.Win.Input.Number
    Friend WithEvents TextBox4078 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4079 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4080 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4081 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4082 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4083 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4084 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A MenuItem's Index is its position within its parent menu, so inserting an item before it
    ''' changes that number for any code that picks items by Index.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    ''' <summary>
    ''' MenuItem and ContextMenu are the older menu classes, not ToolStrip items. They attach
    ''' through a control's ContextMenu property and cannot be placed in a ContextMenuStrip.
    ''' </summary>
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    ''' <summary>
    ''' HasChanges stays True while any row is Added, Modified or Deleted. GetChanges returns
    ''' Nothing rather than an empty set when there are none, so its result needs a Nothing test
    ''' before use.
    ''' </summary>
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label5000idx As System.Windows.Forms.Label
    Friend WithEvents Label4000idx As System.Windows.Forms.Label
    Friend WithEvents Label3000idx As System.Windows.Forms.Label
    Friend WithEvents Label2000idx As System.Windows.Forms.Label
    Friend WithEvents Label2000_1idx As System.Windows.Forms.Label
    ''' <summary>
    ''' RejectChanges restores modified rows to their original values, removes rows added since the
    ''' last AcceptChanges and brings deleted rows back.
    ''' </summary>
    Friend WithEvents dsShinsei As dsShinsei
    Friend WithEvents Label2000_2idx As System.Windows.Forms.Label
    Friend WithEvents OleDbCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand9 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' MissingSchemaAction defaults to Add, so Fill adds any result column the table lacks. A
    ''' misspelled column alias therefore creates a new column instead of filling the intended one.
    ''' </summary>
    Friend WithEvents odaShinsei2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents OleDbCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand5 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fill(dataSet) with no table name writes into a table called Table unless a TableMappings
    ''' entry maps Table to another name. Without that mapping, a typed dataset's own table stays
    ''' empty.
    ''' </summary>
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' With SelectionMode set to MultiSimple or MultiExtended, SelectedIndex reports only one
    ''' selected index. The full set is in SelectedIndices or SelectedItems.
    ''' </summary>
    Friend WithEvents ListBox2241 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2231 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2211 As System.Windows.Forms.ListBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Button2301 As System.Windows.Forms.Button
    Friend WithEvents Button2302 As System.Windows.Forms.Button
    Friend WithEvents Button2303 As System.Windows.Forms.Button
    Friend WithEvents Button2311 As System.Windows.Forms.Button
    Friend WithEvents Button2315 As System.Windows.Forms.Button
    Friend WithEvents Button2316 As System.Windows.Forms.Button
    Friend WithEvents Button2304 As System.Windows.Forms.Button
    Friend WithEvents Button2305 As System.Windows.Forms.Button
    Friend WithEvents Label108 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button whose DialogResult is set closes a modally shown form when clicked, after its Click
    ''' handlers have run.
    ''' </summary>
    Friend WithEvents Button2306 As System.Windows.Forms.Button
    Friend WithEvents Button2307 As System.Windows.Forms.Button
    Friend WithEvents Button2308 As System.Windows.Forms.Button
    Friend WithEvents Button2309 As System.Windows.Forms.Button
    Friend WithEvents Button2310 As System.Windows.Forms.Button
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Button2312 As System.Windows.Forms.Button
    Friend WithEvents Button2313 As System.Windows.Forms.Button
    Friend WithEvents Button2314 As System.Windows.Forms.Button
    Friend WithEvents odaShinseikun2_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun2_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ComboBox2041 As System.Windows.Forms.ComboBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents TextBox2043 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2032 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2044 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2036 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2033 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2037 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2039 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents TextBox2034 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TextBox2035 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2038 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2042 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2002 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2005 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2009 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2013 As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label654 As System.Windows.Forms.Label
    Friend WithEvents Label655 As System.Windows.Forms.Label
    Friend WithEvents Label587 As System.Windows.Forms.Label
    Friend WithEvents Label653 As System.Windows.Forms.Label
    Friend WithEvents Label652 As System.Windows.Forms.Label
    Friend WithEvents Label651 As System.Windows.Forms.Label
    Friend WithEvents Label650 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun5 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Number3073 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3074 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3075 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3076 As GrapeCity.Win.Input.Number
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Number3077 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3078 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3079 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3080 As GrapeCity.Win.Input.Number
    Friend WithEvents Button3001 As System.Windows.Forms.Button
    Friend WithEvents Button3002 As System.Windows.Forms.Button
    Friend WithEvents Button3003 As System.Windows.Forms.Button
    Friend WithEvents Button3004 As System.Windows.Forms.Button
    Friend WithEvents Button3005 As System.Windows.Forms.Button
    Friend WithEvents Button3006 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3007 As System.Windows.Forms.Button
    ''' <summary>
    ''' A MonthCalendar lets a drag select up to MaxSelectionCount days, which is 7 unless set
    ''' otherwise. SelectionStart and SelectionEnd can then differ, so reading only one of them gets
    ''' only one end of the range.
    ''' </summary>
    Friend WithEvents MonthCalendar1201 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Button1002 As System.Windows.Forms.Button
    Friend WithEvents Button1003 As System.Windows.Forms.Button
    Friend WithEvents Button1001 As System.Windows.Forms.Button
    Friend WithEvents Button3008 As System.Windows.Forms.Button
    Friend WithEvents Button3009 As System.Windows.Forms.Button
    Friend WithEvents Button3010 As System.Windows.Forms.Button
    Friend WithEvents Button3011 As System.Windows.Forms.Button
    Friend WithEvents Button3012 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3013 As System.Windows.Forms.Button
    Friend WithEvents Button3014 As System.Windows.Forms.Button
    ''' <summary>
    ''' DateChanged fires on any change of the selected date, including keyboard moves. DateSelected
    ''' fires only when the user picks dates with the mouse.
    ''' </summary>
    Friend WithEvents MonthCalendar3301 As System.Windows.Forms.MonthCalendar
    ''' <summary>
    ''' Setting SelectedIndex in code raises SelectedIndexChanged just as a click does, so a handler
    ''' that itself sets the index can re-enter. Items.Clear leaves SelectedIndex at -1.
    ''' </summary>
    Friend WithEvents ListBox3204 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3203 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3205 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3201 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox4001 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4002 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4003 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4004 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A child's Visible property reads False while this Panel is hidden, even if the child's own
    ''' setting is True. Showing the Panel shows the child again. Child Location values are relative
    ''' to the Panel, so moving the Panel moves the children.
    ''' </summary>
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox4005 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4006 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4007 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4008 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4009 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4010 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4011 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' CheckedChanged fires when code sets Checked as well as on a click. With ThreeState on, the
    ''' Indeterminate state also reads Checked = True, and only CheckState tells it apart.
    ''' </summary>
    Friend WithEvents CheckBox4013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4014 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4015 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox4012 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4016 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4017 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4018 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting DataSource fills Items from it and selects the first entry, raising
    ''' SelectedIndexChanged during the assignment. While a DataSource is set, Items.Add throws
    ''' ArgumentException.
    ''' </summary>
    Friend WithEvents ComboBox4019 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4021 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel30 As System.Windows.Forms.Panel

#End Region

    ''' <summary>
    ''' Private still means visible to every Partial part of AppliForm01, so any part may read or
    ''' change these fields. Booleans start as False until assigned.
    ''' </summary>
    Private LayerEnabled As Boolean
    Private RidgeEnabled As Boolean
    Private FloorEnabled As Boolean
    ''' <summary>
    ''' An Integer field starts as 0 until assigned.
    ''' </summary>
    Private CurrentFloorNum As Integer
    ''' <summary>
    ''' This array is Nothing until sized, and reading it or its Length before then throws
    ''' NullReferenceException. ReDim takes the upper bound, not the count: ReDim FloorTBL(5) gives
    ''' 6 elements, indexes 0 to 5.
    ''' </summary>
    Private FloorTBL() As Integer
    ''' <summary>
    ''' MaxFloor starts as 0, so an array sized from it before it is set still gets one element,
    ''' index 0.
    ''' </summary>
    Private MaxFloor As Integer
    ''' <summary>
    ''' UBound or Length on this array while it is still Nothing throws rather than returning zero.
    ''' </summary>
    Private PanelName() As String
    ''' <summary>
    ''' ReDim without Preserve resets every element to 0, and ReDim Preserve keeps values only up to
    ''' the new bound.
    ''' </summary>
    Private DispFlag() As Integer
    ''' <summary>
    ''' As an Integer, this field stores True as -1, not 1. A test written as Fire4Flag = 1 is False
    ''' after Fire4Flag = True.
    ''' </summary>
    Private Fire4Flag As Integer
    ''' <summary>
    ''' String array elements start as Nothing, not "". In VB the = "" comparison is True for
    ''' Nothing, but calling .Length or .Trim on such an element throws NullReferenceException.
    ''' </summary>
    Private adrs1() As String
    ''' <summary>
    ''' Assigning one array variable to another, as in adrs2 = adrs1, copies the reference, so both
    ''' names share the same elements. A later ReDim of one gives it a new array while the other
    ''' keeps the old one.
    ''' </summary>
    Private adrs2() As String
    ''' <summary>
    ''' Reading past the upper bound of this array throws IndexOutOfRangeException; VB does not grow
    ''' arrays on access.
    ''' </summary>
    Private Msg() As String

End Class
