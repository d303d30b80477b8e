Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.OleDb
Imports GrapeCity.Win.Input

Partial Public Class AppliForm08
	Inherits System.Windows.Forms.Form
End Class
