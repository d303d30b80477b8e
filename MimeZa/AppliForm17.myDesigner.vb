Option Strict Off
Option Explicit On

Partial Public Class AppliForm17
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
	Public Sub New()
		MyBase.New()

		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()

	End Sub

	'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' Container components are released only when disposing is True, because on the finalizer
		' path they may already be finalized and must not be touched.
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
#End Region 
End Class
