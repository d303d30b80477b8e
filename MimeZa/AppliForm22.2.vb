' Partial Windows Forms form whose constructor builds the designer controls and then takes
' Furigana from Edit201's IME handler, alongside shared arrays and constants.
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Imports GrapeCity.Win.Input
Partial Public Class AppliForm22

    Inherits System.Windows.Forms.Form

    Friend WithEvents Furigana As New GrapeCity.Win.Input.ImeHandler

    ''' <summary>
    ''' Edit201 exists only after InitializeComponent runs, so Furigana is assigned afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Furigana = Edit201.Ime
    End Sub


    'Windowsフォーム デザイナーで必要です。

    'フォームをオーバーライドしてコンポーネントの一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub


    Dim PanelName(1) As String
    Dim DispFlag(11) As Integer

    ''' <summary>
    ''' VB bounds are upper bounds, so each array holds 101 entries, indexes 0 to 100.
    ''' </summary>
    Dim adrs1(100) As String
    Dim adrs2(100) As String

    Dim Msg(8) As String

    'データ件数・印刷スイッチの比較値
    Private Const DbZero As Integer = 0
    Private Const DbOne As Integer = 1

End Class
