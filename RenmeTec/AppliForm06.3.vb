' Adds one panel field to the AppliForm06 form's designer declarations.
Imports System.Data.OleDb
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Input

Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' WithEvents lets methods of this class attach to the panel's events through Handles clauses.
    ''' </summary>
    Public WithEvents Panel10 As System.Windows.Forms.Panel

#End Region

End Class
