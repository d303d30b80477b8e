Partial Public Class AppliForm15
    Inherits System.Windows.Forms.Form

End Class
