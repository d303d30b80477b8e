Option Strict On
Option Explicit On 

Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    '*****************************************************************************
    '*
    '*フォーム変数定義
    '*
    '*****************************************************************************
    Private LayerEnabled As Boolean
    '-----入力レイヤー表示名定義
    '-----入力項目表示名定義

#Region " Windows フォーム デザイナで生成されたコード "
    ''' <summary>
    ''' Friend makes each control below reachable from anywhere in the assembly. WithEvents lets
    ''' event handlers in any part of this partial class bind through Handles clauses, so renaming a
    ''' field breaks those clauses. Assigning a different object to a WithEvents field moves its
    ''' handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    ''' <summary>
    ''' When nothing is picked, SelectedIndex is -1 and SelectedItem is Nothing. Code that indexes a
    ''' list by SelectedIndex has to handle -1.
    ''' </summary>
    Friend WithEvents ComboBox2023 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' When DropDownStyle is DropDown, Text can hold typed words that match no item. Text and
    ''' SelectedItem can then disagree: SelectedItem is Nothing while Text still returns what was
    ''' typed.
    ''' </summary>
    Friend WithEvents ComboBox2011 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' HelpProvider is an extender: help text is stored per control through its Set methods, not on
    ''' the controls themselves.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' SelectedIndexChanged is raised when code sets SelectedIndex, SelectedItem or Text, not only
    ''' when the user picks an item. A handler bound to this box therefore also runs while values
    ''' are being loaded in code.
    ''' </summary>
    Friend WithEvents ComboBox2020 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2019 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Controls that use ImageIndex refer to images by position, so removing or reordering images
    ''' here shifts what those controls show.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Once DataSource is set, the Items collection can no longer be changed directly. Add, Remove
    ''' and Clear throw ArgumentException, so the list has to change through the bound source
    ''' instead.
    ''' </summary>
    Friend WithEvents ComboBox2007 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2012 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The field has the same name as its type. It is declared with the fully qualified type, so
    ''' inside this class a bare PrintDialog in an expression means this field.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' An item that is not a String is shown through DisplayMember or its ToString result. IndexOf
    ''' and matching on SelectedItem use Equals on the item objects, not the shown text, so two
    ''' items with the same text are still told apart.
    ''' </summary>
    Friend WithEvents ComboBox2028 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Printing happens only in handlers of this object's events. PrintPage is raised once per
    ''' page, and a handler must set HasMorePages to True to get another page.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' FindString and FindStringExact compare against the shown text without regard to case. They
    ''' return -1 when nothing matches, and that result must be checked before it is used as an
    ''' index.
    ''' </summary>
    Friend WithEvents ComboBox2016 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Assigning a new Image does not dispose the previous one. Code that loads images here
    ''' repeatedly has to dispose the old Image itself, or its memory and any file lock it holds
    ''' stay until collection.
    ''' </summary>
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox2004 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' With UseMnemonic at its default of True, an ampersand in Text is shown as an underlined
    ''' access key instead of the character. To display an ampersand, the text must double it as
    ''' "&amp;&amp;".
    ''' </summary>
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2024 As System.Windows.Forms.ComboBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextChanged fires when code changes Text as well as on typing. Handlers on this box
    ''' therefore also run while the form fills its fields from data.
    ''' </summary>
    Friend WithEvents TextBox2006 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MaxLength limits only what the user types or pastes, and text assigned from code can be
    ''' longer. A length limit on a database column is therefore not enforced by this box alone.
    ''' </summary>
    Friend WithEvents TextBox2010 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents TextBox2014 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox2018 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2022 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2026 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2030 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2039 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Edit and Mask are types from the GrapeCity.Win.Input assembly, not from Windows Forms. The
    ''' form compiles and runs only where that assembly is referenced, and those controls' members
    ''' follow that library rather than TextBox.
    ''' </summary>
    Friend WithEvents Edit2001 As GrapeCity.Win.Input.Edit
    Friend WithEvents ComboBox2037 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2033 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2036 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2044 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2032 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2043 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2003 As GrapeCity.Win.Input.Mask
    Friend WithEvents Mask2015 As GrapeCity.Win.Input.Mask
    Friend WithEvents Mask2027 As GrapeCity.Win.Input.Mask
    Friend WithEvents ComboBox2041 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2031 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2040 As GrapeCity.Win.Input.Mask
    ''' <summary>
    ''' Fill opens the connection if it is closed and closes it again afterwards. A connection that
    ''' is already open stays open.
    ''' </summary>
    Friend WithEvents odaShinseikun2_1 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Fill appends rows. When the target table has a primary key, incoming rows with a matching
    ''' key overwrite the existing ones, but without a key a second Fill adds duplicates, so
    ''' refilling the same table usually needs Clear first.
    ''' </summary>
    Friend WithEvents odaShinseikun2_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ComboBox2054 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2056 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2045 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2057 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2049 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2046 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2050 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2052 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2047 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2048 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2051 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2055 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2053 As GrapeCity.Win.Input.Mask
    Friend WithEvents ComboBox2067 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2069 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' During Update, an adapter uses its InsertCommand for Added rows, its UpdateCommand for
    ''' Modified rows and its DeleteCommand for Deleted rows. If a command is missing for a row
    ''' state that is present, Update throws.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox2058 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' OLE DB commands take parameters by position, matching each "?" placeholder in CommandText in
    ''' order, and parameter names are ignored. Any change to the Parameters collection must keep
    ''' its order the same as the placeholders.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox2070 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbInsertCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox2062 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The shared number in OleDbSelectCommand18, OleDbInsertCommand18, OleDbUpdateCommand18 and
    ''' OleDbDeleteCommand18 does not tie them together. An adapter uses a command only through its
    ''' SelectCommand, InsertCommand, UpdateCommand or DeleteCommand property, and the same holds
    ''' for each numbered group of commands here.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox2059 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2063 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2065 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2060 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2061 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2064 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2097 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' SelectedIndex is -1 when no item is selected. This includes the moment just after the items
    ''' are cleared.
    ''' </summary>
    Friend WithEvents ListBox2201 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox2102 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected, so calling it on a disabled
    ''' or hidden button does nothing. A disabled button also receives no Click from the user.
    ''' </summary>
    Friend WithEvents Button2316 As System.Windows.Forms.Button
    Friend WithEvents Button2315 As System.Windows.Forms.Button
    Friend WithEvents Button2311 As System.Windows.Forms.Button
    ''' <summary>
    ''' As with the ComboBoxes, once DataSource is set the Items collection becomes read-only. Add,
    ''' Remove and Clear on it throw ArgumentException.
    ''' </summary>
    Friend WithEvents ListBox2211 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2231 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2241 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Update throws DBConcurrencyException when an insert, update or delete command reports zero
    ''' affected rows, for example when the record was changed or removed in the database since the
    ''' Fill. If ContinueUpdateOnError is True, the row's RowError is set instead and Update moves
    ''' on to the next row.
    ''' </summary>
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' After each row is saved, Update calls AcceptChanges on that row. A failure part-way leaves
    ''' the earlier rows marked Unchanged and the later ones still pending, so a retry sends only
    ''' the rows not yet saved.
    ''' </summary>
    Friend WithEvents odaShinsei2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2072 As System.Windows.Forms.ComboBox
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents PictureBox207 As System.Windows.Forms.PictureBox
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents PictureBox208 As System.Windows.Forms.PictureBox
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label407 As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoSize True, longer Text widens the label and can overlap nearby controls. With
    ''' AutoSize False, text beyond the label's bounds is cut off.
    ''' </summary>
    Friend WithEvents Label406 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataView is a live view over its table. Rows added, changed or removed in the table show
    ''' up here, and RowFilter and Sort change only the view, not the table.
    ''' </summary>
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents Label405 As System.Windows.Forms.Label
    ''' <summary>
    ''' Find and FindRows search only the columns named in Sort, and the key values passed must
    ''' follow the order of those columns. On a view whose Sort is empty, they throw
    ''' ArgumentException.
    ''' </summary>
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    ''' <summary>
    ''' The default RowStateFilter shows current rows only. Rows marked Deleted in the table drop
    ''' out of the view at once, even though Update has not yet removed them from the database.
    ''' </summary>
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents Label401 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fill runs the adapter's SelectCommand. Any parameters that command has must hold their
    ''' values before Fill is called, because values left from the previous call are sent again
    ''' otherwise.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' If this label's Text carries a number, Option Strict On forbids implicit conversion, so
    ''' reading it back needs CInt, Integer.Parse or similar. CInt on empty Text throws
    ''' InvalidCastException.
    ''' </summary>
    Friend WithEvents Label100idx As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox310 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' TextBox.Text returns an empty string, not Nothing, when the box is empty. A check for
    ''' Nothing therefore never detects an empty field; compare with String.Empty or test Length.
    ''' </summary>
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents Button302 As System.Windows.Forms.Button
    Friend WithEvents Button301 As System.Windows.Forms.Button
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox301 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox303 As System.Windows.Forms.ComboBox
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    ''' <summary>
    ''' When SelectionMode allows several items, SelectedIndex and SelectedItem report only the
    ''' first selected one. The full selection is in SelectedIndices and SelectedItems.
    ''' </summary>
    Friend WithEvents ListBox1305 As System.Windows.Forms.ListBox
    Friend WithEvents Label300idx As System.Windows.Forms.Label
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Without a table name passed to Fill and without a matching entry in TableMappings, Fill
    ''' writes the result to a table named "Table". The name given to Fill or the mapping decides
    ''' which table of the DataSet receives the rows.
    ''' </summary>
    Friend WithEvents odaShinseikun31 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun32 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun33 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun34 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TextBox2161 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2155 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox301 As System.Windows.Forms.PictureBox
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    ''' <summary>
    ''' ReadOnly stops typing but not assignment from code. A read-only box still takes focus and
    ''' raises TextChanged when code changes its Text.
    ''' </summary>
    Friend WithEvents TextBox420 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox419 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox418 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox417 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox416 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox415 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox414 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox412 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox411 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox410 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox409 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox408 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox406 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox405 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox404 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2119 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox403 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox402 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox413 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox407 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox401 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2114 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Checked is also True when CheckState is Indeterminate, so code that must tell that state
    ''' apart has to read CheckState.
    ''' </summary>
    Friend WithEvents CheckBox367 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Checked and CheckState change together, and setting either from code raises CheckedChanged.
    ''' Code can set CheckState to Indeterminate even when ThreeState is False.
    ''' </summary>
    Friend WithEvents CheckBox366 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2112 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox365 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox361 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox364 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2109 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox363 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2108 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox362 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2107 As System.Windows.Forms.TextBox
    Friend WithEvents Label400idx As System.Windows.Forms.Label
    Friend WithEvents ComboBox2106 As System.Windows.Forms.ComboBox
    Friend WithEvents Label300item As System.Windows.Forms.Label
    Friend WithEvents Mask2105 As GrapeCity.Win.Input.Mask
    Friend WithEvents Label400item As System.Windows.Forms.Label
    Friend WithEvents TextBox2104 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1000 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2103 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox312 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox328 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox329 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2100 As System.Windows.Forms.TextBox
    Friend WithEvents Label460item As System.Windows.Forms.Label
    Friend WithEvents TextBox2099 As System.Windows.Forms.TextBox
    Friend WithEvents Label450item As System.Windows.Forms.Label
    Friend WithEvents ComboBox2098 As System.Windows.Forms.ComboBox
    Friend WithEvents Label460idx As System.Windows.Forms.Label
    Friend WithEvents Label450idx As System.Windows.Forms.Label
    Friend WithEvents TextBox2096 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox411 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox413 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox419 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox418 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2081 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2077 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2073 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is one of three connection fields, along with ocnShinsei and ocnMail. A transaction
    ''' begun on one of them does not cover commands that run on another.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Adapters hold no connection of their own; each command runs on the connection in its own
    ''' Connection property. For one adapter's commands to act on the same database, each command of
    ''' the group has to point at the same connection.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' While its connection has a pending local transaction, a command whose Transaction property
    ''' is not set to that transaction throws InvalidOperationException when executed. This includes
    ''' the commands an adapter's Update runs, so each needs Transaction assigned for that period.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Mask2159 As GrapeCity.Win.Input.Mask
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox2162 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox2158 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Update sends only rows whose RowState is Added, Modified or Deleted. If AcceptChanges is
    ''' called on the DataSet or table before Update, every row is marked Unchanged and nothing is
    ''' written.
    ''' </summary>
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ComboBox2156 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' While this container is disabled, a child's Enabled property reads False even if the child's
    ''' own setting is True. It reads True again once the container is enabled.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Open throws InvalidOperationException when the connection is already open. Closing it while
    ''' a transaction is pending rolls that transaction back, so code that opens it needs to close
    ''' it on each path, including when an exception is thrown.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents ComboBox2160 As System.Windows.Forms.ComboBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents odaShinsei3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TextBox2163 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents odaShinsei4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Mask2118 As GrapeCity.Win.Input.Mask
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2115 As System.Windows.Forms.ComboBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2110 As System.Windows.Forms.ComboBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents TextBox2120 As System.Windows.Forms.TextBox
    Friend WithEvents odaShinsei8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ComboBox2101 As System.Windows.Forms.ComboBox
    Friend WithEvents Mask2092 As GrapeCity.Win.Input.Mask
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A tooltip's text is stored per control through SetToolTip, not as a property of the control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ComboBox2075 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2071 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2080 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2126 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2123 As System.Windows.Forms.TextBox
    Friend WithEvents odaShinseikun34_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label2000_2item As System.Windows.Forms.Label
    Friend WithEvents Label2000_1item As System.Windows.Forms.Label
    Friend WithEvents Label2000item As System.Windows.Forms.Label
    Friend WithEvents TextBox454 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox453 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox452 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox451 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox450 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox448 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox447 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox446 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox445 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox444 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox443 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox455 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox449 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox442 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox441 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox440 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Panel0, Panel10, Panel20, Panel30 and Panel40 act as containers. Enabling, disabling or
    ''' hiding one applies to all of its child controls at once.
    ''' </summary>
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents TextBox439 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox438 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox437 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RowFilter is parsed as an expression, and an invalid expression throws when assigned. A
    ''' string value built into it goes in single quotes with any inner quote doubled: it's becomes
    ''' 'it''s'.
    ''' </summary>
    Friend WithEvents DataView31 As System.Data.DataView
    Friend WithEvents DataView32 As System.Data.DataView
    ''' <summary>
    ''' Changing Sort or RowFilter rebuilds the view's order and membership. An index into the view
    ''' taken before the change can point at a different row afterwards, so it must be read again.
    ''' </summary>
    Friend WithEvents DataView32_1 As System.Data.DataView
    Friend WithEvents DataView32_2 As System.Data.DataView
    Friend WithEvents DataView33 As System.Data.DataView
    Friend WithEvents DataView34 As System.Data.DataView
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents DataView34_1 As System.Data.DataView
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents DataView34_2 As System.Data.DataView
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents Label100item As System.Windows.Forms.Label
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox113 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents CheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CommandTimeout, 30 seconds by default, limits each execution of the command. When it runs
    ''' out, the provider throws, and any Fill or Update that was running the command stops at that
    ''' point.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents OleDbUpdateCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents OleDbDeleteCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ComboBox2008 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbSelectCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand19 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' If DialogResult is set on this button and the form is shown with ShowDialog, clicking it
    ''' closes the form with that result after the Click handlers have run.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' With MissingSchemaAction at its default of Add, Fill adds any column the query returns that
    ''' the target table lacks. A query that selects extra columns therefore grows a typed table
    ''' with untyped columns.
    ''' </summary>
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2111 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2113 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    ''' <summary>
    ''' The field has the same name as its typed DataSet class. Within this class, a bare dsShinsei
    ''' in an expression means the field.
    ''' </summary>
    Friend WithEvents dsShinsei As dsShinsei
    ''' <summary>
    ''' As with dsShinsei, the field has the same name as its type, so a bare dsShinseikun in an
    ''' expression means the field.
    ''' </summary>
    Friend WithEvents dsShinseikun As dsShinseikun
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Update and delete commands usually locate the record through parameters whose SourceVersion
    ''' is Original. In that case a row whose key value was edited still finds the old record in the
    ''' database, while the new values go in through Current parameters.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand16 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' dsShinsei and dsShinseikun are separate DataSets. A DataRelation or foreign-key constraint
    ''' cannot join a table in one to a table in the other, and each DataSet's HasChanges and
    ''' GetChanges see only its own tables.
    ''' </summary>
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Mask2 As GrapeCity.Win.Input.Mask
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label382 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label does not take focus itself. Its access key moves focus to the next control in tab
    ''' order, so its TabIndex matters only for that.
    ''' </summary>
    Friend WithEvents Label384 As System.Windows.Forms.Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Private components As System.ComponentModel.IContainer
#End Region

End Class
