Imports System.Data.OleDb
Partial Public Class AppliForm05
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents OleDbUpdateCommand12 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fields declared WithEvents can be bound by a Handles clause on a method, so renaming or
    ''' removing one breaks every handler that names it.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' OleDbCommand objects hold only SQL text, parameters and a connection; nothing runs until
    ''' ExecuteReader, ExecuteNonQuery or ExecuteScalar is called on one, or until an adapter that
    ''' holds it calls Fill or Update.
    ''' </summary>
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' The OleDb provider binds parameters by position rather than by name, so in any of these
    ''' commands the order of items in Parameters must match the order of ? placeholders in
    ''' CommandText; reordering one without the other sends values to the wrong columns.
    ''' </summary>
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fill runs whichever command is set as an adapter's SelectCommand, and the columns that query
    ''' returns decide the shape of the table the adapter creates or fills.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' When an adapter runs an update or delete command that affects zero rows, Update throws a
    ''' DBConcurrencyException unless ContinueUpdateOnError is set; this is how a row changed or
    ''' removed elsewhere since the fill shows up.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A DataView is a view over its table, not a copy, so edits made through it change the
    ''' underlying rows. Changing RowFilter or Sort only reorders or hides rows without reading the
    ''' database again.
    ''' </summary>
    Friend WithEvents DataView14_1 As System.Data.DataView
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Sort takes a comma-separated list of column names, each with optional ASC or DESC, and
    ''' RowFilter takes a DataColumn expression; naming a column the table lacks raises an exception
    ''' at the moment the property is set.
    ''' </summary>
    Friend WithEvents DataView14 As System.Data.DataView
    Friend WithEvents DataView13 As System.Data.DataView
    Friend WithEvents OleDbDeleteCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox1006 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2066 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2068 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2064 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2061 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2060 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2065 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 while no item is chosen, and SelectedItem and
    ''' SelectedValue are then Nothing, so code reading them from any of these boxes has to handle
    ''' the no-selection case.
    ''' </summary>
    Friend WithEvents ComboBox2063 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2059 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2062 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2070 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2058 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2069 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2067 As System.Windows.Forms.ComboBox
    Friend WithEvents Mask2053 As GrapeCity.Win.Input.Mask
    ''' <summary>
    ''' With DropDownStyle set to DropDown the user can type text that matches no item, so Text can
    ''' hold a value absent from Items while SelectedIndex stays -1.
    ''' </summary>
    Friend WithEvents ComboBox2086 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2055 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2051 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2048 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2047 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2052 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2050 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2046 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2049 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2057 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2045 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' When Update is called on an OleDbDataAdapter, rows in the Added state go through its
    ''' InsertCommand, Modified rows through UpdateCommand and Deleted rows through DeleteCommand; a
    ''' changed row whose matching command is not set makes Update throw an
    ''' InvalidOperationException.
    ''' </summary>
    Friend WithEvents odaShinseikun1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ComboBox2083 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox2116 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2106 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    ''' <summary>
    ''' Fill adds rows to an existing DataTable instead of replacing them, so filling the same table
    ''' twice without clearing it duplicates rows, unless the table has a primary key, in which case
    ''' rows with a matching key are refreshed in place.
    ''' </summary>
    Friend WithEvents odaShinseikun2_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TextBox2099 As System.Windows.Forms.TextBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button2306 As System.Windows.Forms.Button
    Friend WithEvents Button2305 As System.Windows.Forms.Button
    Friend WithEvents Button2304 As System.Windows.Forms.Button
    Friend WithEvents TextBox2085 As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox2084 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    ''' <summary>
    ''' After Update sends a row successfully, the adapter calls AcceptChanges on it by default, so
    ''' the row returns to Unchanged and a second Update call with no new edits sends nothing.
    ''' </summary>
    Friend WithEvents odaShinseikun2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label2000idx As System.Windows.Forms.Label
    Friend WithEvents Label2000_1idx As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fill and Update open this connection themselves when it is closed and close it again
    ''' afterwards, but leave it open if it was already open, so code that opens it by hand must
    ''' also close it.
    ''' </summary>
    Friend WithEvents ocnShinseikun As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Number2095 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Number2094 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Number2093 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Number2087 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Number2096 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Number2097 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Number2098 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' OleDbCommand has a CommandTimeout of 30 seconds by default; a query that runs longer raises
    ''' an exception instead of waiting, unless the property is raised on that command.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand

#End Region
    ''' <summary>
    ''' Integer fields start at 0, so until a panel is shown this reads as screen 0.
    ''' </summary>
    Dim PanelNum As Integer    '// 表示している画面番号
    ''' <summary>
    ''' Boolean fields start as False, so this stays False until code sets it.
    ''' </summary>
    Dim LayerEnabled As Boolean

End Class
