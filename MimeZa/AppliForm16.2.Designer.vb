Partial Class AppliForm16
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox242 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox243 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox241 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox240 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox239 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox238 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox237 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox236 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox235 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox234 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox233 As System.Windows.Forms.TextBox
    Friend WithEvents Number232 As GrapeCity.Win.Input.Number
    Friend WithEvents Number231 As GrapeCity.Win.Input.Number
    Friend WithEvents Number230 As GrapeCity.Win.Input.Number
    Friend WithEvents Number227 As GrapeCity.Win.Input.Number
    Friend WithEvents Mask215 As GrapeCity.Win.Input.Mask
    Friend WithEvents Mask203 As GrapeCity.Win.Input.Mask
    Friend WithEvents Edit201 As GrapeCity.Win.Input.Edit
    Friend WithEvents TextBox229 As System.Windows.Forms.TextBox
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents TextBox225 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox226 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox224 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox223 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox222 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox221 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox220 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox219 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox212 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox208 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox211 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox207 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox216 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
End Class
