Partial Class AppliForm14
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox409 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents dsShinsei As MimeZa.dsShinsei
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents ListBox1131 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1121 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1111 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1301 As System.Windows.Forms.ListBox
    Friend WithEvents CheckBox1227 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1226 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1225 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1221 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1224 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1223 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1222 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1213 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1212 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1211 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1315 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1311 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1314 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1313 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1312 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1318 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1317 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1316 As System.Windows.Forms.CheckBox
    Friend WithEvents Label400number As System.Windows.Forms.Label
    Friend WithEvents Label400idx As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents ListBox1211 As System.Windows.Forms.ListBox
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents MonthCalendar2 As System.Windows.Forms.MonthCalendar
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand

End Class
