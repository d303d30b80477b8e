Partial Public Class AppliForm23
    Inherits System.Windows.Forms.Form

    '****************************************************************
    '   補助入力画面（ListBoxやCalender）の表示フラグをすべてクリア
    '****************************************************************
    Private Sub ClearDispFlag()
        ' Resets all four auxiliary-display flags, indices 0 through 3, so no list or calendar is
        ' marked as open.
        Dim cnt As Integer
        For cnt = 0 To 3
            DispFlag(cnt) = 0
        Next
    End Sub

    '****************************************************************
    '   委任状の入力の可否（1=可、0=不可）
    '****************************************************************
    Private Sub EnabledOnOff(n As Integer)
        ' Any value other than 1 disables, not only 0; disabling Panel10 also disables every
        ' input, list and calendar placed inside it, while Button1 and Button2 sit in Panel0 and
        ' are set separately.
        Panel10.Enabled = (n = 1)
        Button1.Enabled = (n = 1)
        Button2.Enabled = (n = 1)
    End Sub

    '****************************************************************
    '   ListBoxを閉じる
    '****************************************************************
    Private Sub MenuItem1_Click(sender As Object, e As EventArgs) Handles MenuItem1.Click
        ' All three pick lists share ContextMenu2, so one cancel item hides them together and then
        ' clears the flags to match.
        ListBox1101.Visible = False
        ListBox1201.Visible = False
        ListBox1301.Visible = False
        ClearDispFlag()
    End Sub

    '****************************************************************
    '   郵便番号より住所を入力
    '****************************************************************
    Private Sub Mask109_Leave(sender As Object, e As EventArgs) Handles Mask109.Leave
        ' Any error, including a code with no matching row where Find returns Nothing, jumps to
        ' Err_ and leaves the fields untouched without a message.
        On Error GoTo Err_
        Dim row As DataRow

        ' Fills only an empty address, so typed text is never overwritten, and only when the text
        ' has the full masked length, e.g. 123-4567 is 8 characters.
        If TextBox111.TextLength = 0 And Mask109.TextLength = 8 Then
            row = dsMail.郵便番号テーブル.Rows.Find(Mask109.Value)
            ' Each column is checked for DBNull separately, so one may be filled while the other
            ' stays as it was.
            If Not IsDBNull(row.Item("都道府県")) Then
                ComboBox110.Text = CStr(row.Item("都道府県"))
            End If
            If Not IsDBNull(row.Item("住所")) Then
                TextBox111.Text = CStr(row.Item("住所"))
            End If
        End If
Err_:
    End Sub

    '****************************************************************
    '   Enterキーで次のコントロールへ（最後は最初へ）
    '****************************************************************
    Private Sub MixedControls_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles TextBox101.KeyPress, ComboBox102.KeyPress, ComboBox103.KeyPress, TextBox104.KeyPress, _
            ComboBox105.KeyPress, ComboBox106.KeyPress, TextBox107.KeyPress, TextBox108.KeyPress, _
            ComboBox110.KeyPress, TextBox111.KeyPress, TextBox112.KeyPress, ComboBox113.KeyPress, _
            TextBox114.KeyPress, TextBox122.KeyPress, TextBox123.KeyPress, TextBox124.KeyPress, _
            ComboBox125.KeyPress, TextBox126.KeyPress, TextBox127.KeyPress

        If e.KeyChar = Chr(13) Then
            ' Marking the key handled stops the Enter character reaching the control.
            e.Handled = True
            ' TabIndex 127 is TextBox127, the last field, so Enter there wraps back to TextBox101
            ' instead of moving on by tab order.
            If CType(sender, Control).TabIndex = 127 Then
                TextBox101.Focus()
            Else
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

End Class
