' Handles keyboard and focus events for AppliForm14. When either postal code field loses focus,
' the code looks up that code in the postal code table of dsMail and fills in the matching
' prefecture and address fields. Pressing Enter in any of three groups of input controls moves
' focus forward instead of typing. The last control of each group sends focus back to that group's
' first control. DispFlag entries are reset to zero on request.
Option Explicit On

Partial Public Class AppliForm14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tells the two postal fields apart by the sender's TabIndex (114 or 126), so changing either
    ''' TabIndex silently disables its lookup. If Find matches no row, dr is Nothing and reading
    ''' dr(...) raises an error. On Error then jumps to ErrHnd, and the fields are left unchanged
    ''' with no message.
    ''' </summary>
    Private Sub MixedControl_Leave(sender As System.Object, e As System.EventArgs) Handles Mask126.Leave, Mask114.Leave
        'バグ対策
        On Error GoTo ErrHnd

        Dim colstr As String
        Dim dr As DataRow
        Dim ZipCode As String
        Select Case CInt(sender.tabindex)
            Case 114
                ' Fills only while the address box is still empty, so an address the user typed is
                ' never overwritten. The masked text must also be exactly 8 characters long. And
                ' evaluates both conditions.
                If TextBox116.TextLength = 0 And Mask114.TextLength = 8 Then
                    ZipCode = Mask114.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ZipCode)
                    ' Each column is checked for DBNull separately, so a row with a prefecture but
                    ' no address still fills the combo box.
                    If IsDBNull(dr("都道府県")) = False Then
                        colstr = CType(dr("都道府県"), String)
                        ComboBox115.Text = colstr
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        colstr = CType(dr("住所"), String)
                        TextBox116.Text = colstr
                    End If
                End If

            Case 126
                ' Same lookup as case 114, writing to the second prefecture combo box and address
                ' box.
                If TextBox128.TextLength = 0 And Mask126.TextLength = 8 Then
                    ZipCode = Mask126.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(ZipCode)
                    If IsDBNull(dr("都道府県")) = False Then
                        colstr = CType(dr("都道府県"), String)
                        ComboBox127.Text = colstr
                    End If
                    If IsDBNull(dr("住所")) = False Then
                        colstr = CType(dr("住所"), String)
                        TextBox128.Text = colstr
                    End If
                End If
        End Select

        Exit Sub
ErrHnd:
    End Sub

    ''' <summary>
    ''' Clears indices 0 through 8 of DispFlag, so that array needs at least nine elements.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim iii As Integer

        For iii = 0 To 8
            DispFlag(iii) = 0
        Next
    End Sub
    Private Sub MixedControl_KeyPress1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox104.KeyPress, TextBox110.KeyPress, TextBox103.KeyPress, TextBox105.KeyPress, TextBox101.KeyPress, TextBox102.KeyPress, TextBox106.KeyPress, TextBox107.KeyPress, TextBox108.KeyPress, TextBox109.KeyPress, TextBox111.KeyPress, TextBox113.KeyPress, ComboBox115.KeyPress, TextBox116.KeyPress, TextBox117.KeyPress, ComboBox118.KeyPress, ComboBox119.KeyPress, TextBox120.KeyPress, TextBox121.KeyPress, ComboBox122.KeyPress, ComboBox123.KeyPress, TextBox124.KeyPress, TextBox125.KeyPress, ComboBox127.KeyPress, TextBox128.KeyPress, TextBox129.KeyPress

        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key as handled stops Enter from reaching the control itself.
            e.Handled = True
            ' TabIndex 129 is treated as the group's last field, and focus returns to TextBox101
            ' rather than leaving the group.
            Select Case CInt(sender.tabindex)
                Case 129
                    TextBox101.Focus()
                Case Else
                    ' Arguments are forward, tab stops only, include nested controls and wrap, so
                    ' focus follows the form's tab order.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

    Private Sub MixedControl_KeyPress2(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox202.KeyPress, TextBox204.KeyPress, TextBox206.KeyPress, ComboBox201.KeyPress, ComboBox203.KeyPress, ComboBox217.KeyPress, ComboBox218.KeyPress, ComboBox219.KeyPress, ComboBox220.KeyPress, ComboBox235.KeyPress, TextBox233.KeyPress, TextBox258.KeyPress, TextBox259.KeyPress, TextBox260.KeyPress, TextBox261.KeyPress, TextBox262.KeyPress, TextBox263.KeyPress, TextBox264.KeyPress, TextBox265.KeyPress, TextBox266.KeyPress, TextBox267.KeyPress

        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            ' TabIndex 267 ends this group, so focus returns to ComboBox201.
            Select Case CInt(sender.tabindex)
                Case 267
                    ComboBox201.Focus()
                Case Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

    Private Sub MixedControl_KeyPress3(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox303.KeyPress, ComboBox304.KeyPress, TextBox412.KeyPress, TextBox413.KeyPress, ComboBox307.KeyPress, ComboBox309.KeyPress, ComboBox313.KeyPress, ComboBox317.KeyPress, ComboBox321.KeyPress, ComboBox324.KeyPress, ComboBox326.KeyPress, ComboBox330.KeyPress, ComboBox334.KeyPress, ComboBox338.KeyPress, ComboBox341.KeyPress, ComboBox343.KeyPress, ComboBox347.KeyPress, ComboBox351.KeyPress, ComboBox355.KeyPress, ComboBox358.KeyPress, ComboBox360.KeyPress, ComboBox364.KeyPress, ComboBox368.KeyPress, ComboBox372.KeyPress, ComboBox375.KeyPress, ComboBox377.KeyPress, ComboBox381.KeyPress, ComboBox385.KeyPress, ComboBox389.KeyPress, ComboBox393.KeyPress, ComboBox397.KeyPress, ComboBox401.KeyPress, ComboBox405.KeyPress, ComboBox409.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Select Case CInt(sender.tabindex)
                ' TabIndex 413 ends this group, so focus returns to ComboBox303.
                Case 413
                    ComboBox303.Focus()
                Case Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

End Class
