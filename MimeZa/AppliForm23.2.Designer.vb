Option Strict Off
Option Explicit On

Partial Class AppliForm23
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
	Friend WithEvents CheckBox1006 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox1003 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox1004 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox1001 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox1002 As System.Windows.Forms.CheckBox
	Friend WithEvents Label1199 As System.Windows.Forms.Label
	Friend WithEvents Label1166 As System.Windows.Forms.Label
	Friend WithEvents Label1155 As System.Windows.Forms.Label
	Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
	Friend WithEvents Label128 As System.Windows.Forms.Label
	Friend WithEvents CheckBox1401 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox1402 As System.Windows.Forms.CheckBox
	Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
	Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
	Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
	Friend WithEvents Button1004 As System.Windows.Forms.Button
	Friend WithEvents Mask109 As GrapeCity.Win.Input.Mask
	Friend WithEvents ocnMail As System.Data.OleDb.OleDbConnection
	Friend WithEvents dsMail As dsMail
	Friend WithEvents odaMail As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
	Friend WithEvents DataView90 As System.Data.DataView
	Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Button11 As System.Windows.Forms.Button
	Friend WithEvents Button12 As System.Windows.Forms.Button
	Friend WithEvents Button14 As System.Windows.Forms.Button
	Friend WithEvents Button15 As System.Windows.Forms.Button
#End Region
End Class
