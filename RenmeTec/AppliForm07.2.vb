' Binds furigana IME handling to an input control, holds text and flag arrays for panels, menus,
' printing and the status bar, and releases components on dispose.
Imports System.Data.OleDb
Imports GrapeCity.Win.Input

Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    Friend WithEvents Furigana As ImeHandler = New ImeHandler()

    ''' <summary>
    ''' Sizes are upper bounds, so PanelName(3) holds elements 0 to 3.
    ''' </summary>
    Dim PanelName(3) As String          'パネルの内容を保存
    Dim ItemName(4) As String           'メニューの文字
    Dim adrs1(100) As String            '印刷データ
    Dim adrs2(100) As String            '印刷データ
    Dim Msg(14) As String               'ステータスバーメッセージ 
    Dim temp(59) As String              '印刷用データテンプレート 
    Dim DispFlag(32) As Integer         '印刷用ディスプレーフラグ

    Public Sub New()
        InitializeComponent()

        ' Swaps in Edit2001's own Ime after InitializeComponent creates it, so Furigana's
        ' WithEvents handlers follow that control.
        Furigana = Me.Edit2001.Ime
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
