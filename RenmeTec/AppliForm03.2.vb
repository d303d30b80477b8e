' Partial form that builds its designer controls, then points the Furigana IME handler at
' Edit2001's IME; arrays hold panel names, addresses, messages and display flags.
Imports Common.CommonModule
Imports System.Resources.ResourceManager
Imports GrapeCity.Win.Input

Partial Public Class AppliForm03
    Inherits System.Windows.Forms.Form

#Region " メンバ定義"
    '使用するイベントハンドラ
    Friend WithEvents Furigana As New GrapeCity.Win.Input.ImeHandler()
#End Region

#Region " Windows フォーム デザイナで生成されたコード "
    ''' <summary>
    ''' Furigana is set after InitializeComponent because Edit2001 exists only once that call has
    ''' run.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Furigana = Edit2001.Ime

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。

#End Region

    ''' <summary>
    ''' Bounds are upper indices: two entries here, 101 in adrs1.
    ''' </summary>
    Dim PanelName(1) As String
    Dim adrs1(100) As String
    Dim adrs2(100) As String
    Dim Msg(13) As String
    Dim DispFlag(15) As Integer '表示フラグ(1=表示)

End Class
