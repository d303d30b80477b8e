Partial Class AppliForm04
    Inherits System.Windows.Forms.Form

End Class
