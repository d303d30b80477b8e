' Handles the input events of a two-panel entry form, adding check boxes that act as single-choice
' groups, list and calendar pop-ups, Enter-key focus movement and address fill-in from a postal
' code. Most handlers pick their action from the sender's TabIndex, read late-bound from an
' Object, so the code relies on Option Strict being off and on tab indexes matching the numbers in
' the Case labels. Click handling sets a group's label and then calls SetCheckBox01 to
' SetCheckBox04, which keep one box per group checked. ClearPanel reuses those methods with 0 to
' uncheck a whole group. The postal-code lookup reads the dsMail dataset, and ClearDispFlag resets
' the DispFlag array.
Partial Public Class AppliForm19
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナ生成コード "

#End Region

#Region "フォームローカルな変数"


#End Region

    ''' <summary>
    ''' The branch is chosen by the sender's TabIndex, not by which control raised the event.
    ''' Changing a control's tab order in the designer therefore changes or silently disables its
    ''' action here, and a TabIndex that matches no Case does nothing.
    ''' </summary>
    Private Sub MixedControls_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox301.Click, _
                                                                                                  CheckBox302.Click, _
                                                                                                  CheckBox303.Click, _
                                                                                                  CheckBox321.Click, _
                                                                                                  CheckBox322.Click, _
                                                                                                  CheckBox331.Click, _
                                                                                                  CheckBox332.Click, _
                                                                                                  CheckBox341.Click, _
                                                                                                  CheckBox342.Click, _
                                                                                                  CheckBox343.Click, _
                                                                                                  Panel10.Click, _
                                                                                                  Panel20.Click, _
                                                                                                  ListBox1001.Click, _
                                                                                                  ListBox1002.Click, _
                                                                                                  ListBox1211.Click, _
                                                                                                  ListBox1221.Click

1:        Dim i As Integer = sender.TabIndex


         Select Case i

             Case Is = 301, 302, 303
                 ' The label shows the option number within the group. For example, TabIndex 302
                 ' gives 302 - 300 = 2, so Label206 shows "2" after the implicit Integer-to-String
                 ' conversion and SetCheckBox01(2) runs.
                 Label206.Text = i - 300
                 SetCheckBox01(i - 300)

             Case Is = 321, 322
                 Label208.Text = i - 320
                 SetCheckBox02(i - 320)

             Case Is = 331, 332
                 Label209.Text = i - 330
                 SetCheckBox03(i - 330)

             Case Is = 341, 342, 343
                 Label212.Text = i - 340
                 SetCheckBox04(i - 340)

             ' Clicking a list hides it again, so a list stays open only until it is clicked.
             Case Is = 1001
                 ListBox1001.Visible = False

             Case Is = 1002
                 ListBox1002.Visible = False

             Case Is = 1211
                 ListBox1211.Visible = False

             Case Is = 1221, 1222
                 ListBox1221.Visible = False

         '開いているリストボックスのすべてを閉じる
             Case Is = 10000         '表示されているリストは閉じる。リストは全部閉じる
                 ' A click on the first panel's background, TabIndex 10000, closes every pop-up
                 ' that belongs to that panel, including MonthCalendar1.
                 ListBox1001.Visible = False
                 ListBox1002.Visible = False
                 MonthCalendar1.Visible = False

             Case Is = 20000         '表示されているリストは閉じる。リストは全部閉じる
                 ' The second panel, TabIndex 20000, does the same for its own two lists and
                 ' MonthCalendar2.
                 ListBox1211.Visible = False
                 ListBox1221.Visible = False
                 MonthCalendar2.Visible = False
         End Select


    End Sub

    ''' <summary>
    ''' Typing in one of the text boxes that has a calendar beside it hides that calendar. TabIndex
    ''' 101 to 103 belong to MonthCalendar1, and 203 to 205 belong to MonthCalendar2.
    ''' </summary>
    Private Sub MixedControls_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TextBox101.TextChanged, _
                TextBox102.TextChanged, _
                TextBox103.TextChanged, _
                TextBox203.TextChanged, _
                TextBox204.TextChanged, _
                TextBox205.TextChanged

1:        Dim i As Integer = sender.tabindex
         Select Case i
             Case Is = 101, 102, 103
                 MonthCalendar1.Visible = False

             Case Is = 203, 204, 205
                 MonthCalendar2.Visible = False

         End Select

    End Sub

    ''' <summary>
    ''' Panel 1 and panel 2 each reset their own fields, and any other n does nothing. The check-box
    ''' groups are reset with SetCheckBoxNN(0): 0 matches no Case, so every box in the group ends up
    ''' unchecked.
    ''' </summary>
    Private Sub ClearPanel(ByVal n As Integer)

1:        Select Case n

             Case 1
                 TextBox101.Text = ""
                 TextBox102.Text = ""
                 TextBox103.Text = ""
                 ComboBox104.Text = ""
                 Mask105.Text = ""
                 ComboBox106.Text = ""
                 TextBox107.Text = ""
                 TextBox108.Text = ""
                 TextBox109.Text = ""


             Case 2
                 ComboBox201.Text = ""
                 TextBox202.Text = ""
                 TextBox203.Text = ""
                 TextBox204.Text = ""
                 TextBox205.Text = ""
                 Label206.Text = ""
                 SetCheckBox01(0)
                 Label2071.Text = ""
                 Label2072.Text = ""
                 Label2073.Text = ""
                 Label208.Text = ""
                 SetCheckBox02(0)
                 Label209.Text = ""
                 SetCheckBox03(0)
                 TextBox210.Text = ""
                 TextBox211.Text = ""
                 Label212.Text = ""
                 SetCheckBox04(0)
                 Number213.Text = ""
                 Number214.Text = ""

         End Select

    End Sub

    ''' <summary>
    ''' All three boxes are unchecked first and then only the chosen one is checked. This gives
    ''' radio-button behaviour, and clicking an already checked box leaves it checked. Option k
    ''' keeps its own pair of fields (TextBox30k and TextBox31k, with ComboBox311 used for option 1)
    ''' and clears the other options' fields. With n = 0, only the boxes are changed; the fields,
    ''' ComboBox311.Enabled and the button visibility stay as they were.
    ''' </summary>
    Private Sub SetCheckBox01(ByVal n As Integer)

1:        CheckBox301.Checked = False
         CheckBox302.Checked = False
         CheckBox303.Checked = False

         Select Case n

             Case 1
                 CheckBox301.Checked = True
                 ' Only option 1 enables ComboBox311, and options 2 and 3 disable it after
                 ' emptying it.
                 ComboBox311.Enabled = True
                 '他をクリア
                 TextBox302.Text = ""
                 TextBox303.Text = ""
                 TextBox312.Text = ""
                 TextBox313.Text = ""
                 Button202.Visible = False
                 Button203.Visible = False

             Case 2
                 CheckBox302.Checked = True
                 '他をクリア
                 TextBox301.Text = ""
                 TextBox303.Text = ""
                 ComboBox311.Text = ""
                 TextBox313.Text = ""
                 ComboBox311.Enabled = False
                 ' Each option shows at most one of Button202 and Button203, and option 1 hides
                 ' both.
                 Button202.Visible = True
                 Button203.Visible = False


             Case 3
                 CheckBox303.Checked = True
                 '他をクリア
                 TextBox301.Text = ""
                 TextBox302.Text = ""
                 ComboBox311.Text = ""
                 TextBox312.Text = ""
                 ComboBox311.Enabled = False
                 Button202.Visible = False
                 Button203.Visible = True


         End Select

    End Sub

    ''' <summary>
    ''' Uses the same uncheck-all-then-check pattern for a two-box group. An n other than 1 or 2
    ''' leaves both boxes unchecked.
    ''' </summary>
    Private Sub SetCheckBox02(ByVal n As Integer)

1:        CheckBox321.Checked = False
         CheckBox322.Checked = False

         Select Case n

             Case 1
                 CheckBox321.Checked = True
             Case 2
                 CheckBox322.Checked = True

         End Select

    End Sub

    ''' <summary>
    ''' This is the same single-choice rule for the third group, which has two boxes.
    ''' </summary>
    Private Sub SetCheckBox03(ByVal n As Integer)

1:        CheckBox331.Checked = False
         CheckBox332.Checked = False

         Select Case n

             Case 1
                 CheckBox331.Checked = True
             Case 2
                 CheckBox332.Checked = True

         End Select

    End Sub

    ''' <summary>
    ''' This is the same single-choice rule for the fourth group, which has three boxes. An n of 0
    ''' or above 3 leaves all three unchecked.
    ''' </summary>
    Private Sub SetCheckBox04(ByVal n As Integer)

1:        CheckBox341.Checked = False
         CheckBox342.Checked = False
         CheckBox343.Checked = False

         Select Case n

             Case 1
                 CheckBox341.Checked = True
             Case 2
                 CheckBox342.Checked = True
             Case 3
                 CheckBox343.Checked = True

         End Select

    End Sub

    ''' <summary>
    ''' The menu command closes all four lists, but unlike the panel clicks it leaves both calendars
    ''' as they are.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MenuItem1.Click
        ListBox1001.Visible = False
        ListBox1002.Visible = False
        ListBox1211.Visible = False
        ListBox1221.Visible = False

    End Sub

    ''' <summary>
    ''' On Error GoTo catches every failure in this handler and ends it quietly at Catchx. If
    ''' Rows.Find returns Nothing for an unknown code, row("都道府県") throws, and the prefecture and
    ''' address boxes are left unchanged.
    ''' </summary>
    Private Sub MixedControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mask105.Leave

         '郵便番号が入ったら住所を完成する
         On Error GoTo Catchx

         Dim Data As String
         Dim row As DataRow
         
1:        Select Case sender.tabindex

             Case 105
                 ' The fill-in runs only when the first address line is still empty, so an address
                 ' the user typed is never overwritten. It also needs the mask text to be exactly
                 ' 8 characters long, so a partly typed code is never looked up.
                 If TextBox107.TextLength = 0 And Mask105.TextLength = 8 Then '住所１の入力が無い状態
                     '郵便番号を利用して住所を自動入力
                     Dim key As String = Mask105.Value
                     ' Rows.Find searches by the table's primary key, so the postal-code table
                     ' needs a primary key whose values match Mask105.Value.
                     row = Me.dsMail.郵便番号テーブル.Rows.Find(key)
                     ' Each column is checked for DBNull separately, so a row with only one of the
                     ' two values still fills that one field.
                     If IsDBNull(row("都道府県")) = False Then
                         Data = row("都道府県")
                         ComboBox106.Text = Data
                     End If
                     If IsDBNull(row("住所")) = False Then
                         Data = row("住所")
                         TextBox107.Text = Data
                     End If
                 End If


         End Select
         ' Exit Sub stops the normal path from running into the error label.
         Exit Sub
Catchx:

    End Sub

    ''' <summary>
    ''' Resets DispFlag entries 0 to 6, seven in all. DispFlag must have at least seven elements, or
    ''' the loop raises an index error that nothing here catches.
    ''' </summary>
    Private Sub ClearDispFlag()
1:        For i As Integer = 0 To 6
             DispFlag(i) = 0
         Next
    End Sub

    ''' <summary>
    ''' Pressing Enter moves focus forward in the first panel instead of being taken as input.
    ''' Setting e.Handled stops the text box or combo box from also processing the carriage return.
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox101.KeyPress, _
                                                                                                                          TextBox102.KeyPress, _
                                                                                                                          TextBox103.KeyPress, _
                                                                                                                          ComboBox104.KeyPress, _
                                                                                                                          TextBox107.KeyPress, _
                                                                                                                          TextBox108.KeyPress, _
                                                                                                                          TextBox109.KeyPress, _
                                                                                                                          ComboBox106.KeyPress
1:        If e.KeyChar = vbCr Then
             e.Handled = True

             Dim i As Integer = sender.tabindex

             Select Case i
                 Case 109
                     ' TabIndex 109, the last field, sends focus back to TextBox101, so Enter
                     ' cycles through the first panel.
                     TextBox101.Focus()
                 Case Else
                     ' The arguments move forward, stop only at tab stops, include nested controls
                     ' and wrap at the end of the tab order.
                     Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
             End Select

         End If

    End Sub

    ''' <summary>
    ''' This gives the second panel's inputs the same Enter-to-advance behaviour.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox202.KeyPress, _
                                                                                                                          TextBox203.KeyPress, _
                                                                                                                          TextBox204.KeyPress, _
                                                                                                                          TextBox205.KeyPress, _
                                                                                                                          TextBox210.KeyPress, _
                                                                                                                          TextBox211.KeyPress, _
                                                                                                                          ComboBox201.KeyPress, _
                                                                                                                          ComboBox311.KeyPress, _
                                                                                                                          Number214.KeyPress
1:        If e.KeyChar = vbCr Then
             e.Handled = True

             Dim i As Integer = sender.tabindex

             Select Case i
                 ' TabIndex 354 is where the loop wraps back to ComboBox201. Any other listed
                 ' control moves on in tab order.
                 Case 354
                     ComboBox201.Focus()
                 Case Else
                     Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
             End Select

         End If

    End Sub

End Class
