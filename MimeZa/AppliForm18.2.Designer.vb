Partial Class AppliForm18
    Inherits System.Windows.Forms.Form

    Public WithEvents Panel1 As System.Windows.Forms.Panel
End Class
