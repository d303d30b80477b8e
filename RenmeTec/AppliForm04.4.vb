Partial Public Class AppliForm04
    Inherits System.Windows.Forms.Form

End Class
