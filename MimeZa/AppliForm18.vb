' Form that builds its designer controls, then uses Edit2001's IME handler as Furigana; disposing
' frees the designer components before the base form.
Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB array bounds are upper indexes, so adrs1(100) holds 101 strings.
    ''' </summary>
    Dim PanelName(2), Msg(12), adrs1(100), adrs2(100) As String
    Dim DispFlag(18) As Integer

    Friend WithEvents Furigana As GrapeCity.Win.Input.ImeHandler = New GrapeCity.Win.Input.ImeHandler()
    Public Sub New()
        MyBase.New()

        'Windows フォーム ﾃﾞｻﾞｲﾅ でに必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加
        Furigana = Edit2001.Ime
    End Sub

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on explicit disposal.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
