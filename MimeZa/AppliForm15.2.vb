' Partial form that runs designer setup when constructed, frees designer components on disposal,
' and keeps form-level arrays of saved names, areas, flags and messages.
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.Windows.Forms
Imports GrapeCity.Win.Input

Partial Public Class AppliForm15
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on an explicit Dispose, when disposing is True.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' VB bounds are upper indices, so this holds four entries, 0 to 3.
    ''' </summary>
    Dim PanelName(3) As String 'パネル名称退避
    Dim ConstArea23(2) As Double 'ゾーン2,3建面積退避
    Dim TotalArea23(2) As Double 'ゾーン2,3延べ面積退避
    Dim DispFlag(7) As Integer '0==初期表示　2==クリア
    Dim adrs1(100), adrs2(100) As String
    Dim Msg(8) As String

End Class
