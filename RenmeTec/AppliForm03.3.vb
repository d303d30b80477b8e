' Adds an event-bindable panel field to the form, with late binding allowed.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Input
Partial Public Class AppliForm03
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to this panel's events.
    ''' </summary>
    Public WithEvents Panel20 As System.Windows.Forms.Panel
End Class
