' Sizes the form's working arrays, runs designer setup and binds the furigana handler to
' Edit2001's IME; disposal releases designer components.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class AppliForm04
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "
    'フリガナパッチで追加
    Friend WithEvents Furigana As New GrapeCity.Win.Input.ImeHandler

    Public Sub New()
        MyBase.New()

        ' VB bounds are upper indexes, so these arrays hold 2, 3, 101, 101, 15 and 17 elements.
        PanelName = New String(1) {}
        Constnum = New Integer(2) {}
        adrs1 = New String(100) {}
        adrs2 = New String(100) {}
        Msg = New String(14) {}
        DispFlag = New Integer(16) {}

        'Windows フォーム デザイナに必要です。
        InitializeComponent()

        'フリガナパッチで追加
        Furigana = Edit2001.Ime

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。

#End Region

End Class
