Partial Public Class AppliForm21
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Button205 As System.Windows.Forms.Button
    Friend WithEvents Button202 As System.Windows.Forms.Button

    Friend WithEvents ListBox1203 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1202 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1201 As System.Windows.Forms.ListBox

    Friend WithEvents Label200item As System.Windows.Forms.Label
    Friend WithEvents Label200idx As System.Windows.Forms.Label

    Friend WithEvents Edit230 As GrapeCity.Win.Input.Edit
    Friend WithEvents Mask215 As GrapeCity.Win.Input.Mask
    Friend WithEvents Mask203 As GrapeCity.Win.Input.Mask
    Friend WithEvents Edit201 As GrapeCity.Win.Input.Edit
    Friend WithEvents TextBox244 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox243 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox242 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox241 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox240 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox239 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox222 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox221 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox220 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox245 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox225 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox232 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox219 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox209 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox231 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox229 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox246 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox226 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox224 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox223 As System.Windows.Forms.ComboBox
End Class
