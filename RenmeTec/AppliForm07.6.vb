Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form
End Class
