Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing

Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Must follow InitializeComponent, which creates Edit2001. Assigning to a WithEvents field
        ' moves every Handles Furigana clause onto the IME handler of Edit2001, so the kana
        ' readings come from what is typed there.
        Furigana = Edit2001.Ime
    End Sub

    'Windows フォーム デザイナで必要です。

    ''' <summary>
    ''' The instance created here is replaced in the constructor. Handlers declared with Handles
    ''' Furigana follow whichever object the field holds at the time.
    ''' </summary>
    Friend WithEvents Furigana As New GrapeCity.Win.Input.ImeHandler

    ''' <summary>
    ''' VB array bounds are inclusive, so (2) gives three entries, indexes 0 to 2, one a page.
    ''' </summary>
    Dim PanelName(2) As String                  '共通パネル調整数保持用
    ''' <summary>
    ''' 27 flags, indexes 0 to 26.
    ''' </summary>
    Dim DispFlag(26) As Integer                 '画面表示フラグ

    ''' <summary>
    ''' 101 entries, indexes 0 to 100. adrs2 has the same range.
    ''' </summary>
    Dim adrs1(100) As String                    'アドレス本体
    Dim adrs2(100) As String                    '電話番号

    ''' <summary>
    ''' 30 messages, indexes 0 to 29.
    ''' </summary>
    Dim Msg(29) As String                       'エラーメッセージ内容を受ける配列変数

    ''' <summary>
    ''' When disposing is False, the call comes from the finalizer, so managed objects such as
    ''' components are left alone. components stays Nothing if the designer added no component,
    ''' hence the check. The base call comes last so the components are released before the form
    ''' itself.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
