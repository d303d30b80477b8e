Option Explicit On
Imports System.Data.OleDb

Partial Public Class AppliForm17
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The Windows Forms designer regenerates this region when the form is edited in it, so renames
    ''' or type changes made by hand here can be undone. The order of these declarations affects
    ''' neither layout nor tab order. Every control is Friend WithEvents, so any code in the
    ''' assembly can read or replace it. Assigning a new instance moves its Handles-clause handlers
    ''' to that instance, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents CheckBox2192 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Label never takes keyboard focus. When UseMnemonic is on and its Text has an ampersand
    ''' before a letter, pressing Alt with that letter moves focus to the next control in tab order.
    ''' A label's TabIndex therefore decides which control that shortcut reaches.
    ''' </summary>
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex reads -1 when no item is selected, and SelectedItem is then Nothing. Setting
    ''' SelectedIndex from code raises SelectedIndexChanged just as a user's choice does, so
    ''' handlers on that event also run during programmatic setup.
    ''' </summary>
    Friend WithEvents ComboBox217 As System.Windows.Forms.ComboBox
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    ''' <summary>
    ''' Once DataSource is assigned, the list comes from that source. Adding to or removing from
    ''' Items directly then throws ArgumentException, so a bound combo box has to be refilled
    ''' through its source.
    ''' </summary>
    Friend WithEvents ComboBox220 As System.Windows.Forms.ComboBox
    Friend WithEvents Label273 As System.Windows.Forms.Label
    ''' <summary>
    ''' Hiding or disabling a Panel hides or disables every control inside it. While the panel is
    ''' hidden, each child's Visible property reads False even if it was set True, so a child's
    ''' Visible does not show whether it was meant to be shown.
    ''' </summary>
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    ''' <summary>
    ''' MaxLength limits only what the user types or pastes; text assigned to Text from code is not
    ''' cut to that length. Converting Text with CInt or CDbl throws InvalidCastException when the
    ''' text is not a number, blank included.
    ''' </summary>
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Fill opens the connection of its SelectCommand when that connection is closed and closes it
    ''' again afterward, but it leaves an already open connection open. Fill adds rows to the table
    ''' it is given without clearing it. Calling it twice on the same table doubles the rows, unless
    ''' the table has a primary key; in that case matching rows are refreshed in place.
    ''' </summary>
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label271 As System.Windows.Forms.Label
    ''' <summary>
    ''' With ThreeState on, the Indeterminate state also reports Checked as True, so only CheckState
    ''' tells it apart from a checked box. Moving between Checked and Indeterminate raises
    ''' CheckStateChanged but not CheckedChanged, because Checked stays True.
    ''' </summary>
    Friend WithEvents CheckBox3002 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Click is not raised while the button is disabled. A Click handler also runs when
    ''' PerformClick is called from code, and when the button is set as the form's AcceptButton and
    ''' Enter is pressed.
    ''' </summary>
    Friend WithEvents Button004 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3003 As System.Windows.Forms.CheckBox
    Friend WithEvents Button003 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3001 As System.Windows.Forms.CheckBox
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents TextBox002 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting Checked from code raises CheckedChanged the same way a click does. A handler that
    ''' writes to another checkbox can therefore set off that box's handler in turn.
    ''' </summary>
    Friend WithEvents CheckBox2111 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2112 As System.Windows.Forms.CheckBox
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2113 As System.Windows.Forms.CheckBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2114 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2115 As System.Windows.Forms.CheckBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2116 As System.Windows.Forms.CheckBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2117 As System.Windows.Forms.CheckBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2118 As System.Windows.Forms.CheckBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2119 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A GroupBox is a container like the panels. Setting Enabled to False blocks input to every
    ''' control it holds. Child Location values are relative to the group box, so moving it moves
    ''' them all.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2120 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' OleDb binds parameters by position, not by name. The order of a command's Parameters must
    ''' match the order of the ? placeholders in its CommandText. Renaming a parameter changes
    ''' nothing, but swapping two in the collection swaps the values that reach the columns.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' An adapter's Update runs its DeleteCommand for each row whose RowState is Deleted, and
    ''' throws InvalidOperationException if such a row exists but no DeleteCommand is set. When the
    ''' command reports 0 rows affected, Update throws DBConcurrencyException for that row.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2121 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' UpdateCommand runs for rows whose RowState is Modified. After a row is sent successfully,
    ''' AcceptChanges is called on it by default, so it then reads Unchanged and is not sent again.
    ''' An exception stops Update at that row and leaves later rows pending, unless
    ''' ContinueUpdateOnError is set.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2122 As System.Windows.Forms.CheckBox
    Friend WithEvents Label268 As System.Windows.Forms.Label
    ''' <summary>
    ''' InsertCommand runs for rows whose RowState is Added. Rows that are Unchanged or Detached run
    ''' no command at all during Update.
    ''' </summary>
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2123 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ExecuteReader, ExecuteNonQuery and ExecuteScalar need the command's Connection to be open
    ''' already, and throw InvalidOperationException otherwise. Of these database calls, only an
    ''' adapter's Fill or Update opens and closes the connection by itself.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2124 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The shared number links a Select, Insert, Update and Delete command by name only, since the
    ''' language gives the suffix no meaning. An adapter runs whichever commands are set on its own
    ''' command properties.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2125 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2131 As System.Windows.Forms.CheckBox
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2132 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2133 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2134 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2135 As System.Windows.Forms.CheckBox
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2141 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ExecuteScalar returns only the first column of the first row. It gives Nothing when the
    ''' query returns no rows and DBNull.Value when that cell is NULL, so both cases need a check
    ''' before any conversion.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2142 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Changing Text from code raises TextChanged just as typing does. A handler that reformats the
    ''' text and assigns it back therefore runs again for its own assignment, unless a flag guards
    ''' against the re-entry.
    ''' </summary>
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2143 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2144 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2151 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2152 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2153 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox113 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox2161 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Items are stored as objects and shown through ToString, unless DisplayMember names a
    ''' property to show instead. SelectedItem returns the object itself, not its shown text.
    ''' </summary>
    Friend WithEvents ComboBox119 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox2162 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2163 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2164 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2165 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2166 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2167 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2171 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2172 As System.Windows.Forms.CheckBox
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2173 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2174 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2175 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Update sends rows in the order they appear in the table or array it is given, not grouped by
    ''' kind. With related tables, the order of separate Update calls decides whether a parent row
    ''' is removed before its children.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2176 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2177 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2181 As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CheckBox2182 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ReadOnly keeps the user from editing, but the text can still be selected and copied, and
    ''' code can still assign Text. Enabled False also blocks focus and selection.
    ''' </summary>
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2183 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2184 As System.Windows.Forms.CheckBox
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2185 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2186 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2187 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2191 As System.Windows.Forms.CheckBox
    Friend WithEvents Label256 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new Image does not dispose the one it replaces. An image loaded with
    ''' Image.FromFile keeps its file locked until that image is disposed.
    ''' </summary>
    Friend WithEvents PictureBox102 As System.Windows.Forms.PictureBox
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2193 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2194 As System.Windows.Forms.CheckBox
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents PictureBox208 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox2195 As System.Windows.Forms.CheckBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2196 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2201 As System.Windows.Forms.CheckBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2202 As System.Windows.Forms.CheckBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2203 As System.Windows.Forms.CheckBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2204 As System.Windows.Forms.CheckBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2205 As System.Windows.Forms.CheckBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2206 As System.Windows.Forms.CheckBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2211 As System.Windows.Forms.CheckBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2212 As System.Windows.Forms.CheckBox
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents ComboBox130 As System.Windows.Forms.ComboBox
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Mask118 As GrapeCity.Win.Input.Mask
    Friend WithEvents Label237 As System.Windows.Forms.Label
    ''' <summary>
    ''' When DialogResult is set to anything other than None, clicking the button on a form shown
    ''' with ShowDialog closes that form after the Click handlers run, and that value becomes the
    ''' dialog's result.
    ''' </summary>
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents PictureBox302 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox103 As System.Windows.Forms.PictureBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents TextBox242 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox243 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Rows edited in a DataTable filled by an adapter reach the database only when Update is
    ''' called on that adapter. Calling AcceptChanges on the table first marks every row Unchanged,
    ''' and Update then sends nothing.
    ''' </summary>
    Friend WithEvents odaShinseikun2_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label234 As System.Windows.Forms.Label
    ''' <summary>
    ''' Positions in a DataView follow its current Sort and RowFilter, so view position 0 need not
    ''' be table row 0. Changing either property reorders or drops rows at once, and a row edited so
    ''' that it no longer matches RowFilter leaves the view.
    ''' </summary>
    Friend WithEvents DataView2_1 As System.Data.DataView
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents TextBox241 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox240 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A command can be run again with new parameter values. Each Parameters entry keeps its last
    ''' Value until it is overwritten, so a value left over from an earlier run is sent again if it
    ''' is not reset.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents TextBox239 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox207 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox206 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox205 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox204 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox203 As System.Windows.Forms.PictureBox
    Friend WithEvents Button202 As System.Windows.Forms.Button
    Friend WithEvents PictureBox202 As System.Windows.Forms.PictureBox
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Label300idx As System.Windows.Forms.Label
    ''' <summary>
    ''' Lines splits Text at its line breaks and returns a new array. Changing an element of that
    ''' array does not change the box; the whole array has to be assigned back.
    ''' </summary>
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents TextBox238 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2213 As System.Windows.Forms.CheckBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2214 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2215 As System.Windows.Forms.CheckBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2216 As System.Windows.Forms.CheckBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents Label335 As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoCheck on, a click flips the state before CheckedChanged is raised. With AutoCheck
    ''' off, a click raises only Click, and the state changes only when code sets it.
    ''' </summary>
    Friend WithEvents CheckBox2101 As System.Windows.Forms.CheckBox
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents Label338 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2102 As System.Windows.Forms.CheckBox
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label336 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2103 As System.Windows.Forms.CheckBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2104 As System.Windows.Forms.CheckBox
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2105 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' FindStringExact matches the shown text of items and returns -1 when none matches. Assigning
    ''' that -1 to SelectedIndex clears the selection instead of throwing.
    ''' </summary>
    Friend WithEvents ComboBox223 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox221 As System.Windows.Forms.ComboBox
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox204 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label331 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2106 As System.Windows.Forms.CheckBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1201 As System.Windows.Forms.CheckBox
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1202 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox219 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectionStart and SelectionLength count characters of Text. Assigning Text moves the caret
    ''' to the start, so code that replaces the text loses the user's caret position unless it saves
    ''' and restores it.
    ''' </summary>
    Friend WithEvents TextBox2180 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2190 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox222 As System.Windows.Forms.ComboBox
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents ComboBox224 As System.Windows.Forms.ComboBox
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents ComboBox225 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox107 As System.Windows.Forms.ComboBox
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The form holds three separate OleDb connections. A transaction begun on one covers only
    ''' commands on that same connection. A command that runs while its connection has a pending
    ''' transaction must have that transaction set on it, or it throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    ''' <summary>
    ''' When AutoScroll is on, scroll bars appear once children reach past the panel's client area.
    ''' Child Location values then shift with the scroll offset, so positions read while scrolled
    ''' differ from those set in the designer.
    ''' </summary>
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    ''' <summary>
    ''' Children of a container are drawn in z-order, and the first entry in its Controls collection
    ''' is on top. BringToFront and SendToBack change that order.
    ''' </summary>
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Label140 As System.Windows.Forms.Label
    ''' <summary>
    ''' Tooltip texts are stored on this component per control instance, so a replaced control shows
    ''' none until SetToolTip is called for it.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox106 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox105 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' With SizeMode Normal, the image is drawn from the top-left corner at its own size and
    ''' clipped to the box. Zoom scales it and keeps the aspect ratio, while StretchImage fills the
    ''' box and does not keep it.
    ''' </summary>
    Friend WithEvents PictureBox501 As System.Windows.Forms.PictureBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    ''' <summary>
    ''' With the default MissingSchemaAction of Add, Fill creates missing tables and columns but no
    ''' key information. Refilled rows merge with existing ones only when the table has a primary
    ''' key, which MissingSchemaAction.AddWithKey or FillSchema supplies.
    ''' </summary>
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents PictureBox104 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Calling Open on a connection that is already open throws InvalidOperationException, while
    ''' Close on a closed connection does nothing. A Close in a Finally block is therefore harmless
    ''' even when Open failed.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PrintPage is raised again only when the handler sets e.HasMorePages to True. Any position
    ''' that carries over between pages has to be kept outside the event arguments.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' This field is named like its type, so within this class PrintDialog refers to the field.
    ''' Creating another dialog here needs the full name System.Windows.Forms.PrintDialog.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' Images are looked up by index or key. Inserting or removing an image shifts the index of
    ''' every later one and changes what an index-bound control shows.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Help strings and keywords are stored on this provider, keyed by control instance. A control
    ''' replaced at run time has none until SetHelpString or SetHelpKeyword is called for the new
    ''' instance.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' With AutoSize on, a label grows to fit its Text on one line, so long text can run past the
    ''' form's edge. With AutoSize off, the text wraps within the fixed size and whatever does not
    ''' fit is cut off.
    ''' </summary>
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox cannot be selected, so clicking it does not move focus. Leaving an edited
    ''' TextBox by clicking one therefore raises no Validating event on that TextBox.
    ''' </summary>
    Friend WithEvents PictureBox201 As System.Windows.Forms.PictureBox
    Friend WithEvents Label200idx As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents PictureBox502 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox301 As System.Windows.Forms.PictureBox
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Text on a label from a thread other than the one that created it throws
    ''' InvalidOperationException while cross-thread checks are on, as they are under the debugger.
    ''' Such updates have to go through Invoke.
    ''' </summary>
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
    ''' <summary>
    ''' A transparent BackColor on a label shows its parent's background, not the sibling controls
    ''' beneath it in z-order.
    ''' </summary>
    Friend WithEvents Label309 As System.Windows.Forms.Label

    ' Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The two flags start False and the integers start 0. PanelName, DispFlag and Msg are sized
    ''' here (indices 0 to n); adrs1 and adrs2 start as Nothing until Load ReDims them.
    ''' </summary>
    Private LayerEnabled As Boolean
    Private RidgeEnabled As Boolean
    ''' <summary>
    ''' This reads 0 until assigned. A For loop from 0 To this value still runs once at 0, while a
    ''' loop from 1 To it runs no times.
    ''' </summary>
    Private MaxPanelNum As Integer
    ''' <summary>
    ''' The bound 3 gives four slots, with indices 0 through 3. A loop For i = 0 To MaxPanelNum
    ''' stays in range only while MaxPanelNum is at most 3; at 4 it throws IndexOutOfRangeException
    ''' on PanelName(4).
    ''' </summary>
    Private PanelName(3) As String
    ''' <summary>
    ''' This starts at 0, which is also the first valid index of a VB array, so the default alone
    ''' does not show whether anything has been selected.
    ''' </summary>
    Private SelectPosition As Integer
    ''' <summary>
    ''' An upper bound of 13 gives fourteen elements, indices 0 to 13, the same as Msg(13). One loop
    ''' index from 0 To 13 reaches a slot in each array, and an index of 14 throws.
    ''' </summary>
    Private DispFlag(13) As Integer
    ''' <summary>
    ''' Arrays are reference objects. Assigning adrs1 to adrs2, or the reverse, makes both names
    ''' share one array, and a change through either name shows in both.
    ''' </summary>
    Private adrs1() As String
    ''' <summary>
    ''' ReDim without Preserve discards all contents and leaves every element Nothing. ReDim
    ''' Preserve keeps the contents but builds a new array, so a name that shared the old array with
    ''' this one keeps seeing the old size.
    ''' </summary>
    Private adrs2() As String
    ''' <summary>
    ''' String elements start as Nothing, so calling a member such as Length on a slot that was
    ''' never filled throws.
    ''' </summary>
    Private Msg(13) As String

#End Region

End Class
