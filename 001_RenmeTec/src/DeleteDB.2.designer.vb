Partial Class DeleteDB
	Inherits System.Windows.Forms.Form

End Class
