' Declares the fields of a Windows Forms form: labels, buttons, text, combo and check boxes,
' GrapeCity numeric and mask inputs, picture boxes, menus, tooltips, print and file dialogs, and
' OleDb connections, data adapters and commands with typed datasets and DataViews. Every control
' and component field in the region is Friend WithEvents, so any method with a Handles clause for
' one of them is attached when the field is assigned and detached when it is reassigned. Data can
' reach the screen by an adapter filling a dataset, with DataViews presenting its tables, and an
' adapter's Update can write changes back. Three further fields hold form state: LayerEnabled,
' Fire4Flag and CurrentDir.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports GrapeCity.Win.Input


Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Friend scope lets any code in the same assembly read or change these labels, not only this
    ''' form; the numeric suffixes carry no order, and declaration order in this list has no effect
    ''' at run time.
    ''' </summary>
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    ''' <summary>
    ''' An OleDbDataAdapter's Fill runs its SelectCommand and loads the rows into a DataTable, while
    ''' Update runs the Insert, Update or Delete command chosen by each row's RowState; a null
    ''' command for a state that occurs makes Update throw.
    ''' </summary>
    Friend WithEvents odaShinseikun21_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun21_2 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' A standalone OleDbCommand needs its Connection set and opened before ExecuteNonQuery,
    ''' ExecuteScalar or ExecuteReader; OleDb binds parameters by position, not by name, so
    ''' parameters must be added in the order of the ? markers in the SQL text.
    ''' </summary>
    Friend WithEvents OleDbCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents Label451 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataView filters and sorts its table without copying rows, so edits made through a view
    ''' change the underlying table, and a RowFilter that matches nothing gives Count 0 rather than
    ''' an error.
    ''' </summary>
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents DataView2_2 As System.Data.DataView
    Friend WithEvents DataView2_1 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents Label452 As System.Windows.Forms.Label
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user picks a file; FileName should be read
    ''' only in that case, because a cancelled dialog leaves the previous value in place.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox403 As System.Windows.Forms.PictureBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents PictureBox402 As System.Windows.Forms.PictureBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents PictureBox401 As System.Windows.Forms.PictureBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label002 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents odaShinseikun22 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun21 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button3013 As System.Windows.Forms.Button
    Friend WithEvents Button3011 As System.Windows.Forms.Button
    Friend WithEvents Button3009 As System.Windows.Forms.Button
    Friend WithEvents Button3008 As System.Windows.Forms.Button
    Friend WithEvents Button3007 As System.Windows.Forms.Button
    Friend WithEvents Label2000idx As System.Windows.Forms.Label
    ''' <summary>
    ''' Print raises PrintPage again while the handler sets e.HasMorePages to True, so a multi-page
    ''' layout must keep its own page counter between calls and reset it before the next Print.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label2000_1idx As System.Windows.Forms.Label
    ''' <summary>
    ''' Because this field has the same name as its type, inside the class the name PrintDialog
    ''' refers to the field; creating a new dialog therefore needs the qualified name
    ''' System.Windows.Forms.PrintDialog.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents Label2000_2idx As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' A HelpProvider attaches help strings or help topics to other controls through its
    ''' SetHelpString and SetHelpKeyword methods, and it shows them when F1 is pressed on such a
    ''' control.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button3004 As System.Windows.Forms.Button
    ''' <summary>
    ''' GrapeCity.Win.Input.Number controls take numeric input; their suffixes are not in sequence,
    ''' so find a field by name rather than assuming neighbours in the list are neighbours on
    ''' screen.
    ''' </summary>
    Friend WithEvents Number3080 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3079 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3078 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3077 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents odaShinsei1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Number3076 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3075 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3074 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3073 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3072 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3071 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3070 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3067 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3064 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3061 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3058 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3069 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3068 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3066 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3065 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3063 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3062 As GrapeCity.Win.Input.Number
    Friend WithEvents Number3060 As GrapeCity.Win.Input.Number
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Number3059 As GrapeCity.Win.Input.Number
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' SelectedIndex is -1 while nothing is selected, and with the DropDown style Text may hold a
    ''' value that is in no item, so code reading the choice has to handle both cases.
    ''' </summary>
    Friend WithEvents ComboBox2041 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' TextChanged fires for assignments made in code as well as for typing, so loading values into
    ''' these boxes runs any attached handlers.
    ''' </summary>
    Friend WithEvents TextBox2043 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2032 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' CheckedChanged also fires when Checked is set in code, so filling these boxes from data
    ''' triggers their handlers unless the handlers are guarded.
    ''' </summary>
    Friend WithEvents CheckBox3051 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3050 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3049 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3045 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3048 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3047 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3046 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox3042 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2044 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2036 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2033 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2037 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2039 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Mask2 is a GrapeCity.Win.Input.Mask input control, declared separately from the Number
    ''' controls above.
    ''' </summary>
    Friend WithEvents Mask2 As GrapeCity.Win.Input.Mask
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' When an adapter's connection is closed, Fill opens it and closes it again afterwards; when
    ''' the connection is already open, Fill leaves it open, so the caller that opened it must close
    ''' it.
    ''' </summary>
    Friend WithEvents odaMail As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' dsMail is a typed dataset from the MimeZa namespace, so its tables and columns are reached
    ''' as members instead of by string names.
    ''' </summary>
    Friend WithEvents dsMail As MimeZa.dsMail
    Friend WithEvents ocnMail As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDeleteCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A ContextMenu appears on right-click only for a control whose ContextMenu property is set to
    ''' it; the MenuItem fires Click when chosen.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' After a successful adapter Update the changed rows are accepted and become Unchanged, so
    ''' calling Update again on the same dataset sends nothing for rows already saved.
    ''' </summary>
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents dsShinsei As MimeZa.dsShinsei
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents odaShinsei10 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button002 As System.Windows.Forms.Button
    Friend WithEvents TextBox001 As System.Windows.Forms.TextBox
    Friend WithEvents Button001 As System.Windows.Forms.Button
    Friend WithEvents Label001 As System.Windows.Forms.Label
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    ''' <summary>
    ''' One ToolTip instance serves many controls, each given its own text through SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents odaShinsei9 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei5 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinsei3 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' One OleDbConnection can be shared by several adapters and commands, which then all depend on
    ''' its ConnectionString and its open or closed state.
    ''' </summary>
    Friend WithEvents ocnShinsei As System.Data.OleDb.OleDbConnection
    Friend WithEvents odaShinsei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting Enabled or Visible on a GroupBox applies to every control inside it, whatever each
    ''' child's own setting is.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox307 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox308 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox309 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox310 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox311 As System.Windows.Forms.PictureBox
    Friend WithEvents Label364 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand12 As System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' Components added to this container are disposed when the container is disposed; it stays
    ''' Nothing until it is created, so any Dispose code has to test it for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
#End Region

    ''' <summary>
    ''' Starts as False. Dim at class level declares Private fields, so LayerEnabled, Fire4Flag and
    ''' CurrentDir are visible only inside this class; Fire4Flag starts at 0 and CurrentDir at
    ''' Nothing, so calling a String member on CurrentDir before it is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Private LayerEnabled As Boolean


    '2008/02/02ｺﾒﾝﾄ
    '以下6変数は全パネル統一。
    '１．パネル名称配列
    '２表示・非表示フラグ配列（AutoSaveFlagをここに兼用させた）。
    'のちパスワード照合にて設定する。＊表示名称とパネル名が相違。
    'NO.  DispFlag    AutoSaveFlag
    '0               0->常に表示  　1->不要・非表示          1->FillIn 0-     9?->Autosave。
    '1               1->パスワード  1->前期増加額なし
    '                2->不要非表示
    '４[次頁]
    Dim Fire4Flag As Integer
    '5/14ｺﾒﾝﾄ以下不要
    '６カレントディレクトリ
    Dim CurrentDir As String
End Class
