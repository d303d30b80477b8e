' Adds a panel field to the AppliForm05 form, with implicit conversions allowed.
Option Strict Off

Imports System.Data.SqlClient
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Input.Design

Partial Public Class AppliForm05
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this panel's events.
    ''' </summary>
    Public WithEvents Panel20 As System.Windows.Forms.Panel

End Class
