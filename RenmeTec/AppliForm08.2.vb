' Sets up part of a Windows form class: the constructor runs the designer setup and then points
' the form's Furigana handler at Edit2001's IME handler, while Dispose releases the designer
' component container before the base form cleans up.
#Region " Option Definitions "

Option Explicit On 
Option Strict On

#End Region

Imports System
Imports System.Data
Imports System.Data.OleDb

Imports GrapeCity.Win.Input

#Region " AppliForm08 Class "
''' <summary>
''' 　※字訂正・抹消申請(様式第40号)の申請書入力を行うフォームクラスです.
''' </summary>
''' <remarks>
''' </remarks>
Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form


#Region "親フォーム固有宣言"

    '----- ユーザー定義変数 -----------------------------------------------

    Friend WithEvents Furigana As GrapeCity.Win.Input.ImeHandler = New ImeHandler

    'F6:パネル配列の宣言
    Private PanelName(3) As String
    'F7:項目配列の宣言
    Private ItemName(4) As String

    '宛名配列
    Private adrs1(100) As String
    Private adrs2(100) As String

    '文書番号
    Private Msg(14) As String
    Private DispFlag(26) As Integer
#End Region


#Region " フォーム変数宣言 "

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so that Edit2001 is read once designer setup is done; it
        ' replaces the ImeHandler created at the field's declaration.
        Furigana = Edit2001.Ime
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
#End Region
