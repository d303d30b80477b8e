Option Explicit On
Imports System.Drawing.Printing
Imports GrapeCity.Win.Input
Imports C1.Win.C1FlexGrid

Partial Public Class AppliForm07
	Inherits System.Windows.Forms.Form

End Class
