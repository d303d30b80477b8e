Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports Microsoft.VisualBasic

Partial Public Class AppliForm19
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナが生成するコード "

#End Region

End Class
