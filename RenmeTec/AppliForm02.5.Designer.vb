Partial Class AppliForm02
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents TextBox2087 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2090 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2089 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2088 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2084 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2086 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2085 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2099 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2098 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2096 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2095 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2094 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2093 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2092 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2091 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2101 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2102 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2097 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2107 As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Button2314 As System.Windows.Forms.Button
    Friend WithEvents Button2312 As System.Windows.Forms.Button
    Friend WithEvents Button2311 As System.Windows.Forms.Button
    Friend WithEvents Button2310 As System.Windows.Forms.Button
    Friend WithEvents Button2315 As System.Windows.Forms.Button
    Friend WithEvents Button2313 As System.Windows.Forms.Button
    Public WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents MonthCalendar1001 As System.Windows.Forms.MonthCalendar
    Friend WithEvents TextBox1001 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1002 As System.Windows.Forms.TextBox
End Class
