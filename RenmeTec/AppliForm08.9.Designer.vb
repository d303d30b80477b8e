Partial Class AppliForm08
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox2151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2153 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2146 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2141 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2144 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2142 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2138 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2133 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2136 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2134 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2130 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2079 As GrapeCity.Win.Input.Mask
    Friend WithEvents Mask2125 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2082 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2078 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2074 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2128 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2076 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2072 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2075 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2071 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2080 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2126 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2081 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2077 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2073 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2129 As System.Windows.Forms.TextBox
    Friend WithEvents Label2000_2item As System.Windows.Forms.Label
    Friend WithEvents Label2000_1item As System.Windows.Forms.Label
    Friend WithEvents Label2000item As System.Windows.Forms.Label
    Friend WithEvents TextBox454 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox453 As System.Windows.Forms.TextBox

End Class
