' Shows the list-box and month-calendar popups of a data-entry form and writes picked calendar
' dates back into text boxes. Each opener button checks its own DispFlag slot: if the slot is 0 it
' moves the popup onto or just under its field, hides the other popups and sets the slot to 1; if
' the slot is already 1 it closes the popup. Each opener overwrites the popup's TabIndex to record
' which field it serves, and the date handler picks its target text boxes from that value. One
' more button clears a group of fields after a confirmation prompt.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

#Region "コントロール定義"
#End Region

    ''' <summary>
    ''' One handler serves sixteen buttons. It sends each click by the sender's TabIndex, not by the
    ''' control reference, so each button's TabIndex has to equal one of the case values below. A
    ''' button whose TabIndex matches no case is ignored.
    ''' </summary>
    Private Sub ButtonClick2(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2301.Click, Button2302.Click, Button2303.Click, Button2304.Click, Button2305.Click, Button2306.Click, Button2307.Click, Button2308.Click, Button2309.Click, Button2310.Click, Button2311.Click, Button2312.Click, Button2313.Click, Button2314.Click, Button2315.Click, Button2316.Click

        Dim index As Integer
        Dim s As Integer

        ' sender is typed as Object, so this is a late-bound property read. That only compiles
        ' because Option Strict is Off, and a sender without a TabIndex member fails at run time.
        index = sender.tabindex

        ' The cases are not in numeric order, and the DispFlag slots run from 3 to 17 in listed
        ' order. So 2311 to 2314 use slots 9 to 12, and 2307 to 2310 use slots 13 to 16.
        Select Case index


            ' The same pattern repeats in every opener case. If this button's slot is 0, the popup
            ' is placed exactly over its field (same Left and Top, so it covers the field instead
            ' of dropping below it), brought to the front and shown, and the other three list
            ' boxes are hidden. If the slot is 1, the popup is closed.
            Case 2301
                If DispFlag(3) = 0 Then
                    ListBox2201.Left = Edit2001.Left
                    ListBox2201.Top = Edit2001.Top
                    ListBox2201.TabIndex = 2201
                    ListBox2201.BringToFront()
                    ListBox2201.Visible = True
                    ListBox2211.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    ' ClearDispFlag runs before this button's slot is set, so the one flag set on
                    ' the next line survives it.
                    Call ClearDispFlag()
                    DispFlag(3) = 1
                Else
                    ' A second click on the same button finds its slot at 1 and comes here.
                    ' Clicking a different button that shares this list box finds its own slot at
                    ' 0 and moves the popup instead of closing it.
                    ListBox2201.Visible = False
                    Call ClearDispFlag()
                End If


            ' ListBox2211 is shared by nine buttons (2302 to 2306 and 2311 to 2314). They differ
            ' only in the combo box used as the anchor, the TabIndex tag (2211 to 2219) and the
            ' DispFlag slot (4 to 12). For example, 2303 gets tag 2212 and slot 5.
            Case 2302
                If DispFlag(4) = 0 Then
                    ListBox2211.Left = ComboBox2007.Left
                    ListBox2211.Top = ComboBox2007.Top
                    ListBox2211.TabIndex = 2211
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                    DispFlag(4) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If


            ' This case has the same shape as 2302 but anchors on ComboBox2019 with tag 2212.
            ' While the list is open over ComboBox2007, a click here finds slot 5 at 0, so the
            ' list moves here.
            Case 2303
                If DispFlag(5) = 0 Then
                    ListBox2211.Left = ComboBox2019.Left
                    ListBox2211.Top = ComboBox2019.Top
                    ListBox2211.TabIndex = 2212
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                    DispFlag(5) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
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
                    Call ClearDispFlag()
                    DispFlag(6) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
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
                    Call ClearDispFlag()
                    DispFlag(7) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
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
                    Call ClearDispFlag()
                    DispFlag(8) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If


            ' The case value is 2311, but it uses DispFlag(9) and tag 2216 because the slots
            ' follow listed order, not button number.
            Case 2311
                If DispFlag(9) = 0 Then
                    ListBox2211.Left = ComboBox2071.Left
                    ListBox2211.Top = ComboBox2071.Top
                    ListBox2211.TabIndex = 2216
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                    DispFlag(9) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If


            Case 2312
                If DispFlag(10) = 0 Then
                    ListBox2211.Left = ComboBox2084.Left
                    ListBox2211.Top = ComboBox2084.Top
                    ListBox2211.TabIndex = 2217
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                    DispFlag(10) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If


            Case 2313
                If DispFlag(11) = 0 Then
                    ListBox2211.Left = ComboBox2097.Left
                    ListBox2211.Top = ComboBox2097.Top
                    ListBox2211.TabIndex = 2218
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                    DispFlag(11) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If


            Case 2314
                If DispFlag(12) = 0 Then
                    ListBox2211.Left = ComboBox2110.Left
                    ListBox2211.Top = ComboBox2110.Top
                    ListBox2211.TabIndex = 2219
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2231.Visible = False
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                    DispFlag(12) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If


            ' ListBox2231 is shared by buttons 2307 to 2310. It anchors on TextBox2123, 2131, 2139
            ' or 2147, with tags 2231 to 2234 and slots 13 to 16.
            Case 2307
                If DispFlag(13) = 0 Then
                    ListBox2231.Left = TextBox2123.Left
                    ListBox2231.Top = TextBox2123.Top
                    ListBox2231.TabIndex = 2231
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                    DispFlag(13) = 1
                Else
                    ListBox2231.Visible = False
                    Call ClearDispFlag()
                End If


            Case 2308
                If DispFlag(14) = 0 Then
                    ListBox2231.Left = TextBox2131.Left
                    ListBox2231.Top = TextBox2131.Top
                    ListBox2231.TabIndex = 2232
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                    DispFlag(14) = 1
                Else
                    ListBox2231.Visible = False
                    Call ClearDispFlag()
                End If


            Case 2309
                If DispFlag(15) = 0 Then
                    ListBox2231.Left = TextBox2139.Left
                    ListBox2231.Top = TextBox2139.Top
                    ListBox2231.TabIndex = 2233
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                    DispFlag(15) = 1
                Else
                    ListBox2231.Visible = False
                    Call ClearDispFlag()
                End If


            Case 2310
                If DispFlag(16) = 0 Then
                    ListBox2231.Left = TextBox2147.Left
                    ListBox2231.Top = TextBox2147.Top
                    ListBox2231.TabIndex = 2234
                    ListBox2231.BringToFront()
                    ListBox2231.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                    DispFlag(16) = 1
                Else
                    ListBox2231.Visible = False
                    Call ClearDispFlag()
                End If


            ' ListBox2241 has only this one opener. It sits over TextBox2155, the same box that
            ' case 2316 overwrites.
            Case 2315
                If DispFlag(17) = 0 Then
                    ListBox2241.Left = TextBox2155.Left
                    ListBox2241.Top = TextBox2155.Top
                    ListBox2241.TabIndex = 2241
                    ListBox2241.BringToFront()
                    ListBox2241.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2231.Visible = False
                    Call ClearDispFlag()
                    DispFlag(17) = 1
                Else
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                End If


            Case 2316
                ' MsgBox returns a MsgBoxResult, and Option Strict Off lets it go into an Integer.
                ' Cancel returns vbCancel and leaves every field untouched.
                s = MsgBox("未定に設定します。", MsgBoxStyle.OKCancel + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton1, "未定")
                If s = vbCancel Then
                    Exit Sub
                End If
                ' After OK, TextBox2155 gets the literal shown and the seven related fields from
                ' 2156 to 2162 are blanked. Unlike the opener cases, no popup is hidden and
                ' ClearDispFlag is not called here.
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
    ''' This uses the same toggle pattern as the shared handler, but it has its own handler and slot
    ''' 18. It also drops the popup just below the combo box (Top plus Height) instead of over it.
    ''' </summary>
    Private Sub Button301_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button301.Click

        If DispFlag(18) = 0 Then
            ListBox1301.Left = ComboBox301.Left
            ListBox1301.Top = ComboBox301.Top + ComboBox301.Height
            ' ListBox1301 is shared with ComboBox303, where it gets 1303 instead, so the TabIndex
            ' shows which combo box it was opened under.
            ListBox1301.TabIndex = 1301
            ListBox1301.BringToFront()
            ListBox1301.Visible = True
            ' ListBox1301, ListBox1305 and MonthCalendar2 make up a second group. Opening any one
            ' of them hides the other two.
            ListBox1305.Visible = False
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(18) = 1
        Else
            ListBox1301.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' This case uses slot 19 and the same ListBox1301 as Button301. While the list is open under
    ''' ComboBox301, a click here moves it under ComboBox303 rather than closing it.
    ''' </summary>
    Private Sub Button302_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button302.Click

        If DispFlag(19) = 0 Then
            ListBox1301.Left = ComboBox303.Left
            ListBox1301.Top = ComboBox303.Top + ComboBox303.Height
            ListBox1301.TabIndex = 1303
            ListBox1301.BringToFront()
            ListBox1301.Visible = True
            ListBox1305.Visible = False
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(19) = 1
        Else
            ListBox1301.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    ''' <summary>
    ''' ListBox1305 is shared by Button304 and Button305, with tags 1326 and 1327 and slots 20 and
    ''' 21.
    ''' </summary>
    Private Sub Button304_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button304.Click

        If DispFlag(20) = 0 Then
            ListBox1305.Left = TextBox322.Left
            ListBox1305.Top = TextBox322.Top + TextBox322.Height
            ListBox1305.TabIndex = 1326
            ListBox1305.BringToFront()
            ListBox1305.Visible = True
            ListBox1301.Visible = False
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(20) = 1
        Else
            ListBox1305.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    Private Sub Button305_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button305.Click

        If DispFlag(21) = 0 Then
            ListBox1305.Left = TextBox323.Left
            ListBox1305.Top = TextBox323.Top + TextBox323.Height
            ListBox1305.TabIndex = 1327
            ListBox1305.BringToFront()
            ListBox1305.Visible = True
            ListBox1301.Visible = False
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(21) = 1
        Else
            ListBox1305.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    ''' <summary>
    ''' MonthCalendar2 is shared by five buttons: 308, 309, 310, 312 and 313. They use slots 22 to
    ''' 26 and tags 7301, 7302, 7303, 7305 and 7306.
    ''' </summary>
    Private Sub Button308_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button308.Click

        If DispFlag(22) = 0 Then
            MonthCalendar2.Left = TextBox309.Left
            MonthCalendar2.Top = TextBox309.Top + TextBox309.Height
            ' MixedControls_DateSelected reads this tag to choose its case. With 7301, the picked
            ' date goes to TextBox309 to TextBox311, the fields under this button's popup.
            MonthCalendar2.TabIndex = 7301
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1301.Visible = False
            ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(22) = 1
        Else
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    Private Sub Button309_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button309.Click

        If DispFlag(23) = 0 Then
            MonthCalendar2.Left = TextBox313.Left
            MonthCalendar2.Top = TextBox313.Top + TextBox313.Height
            ' This tag sends the selected date to TextBox313 through TextBox315.
            MonthCalendar2.TabIndex = 7302
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1301.Visible = False
            ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(23) = 1
        Else
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    Private Sub Button310_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button310.Click

        If DispFlag(24) = 0 Then
            MonthCalendar2.Left = TextBox316.Left
            MonthCalendar2.Top = TextBox316.Top + TextBox316.Height
            MonthCalendar2.TabIndex = 7303
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1301.Visible = False
            ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(24) = 1
        Else
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    Private Sub Button312_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button312.Click

        If DispFlag(25) = 0 Then
            MonthCalendar2.Left = TextBox328.Left
            MonthCalendar2.Top = TextBox328.Top + TextBox328.Height
            MonthCalendar2.TabIndex = 7305
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1301.Visible = False
            ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(25) = 1
        Else
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    Private Sub Button313_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button313.Click

        If DispFlag(26) = 0 Then
            MonthCalendar2.Left = TextBox331.Left
            MonthCalendar2.Top = TextBox331.Top + TextBox331.Height
            MonthCalendar2.TabIndex = 7306
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1301.Visible = False
            ListBox1305.Visible = False
            Call ClearDispFlag()
            DispFlag(26) = 1
        Else
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    ''' <summary>
    ''' The date comes from e.Start, the first day of the selected range. The target fields come
    ''' from the sender calendar's current TabIndex, which the opener buttons set, so one
    ''' MonthCalendar2 can fill five separate date groups.
    ''' </summary>
    Private Sub MixedControls_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected, MonthCalendar2.DateSelected
        Dim index As Integer
        Dim yy, mm, dd As Integer


        yy = e.Start.Year
        mm = e.Start.Month
        dd = e.Start.Day

        ' The property read is late-bound, like in ButtonClick2. A tag that matches no case (7304
        ' has none) writes nothing and leaves the calendar open.
        index = sender.tabindex

        Select Case index


            ' MonthCalendar1 is never tagged anywhere in this handler's class code shown here. So
            ' the 7101 case only fires if that calendar's TabIndex already holds 7101.
            Case 7101
                ' The year field gets Year minus 1988, and Option Strict Off turns the Integer
                ' into text. For example, a Year of 2000 writes "12", and a Year of 1988 or
                ' earlier gives "0" or a negative number. Month and day are written unpadded, so
                ' the 4th month shows as "4".
                TextBox102.Text = yy - 1988
                TextBox103.Text = mm
                TextBox104.Text = dd
                MonthCalendar1.Visible = False
                Call ClearDispFlag()


            ' Each tagged case fills its year, month and day boxes, then hides the calendar and
            ' calls ClearDispFlag. The next opener click then finds its slot at 0 and opens again
            ' instead of toggling closed.
            Case 7301
                TextBox309.Text = yy - 1988
                TextBox310.Text = mm
                TextBox311.Text = dd
                MonthCalendar2.Visible = False
                Call ClearDispFlag()


            Case 7302
                TextBox313.Text = yy - 1988
                TextBox314.Text = mm
                TextBox315.Text = dd
                MonthCalendar2.Visible = False
                Call ClearDispFlag()


            Case 7303
                TextBox316.Text = yy - 1988
                TextBox317.Text = mm
                TextBox318.Text = dd
                MonthCalendar2.Visible = False
                Call ClearDispFlag()


            Case 7305
                TextBox328.Text = yy - 1988
                TextBox329.Text = mm
                TextBox330.Text = dd
                MonthCalendar2.Visible = False
                Call ClearDispFlag()


            ' This is the last tag (7306), set by Button313. It writes into TextBox331 through
            ' TextBox333.
            Case 7306
                TextBox331.Text = yy - 1988
                TextBox332.Text = mm
                TextBox333.Text = dd
                MonthCalendar2.Visible = False
                Call ClearDispFlag()

        End Select

    End Sub

End Class
