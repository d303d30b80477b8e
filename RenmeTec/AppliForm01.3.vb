Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

End Class
