' Builds the form, attaches IME events to the Edit2001 control, and holds arrays shared across the
' class.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Font
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Imports GrapeCity.Win.Input
Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reassigning this WithEvents field in the constructor moves its event handlers onto the
    ''' control's IME instance.
    ''' </summary>
    Friend WithEvents Furigana As New GrapeCity.Win.Input.ImeHandler

    Sub New()
        MyBase.New()
        '* この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        'Ime使用を指定
        Furigana = Edit2001.Ime
    End Sub

    Dim PanelName(1) As String
    ''' <summary>
    ''' VB array bounds are inclusive, so each array holds 101 entries, indices 0 through 100.
    ''' </summary>
    Dim adrs1(100), adrs2(100) As String
    Dim Msg(13) As String
    Dim DispFlag(15) As Integer

    '* Windows フォーム デザイナで必要です。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
