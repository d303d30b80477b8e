Partial Class PrintForm14
    Inherits System.Windows.Forms.Form

End Class
