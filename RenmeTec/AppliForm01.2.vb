' Declares one more panel for the partial AppliForm01 form; Option Strict Off permits late binding
' and implicit narrowing conversions here.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports Microsoft.VisualBasic ' for Strings
Imports C1.Win.C1FlexGrid
Imports System.collections
Imports System.Net.Mail
Imports EasyAppli.EasyAppli00
Imports SCM
Imports GrapeCity.Win.Input

Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region "コンポーネント"

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to this panel's events.
    ''' </summary>
    Public WithEvents Panel20 As System.Windows.Forms.Panel
#End Region

End Class
