' Partial Windows Form declaring one WithEvents button, so handlers can use Handles clauses.
Partial Public Class PrintForm17
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button16 As System.Windows.Forms.Button
End Class
