' Handles the clicks of one part of the form's buttons. Most of them open and close pop-up pickers
' (list boxes and a month calendar) next to the input fields they serve. One sets a field group to
' a fixed value, and one adds or removes an optional fourth checkbox item. The pickers are toggled
' through the shared DispFlag array: each button owns one index, shows its picker when that entry
' is 0 and hides it otherwise, and calls ClearDispFlag before setting its own entry to 1. Several
' buttons share one list box or the calendar, moving it onto their own field and giving it a
' distinct TabIndex that records which field it was last opened for.
Option Strict Off
Option Explicit On

Imports System.Security.Cryptography
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Input

Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves sixteen buttons and branches on the clicked button's TabIndex, so each
    ''' button's TabIndex must be set to its own number from 2301 to 2316; a button with any other
    ''' value falls through the Select Case and does nothing. Buttons 2301 to 2315 toggle a picker
    ''' list, each reading and writing its own DispFlag entry from 3 to 17, while button 2316 fills
    ''' a field group with a fixed value.
    ''' </summary>
    Private Sub ButtonClick2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2301.Click, Button2302.Click, Button2303.Click, Button2304.Click, Button2305.Click, Button2306.Click, Button2307.Click, Button2308.Click, Button2309.Click, Button2310.Click, Button2311.Click, Button2312.Click, Button2313.Click, Button2314.Click, Button2315.Click, Button2316.Click
        ' The TabIndex is read late-bound through Object, which compiles only because Option
        ' Strict is Off; VB resolves member names without regard to case, so "tabindex" finds
        ' TabIndex.
        Dim Index As Integer = sender.tabindex

        Select Case Index
            Case 2301
                ' Flag 0 means this button's list is not open, so the list is placed and shown; a
                ' second click on the same button finds the flag at 1 and takes the Else branch to
                ' hide it.
                If DispFlag(3) = 0 Then
                    ' In this group the list is placed at the target field's top-left corner, so
                    ' it covers the field rather than dropping below it as the lists of the 3000
                    ' and 4000 buttons do.
                    ListBox2201.Left = Edit2001.Left
                    ListBox2201.Top = Edit2001.Top
                    ' TabIndex 2201 marks the list as opened for Edit2001, the only target this
                    ' list has.
                    ListBox2201.TabIndex = 2201
                    ListBox2201.BringToFront()
                    ListBox2201.Visible = True
                    ' Only one of the four lists of this group is visible at a time: the other
                    ' three are hidden whenever one is shown.
                    ListBox2211.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ' ClearDispFlag runs before this button's own entry is set, so whatever that
                    ' call does to the flags, this entry ends at 1 and the next click on the same
                    ' button closes the list.
                    ClearDispFlag()
                    DispFlag(3) = 1
                Else
                    ListBox2201.Visible = False
                    ClearDispFlag()
                End If

            Case 2302
                If DispFlag(4) = 0 Then
                    ' ListBox2211 is shared by nine buttons (2302 to 2306 and 2311 to 2314). Each
                    ' one moves it onto its own combo box and gives it a TabIndex from 2211 to
                    ' 2219 in button order, so the list's TabIndex tells which combo box it was
                    ' last opened for.
                    ListBox2211.Left = ComboBox2007.Left
                    ListBox2211.Top = ComboBox2007.Top
                    ListBox2211.TabIndex = 2211
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(4) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If

            Case 2303
                If DispFlag(5) = 0 Then
                    ' The same shared list moves onto ComboBox2019, and its TabIndex becomes 2212,
                    ' one higher than for ComboBox2007.
                    ListBox2211.Left = ComboBox2019.Left
                    ListBox2211.Top = ComboBox2019.Top
                    ListBox2211.TabIndex = 2212
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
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
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(8) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If

            Case 2307
                If DispFlag(9) = 0 Then
                    ' ListBox2231 is shared by buttons 2307 to 2310, which open it over
                    ' TextBox2087, 2095, 2103 and 2111 with TabIndex 2231 to 2234 respectively.
                    ListBox2231.Left = TextBox2087.Left
                    ListBox2231.Top = TextBox2087.Top
                    ListBox2231.TabIndex = 2231
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(9) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If

            Case 2308
                If DispFlag(10) = 0 Then
                    ListBox2231.Left = TextBox2095.Left
                    ListBox2231.Top = TextBox2095.Top
                    ListBox2231.TabIndex = 2232
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(10) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If

            Case 2309
                If DispFlag(11) = 0 Then
                    ListBox2231.Left = TextBox2103.Left
                    ListBox2231.Top = TextBox2103.Top
                    ListBox2231.TabIndex = 2233
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(11) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If

            Case 2310
                If DispFlag(12) = 0 Then
                    ListBox2231.Left = TextBox2111.Left
                    ListBox2231.Top = TextBox2111.Top
                    ListBox2231.TabIndex = 2234
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(12) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If

            Case 2311
                If DispFlag(13) = 0 Then
                    ' Numbering for the shared ListBox2211 resumes here at 2216 after the 2307 to
                    ' 2310 block, so the nine combo boxes still get nine distinct values.
                    ListBox2211.Left = ComboBox2119.Left
                    ListBox2211.Top = ComboBox2119.Top
                    ListBox2211.TabIndex = 2216
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(13) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If

            Case 2312
                If DispFlag(14) = 0 Then
                    ListBox2211.Left = ComboBox2132.Left
                    ListBox2211.Top = ComboBox2132.Top
                    ListBox2211.TabIndex = 2217
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(14) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If

            Case 2313
                If DispFlag(15) = 0 Then
                    ListBox2211.Left = ComboBox2145.Left
                    ListBox2211.Top = ComboBox2145.Top
                    ListBox2211.TabIndex = 2218
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(15) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If

            Case 2314
                If DispFlag(16) = 0 Then
                    ListBox2211.Left = ComboBox2158.Left
                    ListBox2211.Top = ComboBox2158.Top
                    ListBox2211.TabIndex = 2219
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(16) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If

            Case 2315
                If DispFlag(17) = 0 Then
                    ' ListBox2241 has a single target, TextBox2171, which is the same field that
                    ' button 2316 overwrites below.
                    ListBox2241.Left = TextBox2171.Left
                    ListBox2241.Top = TextBox2171.Top
                    ListBox2241.TabIndex = 2241
                    ListBox2241.BringToFront()
                    ListBox2241.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2231.Visible = False
                    ClearDispFlag()
                    DispFlag(17) = 1
                Else
                    ListBox2241.Visible = False
                    ClearDispFlag()
                End If

            Case 2316
                ' Asks for OK/Cancel confirmation before overwriting anything; MsgBox returns the
                ' pressed button, which is compared with vbCancel.
                Dim hantei As Integer = MsgBox("未定に設定します。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "未定")
                If hantei = vbCancel Then
                    Return
                End If
                ' TextBox2171 gets the fixed text 未定, and the seven fields after it, ComboBox2172
                ' through TextBox2178 including the masked Mask2175, are blanked. This case
                ' changes neither DispFlag nor any list's visibility.
                TextBox2171.Text = "未定"
                ComboBox2172.Text = ""
                TextBox2173.Text = ""
                TextBox2174.Text = ""
                Mask2175.Text = ""
                ComboBox2176.Text = ""
                TextBox2177.Text = ""
                TextBox2178.Text = ""
        End Select

    End Sub

    ''' <summary>
    ''' From here on, each button has its own handler but keeps the same toggle pattern, with its
    ''' own DispFlag entry from 18 to 30.
    ''' </summary>
    Private Sub Button3001_Click(sender As Object, e As EventArgs) Handles Button3001.Click
        If DispFlag(18) = 0 Then
            ListBox3201.Left = ComboBox3001.Left
            ' Lists in this group drop below their target, with Top set to the field's Top plus
            ' its Height. For example, a combo box at Top 100 with Height 20 puts the list at Top
            ' 120 with the same Left.
            ListBox3201.Top = ComboBox3001.Top + ComboBox3001.Height
            ' ListBox3201 is shared by buttons 3001 and 3002, and TabIndex 3201 for ComboBox3001
            ' or 3202 for ComboBox3003 records which combo box it was opened for.
            ListBox3201.TabIndex = 3201
            ListBox3201.BringToFront()
            ListBox3201.Visible = True
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(18) = 1
        Else
            ListBox3201.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3002_Click(sender As Object, e As EventArgs) Handles Button3002.Click
        If DispFlag(19) = 0 Then
            ListBox3201.Left = ComboBox3003.Left
            ListBox3201.Top = ComboBox3003.Top + ComboBox3003.Height
            ListBox3201.TabIndex = 3202
            ListBox3201.BringToFront()
            ListBox3201.Visible = True
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(19) = 1
        Else
            ListBox3201.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3004_Click(sender As Object, e As EventArgs) Handles Button3004.Click
        ' Runs the site-area capacity display and then the ratio display on every click, and
        ' touches no DispFlag entry and no picker.
        DispSiteAreaCapacity()
        DispSiteAreaRatio()
    End Sub

    Private Sub button3005_Click(sender As Object, e As EventArgs) Handles Button3005.Click
        If DispFlag(20) = 0 Then
            ' ListBox3203 has a single target, ComboBox3082, and uses flag 20.
            ListBox3203.Left = ComboBox3082.Left
            ListBox3203.Top = ComboBox3082.Top + ComboBox3082.Height
            ListBox3203.TabIndex = 3203
            ListBox3203.BringToFront()
            ListBox3203.Visible = True
            ListBox3201.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(20) = 1
        Else
            ListBox3203.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3006_Click(sender As Object, e As EventArgs) Handles Button3006.Click
        If DispFlag(21) = 0 Then
            ' ListBox3204 has a single target, TextBox3088, and uses flag 21.
            ListBox3204.Left = TextBox3088.Left
            ListBox3204.Top = TextBox3088.Top + TextBox3088.Height
            ListBox3204.TabIndex = 3204
            ListBox3204.BringToFront()
            ListBox3204.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(21) = 1
        Else
            ListBox3204.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3010_Click(sender As Object, e As EventArgs) Handles Button3010.Click
        If DispFlag(22) = 0 Then
            ' ListBox3205 is shared by buttons 3010, 3012 and 3014, which open it under
            ' TextBox3100, 3105 and 3110 with TabIndex 3205, 3206 and 3207 and flags 22 to 24.
            ListBox3205.Left = TextBox3100.Left
            ListBox3205.Top = TextBox3100.Top + TextBox3100.Height
            ListBox3205.TabIndex = 3205
            ListBox3205.BringToFront()
            ListBox3205.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ClearDispFlag()
            DispFlag(22) = 1
        Else
            ListBox3205.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3012_Click(sender As Object, e As EventArgs) Handles Button3012.Click
        If DispFlag(23) = 0 Then
            ListBox3205.Left = TextBox3105.Left
            ListBox3205.Top = TextBox3105.Top + TextBox3105.Height
            ListBox3205.TabIndex = 3206
            ListBox3205.BringToFront()
            ListBox3205.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ClearDispFlag()
            DispFlag(23) = 1
        Else
            ListBox3205.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3014_Click(sender As Object, e As EventArgs) Handles Button3014.Click
        If DispFlag(24) = 0 Then
            ListBox3205.Left = TextBox3110.Left
            ListBox3205.Top = TextBox3110.Top + TextBox3110.Height
            ListBox3205.TabIndex = 3207
            ListBox3205.BringToFront()
            ListBox3205.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ClearDispFlag()
            DispFlag(24) = 1
        Else
            ListBox3205.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3007_Click(sender As Object, e As EventArgs) Handles Button3007.Click
        If DispFlag(25) = 0 Then
            ' MonthCalendar3301 is shared by buttons 3007, 3008, 3009, 3011 and 3013, using flags
            ' 25 to 29. Its TabIndex is the target text box's number plus 299: 3090 gives 3389,
            ' 3093 gives 3392, 3097 gives 3396, 3102 gives 3401 and 3107 gives 3406.
            MonthCalendar3301.TabIndex = 3389
            MonthCalendar3301.Left = TextBox3090.Left
            MonthCalendar3301.Top = TextBox3090.Top + TextBox3090.Height
            MonthCalendar3301.BringToFront()
            MonthCalendar3301.Visible = True
            ' Showing the calendar hides all four lists of this group so that only one picker is
            ' up.
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(25) = 1
        Else
            MonthCalendar3301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3008_Click(sender As Object, e As EventArgs) Handles Button3008.Click
        If DispFlag(26) = 0 Then
            MonthCalendar3301.TabIndex = 3392
            MonthCalendar3301.Left = TextBox3093.Left
            MonthCalendar3301.Top = TextBox3093.Top + TextBox3093.Height
            MonthCalendar3301.BringToFront()
            MonthCalendar3301.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(26) = 1
        Else
            MonthCalendar3301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3009_Click(sender As Object, e As EventArgs) Handles Button3009.Click
        If DispFlag(27) = 0 Then
            MonthCalendar3301.TabIndex = 3396
            MonthCalendar3301.Left = TextBox3097.Left
            MonthCalendar3301.Top = TextBox3097.Top + TextBox3097.Height
            MonthCalendar3301.BringToFront()
            MonthCalendar3301.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(27) = 1
        Else
            MonthCalendar3301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3011_Click(sender As Object, e As EventArgs) Handles Button3011.Click
        If DispFlag(28) = 0 Then
            MonthCalendar3301.TabIndex = 3401
            MonthCalendar3301.Left = TextBox3102.Left
            MonthCalendar3301.Top = TextBox3102.Top + TextBox3102.Height
            MonthCalendar3301.BringToFront()
            MonthCalendar3301.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(28) = 1
        Else
            MonthCalendar3301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3013_Click(sender As Object, e As EventArgs) Handles Button3013.Click
        If DispFlag(29) = 0 Then
            MonthCalendar3301.TabIndex = 3406
            MonthCalendar3301.Left = TextBox3107.Left
            MonthCalendar3301.Top = TextBox3107.Top + TextBox3107.Height
            MonthCalendar3301.BringToFront()
            MonthCalendar3301.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(29) = 1
        Else
            MonthCalendar3301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3003_Click(sender As Object, e As EventArgs) Handles Button3003.Click
        ' Fire4Flag toggles between 0 (no fourth item) and 1 (fourth item present), and any other
        ' value makes the click do nothing. The button caption is switched in step, so the button
        ' always offers the opposite action next.
        Select Case (Fire4Flag)
            Case 0
                ' The prompt asks for the fourth item's title, limited to 12 half-width or 6
                ' full-width characters.
                Dim ins As String = InputBox("追加する項目のタイトルを入力して下さい。(半角で１２文字以内、倍角で６文字以内)", "第４項目追加")
                ' InputBox returns an empty string for both an empty entry and Cancel, so either
                ' one leaves the flag, labels and captions unchanged.
                If ins = "" Then Return
                ' The limit is counted in Shift_JIS bytes, so it is 12 half-width or 6 full-width
                ' characters. For example, "ABCDEFGHIJKLMN" becomes "ABCDEFGHIJKL", and a
                ' 4-character full-width title is kept whole.
                Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
                ' Each pass drops one character from the end until the title fits. For example,
                ' "AB" followed by five full-width characters is 2 + 10 = 12 bytes and stays,
                ' while a sixth full-width character makes 14 bytes and is removed.
                Do While sjis.GetByteCount(ins) > 12
                    ins = Microsoft.VisualBasic.Left(ins, Len(ins) - 1)
                Loop
                Fire4Flag = 1
                ' With Option Strict Off the integer is converted to the text "1" for the label,
                ' so the current flag value is shown on the form.
                Label3000fire4.Text = Fire4Flag
                Label3000fire4name.Text = ins
                ' The trimmed title goes both to the name label and to CheckBox3014, which becomes
                ' visible as the fourth checkbox.
                CheckBox3014.Text = ins
                CheckBox3014.Visible = True
                Button3003.Text = "第４項目削除"
            Case 1
                ' Removal resets the flag to 0, clears the name label and only hides CheckBox3014,
                ' which keeps its previous Text and checked state.
                Fire4Flag = 0
                Label3000fire4.Text = Fire4Flag
                Label3000fire4name.Text = ""
                CheckBox3014.Visible = False
                Button3003.Text = "第４項目追加"
        End Select
    End Sub

    Private Sub Button4001_Click(sender As Object, e As EventArgs) Handles Button4001.Click
        If DispFlag(30) = 0 Then
            ' ListBox4101 opens under ComboBox4020 using flag 30, and hides the other lists of
            ' this page, ListBox4102, 4103 and 4105.
            ListBox4101.Left = ComboBox4020.Left
            ListBox4101.Top = ComboBox4020.Top + ComboBox4020.Height
            ListBox4101.TabIndex = 4101
            ListBox4101.BringToFront()
            ListBox4101.Visible = True
            ListBox4102.Visible = False
            ListBox4103.Visible = False
            ListBox4105.Visible = False
            ClearDispFlag()
            DispFlag(30) = 1
        Else
            ListBox4101.Visible = False
            ClearDispFlag()
        End If
    End Sub

End Class
