Imports System.Data.SqlClient
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Input
Imports EasyAppli.FormControlsFunctions

Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

#Region "コントロール定義"
#End Region

End Class
