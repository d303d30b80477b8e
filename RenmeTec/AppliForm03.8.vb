' Wires the picker buttons, popup list boxes and month calendars of a two-panel form so that a
' chosen list row or date is copied back into a group of fields. Every handler works out which
' control raised the event from its TabIndex. The button handler sets a popup's TabIndex to a code
' from 2201 to 2215, and the selection handlers use that code to decide which field group to fill.
' DispFlag holds one open marker per picker button and is reset through ClearDispFlag, so a second
' click on the same button closes its popup. Option Strict Off lets sender.tabindex bind late and
' lets numbers and row values go into Text without explicit conversion.
Option Strict Off
Option Explicit On

Partial Public Class AppliForm03
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared click handler for the fifteen picker buttons. Each case either opens or closes one
    ''' popup, or resets the field group it belongs to. A popup may be shared by several buttons, so
    ''' opening it also sets its TabIndex to a code that tells the later selection handler which
    ''' fields to fill.
    ''' </summary>
    Private Sub ButtonClick2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2301.Click, Button2302.Click, Button2303.Click, Button2304.Click, Button2305.Click, Button2306.Click, Button2307.Click, Button2308.Click, Button2309.Click, Button2310.Click, Button2311.Click, Button2312.Click, Button2313.Click, Button2314.Click, Button2315.Click

        ' The buttons' own TabIndex values, 2301 to 2315, are the case keys. If a button's
        ' TabIndex is changed in the designer, no case matches and the click does nothing.
        Dim btnNo As Integer = sender.tabindex
        Select Case btnNo
            Case 2301
                ' Toggle test. If DispFlag(2) is 0, the popup opens and the flag becomes 1. A
                ' second click on the same button finds 1, so the popup closes and the flags are
                ' reset. If a different button's popup is open, this flag is still 0, so the popup
                ' opens at once.
                If DispFlag(2) = 0 Then
                    ListBox2201.Left = Edit2001.Left
                    ListBox2201.Top = Edit2001.Top
                    ' MixedControls_SelectedIndexChanged and MixedControls_Click read this value
                    ' back through sender.tabindex to choose their case, so it must match the case
                    ' keys there.
                    ListBox2201.TabIndex = 2201
                    ' The popup is placed over the field it fills. BringToFront keeps it drawn
                    ' above the neighbouring fields.
                    ListBox2201.BringToFront()
                    ListBox2201.Visible = True
                    ' The other popups are hidden so that only one picker is visible at a time.
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ' ClearDispFlag must run before this button's flag is set. In the other order,
                    ' the new marker would be wiped straight away and the next click would reopen
                    ' the popup instead of closing it.
                    ClearDispFlag()
                    DispFlag(2) = 1
                Else
                    ListBox2201.Visible = False
                    ' Closing path. It hides only this popup, because the open branch has already
                    ' hidden the others.
                    ClearDispFlag()
                End If

            Case 2302
                If DispFlag(3) = 0 Then
                    ' ListBox2211 serves buttons 2302 to 2306. Each button moves it over its own
                    ' combo box and gives it a different TabIndex code.
                    ListBox2211.Left = ComboBox2007.Left
                    ListBox2211.Top = ComboBox2007.Top
                    ' Code 2202 makes the selection handler fill ComboBox2007 to TextBox2018 from
                    ' ShareTBL2.
                    ListBox2211.TabIndex = 2202
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(3) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2303
                If DispFlag(4) = 0 Then
                    ' Same list and data as the previous case, moved to the second group. Code
                    ' 2203 sends the chosen row to ComboBox2019 to TextBox2031.
                    ListBox2211.Left = ComboBox2019.Left
                    ListBox2211.Top = ComboBox2019.Top
                    ListBox2211.TabIndex = 2203
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(4) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2304
                If DispFlag(5) = 0 Then
                    ListBox2211.Left = ComboBox2032.Left
                    ListBox2211.Top = ComboBox2032.Top
                    ListBox2211.TabIndex = 2204
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(5) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2305
                If DispFlag(6) = 0 Then
                    ListBox2211.Left = ComboBox2045.Left
                    ListBox2211.Top = ComboBox2045.Top
                    ListBox2211.TabIndex = 2205
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(6) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2306
                If DispFlag(7) = 0 Then
                    ListBox2211.Left = ComboBox2058.Left
                    ListBox2211.Top = ComboBox2058.Top
                    ListBox2211.TabIndex = 2206
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(7) = 1
                Else
                    ListBox2211.Visible = False
                    ClearDispFlag()
                End If
            Case 2307
                If DispFlag(8) = 0 Then
                    ' ListBox2241 opens over TextBox2071. Code 2207 later fills TextBox2071 to
                    ' TextBox2078 from ShareTBL4.
                    ListBox2241.Left = TextBox2071.Left
                    ListBox2241.Top = TextBox2071.Top
                    ListBox2241.TabIndex = 2207
                    ListBox2241.BringToFront()
                    ListBox2241.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(8) = 1
                Else
                    ListBox2241.Visible = False
                    ClearDispFlag()
                End If
            Case 2308
                Dim result As Integer
                ' Style 1 + 48 shows OK and Cancel buttons with an exclamation icon, so the result
                ' is either OK or Cancel.
                result = MsgBox("未定に設定します。", 1 + 48, "未定")
                ' Cancel leaves every field as it was. No popup or DispFlag is touched in either
                ' outcome.
                If result = MsgBoxResult.Cancel Then
                    Return
                Else
                    ' Writes the fixed text into the name field and blanks the rest of the group
                    ' that case 2207 of the selection handler fills.
                    TextBox2071.Text = "未定"
                    ComboBox2072.Text = ""
                    TextBox2073.Text = ""
                    TextBox2074.Text = ""
                    Mask2075.Text = ""
                    ComboBox2076.Text = ""
                    TextBox2077.Text = ""
                    TextBox2078.Text = ""

                End If

            Case 2309
                If DispFlag(9) = 0 Then
                    ListBox2261.Left = ComboBox2079.Left
                    ' This list and the calendars are placed just below their field (Top + Height)
                    ' rather than over it, so the field stays visible.
                    ListBox2261.Top = ComboBox2079.Top + ComboBox2079.Height
                    ListBox2261.TabIndex = 2209
                    ListBox2261.BringToFront()
                    ListBox2261.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(9) = 1

                Else
                    ListBox2261.Visible = False
                    ClearDispFlag()
                End If

            Case 2310
                If DispFlag(10) = 0 Then
                    ' MonthCalendar2001 is shared by buttons 2310, 2311, 2312 and 2314. Each
                    ' button moves it under its own year text box.
                    MonthCalendar2001.Left = TextBox2085.Left
                    MonthCalendar2001.Top = TextBox2085.Top + TextBox2085.Height
                    ' Code 2210 is the case key in MixedControls_DateSelected that writes the date
                    ' into TextBox2085 to TextBox2087.
                    MonthCalendar2001.TabIndex = 2210
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    ClearDispFlag()
                    DispFlag(10) = 1
                Else
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                End If
            Case 2311
                If DispFlag(11) = 0 Then
                    ' Code 2211 routes the picked date to TextBox2088 to TextBox2090.
                    MonthCalendar2001.Left = TextBox2088.Left
                    MonthCalendar2001.Top = TextBox2088.Top + TextBox2088.Height
                    MonthCalendar2001.TabIndex = 2211
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    ClearDispFlag()
                    DispFlag(11) = 1
                Else
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                End If
            Case 2312
                If DispFlag(12) = 0 Then
                    ' Code 2212 routes the picked date to TextBox2092 to TextBox2094.
                    MonthCalendar2001.Left = TextBox2092.Left
                    MonthCalendar2001.Top = TextBox2092.Top + TextBox2092.Height
                    MonthCalendar2001.TabIndex = 2212
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    ClearDispFlag()
                    DispFlag(12) = 1
                Else
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                End If

            Case 2313
                If DispFlag(13) = 0 Then
                    ' ListBox2271 is shared by buttons 2313 and 2315. Codes 2213 and 2215 decide
                    ' whether its text goes to TextBox2095 or TextBox2100.
                    ListBox2271.Left = TextBox2095.Left
                    ListBox2271.Top = TextBox2095.Top + TextBox2095.Height
                    ListBox2271.TabIndex = 2213
                    ListBox2271.BringToFront()
                    ListBox2271.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(13) = 1
                Else
                    ListBox2271.Visible = False
                    ClearDispFlag()
                End If
            Case 2314
                If DispFlag(14) = 0 Then
                    ' Code 2214 routes the picked date to TextBox2097 to TextBox2099.
                    MonthCalendar2001.Left = TextBox2097.Left
                    MonthCalendar2001.Top = TextBox2097.Top + TextBox2097.Height
                    MonthCalendar2001.TabIndex = 2214
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    ClearDispFlag()
                    DispFlag(14) = 1
                Else
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                End If
            Case 2315
                If DispFlag(15) = 0 Then
                    ListBox2271.Left = TextBox2100.Left
                    ListBox2271.Top = TextBox2100.Top + TextBox2100.Height
                    ListBox2271.TabIndex = 2215
                    ListBox2271.BringToFront()
                    ListBox2271.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(15) = 1
                Else
                    ListBox2271.Visible = False
                    ClearDispFlag()
                End If
        End Select


    End Sub


    ''' <summary>
    ''' Writes the picked date into three text boxes: year, month and day. The target group is
    ''' chosen by the TabIndex code that the button handler gave the calendar. An unmatched code
    ''' writes nothing and leaves the calendar open.
    ''' </summary>
    Private Sub MixedControls_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1001.DateSelected, MonthCalendar2001.DateSelected
        Dim yr, mth, day, ctlNo As Integer
        ' Only the start of the selected range is used, so dragging across several days still
        ' records one date.
        yr = e.Start.Year
        mth = e.Start.Month
        day = e.Start.Day

        ' Code 1101 belongs to MonthCalendar1001. The codes 2210, 2211, 2212 and 2214 are the
        ' values set for MonthCalendar2001 in ButtonClick2.
        ctlNo = sender.tabindex
        Select Case ctlNo
            Case 1101
                ' The year is stored as an offset from 1988, so a date in 2019 gives 31. The
                ' Integer is turned into text implicitly under Option Strict Off.
                TextBox1002.Text = yr - 1988
                TextBox1003.Text = mth
                TextBox1004.Text = day
                MonthCalendar1001.Visible = False
                ' Resets the open markers, so the next click on a calendar button opens the
                ' calendar again instead of closing it.
                ClearDispFlag()
            Case 2210
                TextBox2085.Text = yr - 1988
                TextBox2086.Text = mth
                TextBox2087.Text = day
                MonthCalendar2001.Visible = False
                ClearDispFlag()
            Case 2211
                TextBox2088.Text = yr - 1988
                TextBox2089.Text = mth
                TextBox2090.Text = day
                MonthCalendar2001.Visible = False
                ClearDispFlag()
            Case 2212
                TextBox2092.Text = yr - 1988
                TextBox2093.Text = mth
                TextBox2094.Text = day
                MonthCalendar2001.Visible = False
                ClearDispFlag()
            Case 2214
                TextBox2097.Text = yr - 1988
                TextBox2098.Text = mth
                TextBox2099.Text = day
                MonthCalendar2001.Visible = False
                ClearDispFlag()
        End Select
    End Sub
    ''' <summary>
    ''' Fills a field group from the row picked in one of the popup lists. The case is chosen by the
    ''' TabIndex code the list was given when it opened. Each case fills its fields, hides the list,
    ''' and exits before the error label.
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.SelectedIndexChanged, ListBox2201.SelectedIndexChanged, ListBox2211.SelectedIndexChanged, ListBox2241.SelectedIndexChanged, ListBox2261.SelectedIndexChanged, ListBox2271.SelectedIndexChanged

        Dim ctlNo, rows As Integer
        ' Any runtime error, such as a row index out of range, jumps to On_Error. Resume Next then
        ' continues with the statement after the one that failed. An error inside a ReadCommonData
        ' helper skips that single field assignment, and the field keeps its old text.
        On Error GoTo On_Error
        '第５表　届け出をする人
        ctlNo = sender.tabindex
        Select Case ctlNo
            Case 1102
                rows = ListBox1101.SelectedIndex
                ' ShareTBL5 is read inline rather than through a helper. A database null becomes
                ' an empty string.
                If IsDBNull(dsShinsei.ShareTBL5(rows)("Name")) Then
                    TextBox1005.Text = ""
                Else
                    TextBox1005.Text = dsShinsei.ShareTBL5(rows)("Name")
                End If
                If IsDBNull(dsShinsei.ShareTBL5(rows)("Name2")) Then
                    TextBox1006.Text = ""
                Else
                    TextBox1006.Text = dsShinsei.ShareTBL5(rows)("Name2")
                End If
                ' This case hides only the list and leaves the DispFlag values as they are.
                ListBox1101.Visible = False
                Exit Sub

            Case 2201
                rows = ListBox2201.SelectedIndex
                ' The list's SelectedIndex is used directly as the row number in ShareTBL1. This
                ' assumes the list items are in the same order as the table rows.
                Edit2001.Text = ReadCommonData1(rows, "Name")
                TextBox2002.Text = ReadCommonData1(rows, "Kana")
                Mask2003.Text = ReadCommonData1(rows, "Mail")
                ComboBox2004.Text = ReadCommonData1(rows, "Address1")
                TextBox2005.Text = ReadCommonData1(rows, "Address2")
                TextBox2006.Text = ReadCommonData1(rows, "Tel")
                ListBox2201.Visible = False
                ClearDispFlag()
                Exit Sub

            Case 2202

                ' ListBox2211 is shared by five groups. The TabIndex that ButtonClick2 set, from
                ' 2202 to 2206, is what selected this case and therefore these target fields.
                rows = ListBox2211.SelectedIndex
                ' The first group takes twelve ShareTBL2 columns. Cases 2203 to 2206 also take the
                ' Books column.
                ComboBox2007.Text = ReadCommonData2(rows, "Qualification")
                ComboBox2008.Text = ReadCommonData2(rows, "RegistClass1")
                TextBox2009.Text = ReadCommonData2(rows, "RegistNum1")
                TextBox2010.Text = ReadCommonData2(rows, "Name")
                ComboBox2011.Text = ReadCommonData2(rows, "Office")
                ComboBox2012.Text = ReadCommonData2(rows, "RegistClass2")
                TextBox2013.Text = ReadCommonData2(rows, "RegistNum2")
                TextBox2014.Text = ReadCommonData2(rows, "OfficeName")
                Mask2015.Text = ReadCommonData2(rows, "Mail")
                ComboBox2016.Text = ReadCommonData2(rows, "Address1")
                TextBox2017.Text = ReadCommonData2(rows, "Address2")
                TextBox2018.Text = ReadCommonData2(rows, "Tel")
                ListBox2211.Visible = False
                ClearDispFlag()
                Exit Sub
            Case 2203
                rows = ListBox2211.SelectedIndex
                ComboBox2019.Text = ReadCommonData2(rows, "Qualification")
                ComboBox2020.Text = ReadCommonData2(rows, "RegistClass1")
                TextBox2021.Text = ReadCommonData2(rows, "RegistNum1")
                TextBox2022.Text = ReadCommonData2(rows, "Name")
                ComboBox2023.Text = ReadCommonData2(rows, "Office")
                ComboBox2024.Text = ReadCommonData2(rows, "RegistClass2")
                TextBox2025.Text = ReadCommonData2(rows, "RegistNum2")
                TextBox2026.Text = ReadCommonData2(rows, "OfficeName")
                Mask2027.Text = ReadCommonData2(rows, "Mail")
                ComboBox2028.Text = ReadCommonData2(rows, "Address1")
                TextBox2029.Text = ReadCommonData2(rows, "Address2")
                TextBox2030.Text = ReadCommonData2(rows, "Tel")
                TextBox2031.Text = ReadCommonData2(rows, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()
                Exit Sub
            Case 2204
                rows = ListBox2211.SelectedIndex
                ComboBox2032.Text = ReadCommonData2(rows, "Qualification")
                ComboBox2033.Text = ReadCommonData2(rows, "RegistClass1")
                TextBox2034.Text = ReadCommonData2(rows, "RegistNum1")
                TextBox2035.Text = ReadCommonData2(rows, "Name")
                ComboBox2036.Text = ReadCommonData2(rows, "Office")
                ComboBox2037.Text = ReadCommonData2(rows, "RegistClass2")
                TextBox2038.Text = ReadCommonData2(rows, "RegistNum2")
                TextBox2039.Text = ReadCommonData2(rows, "OfficeName")
                Mask2040.Text = ReadCommonData2(rows, "Mail")
                ComboBox2041.Text = ReadCommonData2(rows, "Address1")
                TextBox2042.Text = ReadCommonData2(rows, "Address2")
                TextBox2043.Text = ReadCommonData2(rows, "Tel")
                TextBox2044.Text = ReadCommonData2(rows, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()
                Exit Sub
            Case 2205
                rows = ListBox2211.SelectedIndex
                ComboBox2045.Text = ReadCommonData2(rows, "Qualification")
                ComboBox2046.Text = ReadCommonData2(rows, "RegistClass1")
                TextBox2047.Text = ReadCommonData2(rows, "RegistNum1")
                TextBox2048.Text = ReadCommonData2(rows, "Name")
                ComboBox2049.Text = ReadCommonData2(rows, "Office")
                ComboBox2050.Text = ReadCommonData2(rows, "RegistClass2")
                TextBox2051.Text = ReadCommonData2(rows, "RegistNum2")
                TextBox2052.Text = ReadCommonData2(rows, "OfficeName")
                Mask2053.Text = ReadCommonData2(rows, "Mail")
                ComboBox2054.Text = ReadCommonData2(rows, "Address1")
                TextBox2055.Text = ReadCommonData2(rows, "Address2")
                TextBox2056.Text = ReadCommonData2(rows, "Tel")
                TextBox2057.Text = ReadCommonData2(rows, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()
                Exit Sub
            Case 2206
                rows = ListBox2211.SelectedIndex
                ComboBox2058.Text = ReadCommonData2(rows, "Qualification")
                ComboBox2059.Text = ReadCommonData2(rows, "RegistClass1")
                TextBox2060.Text = ReadCommonData2(rows, "RegistNum1")
                TextBox2061.Text = ReadCommonData2(rows, "Name")
                ComboBox2062.Text = ReadCommonData2(rows, "Office")
                ComboBox2063.Text = ReadCommonData2(rows, "RegistClass2")
                TextBox2064.Text = ReadCommonData2(rows, "RegistNum2")
                TextBox2065.Text = ReadCommonData2(rows, "OfficeName")
                Mask2066.Text = ReadCommonData2(rows, "Mail")
                ComboBox2067.Text = ReadCommonData2(rows, "Address1")
                TextBox2068.Text = ReadCommonData2(rows, "Address2")
                TextBox2069.Text = ReadCommonData2(rows, "Tel")
                TextBox2070.Text = ReadCommonData2(rows, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()
                Exit Sub

            Case 2207
                rows = ListBox2241.SelectedIndex
                ' Case 2207 fills the same fields that button 2308 clears.
                TextBox2071.Text = ReadCommonData4(rows, "Name")
                ComboBox2072.Text = ReadCommonData4(rows, "PermissionClass")
                TextBox2073.Text = ReadCommonData4(rows, "RegistNum")
                TextBox2074.Text = ReadCommonData4(rows, "OfficeName")
                Mask2075.Text = ReadCommonData4(rows, "Mail")
                ComboBox2076.Text = ReadCommonData4(rows, "Address1")
                TextBox2077.Text = ReadCommonData4(rows, "Address2")
                TextBox2078.Text = ReadCommonData4(rows, "Tel")
                ListBox2241.Visible = False
                ClearDispFlag()
                Exit Sub
            Case 2209
                rows = ListBox2261.SelectedIndex
                ' adrs1 and adrs2 are indexed by the same row number, so they are read as parallel
                ' arrays that line up with the items of ListBox2261.
                ComboBox2079.Text = adrs1(rows)
                TextBox2080.Text = adrs2(rows)
                ListBox2261.Visible = False
                ClearDispFlag()
                Exit Sub
            Case 2213
                ' The chosen item's display text is copied as it is; no table lookup takes place.
                ' Case 2215 does the same for TextBox2100.
                TextBox2095.Text = ListBox2271.Text
                ListBox2271.Visible = False
                ClearDispFlag()
                Exit Sub

            Case 2215
                TextBox2100.Text = ListBox2271.Text
                ListBox2271.Visible = False
                ClearDispFlag()
                Exit Sub
        End Select
        ' Keeps the normal path from running into the error label when no case matched.
        Exit Sub
On_Error:
        ' Returns to the statement after the failing one inside the Select, so the remaining
        ' fields of that case are still filled.
        Resume Next
    End Sub

    ''' <summary>
    ''' Returns one column of row rn in ShareTBL1 as a string, with a database null turned into an
    ''' empty string. A non-null value is converted implicitly under Option Strict Off. An invalid
    ''' rn or column name raises an error, which the caller's On Error handling absorbs.
    ''' </summary>
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL1(rn)(itm)) Then
            Return ""
        Else
            Return (dsShinsei.ShareTBL1(rn)(itm))
        End If
    End Function

    ''' <summary>
    ''' Same lookup against ShareTBL2, which is used by the five groups behind ListBox2211.
    ''' </summary>
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL2(rn)(itm)) Then
            Return ""
        Else
            Return (dsShinsei.ShareTBL2(rn)(itm))
        End If
    End Function

    ''' <summary>
    ''' Same lookup against ShareTBL4, which is used by case 2207.
    ''' </summary>
    Private Function ReadCommonData4(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL4(rn)(itm)) Then
            Return ""
        Else
            Return (dsShinsei.ShareTBL4(rn)(itm))
        End If
    End Function


    ''' <summary>
    ''' Clicking a popup list hides that list, and clicking a panel's background hides every popup
    ''' on it. The case comes from the TabIndex: the list codes set by ButtonClick2, or 10000 and
    ''' 20000 for the panels.
    ''' </summary>
    Private Sub MixedControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel10.Click, Panel20.Click, ListBox1101.Click, ListBox2201.Click, ListBox2211.Click, ListBox2241.Click, ListBox2261.Click, ListBox2271.Click
        Dim ctlNo As Integer
        ctlNo = sender.tabindex
        Select Case ctlNo
            Case 1102
                ListBox1101.Visible = False
            Case 2201
                ListBox2201.Visible = False
            ' ListBox2211 can carry any of the five codes 2202 to 2206, depending on the button
            ' that opened it.
            Case 2202, 2203, 2204, 2205, 2206
                ListBox2211.Visible = False
            Case 2207
                ListBox2241.Visible = False
            Case 2209
                ListBox2261.Visible = False
            Case 2213, 2215
                ListBox2271.Visible = False
            ' The panel cases hide the popups and clear the DispFlag values.
            Case 10000
                ' Panel10 owns ListBox1101 and MonthCalendar1001. Panel20 owns the five 22xx lists
                ' and MonthCalendar2001.
                ListBox1101.Visible = False
                MonthCalendar1001.Visible = False
                ClearDispFlag()
            Case 20000
                ListBox2201.Visible = False
                ListBox2211.Visible = False
                ListBox2241.Visible = False
                ListBox2261.Visible = False
                ListBox2271.Visible = False
                MonthCalendar2001.Visible = False
                ClearDispFlag()
        End Select
    End Sub


End Class
