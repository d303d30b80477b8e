' Asks the user to confirm deleting the current property and all of its document data, and records
' the outcome in the shared DeleteFlag (1 when deletion ran, 0 when it did not). On confirmation
' it calls DeleteDataBase, shows DeleteDB2 modally, reports completion, then closes.
Imports GrapeCity.Win.Input
Imports C1.Win.C1FlexGrid

Partial Public Class DeleteDB
    Inherits System.Windows.Forms.Form

    Private Sub DeleteDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "物件の削除"

        '説明を入力
        ToolTip1.SetToolTip(Button1, "現在選択されている物件と、この物件に関する全ての書類のデータを削除する")
        ToolTip1.SetToolTip(Button2, "前の画面に戻る")

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Clearing the flag tells the caller that nothing was deleted.
        DeleteFlag = 0

        Me.Close()

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim RES As Integer

        'まずはフラグを立てる
        DeleteFlag = 1

        RES = MsgBox("この物件データと、この物件に関する全ての書類のデータを削除します。", MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, CurrentHousingName)

        ' MsgBox returns 2 for Cancel, so cancelling clears the flag and skips the deletion block.
        If RES = 2 Then
            DeleteFlag = 0
        End If

        If DeleteFlag = 1 Then

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            'データ削除プロシージャー呼出し
            DeleteDataBase()

            Dim NDB As New DeleteDB2

            ' The completion message is shown only after this modal dialog closes.
            NDB.ShowDialog()
            NDB.Dispose()

            System.Windows.Forms.Cursor.Current = Cursors.Default

            RES = MsgBox("削除が完了しました。", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "削除")

        End If

        ' The form closes on both paths, and DeleteFlag tells the caller which path was taken.
        Me.Close()

    End Sub

End Class
