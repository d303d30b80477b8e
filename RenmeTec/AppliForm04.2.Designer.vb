Partial Class AppliForm04
	Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox2084 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2085 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2082 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2081 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2080 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2079 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2088 As System.Windows.Forms.Label
    Friend WithEvents Button1001 As System.Windows.Forms.Button
    Friend WithEvents TextBox1004 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1003 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1002 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1005 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1001 As System.Windows.Forms.TextBox
    Friend WithEvents Button1002 As System.Windows.Forms.Button
    Friend WithEvents ListBox1101 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2261 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2271 As System.Windows.Forms.ListBox
    Friend WithEvents MonthCalendar1001 As System.Windows.Forms.MonthCalendar
    Friend WithEvents TextBox2110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2106 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2105 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2101 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2100 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2099 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2098 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2097 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2096 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2095 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2094 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2093 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2092 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2091 As System.Windows.Forms.CheckBox
End Class
