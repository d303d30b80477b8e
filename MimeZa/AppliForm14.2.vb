' Sets up one part of the form: it builds the designer controls, points Furigana at Edit112's IME
' handler, and frees the designer components when disposed.
Imports System.Data.OleDb
Imports GrapeCity.Win.Input

Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Furigana = Edit112.Ime
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '変更するには、Windows フォーム デザイナを使用します。  
    '     コードエディタを使用しないでください。
#End Region

    Friend WithEvents Furigana As ImeHandler = New ImeHandler()
    ''' <summary>
    ''' VB bounds are inclusive: PanelName has 4 elements (0 to 3), FloorArea25 is 25 by 3.
    ''' </summary>
    Dim PanelName(3) As String
    Dim FloorArea25(24, 2) As Double
    Dim DispFlag(8) As Integer
    Dim adrs1(100) As String
    Dim adrs2(100) As String
    Dim Msg(12) As String

End Class
