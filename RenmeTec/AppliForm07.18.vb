' Click handlers in this part of AppliForm07 open and close pop-up pickers next to the input
' fields they serve: the list boxes ListBox2201, 2211, 2231, 2241, 1301 and 1305, and
' MonthCalendar2. Each toggle button owns one slot of the DispFlag array, slots 3 to 32 here. A 0
' in its slot makes a click show the picker, and any other value makes it hide the picker. When a
' handler shows a picker, it first hides the other pickers of its own group, then calls
' ClearDispFlag, and only after that writes 1 into its own slot. One more button, 2316, asks for
' confirmation, then writes 未定 into TextBox2155 and blanks the fields after it.
Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

#Region "ButtonClick"

    ''' <summary>
    ''' Sixteen buttons share this handler. It tells them apart by the sender's TabIndex rather than
    ''' by the sender object, so each button's TabIndex must equal the number in its name (2301 to
    ''' 2316). Otherwise its click matches no Case and does nothing. This handler never hides
    ''' ListBox1301, ListBox1305 or MonthCalendar2, so a picker opened by Button301 to Button315 can
    ''' stay visible beside one opened here.
    ''' </summary>
    Private Sub ButtonClick2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button2301.Click, Button2302.Click, Button2303.Click, Button2304.Click, _
        Button2305.Click, Button2306.Click, Button2307.Click, Button2308.Click, _
        Button2309.Click, Button2310.Click, Button2311.Click, Button2312.Click, _
        Button2313.Click, Button2314.Click, Button2315.Click, Button2316.Click

        ' sender is typed Object, so tabindex is reached by late binding and converted with CInt.
        ' The Cases are not in numeric order (2311 to 2314 come before 2307 to 2310), which is
        ' harmless because each value appears once.
        Select Case CInt(sender.tabindex) '-----------2101～2900：フォームのﾎﾞﾀﾝ

            Case 2301
                ' Worked case: with nothing open, DispFlag(3) is 0, so the first click shows
                ' ListBox2201 and leaves DispFlag(3) at 1. A second click finds 1 and takes the
                ' Else branch. The test reads only the flag, not ListBox2201.Visible. If the box
                ' is hidden some other way while the flag stays 1, the next click merely hides it
                ' again, and a further click is needed to show it.
                If DispFlag(3) = 0 Then
                    ' ListBox2201 is laid over Edit2001 at the same Left and Top, so it covers the
                    ' field instead of dropping below it as the Button301 to Button315 pickers do.
                    ListBox2201.Left = Edit2001.Left
                    ListBox2201.Top = Edit2001.Top
                    ' TabIndex 2201 records which field this list box was opened for. It is set
                    ' before the box becomes visible.
                    ListBox2201.TabIndex = 2201
                    ListBox2201.BringToFront()
                    ListBox2201.Visible = True

                    '他は非表示
                    ListBox2211.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ' DispFlag(3) is written after ClearDispFlag. Whatever ClearDispFlag does to
                    ' the array, slot 3 therefore ends up 1 for the next click's test.
                    ClearDispFlag()
                    DispFlag(3) = 1
                Else
                    ' On the closing path only ListBox2201 is hidden, and ClearDispFlag runs
                    ' without any slot being set afterwards.
                    ListBox2201.Visible = False
                    ClearDispFlag()
                End If
            Case 2302
                ' ListBox2211 is one list box shared by nine buttons (2302 to 2306 and 2311 to
                ' 2314), each with its own slot, DispFlag(4) to DispFlag(12). Example: while the
                ' box is open over ComboBox2007 with slot 4 set, a click on Button2303 finds
                ' DispFlag(5) at 0. The box is then moved over ComboBox2019 and re-tagged instead
                ' of being closed.
                If DispFlag(4) = 0 Then
                    ListBox2211.Left = ComboBox2007.Left
                    ListBox2211.Top = ComboBox2007.Top
                    ' The TabIndex written here runs from 2211 for ComboBox2007 to 2219 for
                    ' ComboBox2110, one value per anchoring combo box. It therefore distinguishes
                    ' which field the shared list box currently serves.
                    ListBox2211.TabIndex = 2211
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(4) = 1
                Else
                    ' Hiding acts on the shared ListBox2211, wherever it was last moved.
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2303
                If DispFlag(5) = 0 Then
                    ListBox2211.Left = ComboBox2019.Left
                    ListBox2211.Top = ComboBox2019.Top
                    ' 2212 marks the box as opened over ComboBox2019.
                    ListBox2211.TabIndex = 2212
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(5) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2304
                If DispFlag(6) = 0 Then
                    ListBox2211.Left = ComboBox2032.Left
                    ListBox2211.Top = ComboBox2032.Top
                    ListBox2211.TabIndex = 2213
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(6) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2305
                If DispFlag(7) = 0 Then
                    ListBox2211.Left = ComboBox2045.Left
                    ListBox2211.Top = ComboBox2045.Top
                    ListBox2211.TabIndex = 2214
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(7) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2306
                If DispFlag(8) = 0 Then
                    ListBox2211.Left = ComboBox2058.Left
                    ListBox2211.Top = ComboBox2058.Top
                    ListBox2211.TabIndex = 2215
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(8) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            ' Button2311 continues the ListBox2211 group after Button2306, taking slot 9 and
            ' TabIndex 2216 where Button2306 used slot 8 and 2215.
            Case 2311
                If DispFlag(9) = 0 Then
                    ListBox2211.Left = ComboBox2071.Left
                    ListBox2211.Top = ComboBox2071.Top
                    ListBox2211.TabIndex = 2216
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(9) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2312
                If DispFlag(10) = 0 Then
                    ListBox2211.Left = ComboBox2084.Left
                    ListBox2211.Top = ComboBox2084.Top
                    ListBox2211.TabIndex = 2217
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(10) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2313
                If DispFlag(11) = 0 Then
                    ListBox2211.Left = ComboBox2097.Left
                    ListBox2211.Top = ComboBox2097.Top
                    ListBox2211.TabIndex = 2218
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(11) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2314
                If DispFlag(12) = 0 Then
                    ' ComboBox2110 is the last anchor of the shared ListBox2211, using slot 12 and
                    ' TabIndex 2219.
                    ListBox2211.Left = ComboBox2110.Left
                    ListBox2211.Top = ComboBox2110.Top
                    ListBox2211.TabIndex = 2219
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(12) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If

            ' ListBox2231 is shared by buttons 2307 to 2310. They anchor it over TextBox2123,
            ' 2131, 2139 and 2147, with slots 13 to 16 and TabIndex 2231 to 2234.
            Case 2307
                If DispFlag(13) = 0 Then
                    ListBox2231.Left = TextBox2123.Left
                    ListBox2231.Top = TextBox2123.Top
                    ' As with ListBox2211, only the position and this TabIndex differ between the
                    ' four ListBox2231 buttons.
                    ListBox2231.TabIndex = 2231
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(13) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If
            Case 2308
                If DispFlag(14) = 0 Then
                    ListBox2231.Left = TextBox2131.Left
                    ListBox2231.Top = TextBox2131.Top
                    ListBox2231.TabIndex = 2232
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(14) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If
            Case 2309
                If DispFlag(15) = 0 Then
                    ListBox2231.Left = TextBox2139.Left
                    ListBox2231.Top = TextBox2139.Top
                    ListBox2231.TabIndex = 2233
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(15) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If
            Case 2310
                If DispFlag(16) = 0 Then
                    ListBox2231.Left = TextBox2147.Left
                    ListBox2231.Top = TextBox2147.Top
                    ListBox2231.TabIndex = 2234
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(16) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If


            ' ListBox2241 has a single button, 2315, using slot 17. It opens over TextBox2155, the
            ' same field that the 2316 case overwrites.
            Case 2315
                If DispFlag(17) = 0 Then
                    ListBox2241.Left = TextBox2155.Left
                    ListBox2241.Top = TextBox2155.Top
                    ListBox2241.TabIndex = 2241
                    ListBox2241.BringToFront()
                    ListBox2241.Visible = True

                    '他は非表示
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2231.Visible = False
                    ClearDispFlag()
                    DispFlag(17) = 1
                Else
                    ListBox2241.Visible = False
                    ClearDispFlag()
                End If

            ' This case does not touch DispFlag or any list box, so a picker left open stays open
            ' with its flag still set.
            Case 2316
                Dim ret As Integer
                ' The OkCancel dialog's result is compared only with MsgBoxResult.Cancel, so any
                ' other result goes on to overwrite the fields.
                ret = MsgBox("未定に設定します。", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "未定")

                If ret = MsgBoxResult.Cancel Then
                    ' Exit Select leaves without changing any field, and since nothing follows End
                    ' Select the handler ends.
                    Exit Select
                End If
                ' TextBox2155 receives the fixed text 未定, and the seven controls from ComboBox2156
                ' to TextBox2162, including the masked field Mask2159, are emptied.
                TextBox2155.Text = "未定"
                ComboBox2156.Text = ""
                TextBox2157.Text = ""
                TextBox2158.Text = ""
                Mask2159.Text = ""
                ComboBox2160.Text = ""
                TextBox2161.Text = ""
                TextBox2162.Text = ""
        End Select

    End Sub
    ''' <summary>
    ''' Button301 to Button315 each have their own handler instead of the shared Select Case, using
    ''' slots DispFlag(18) to DispFlag(32). Each toggles ListBox1301, ListBox1305 or MonthCalendar2
    ''' and hides only the other two of these. The 22xx list boxes are left untouched.
    ''' </summary>
    Private Sub Button301_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button301.Click
        If DispFlag(18) = 0 Then
            ' リストボックスの表示 
            Me.ListBox1301.Left = Me.ComboBox301.Left
            ' Unlike the 2300-series pickers, this one drops below the combo box: Top is the
            ' combo's Top plus its Height. Example: with ComboBox301 at Top 100 and Height 20,
            ' ListBox1301 starts at 120, directly under the combo's bottom edge.
            Me.ListBox1301.Top = Me.ComboBox301.Top + Me.ComboBox301.Height
            ' TabIndex 1301 here and 1302 in Button302_Click tell which combo box the shared
            ' ListBox1301 was opened for.
            Me.ListBox1301.TabIndex = 1301
            Me.ListBox1301.BringToFront()
            Me.ListBox1301.Visible = True

            '他は非表示
            Me.ListBox1305.Visible = False
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
            ' Slot 18 is set last, after ClearDispFlag, so the next click on Button301 finds it at
            ' 1 and closes the list.
            DispFlag(18) = 1
        Else
            Me.ListBox1301.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    ''' <summary>
    ''' This is the same toggle as Button301_Click, but over ComboBox303 with slot 19. While
    ''' ListBox1301 is open from Button301, this click finds slot 19 at 0 and moves the box rather
    ''' than closing it.
    ''' </summary>
    Private Sub Button302_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button302.Click
        If DispFlag(19) = 0 Then
            ' リストボックスの表示 
            Me.ListBox1301.Left = Me.ComboBox303.Left
            Me.ListBox1301.Top = Me.ComboBox303.Top + Me.ComboBox303.Height
            Me.ListBox1301.TabIndex = 1302
            Me.ListBox1301.BringToFront()
            Me.ListBox1301.Visible = True

            '他は非表示
            Me.ListBox1305.Visible = False
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(19) = 1
        Else
            Me.ListBox1301.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' ListBox1305 is shared by Button303 to Button307 (slots 20 to 24). Each tags it with TabIndex
    ''' 1000 plus the number of the text box it sits under, for example 1319 for TextBox319.
    ''' </summary>
    Private Sub Button303_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button303.Click
        If DispFlag(20) = 0 Then
            ' リストボックスの表示 
            Me.ListBox1305.Left = Me.TextBox319.Left
            Me.ListBox1305.Top = Me.TextBox319.Top + Me.TextBox319.Height
            Me.ListBox1305.TabIndex = 1319
            Me.ListBox1305.BringToFront()
            Me.ListBox1305.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(20) = 1
        Else
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' This handler anchors ListBox1305 under TextBox326 and tags it 1326, using slot 21.
    ''' </summary>
    Private Sub Button304_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button304.Click
        If DispFlag(21) = 0 Then
            ' リストボックスの表示 
            Me.ListBox1305.Left = Me.TextBox326.Left
            Me.ListBox1305.Top = Me.TextBox326.Top + Me.TextBox326.Height
            Me.ListBox1305.TabIndex = 1326
            Me.ListBox1305.BringToFront()
            Me.ListBox1305.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(21) = 1
        Else
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' This handler anchors ListBox1305 under TextBox327 with tag 1327 and slot 22.
    ''' </summary>
    Private Sub Button305_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button305.Click
        If DispFlag(22) = 0 Then
            ' リストボックスの表示 
            Me.ListBox1305.Left = Me.TextBox327.Left
            Me.ListBox1305.Top = Me.TextBox327.Top + Me.TextBox327.Height
            Me.ListBox1305.TabIndex = 1327
            Me.ListBox1305.BringToFront()
            Me.ListBox1305.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(22) = 1
        Else
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' This handler anchors ListBox1305 under TextBox340 with tag 1340 and slot 23.
    ''' </summary>
    Private Sub Button306_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button306.Click
        If DispFlag(23) = 0 Then
            ' リストボックスの表示 
            Me.ListBox1305.Left = Me.TextBox340.Left
            Me.ListBox1305.Top = Me.TextBox340.Top + Me.TextBox340.Height
            Me.ListBox1305.TabIndex = 1340
            Me.ListBox1305.BringToFront()
            Me.ListBox1305.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(23) = 1
        Else
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' Button307 is the last ListBox1305 button: slot 24, tag 1341, placed under TextBox341.
    ''' </summary>
    Private Sub Button307_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button307.Click
        If DispFlag(24) = 0 Then
            ' リストボックスの表示 
            Me.ListBox1305.Left = Me.TextBox341.Left
            Me.ListBox1305.Top = Me.TextBox341.Top + Me.TextBox341.Height
            Me.ListBox1305.TabIndex = 1341
            Me.ListBox1305.BringToFront()
            Me.ListBox1305.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(24) = 1
        Else
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' MonthCalendar2 is shared by Button308 to Button315 (slots 25 to 32). It is tagged 7301 to
    ''' 7308 in button order, one value per date field from TextBox309 to TextBox345.
    ''' </summary>
    Private Sub Button308_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button308.Click
        If DispFlag(25) = 0 Then
            ' カレンダーの表示 
            Me.MonthCalendar2.Left = Me.TextBox309.Left
            ' The calendar is placed just below TextBox309, following the same Top plus Height
            ' rule as the list boxes in this group.
            Me.MonthCalendar2.Top = Me.TextBox309.Top + Me.TextBox309.Height
            Me.MonthCalendar2.TabIndex = 7301
            Me.MonthCalendar2.BringToFront()
            Me.MonthCalendar2.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(25) = 1
        Else
            ' Closing hides only the calendar and clears the flags without setting any slot.
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' This handler anchors the calendar under TextBox313 with tag 7302 and slot 26. If the
    ''' calendar is already open for another field, it moves here instead of closing.
    ''' </summary>
    Private Sub Button309_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button309.Click
        If DispFlag(26) = 0 Then
            ' カレンダーの表示 
            Me.MonthCalendar2.Left = Me.TextBox313.Left
            Me.MonthCalendar2.Top = Me.TextBox313.Top + Me.TextBox313.Height
            Me.MonthCalendar2.TabIndex = 7302
            Me.MonthCalendar2.BringToFront()
            Me.MonthCalendar2.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(26) = 1
        Else
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' This handler anchors the calendar under TextBox316 with tag 7303 and slot 27.
    ''' </summary>
    Private Sub Button310_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button310.Click
        If DispFlag(27) = 0 Then
            ' カレンダーの表示 
            Me.MonthCalendar2.Left = Me.TextBox316.Left
            Me.MonthCalendar2.Top = Me.TextBox316.Top + Me.TextBox316.Height
            Me.MonthCalendar2.TabIndex = 7303
            Me.MonthCalendar2.BringToFront()
            Me.MonthCalendar2.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(27) = 1
        Else
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' This handler anchors the calendar under TextBox320 with tag 7304 and slot 28.
    ''' </summary>
    Private Sub Button311_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button311.Click
        If DispFlag(28) = 0 Then
            ' カレンダーの表示 
            Me.MonthCalendar2.Left = Me.TextBox320.Left
            Me.MonthCalendar2.Top = Me.TextBox320.Top + Me.TextBox320.Height
            Me.MonthCalendar2.TabIndex = 7304
            Me.MonthCalendar2.BringToFront()
            Me.MonthCalendar2.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(28) = 1
        Else
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' This handler anchors the calendar under TextBox332 with tag 7305 and slot 29.
    ''' </summary>
    Private Sub Button312_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button312.Click
        If DispFlag(29) = 0 Then
            ' カレンダーの表示 
            Me.MonthCalendar2.Left = Me.TextBox332.Left
            Me.MonthCalendar2.Top = Me.TextBox332.Top + Me.TextBox332.Height
            Me.MonthCalendar2.TabIndex = 7305
            Me.MonthCalendar2.BringToFront()
            Me.MonthCalendar2.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(29) = 1
        Else
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' This handler anchors the calendar under TextBox335 with tag 7306 and slot 30.
    ''' </summary>
    Private Sub Button313_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button313.Click
        If DispFlag(30) = 0 Then
            ' カレンダーの表示 
            Me.MonthCalendar2.Left = Me.TextBox335.Left
            Me.MonthCalendar2.Top = Me.TextBox335.Top + Me.TextBox335.Height
            Me.MonthCalendar2.TabIndex = 7306
            Me.MonthCalendar2.BringToFront()
            Me.MonthCalendar2.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(30) = 1
        Else
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' This handler anchors the calendar under TextBox342 with tag 7307 and slot 31.
    ''' </summary>
    Private Sub Button314_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button314.Click
        If DispFlag(31) = 0 Then
            ' カレンダーの表示 
            Me.MonthCalendar2.Left = Me.TextBox342.Left
            Me.MonthCalendar2.Top = Me.TextBox342.Top + Me.TextBox342.Height
            Me.MonthCalendar2.TabIndex = 7307
            Me.MonthCalendar2.BringToFront()
            Me.MonthCalendar2.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(31) = 1
        Else
            Me.MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' Button315 is the last calendar button: slot 32, tag 7308, anchored below TextBox345. Slot 32
    ''' is the highest DispFlag index used in this part of the form.
    ''' </summary>
    Private Sub Button315_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button315.Click
        If DispFlag(32) = 0 Then
            ' カレンダーの表示 
            Me.MonthCalendar2.Left = Me.TextBox345.Left
            Me.MonthCalendar2.Top = Me.TextBox345.Top + Me.TextBox345.Height
            Me.MonthCalendar2.TabIndex = 7308
            Me.MonthCalendar2.BringToFront()
            Me.MonthCalendar2.Visible = True

            '他は非表示
            Me.ListBox1301.Visible = False
            Me.ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(32) = 1
        Else
            Me.MonthCalendar2.Visible = False
            ' The close path mirrors the other calendar handlers: hide, then clear, with no slot
            ' set.
            Call ClearDispFlag()
        End If
    End Sub

#End Region

End Class
