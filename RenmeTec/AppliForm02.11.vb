' Drives the popup pickers beside the form's 1000- and 2000-numbered fields. A button click places
' one shared ListBox or MonthCalendar next to its field, hides every other popup and sets a
' DispFlag slot, so a second click on the same button closes it. Each opener rewrites the popup's
' TabIndex to a code for the field that opened it. The SelectedIndexChanged, DateSelected and
' Click handlers then read sender.tabindex to decide which fields to fill or what to hide. Row
' values come through ReadCommonData1, 2 and 4, which turn DBNull cells of the dsShinsei shared
' tables into empty strings.
Option Explicit On
Imports System.Drawing.Printing

Imports C1.Win.C1FlexGrid
Imports C1.Win.C1FlexGrid.Classic

Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the action from the clicked button's own TabIndex (2301 to 2315), so those designer
    ''' TabIndex values must not change. For buttons 2301 to 2307 the DispFlag slot is the TabIndex
    ''' minus 2299, for example 2303 uses DispFlag(4). Button 2308 has no slot. For 2309 to 2315 the
    ''' slot is the TabIndex minus 2300.
    ''' </summary>
    Private Sub ButtonClick2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
      Button2301.Click, Button2302.Click, Button2303.Click, Button2304.Click, _
      Button2305.Click, Button2306.Click, Button2307.Click, Button2308.Click, _
      Button2309.Click, Button2310.Click, Button2311.Click, Button2312.Click, _
        Button2313.Click, Button2314.Click, Button2315.Click

        Dim tn As Integer

        ' sender is typed Object, so .tabindex is resolved by late binding at run time. This only
        ' compiles because Option Strict is not turned on here.
        tn = sender.tabindex
        Select Case tn
            Case 2301
                ' A zero flag means this button's popup is closed, so open it. Otherwise close it,
                ' which makes each button a toggle.
                If DispFlag(2) = 0 Then
                    ' The list is laid directly over Edit2001 rather than below it.
                    ListBox2201.Left = Edit2001.Left
                    ListBox2201.Top = Edit2001.Top
                    ' The TabIndex is reused as a tag: 2201 tells
                    ' MixedControls_SelectedIndexChanged and MixedControls_Click which fields this
                    ' list serves.
                    ListBox2201.TabIndex = 2201
                    ListBox2201.BringToFront()
                    ListBox2201.Visible = True
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ' The slot is set to 1 only after ClearDispFlag, so that call cannot reset the
                    ' flag just raised.
                    Call ClearDispFlag()
                    DispFlag(2) = 1
                Else
                    ' A second click closes the popup and clears the flags, so the next click on
                    ' any button opens again.
                    ListBox2201.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2302
                If DispFlag(3) = 0 Then
                    ' ListBox2211 is shared by buttons 2302 to 2306. Only its position and
                    ' TabIndex (2202 to 2206) tell the selection handler which of the five field
                    ' groups to fill.
                    ListBox2211.Left = ComboBox2007.Left
                    ListBox2211.Top = ComboBox2007.Top
                    ListBox2211.TabIndex = 2202
                    ListBox2211.BringToFront()
                    ListBox2211.Visible = True
                    ListBox2201.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                    DispFlag(3) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2303           '設計者
                If DispFlag(4) = 0 Then
                    ' The same ListBox2211 moves to ComboBox2019. The tag 2203 routes the chosen
                    ' row into fields 2019 to 2031, which include the extra "Books" column.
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
                    Call ClearDispFlag()
                    DispFlag(4) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2304           '意匠者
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
                    Call ClearDispFlag()
                    DispFlag(5) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2305           '現場代理人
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
                    Call ClearDispFlag()
                    DispFlag(6) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2306           '主任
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
                    Call ClearDispFlag()
                    DispFlag(7) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2307
                If DispFlag(8) = 0 Then
                    ' ListBox2241 picks a row of ShareTBL4 for the TextBox2071 to TextBox2078
                    ' group, which the 2308 button can blank out.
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
                    Call ClearDispFlag()
                    DispFlag(8) = 1
                Else
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                End If

            Case 2308
                Dim ans As Integer
                ' Asks for confirmation first. Cancel leaves the fields as they are through Exit
                ' Select.
                ans = MsgBox("未定に設定します。", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "未定")
                If ans = MsgBoxResult.Cancel Then Exit Select '2015/12/31
                ' Clears the same fields that case 2207 of the selection handler fills from
                ' ShareTBL4, and puts the fixed text in the name box. No DispFlag is touched.
                TextBox2071.Text = "未定"
                ComboBox2072.Text = ""
                TextBox2073.Text = ""
                TextBox2074.Text = ""
                Mask2075.Text = ""
                ComboBox2076.Text = ""
                TextBox2077.Text = ""
                TextBox2078.Text = ""

            Case 2309
                If DispFlag(9) = 0 Then
                    ListBox2261.Left = ComboBox2079.Left
                    ' This popup and those below open under the field rather than over it. For
                    ' example, with Top = 100 and Height = 21 the list's Top becomes 121.
                    ListBox2261.Top = ComboBox2079.Top + ComboBox2079.Height
                    ListBox2261.TabIndex = 2209
                    ListBox2261.BringToFront()
                    ListBox2261.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                    DispFlag(9) = 1
                Else
                    ListBox2261.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2310
                If DispFlag(10) = 0 Then
                    ' MonthCalendar2001 is shared by buttons 2310, 2311, 2312 and 2314. Its
                    ' TabIndex (2210, 2211, 2212, 2214) tells MixedControls_DateSelected which
                    ' three boxes receive the date.
                    MonthCalendar2001.Left = TextBox2091.Left
                    MonthCalendar2001.Top = TextBox2091.Top + TextBox2091.Height
                    MonthCalendar2001.TabIndex = 2210
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    Call ClearDispFlag()
                    DispFlag(10) = 1
                Else
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2311
                If DispFlag(11) = 0 Then
                    MonthCalendar2001.Left = TextBox2094.Left
                    MonthCalendar2001.Top = TextBox2094.Top + TextBox2094.Height
                    MonthCalendar2001.TabIndex = 2211
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    Call ClearDispFlag()
                    DispFlag(11) = 1
                Else
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2312
                If DispFlag(12) = 0 Then
                    MonthCalendar2001.Left = TextBox2098.Left
                    MonthCalendar2001.Top = TextBox2098.Top + TextBox2098.Height
                    MonthCalendar2001.TabIndex = 2212
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    Call ClearDispFlag()
                    DispFlag(12) = 1
                Else
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2313
                If DispFlag(13) = 0 Then
                    ' ListBox2271 serves both TextBox2101 (tag 2213) and TextBox2106 (tag 2215).
                    ' Only the selected item's text is copied back.
                    ListBox2271.Left = TextBox2101.Left
                    ListBox2271.Top = TextBox2101.Top + TextBox2101.Height
                    ListBox2271.TabIndex = 2213
                    ListBox2271.BringToFront()
                    ListBox2271.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                    DispFlag(13) = 1
                Else
                    ListBox2271.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2314
                If DispFlag(14) = 0 Then
                    MonthCalendar2001.Left = TextBox2103.Left
                    MonthCalendar2001.Top = TextBox2103.Top + TextBox2103.Height
                    MonthCalendar2001.TabIndex = 2214
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    Call ClearDispFlag()
                    DispFlag(14) = 1
                Else
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                End If
            Case 2315
                If DispFlag(15) = 0 Then
                    ListBox2271.Left = TextBox2106.Left
                    ListBox2271.Top = TextBox2106.Top + TextBox2106.Height
                    ListBox2271.TabIndex = 2215
                    ListBox2271.BringToFront()
                    ListBox2271.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                    DispFlag(15) = 1
                Else
                    ListBox2271.Visible = False
                    Call ClearDispFlag()
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Writes the picked date into a year, month and day text box triple, chosen by the calendar's
    ''' current TabIndex. The buttons above set codes 2210 to 2214, and code 1101 is set for
    ''' MonthCalendar1001 outside this file.
    ''' </summary>
    Private Sub MixedControls_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) _
        Handles MonthCalendar2001.DateSelected, MonthCalendar1001.DateSelected

        Dim y As Integer
        Dim m As Integer
        Dim dd As Integer
        Dim tn As Integer

        ' Only the start of the selected range is used, so a multi-day selection yields its first
        ' day.
        y = e.Start.Year
        m = e.Start.Month
        dd = e.Start.Day

        ' A TabIndex that matches no Case, for example one the calendar had before any button set
        ' it, writes nothing and leaves the calendar open.
        tn = sender.tabindex
        Select Case tn
            Case 1101
                ' The year is stored as the year minus 1988, not the full year. For example,
                ' 2020-03-05 gives "32", "3" and "5".
                TextBox1002.Text = CStr(y - 1988)
                TextBox1003.Text = CStr(m)
                TextBox1004.Text = CStr(dd)
                MonthCalendar1001.Visible = False
                Call ClearDispFlag()

            Case 2210
                ' Same conversion for the TextBox2091 triple, opened by button 2310.
                TextBox2091.Text = CStr(y - 1988)
                TextBox2092.Text = CStr(m)
                TextBox2093.Text = CStr(dd)
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()

            Case 2211
                TextBox2094.Text = CStr(y - 1988)
                TextBox2095.Text = CStr(m)
                TextBox2096.Text = CStr(dd)
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()

            Case 2212
                TextBox2098.Text = CStr(y - 1988)
                TextBox2099.Text = CStr(m)
                TextBox2100.Text = CStr(dd)
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()

            Case 2214
                TextBox2103.Text = CStr(y - 1988)
                TextBox2104.Text = CStr(m)
                TextBox2105.Text = CStr(dd)
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()
        End Select
    End Sub

    ''' <summary>
    ''' Copies the chosen row into the field group encoded by the sender's TabIndex, then hides that
    ''' list. ComboBox2086 raises this event as well, but it does nothing unless its TabIndex equals
    ''' one of the Case values.
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles ComboBox2086.SelectedIndexChanged, _
       ListBox1101.SelectedIndexChanged, ListBox2201.SelectedIndexChanged, ListBox2211.SelectedIndexChanged, ListBox2241.SelectedIndexChanged, ListBox2261.SelectedIndexChanged, ListBox2271.SelectedIndexChanged

        ' Any run-time error, such as a SelectedIndex of -1 after the selection is cleared or an
        ' index past the table's end, jumps to skip. Resume Next then continues at the statement
        ' after the one that failed.
        On Error GoTo skip

        Dim ii As Integer

        ' The Case values must match the TabIndex codes assigned in ButtonClick2. ListBox1101's
        ' code 1102 is assigned outside this file.
        Select Case sender.tabindex

            Case 1102
                ' The list's index is used directly as the row number of ShareTBL5, so the list
                ' items must be in the same order as that table.
                ii = ListBox1101.SelectedIndex
                If IsDBNull(dsShinsei.ShareTBL5(ii)("Name")) Then
                    TextBox1005.Text = ""
                Else
                    TextBox1005.Text = CStr(dsShinsei.ShareTBL5(ii)("Name"))
                End If
                If IsDBNull(dsShinsei.ShareTBL5(ii)("Name2")) Then
                    TextBox1006.Text = ""
                Else
                    TextBox1006.Text = CStr(dsShinsei.ShareTBL5(ii)("Name2"))
                End If
                ListBox1101.Visible = False

            Case 2201
                ' A failing ReadCommonData1 call has no handler of its own. The error returns to
                ' this method and Resume Next skips only that one assignment, so the later fields,
                ' the hide and ClearDispFlag still run.
                ii = ListBox2201.SelectedIndex
                Edit2001.Text = ReadCommonData1(ii, "Name")
                TextBox2002.Text = ReadCommonData1(ii, "Kana")
                Mask2003.Text = ReadCommonData1(ii, "Mail")
                ComboBox2004.Text = ReadCommonData1(ii, "Address1")
                TextBox2005.Text = ReadCommonData1(ii, "Address2")
                TextBox2006.Text = ReadCommonData1(ii, "Tel")
                ListBox2201.Visible = False
                Call ClearDispFlag()

            Case 2202
                ' The row index refers to ShareTBL2 for all five 2202 to 2206 cases. Only the
                ' target boxes differ, and the 2202 group has no "Books" field.
                ii = ListBox2211.SelectedIndex
                ComboBox2007.Text = ReadCommonData2(ii, "Qualification")
                ComboBox2008.Text = ReadCommonData2(ii, "RegistClass1")
                TextBox2009.Text = ReadCommonData2(ii, "RegistNum1")
                TextBox2010.Text = ReadCommonData2(ii, "Name")
                ComboBox2011.Text = ReadCommonData2(ii, "Office")
                ComboBox2012.Text = ReadCommonData2(ii, "RegistClass2")
                TextBox2013.Text = ReadCommonData2(ii, "RegistNum2")
                TextBox2014.Text = ReadCommonData2(ii, "OfficeName")
                Mask2015.Text = ReadCommonData2(ii, "Mail")
                ComboBox2016.Text = ReadCommonData2(ii, "Address1")
                TextBox2017.Text = ReadCommonData2(ii, "Address2")
                TextBox2018.Text = ReadCommonData2(ii, "Tel")
                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2203 '設計者
                ii = ListBox2211.SelectedIndex
                ComboBox2019.Text = ReadCommonData2(ii, "Qualification")
                ComboBox2020.Text = ReadCommonData2(ii, "RegistClass1")
                TextBox2021.Text = ReadCommonData2(ii, "RegistNum1")
                TextBox2022.Text = ReadCommonData2(ii, "Name")
                ComboBox2023.Text = ReadCommonData2(ii, "Office")
                ComboBox2024.Text = ReadCommonData2(ii, "RegistClass2")
                TextBox2025.Text = ReadCommonData2(ii, "RegistNum2")
                TextBox2026.Text = ReadCommonData2(ii, "OfficeName")
                Mask2027.Text = ReadCommonData2(ii, "Mail")
                ComboBox2028.Text = ReadCommonData2(ii, "Address1")
                TextBox2029.Text = ReadCommonData2(ii, "Address2")
                TextBox2030.Text = ReadCommonData2(ii, "Tel")
                TextBox2031.Text = ReadCommonData2(ii, "Books")
                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2204 '意匠者
                ii = ListBox2211.SelectedIndex
                ComboBox2032.Text = ReadCommonData2(ii, "Qualification")
                ComboBox2033.Text = ReadCommonData2(ii, "RegistClass1")
                TextBox2034.Text = ReadCommonData2(ii, "RegistNum1")
                TextBox2035.Text = ReadCommonData2(ii, "Name")
                ComboBox2036.Text = ReadCommonData2(ii, "Office")
                ComboBox2037.Text = ReadCommonData2(ii, "RegistClass2")
                TextBox2038.Text = ReadCommonData2(ii, "RegistNum2")
                TextBox2039.Text = ReadCommonData2(ii, "OfficeName")
                Mask2040.Text = ReadCommonData2(ii, "Mail")
                ComboBox2041.Text = ReadCommonData2(ii, "Address1")
                TextBox2042.Text = ReadCommonData2(ii, "Address2")
                TextBox2043.Text = ReadCommonData2(ii, "Tel")
                TextBox2044.Text = ReadCommonData2(ii, "Books")
                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2205 '現場代理人
                ii = ListBox2211.SelectedIndex
                ComboBox2045.Text = ReadCommonData2(ii, "Qualification")
                ComboBox2046.Text = ReadCommonData2(ii, "RegistClass1")
                TextBox2047.Text = ReadCommonData2(ii, "RegistNum1")
                TextBox2048.Text = ReadCommonData2(ii, "Name")
                ComboBox2049.Text = ReadCommonData2(ii, "Office")
                ComboBox2050.Text = ReadCommonData2(ii, "RegistClass2")
                TextBox2051.Text = ReadCommonData2(ii, "RegistNum2")
                TextBox2052.Text = ReadCommonData2(ii, "OfficeName")
                Mask2053.Text = ReadCommonData2(ii, "Mail")
                ComboBox2054.Text = ReadCommonData2(ii, "Address1")
                TextBox2055.Text = ReadCommonData2(ii, "Address2")
                TextBox2056.Text = ReadCommonData2(ii, "Tel")
                TextBox2057.Text = ReadCommonData2(ii, "Books")
                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2206 '主任
                ii = ListBox2211.SelectedIndex
                ComboBox2058.Text = ReadCommonData2(ii, "Qualification")
                ComboBox2059.Text = ReadCommonData2(ii, "RegistClass1")
                TextBox2060.Text = ReadCommonData2(ii, "RegistNum1")
                TextBox2061.Text = ReadCommonData2(ii, "Name")
                ComboBox2062.Text = ReadCommonData2(ii, "Office")
                ComboBox2063.Text = ReadCommonData2(ii, "RegistClass2")
                TextBox2064.Text = ReadCommonData2(ii, "RegistNum2")
                TextBox2065.Text = ReadCommonData2(ii, "OfficeName")
                Mask2066.Text = ReadCommonData2(ii, "Mail")
                ComboBox2067.Text = ReadCommonData2(ii, "Address1")
                TextBox2068.Text = ReadCommonData2(ii, "Address2")
                TextBox2069.Text = ReadCommonData2(ii, "Tel")
                TextBox2070.Text = ReadCommonData2(ii, "Books")
                ListBox2211.Visible = False
                Call ClearDispFlag()

            ' ListBox2241 indexes ShareTBL4. These eight fields are exactly the ones the 2308
            ' button blanks.
            Case 2207
                ii = ListBox2241.SelectedIndex
                TextBox2071.Text = ReadCommonData4(ii, "Name")
                ComboBox2072.Text = ReadCommonData4(ii, "PermissionClass")
                TextBox2073.Text = ReadCommonData4(ii, "RegistNum")
                TextBox2074.Text = ReadCommonData4(ii, "OfficeName")
                Mask2075.Text = ReadCommonData4(ii, "Mail")
                ComboBox2076.Text = ReadCommonData4(ii, "Address1")
                TextBox2077.Text = ReadCommonData4(ii, "Address2")
                TextBox2078.Text = ReadCommonData4(ii, "Tel")
                ListBox2241.Visible = False
                Call ClearDispFlag()

            ' adrs1 and adrs2 are read at the same index as the list's selection. They must be
            ' kept parallel to ListBox2261's items: the first value goes to the combo box, the
            ' second to the text box.
            Case 2209
                ii = ListBox2261.SelectedIndex
                ComboBox2079.Text = adrs1(ii)
                TextBox2080.Text = adrs2(ii)
                ListBox2261.Visible = False
                Call ClearDispFlag()

            Case 2213
                ' ListBox2271.Text is the selected item's display text, so this copy does not need
                ' any table lookup.
                TextBox2101.Text = ListBox2271.Text
                ListBox2271.Visible = False
                Call ClearDispFlag()
            Case 2215
                TextBox2106.Text = ListBox2271.Text
                ListBox2271.Visible = False
                Call ClearDispFlag()

        End Select
        ' Stops normal flow from falling into the error label.
        Exit Sub
skip:
        ' Resumes at the statement after the error, so one bad column or row never leaves a popup
        ' stuck open.
        Resume Next
    End Sub

    ''' <summary>
    ''' Returns column itm of row rn in dsShinsei.ShareTBL1 as a string, with DBNull mapped to "". A
    ''' bad row or column name raises an error that the caller's On Error handles.
    ''' </summary>
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String
        Dim ret As String

        ' IsDBNull is checked first because CStr cannot convert DBNull.
        If IsDBNull(dsShinsei.ShareTBL1(rn)(itm)) Then
            ret = ""
        Else
            ret = CStr(dsShinsei.ShareTBL1(rn)(itm))
        End If

        Return ret
    End Function
    ''' <summary>
    ''' Same lookup against ShareTBL2. It is used by the five 2202 to 2206 cases of the selection
    ''' handler.
    ''' </summary>
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        Dim ret As String

        If IsDBNull(dsShinsei.ShareTBL2(rn)(itm)) Then
            ret = ""
        Else
            ret = CStr(dsShinsei.ShareTBL2(rn)(itm))
        End If

        Return ret
    End Function
    ''' <summary>
    ''' Same lookup against ShareTBL4. It is used for case 2207.
    ''' </summary>
    Private Function ReadCommonData4(ByVal rn As Integer, ByVal itm As String) As String
        Dim ret As String

        If IsDBNull(dsShinsei.ShareTBL4(rn)(itm)) Then
            ret = ""
        Else
            ret = CStr(dsShinsei.ShareTBL4(rn)(itm))
        End If

        Return ret
    End Function

    ''' <summary>
    ''' Closes popups without choosing anything. A list's own Click covers clicking the already
    ''' selected item, where SelectedIndexChanged does not fire. A click on Panel10 or Panel20
    ''' (TabIndex 10000 and 20000) closes every popup of that panel.
    ''' </summary>
    Private Sub MixedControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Panel10.Click, Panel20.Click, ListBox1101.Click, ListBox2201.Click, _
        ListBox2211.Click, ListBox2241.Click, ListBox2261.Click, ListBox2271.Click

        Dim ii As Integer

        ' As in the other handlers, the sender's current TabIndex decides the action. A list
        ' therefore hides itself only while it carries one of the codes given to it by an opener.
        ii = sender.tabindex

        Select Case ii

            Case 1102
                ListBox1101.Visible = False

            Case 2201
                ListBox2201.Visible = False

            ' All five tags given to ListBox2211 by buttons 2302 to 2306 just hide it.
            Case 2202, 2203, 2204, 2205, 2206
                ListBox2211.Visible = False

            Case 2207
                ListBox2241.Visible = False

            Case 2209
                ListBox2261.Visible = False

            Case 2213, 2215
                ListBox2271.Visible = False

            ' Clicking Panel10's background closes both 1000-numbered popups and resets the flags,
            ' so the next button click opens instead of closing.
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1001.Visible = False
                Call ClearDispFlag()

            ' Clicking Panel20 closes all six 2000-numbered popups at once. After ClearDispFlag,
            ' every button's next click opens its popup.
            Case 20000
                ListBox2201.Visible = False
                ListBox2211.Visible = False
                ListBox2241.Visible = False
                ListBox2261.Visible = False
                ListBox2271.Visible = False
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()
        End Select
    End Sub

End Class
