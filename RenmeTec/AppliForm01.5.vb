Imports Commons
Imports System.Data.OleDb
Imports GrapeCity.Win.Input

Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

End Class
