Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

End Class
