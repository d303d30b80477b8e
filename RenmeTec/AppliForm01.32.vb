' Makes the Enter key act like Tab for three groups of form controls, with one KeyPress handler
' per group. Each handler marks the carriage return as handled and then moves focus forward in tab
' order. One tab index per group jumps to a fixed control instead of following tab order. These
' special cases compare the sender's TabIndex, so they depend on those controls keeping their
' TabIndex values.
Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region "enter key changes tab, even for multiline textboxes"

    Private Sub MixedControl_KeyPress3(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox3082.KeyPress, ComboBox3029.KeyPress, ComboBox3028.KeyPress, ComboBox3027.KeyPress, ComboBox3026.KeyPress, ComboBox3044.KeyPress, ComboBox3003.KeyPress, ComboBox3001.KeyPress, ComboBox3081.KeyPress, TextBox3088.KeyPress, TextBox3042.KeyPress, TextBox3015.KeyPress, TextBox3004.KeyPress, TextBox3002.KeyPress, TextBox3112.KeyPress, TextBox3111.KeyPress, TextBox3110.KeyPress, TextBox3109.KeyPress, TextBox3108.KeyPress, TextBox3107.KeyPress, ComboBox3106.KeyPress, TextBox3105.KeyPress, TextBox3104.KeyPress, TextBox3103.KeyPress, TextBox3102.KeyPress, ComboBox3101.KeyPress, TextBox3100.KeyPress, TextBox3099.KeyPress, TextBox3098.KeyPress, TextBox3097.KeyPress, ComboBox3096.KeyPress, TextBox3095.KeyPress, TextBox3094.KeyPress, TextBox3093.KeyPress, TextBox3092.KeyPress, TextBox3091.KeyPress, TextBox3090.KeyPress, TextBox3089.KeyPress

        ' If the key press is [Enter], then go to the next fiels as with a tab
        If e.KeyChar = vbCr Then
            ' Marking the key handled stops the control from processing the carriage return
            ' itself, so a multiline text box gets no line break.
            e.Handled = True
            ' TabIndex is read late-bound from an Object and converted to Integer, so the Case
            ' values are tab indexes, not the numbers in the control names.
            Select Case CInt(sender.tabindex)
                Case 3112
                    ' The control whose TabIndex is 3112 sends focus back to ComboBox3001 instead
                    ' of moving on in tab order.
                    ComboBox3001.Focus()
                Case Else
                    ' The arguments mean forward, tab stops only, include nested controls, and
                    ' wrap at the end. The search starts from Me.ActiveControl, not from sender.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If

    End Sub

    Private Sub MixedControl_KeyPress4(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4034.KeyPress, ComboBox4020.KeyPress, TextBox4029.KeyPress, TextBox4055.KeyPress, TextBox4051.KeyPress, TextBox4047.KeyPress, TextBox4043.KeyPress, TextBox4039.KeyPress, TextBox4035.KeyPress, TextBox4033.KeyPress, ComboBox4032.KeyPress, TextBox4025.KeyPress, TextBox4024.KeyPress, TextBox4023.KeyPress, TextBox4022.KeyPress, ComboBox4021.KeyPress, ComboBox4019.KeyPress, ComboBox4011.KeyPress, ComboBox4009.KeyPress, ComboBox4007.KeyPress, ComboBox4005.KeyPress, ComboBox4003.KeyPress, TextBox4084.KeyPress, TextBox4083.KeyPress, ComboBox4082.KeyPress, TextBox4081.KeyPress, TextBox4080.KeyPress, TextBox4079.KeyPress, TextBox4078.KeyPress, TextBox4071.KeyPress, TextBox4067.KeyPress, TextBox4063.KeyPress, TextBox4059.KeyPress, TextBox4028.KeyPress

        ' If the key press is [Enter], then go to the next fiels as with a tab
        If e.KeyChar = vbCr Then
            e.Handled = True
            Select Case CInt(sender.tabindex)
                Case 4084
                    ' Tab index 4084 jumps back to ComboBox4003, the same way group 3 jumps back.
                    ComboBox4003.Focus()
                Case Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If

    End Sub

    Private Sub MixedControl_KeyPress5(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5026.KeyPress, TextBox5025.KeyPress, TextBox5006.KeyPress, TextBox5005.KeyPress, TextBox5004.KeyPress, TextBox5003.KeyPress, ComboBox5023.KeyPress, ComboBox5020.KeyPress, ComboBox5017.KeyPress, ComboBox5014.KeyPress, ComboBox5011.KeyPress, ComboBox5008.KeyPress

        ' If the key press is [Enter], then go to the next fiels as with a tab
        If e.KeyChar = vbCr Then
            e.Handled = True
            Select Case CInt(sender.tabindex)
                Case 5026
                    ' Tab index 5026 moves to the first enabled box of TextBox5003 and
                    ' TextBox5004. If both are disabled, TextBox5005 gets focus without a check of
                    ' whether it is enabled.
                    If TextBox5003.Enabled = True Then
                        TextBox5003.Focus()
                    ElseIf TextBox5004.Enabled = True Then
                        TextBox5004.Focus()
                    Else
                        TextBox5005.Focus()
                    End If
                Case Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If

    End Sub
#End Region

End Class
