Partial Class AppliForm07
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox2095 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2091 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2087 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2089 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2085 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2088 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2084 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2093 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2094 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2090 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2086 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2083 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2154 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2149 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2152 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2150 As System.Windows.Forms.ComboBox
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
End Class
