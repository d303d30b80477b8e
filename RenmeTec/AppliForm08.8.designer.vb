Partial Class AppliForm08
    Inherits System.Windows.Forms.Form

    Friend WithEvents Mask2118 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2113 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2115 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2111 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2114 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2110 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2119 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2109 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2105 As GrapeCity.Win.Input.Mask
    Friend WithEvents TextBox2108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2100 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2102 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2098 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2101 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2097 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2106 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2099 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2096 As System.Windows.Forms.TextBox
    Friend WithEvents Mask2092 As GrapeCity.Win.Input.Mask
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
End Class
