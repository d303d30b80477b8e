Partial Class AppliForm15
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button

End Class
