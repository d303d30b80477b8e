Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        ' VB array sizes give the upper bound, so these arrays hold 5, 29, 35 and 100 elements,
        ' indexed from 0.
        PanelName = New String(4) {}
        Msg = New String(28) {}
        DispFlag = New Integer(34) {}
        FloorTBL = New Integer(99) {}

        'Windows フォーム デザイナに必要です。
        InitializeComponent()

        'フリガナパッチで追加
        Furigana = Edit2001.Ime
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, but the base form is disposed
        ' either way.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
