Option Strict Off
Option Explicit On

Partial Public Class AppliForm17
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
	
#End Region 
End Class
