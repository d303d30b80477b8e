Partial Class AppliForm14
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents ComboBox324 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox341 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox358 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox375 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox313 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox317 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox321 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox326 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox330 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox334 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox338 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox343 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox347 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox351 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox355 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox360 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox364 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox368 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox372 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox377 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox381 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox385 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox389 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox393 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox397 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox401 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox405 As System.Windows.Forms.ComboBox
End Class
