Partial Class AppliForm06
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox2141 As System.Windows.Forms.ComboBox
    Friend WithEvents Mask2140 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2138 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2137 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2136 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2134 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2133 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2132 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2129 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2128 As System.Windows.Forms.ComboBox
    Friend WithEvents Mask2127 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2126 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2125 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2124 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2123 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2121 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2120 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2119 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2115 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2114 As System.Windows.Forms.ComboBox
    Friend WithEvents Mask2113 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2107 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2106 As System.Windows.Forms.ComboBox
    Friend WithEvents Mask2105 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2100 As System.Windows.Forms.TextBox
End Class
