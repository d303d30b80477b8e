Option Strict Off
Option Explicit On

Partial Public Class AppliForm21
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "

#End Region
End Class
