' Declares one event-capable panel field on the AppliForm08 form.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing


Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this panel's events.
    ''' </summary>
    Public WithEvents Panel20 As System.Windows.Forms.Panel

#End Region


End Class
