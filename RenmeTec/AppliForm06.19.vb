' Click handlers that open and close pop-up pickers beside input fields, plus three other actions.
' Each picker button owns one slot of DispFlag, numbered 0 to 26. When its slot is 0, a click
' moves a ListBox or MonthCalendar3301 onto its anchor field, gives it a TabIndex unique to that
' button, brings it to the front, hides the sibling lists of its group, calls ClearDispFlag and
' then sets the slot to 1; a click while the slot is 1 hides the picker. Several buttons share one
' list and differ only by anchor and TabIndex. The other handlers add or remove an optional fourth
' checkbox item, redisplay site figures, and load or clear the picture in PictureBox4001.
Partial Public Class AppliForm06
    Inherits Form

    ''' <summary>
    ''' One handler serves the sixteen buttons Button2301 to Button2316. It branches on the clicking
    ''' button's own TabIndex, so each button's TabIndex must equal its case value, 2301 to 2316. A
    ''' button with any other TabIndex matches no case, and the click does nothing.
    ''' </summary>
    Private Sub ButtonClick2(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2301.Click, Button2302.Click, Button2303.Click, Button2304.Click, Button2305.Click, Button2306.Click, Button2307.Click, Button2308.Click, Button2309.Click, Button2310.Click, Button2311.Click, Button2312.Click, Button2313.Click, Button2314.Click, Button2315.Click, Button2316.Click
        ' sender is typed Object, so .tabindex is resolved by late binding at run time, and CInt
        ' converts the result to the Integer that the cases compare. A sender without that
        ' property raises an error here.
        Select Case CInt(sender.tabindex)
            Case 2301
                ' Slot 0 belongs to this button only. A 0 means the list is to be opened; a 1
                ' means this click closes it.
                If (DispFlag(0) = 0) Then
                    ' Left and Top are copied unchanged from the anchor, so in this group the list
                    ' covers the field. The 3000-group lists open below their field instead.
                    ListBox2201.Left = Edit2001.Left
                    ListBox2201.Top = Edit2001.Top
                    ' ListBox2201 is always tagged 2201. The shared ListBox2211 gets 2211 to 2219,
                    ' depending on which button opened it.
                    ListBox2201.TabIndex = 2201
                    ' The list is placed over other controls, so BringToFront keeps the anchor and
                    ' its neighbours from drawing on top of it.
                    ListBox2201.BringToFront()
                    ListBox2201.Visible = True
                    ' Only the other lists of this group are hidden. The 3000-group lists and
                    ' MonthCalendar3301 keep their current visibility.
                    ListBox2211.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ' ClearDispFlag runs before the slot is set, so the 1 written next is the
                    ' value left in place, and the next click on this button takes the Else
                    ' branch.
                    ClearDispFlag()
                    DispFlag(0) = 1
                Else
                    ' Closing hides only this list and then calls ClearDispFlag, as the open
                    ' branch does.
                    ListBox2201.Visible = False
                    ClearDispFlag()
                End If
            Case 2302
                If (DispFlag(1) = 0) Then
                    ' ListBox2211 is shared by nine buttons: 2302 to 2306 and 2311 to 2314. Each
                    ' moves it onto its own combo box, so opening it from another button moves the
                    ' one visible list rather than showing a second one.
                    ListBox2211.Left = ComboBox2007.Left
                    ListBox2211.Top = ComboBox2007.Top
                    ListBox2211.TabIndex = 2211
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(1) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2303
                If (DispFlag(2) = 0) Then
                    ListBox2211.Left = ComboBox2019.Left
                    ListBox2211.Top = ComboBox2019.Top
                    ' This is the same list as the previous case, tagged 2212 instead of 2211.
                    ' Apart from its position, the tag is the only thing that tells the two uses
                    ' apart.
                    ListBox2211.TabIndex = 2212
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(2) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2304
                If (DispFlag(3) = 0) Then
                    ListBox2211.Left = ComboBox2032.Left
                    ListBox2211.Top = ComboBox2032.Top
                    ListBox2211.TabIndex = 2213
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(3) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2305
                If (DispFlag(4) = 0) Then
                    ListBox2211.Left = ComboBox2045.Left
                    ListBox2211.Top = ComboBox2045.Top
                    ListBox2211.TabIndex = 2214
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
            Case 2306
                If (DispFlag(5) = 0) Then
                    ListBox2211.Left = ComboBox2058.Left
                    ListBox2211.Top = ComboBox2058.Top
                    ListBox2211.TabIndex = 2215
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
            Case 2307
                If (DispFlag(6) = 0) Then
                    ' ListBox2231 is shared by the buttons 2307 to 2310. It is anchored on text
                    ' boxes and tagged 2231 to 2234 in that order.
                    ListBox2231.Left = TextBox2087.Left
                    ListBox2231.Top = TextBox2087.Top
                    ListBox2231.TabIndex = 2231
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(6) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If
            Case 2308
                If (DispFlag(7) = 0) Then
                    ListBox2231.Left = TextBox2095.Left
                    ListBox2231.Top = TextBox2095.Top
                    ListBox2231.TabIndex = 2232
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(7) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If
            Case 2309
                If (DispFlag(8) = 0) Then
                    ListBox2231.Left = TextBox2103.Left
                    ListBox2231.Top = TextBox2103.Top
                    ListBox2231.TabIndex = 2233
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(8) = 1
                Else
                    ListBox2231.Visible = False
                    ClearDispFlag()
                End If
            Case 2310
                If (DispFlag(9) = 0) Then
                    ListBox2231.Left = TextBox2111.Left
                    ListBox2231.Top = TextBox2111.Top
                    ListBox2231.TabIndex = 2234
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
            Case 2311
                If (DispFlag(10) = 0) Then
                    ' The shared ListBox2211 again. Its numbering resumes at 2216, after the 2215
                    ' given by case 2306, and runs to 2219 at case 2314.
                    ListBox2211.Left = ComboBox2119.Left
                    ListBox2211.Top = ComboBox2119.Top
                    ListBox2211.TabIndex = 2216
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(10) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2312
                If (DispFlag(11) = 0) Then
                    ListBox2211.Left = ComboBox2132.Left
                    ListBox2211.Top = ComboBox2132.Top
                    ListBox2211.TabIndex = 2217
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(11) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2313
                If (DispFlag(12) = 0) Then
                    ListBox2211.Left = ComboBox2145.Left
                    ListBox2211.Top = ComboBox2145.Top
                    ListBox2211.TabIndex = 2218
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ClearDispFlag()
                    DispFlag(12) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2314
                If (DispFlag(13) = 0) Then
                    ListBox2211.Left = ComboBox2158.Left
                    ListBox2211.Top = ComboBox2158.Top
                    ListBox2211.TabIndex = 2219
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
            Case 2315
                If (DispFlag(14) = 0) Then
                    ' ListBox2241 opens on TextBox2171, the same field that case 2316 overwrites.
                    ListBox2241.Left = TextBox2171.Left
                    ListBox2241.Top = TextBox2171.Top
                    ListBox2241.TabIndex = 2241
                    ListBox2241.BringToFront()
                    ListBox2241.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2231.Visible = False
                    ClearDispFlag()
                    DispFlag(14) = 1
                Else
                    ListBox2241.Visible = False
                    ClearDispFlag()
                End If
            Case 2316
                ' With OK and Cancel buttons, MsgBox also returns Cancel when the dialog is closed
                ' with Esc or its close box. Only an explicit OK reaches the Else branch.
                Dim ans = MsgBox("未定に設定します。", vbOKCancel + vbExclamation, "未定")
                If ans = MsgBoxResult.Cancel Then
                    Exit Sub
                Else
                    ' TextBox2171 receives the same fixed text that the dialog uses as its title,
                    ' and the seven fields after it are emptied. DispFlag and any open list are
                    ' left untouched.
                    TextBox2171.Text = "未定"
                    ComboBox2172.Text = ""
                    TextBox2173.Text = ""
                    TextBox2174.Text = ""
                    Mask2175.Text = ""
                    ComboBox2176.Text = ""
                    TextBox2177.Text = ""
                    TextBox2178.Text = ""
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The 3000 group works like the 2300 buttons, but each button has its own handler and its own
    ''' DispFlag slot, 15 to 26.
    ''' </summary>
    Private Sub Button3001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3001.Click
        If (DispFlag(15) = 0) Then
            ListBox3201.Left = ComboBox3001.Left
            ' Top adds the anchor's Height, so the list opens just below the field. For example,
            ' an anchor at Top 40 with Height 20 puts the list's top edge at 60.
            ListBox3201.Top = ComboBox3001.Top + ComboBox3001.Height
            ' ListBox3201 is tagged 3201 here, and 3202 by Button3002, which moves the same list
            ' to ComboBox3003.
            ListBox3201.TabIndex = 3201
            ListBox3201.BringToFront()
            ListBox3201.Visible = True
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(15) = 1
        Else
            ' Closing hides only ListBox3201; the other lists keep their visibility.
            ListBox3201.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3002.Click
        If (DispFlag(16) = 0) Then
            ListBox3201.Left = ComboBox3003.Left
            ListBox3201.Top = ComboBox3003.Top + ComboBox3003.Height
            ListBox3201.TabIndex = 3202
            ListBox3201.BringToFront()
            ListBox3201.Visible = True
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(16) = 1
        Else
            ListBox3201.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3004.Click
        ' No picker state is touched; the two display routines run in this order on every click.
        DispSiteAreaCapacity()
        DispSiteAreaRatio()
    End Sub

    ''' <summary>
    ''' VB names are case-insensitive and Handles does the wiring, so the lower-case method name
    ''' changes nothing.
    ''' </summary>
    Private Sub button3005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3005.Click
        If (DispFlag(17) = 0) Then
            ListBox3203.Left = ComboBox3082.Left
            ListBox3203.Top = ComboBox3082.Top + ComboBox3082.Height
            ' ListBox3203 is opened only by this button and is always tagged 3203.
            ListBox3203.TabIndex = 3203
            ListBox3203.BringToFront()
            ListBox3203.Visible = True
            ListBox3201.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(17) = 1
        Else
            ListBox3203.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3006.Click
        If (DispFlag(18) = 0) Then
            ' ListBox3204 is opened only by Button3006, under TextBox3088, and is always tagged
            ' 3204.
            ListBox3204.Left = TextBox3088.Left
            ListBox3204.Top = TextBox3088.Top + TextBox3088.Height
            ListBox3204.TabIndex = 3204
            ListBox3204.BringToFront()
            ListBox3204.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(18) = 1
        Else
            ListBox3204.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3010.Click
        If (DispFlag(19) = 0) Then
            ' ListBox3205 is shared by Button3010, Button3012 and Button3014. They tag it 3205,
            ' 3206 and 3207 and place it under TextBox3100, TextBox3105 and TextBox3110
            ' respectively.
            ListBox3205.Left = TextBox3100.Left
            ListBox3205.Top = TextBox3100.Top + TextBox3100.Height
            ListBox3205.TabIndex = 3205
            ListBox3205.BringToFront()
            ListBox3205.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ClearDispFlag()
            DispFlag(19) = 1
        Else
            ListBox3205.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3012.Click
        If (DispFlag(20) = 0) Then
            ListBox3205.Left = TextBox3105.Left
            ListBox3205.Top = TextBox3105.Top + TextBox3105.Height
            ' This is the same list as Button3010's, so opening it here moves it from under
            ' TextBox3100 if it is still showing there.
            ListBox3205.TabIndex = 3206
            ListBox3205.BringToFront()
            ListBox3205.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ClearDispFlag()
            DispFlag(20) = 1
        Else
            ListBox3205.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3014.Click
        If (DispFlag(21) = 0) Then
            ListBox3205.Left = TextBox3110.Left
            ListBox3205.Top = TextBox3110.Top + TextBox3110.Height
            ListBox3205.TabIndex = 3207
            ListBox3205.BringToFront()
            ListBox3205.Visible = True
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ClearDispFlag()
            DispFlag(21) = 1
        Else
            ListBox3205.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3007.Click
        If (DispFlag(22) = 0) Then
            ' The calendar is one control shared by five buttons: 3007, 3008, 3009, 3011 and 3013.
            ' This one sets its TabIndex first, to 3389; the others set 3392, 3396, 3401 or 3406.
            ' Apart from position, the tag is what distinguishes the uses.
            MonthCalendar3301.TabIndex = 3389
            MonthCalendar3301.Left = TextBox3090.Left
            MonthCalendar3301.Top = TextBox3090.Top + TextBox3090.Height
            MonthCalendar3301.BringToFront()
            MonthCalendar3301.Visible = True
            ' Opening the calendar hides all four lists of the 3000 group, whereas the list
            ' handlers leave the calendar's visibility unchanged.
            ListBox3201.Visible = False
            ListBox3203.Visible = False
            ListBox3204.Visible = False
            ListBox3205.Visible = False
            ClearDispFlag()
            DispFlag(22) = 1
        Else
            MonthCalendar3301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3008.Click

        If (DispFlag(23) = 0) Then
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
            DispFlag(23) = 1
        Else
            MonthCalendar3301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3009.Click

        If (DispFlag(24) = 0) Then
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
            DispFlag(24) = 1
        Else
            MonthCalendar3301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3011.Click

        If (DispFlag(25) = 0) Then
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
            DispFlag(25) = 1
        Else
            MonthCalendar3301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3013.Click
        If (DispFlag(26) = 0) Then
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
            DispFlag(26) = 1
        Else
            MonthCalendar3301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button3003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3003.Click
        ' Fire4Flag holds whether the fourth item exists: 0 prompts for a title and adds the item,
        ' 1 removes it. Any other value matches neither case, and the click does nothing.
        Select Case Fire4Flag
            Case 0
                Dim str As String
                str = InputBox("追加する項目のタイトルを入力して下さい。(半角で１２文字以内、倍角で６文字以内)", "第４項目追加")
                ' InputBox returns an empty string both for Cancel and for an empty entry, so
                ' either case leaves the form unchanged.
                If str = "" Then Exit Sub
                ' The title is measured in Shift_JIS bytes. Characters are dropped from the end
                ' until it fits in twelve bytes, so twelve half-width or six full-width remain.
                Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
                ' For example, three half-width letters followed by five full-width characters
                ' count 3 + 10 = 13 bytes. One pass drops the last full-width character, leaving
                ' 11 bytes, and the loop stops.
                Do While sjis.GetByteCount(str) > 12
                    str = Microsoft.VisualBasic.Left(str, Len(str) - 1)
                Loop
                Fire4Flag = 1
                ' Assigning the number to Text converts it to its string form, so the label
                ' mirrors the flag as 1 or 0.
                Label3000fire4.Text = Fire4Flag
                Label3000fire4name.Text = str
                ' The title goes to both the label and the checkbox. The button caption then
                ' changes, and the next click takes the Case 1 path.
                CheckBox3014.Text = str
                CheckBox3014.Visible = True
                Button3003.Text = "第４項目削除"
            Case 1
                Fire4Flag = 0
                Label3000fire4.Text = Fire4Flag
                Label3000fire4name.Text = ""
                ' Removal hides CheckBox3014 but keeps its Text and checked state. A later add
                ' overwrites the Text only.
                CheckBox3014.Visible = False
                Button3003.Text = "第４項目追加"
        End Select
    End Sub

    Private Sub Button4001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4001.Click
        ' Any error shows a message and restores the directory. If Image.FromFile rejects the
        ' chosen file, for example one picked under the all-files filter, Label4001 and
        ' PictureBox4001 keep their previous contents.
        On Error GoTo Err_Button4001_Click
        Dim TPath As String
        ' The title set here is reused as the caption of the error message below.
        OpenFileDialog1.Title = "付近見取図ファイル指定"
        OpenFileDialog1.Filter = "全てのイメージファイル(*.bmp,*.gif,*.jpg,*.jpeg,*.png,*.ico,*.emf,*.wmf)|*.bmp;*.gif;*.jpg;*.jpeg;*.png;*.ico;*.emf;*.wmf|すべてのファイル (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        ' Len of the path is used as a Boolean: any nonzero length counts as True, so only an
        ' empty FileName skips loading.
        If Len(OpenFileDialog1.FileName) Then
            TPath = OpenFileDialog1.FileName
            ' Image.FromFile keeps the file open until the image is disposed. It is disposed
            ' when replaced here or by the clear button below.
            Dim NewImage As Image = Image.FromFile(TPath)
            ' The old image is disposed only after the new one has loaded, so the picture box
            ' never holds a disposed image while still showing it.
            If PictureBox4001.Image IsNot Nothing Then PictureBox4001.Image.Dispose()
            PictureBox4001.Image = NewImage
            Label4001.Text = TPath
            ' The file dialog can change the process's current directory, so the directory is set
            ' back to CurrentDir; the error path does the same.
            ChDir(CurrentDir)
        End If
        ' This Exit Sub keeps the success path from falling into the error block.
        Exit Sub
Err_Button4001_Click:
        ' The error text is shown under the dialog's title before the directory is restored.
        MsgBox(Err.Description, vbExclamation, OpenFileDialog1.Title)
        ChDir(CurrentDir)
    End Sub

    Private Sub Button4003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4003.Click
        On Error GoTo Err_Button4003_Click
        ' The label is cleared first, so it ends empty even when the next line fails.
        Label4001.Text = ""
        ' With no picture loaded, Image is Nothing and Dispose raises an error. On Error then
        ' jumps to the empty label, and the handler returns without a message, with Image already
        ' Nothing.
        PictureBox4001.Image.Dispose()
        PictureBox4001.Image = Nothing
        Exit Sub
Err_Button4003_Click:
    End Sub

End Class
