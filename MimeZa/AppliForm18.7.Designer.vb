Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

End Class
