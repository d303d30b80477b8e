' Shows one picker at a time beside a field and copies what the user picks from that picker into a
' group of fields on the form. A button press places a shared ListBox or MonthCalendar next to its
' field, hides the other pickers and writes a routing code into the picker's TabIndex. The
' selection and date handlers read that code back from the sender's TabIndex to decide which
' fields to fill. DispFlag entries record which button opened a picker, so a second press can
' close it. Row values come from tables of dsShinsei through the ReadCommonData helpers, which
' return an empty string for DBNull.
Partial Public Class AppliForm05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves sixteen buttons and picks its case from sender.tabindex, resolved at run
    ''' time through late binding on Object. Each button's TabIndex must therefore hold its own code
    ''' from 2301 to 2316. A value outside that range matches no case, and the press does nothing.
    ''' </summary>
    Private Sub ButtonClick2(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2301.Click, Button2302.Click, Button2303.Click, Button2304.Click, Button2305.Click, Button2306.Click, Button2307.Click, Button2308.Click, Button2309.Click, Button2310.Click, Button2311.Click, Button2312.Click, Button2313.Click, Button2314.Click, Button2315.Click, Button2316.Click
        Dim bt As Integer = sender.tabindex
        Select Case bt
            ' Buttons 2301–2307 use DispFlag indexes 2–8, and buttons 2309–2316 use 9–16; 2308
            ' uses none. A zero flag shows the picker and then sets the flag to 1. A nonzero flag
            ' hides the picker instead, so pressing the same button twice in a row opens and then
            ' closes it.
            Case 2301               ' 代表者
                ' まだ表示していない場合に表示する
                If DispFlag(2) = 0 Then
                    ' ListBox2201 is laid directly over Edit2001 at the same Left and Top, so it
                    ' covers the field rather than dropping below it.
                    ListBox2201.Left = Edit2001.Left
                    ListBox2201.Top = Edit2001.Top
                    ' MixedControls_SelectedIndexChanged reads 2201 back to fill the 代表者 fields
                    ' Edit2001 through TextBox2006.
                    ListBox2201.TabIndex = 2201
                    ' BringToFront keeps the list above the field it overlaps.
                    ListBox2201.BringToFront()
                    ListBox2201.Visible = True
                    ' Hiding every other list and the calendar leaves only the picker just placed
                    ' on screen for the user to click.
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ' ClearDispFlag runs first, so the 1 written next is what the following press
                    ' of this button finds.
                    ClearDispFlag()
                    DispFlag(2) = 1
                Else
                    ' Closing also calls ClearDispFlag, the same call that comes before any picker
                    ' is shown.
                    ListBox2201.Visible = False
                    ClearDispFlag()
                End If
            ' Buttons 2302–2306 share the single ListBox2211. Only its position and its TabIndex
            ' (2202–2206) change, and that TabIndex alone tells the selection handler which of the
            ' five field groups receives the chosen row.
            Case 2302               ' 管理技術者
                If DispFlag(3) = 0 Then
                    ListBox2211.Left = ComboBox2007.Left
                    ListBox2211.Top = ComboBox2007.Top
                    ' For example, code 2202 sends a later selection into ComboBox2007 through
                    ' TextBox2018.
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

            ' Works like 2302 but is anchored to ComboBox2019 with code 2203. Unlike 2202, that
            ' fill also writes "Books" into TextBox2031.
            Case 2303               ' 照明管理者
                If DispFlag(4) = 0 Then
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

            ' Code 2204 routes a selection to ComboBox2032 through TextBox2044.
            Case 2304               '  設計1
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

            Case 2305               ' 設計2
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

            Case 2306               ' 意匠1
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

            ' ListBox2241 covers TextBox2071, and code 2207 routes a selection to the eight fields
            ' read through ReadCommonData4.
            Case 2307               ' 建築士事務所登録者
                If DispFlag(8) = 0 Then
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

            ' Asks for confirmation first, and Cancel leaves every field unchanged. On OK it
            ' writes "未定" into TextBox2071 and blanks the other seven fields that a 2207 selection
            ' fills. Pickers and DispFlag are left as they are.
            Case 2308               ' 建築士事務所登録者未定
                Dim res As Integer
                ' Only vbCancel stops the change. With an OK/Cancel box, Esc or the close button
                ' also return vbCancel.
                res = MsgBox("未定に設定します。", vbOKCancel + vbExclamation, "未定")
                If res = vbCancel Then
                    Exit Sub
                End If
                TextBox2071.Text = "未定"
                ComboBox2072.Text = ""
                TextBox2073.Text = ""
                TextBox2074.Text = ""
                Mask2075.Text = ""
                ComboBox2076.Text = ""
                TextBox2077.Text = ""
                TextBox2078.Text = ""
            ' ListBox2261 is dropped below ComboBox2079 instead of over it: a combo at Top 120
            ' with Height 24 puts the list at 144. Code 2209 here, or 2210 below, picks which
            ' address pair receives the adrs1 and adrs2 entries.
            Case 2309               ' (事)所在地１
                If DispFlag(9) = 0 Then
                    ListBox2261.Left = ComboBox2079.Left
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
            Case 2310               ' (事)所在地２
                If DispFlag(10) = 0 Then
                    ListBox2261.Left = ComboBox2081.Left
                    ListBox2261.Top = ComboBox2081.Top + ComboBox2081.Height
                    ListBox2261.TabIndex = 2210
                    ListBox2261.BringToFront()
                    ListBox2261.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(10) = 1
                Else
                    ListBox2261.Visible = False
                    ClearDispFlag()
                End If
            ' Buttons 2311, 2312, 2313 and 2315 share MonthCalendar2001. Its TabIndex 2211, 2212,
            ' 2213 or 2215 tells MixedControls_DateSelected which year/month/day text boxes to
            ' fill. Code 2214 goes to the month list instead.
            Case 2311               ' 既存建物開始年月日年
                If DispFlag(11) = 0 Then
                    MonthCalendar2001.Left = TextBox2100.Left
                    ' The calendar opens just under TextBox2100, at that box's Top plus its
                    ' Height.
                    MonthCalendar2001.Top = TextBox2100.Top + TextBox2100.Height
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
            Case 2312               ' 既存建物終了年月日年
                If DispFlag(12) = 0 Then
                    MonthCalendar2001.Left = TextBox2103.Left
                    MonthCalendar2001.Top = TextBox2103.Top + TextBox2103.Height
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
            Case 2313               ' 新設建物開始年月日年
                If DispFlag(13) = 0 Then
                    MonthCalendar2001.Left = TextBox2107.Left
                    MonthCalendar2001.Top = TextBox2107.Top + TextBox2107.Height
                    MonthCalendar2001.TabIndex = 2213
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    ClearDispFlag()
                    DispFlag(13) = 1
                Else
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                End If
            ' ListBox2271 supplies the text copied into TextBox2110. Code 2214 here, or 2216 for
            ' TextBox2115, tells the selection handler which box gets it.
            Case 2314               ' 新設建物開始年月日月
                If DispFlag(14) = 0 Then
                    ListBox2271.Left = TextBox2110.Left
                    ListBox2271.Top = TextBox2110.Top + TextBox2110.Height
                    ListBox2271.TabIndex = 2214
                    ListBox2271.BringToFront()
                    ListBox2271.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(14) = 1
                Else
                    ListBox2271.Visible = False
                    ClearDispFlag()
                End If
            ' The calendar is anchored to TextBox2112, and code 2215 makes a picked date fill
            ' TextBox2112 through TextBox2114.
            Case 2315               ' 新設建物開始年月日年
                If DispFlag(15) = 0 Then
                    MonthCalendar2001.Left = TextBox2112.Left
                    MonthCalendar2001.Top = TextBox2112.Top + TextBox2112.Height
                    MonthCalendar2001.TabIndex = 2215
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    ClearDispFlag()
                    DispFlag(15) = 1
                Else
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                End If
            ' Code 2216 makes the selection handler copy the list's text into TextBox2115.
            Case 2316               ' 新設建物終了年月日月
                If DispFlag(16) = 0 Then
                    ListBox2271.Left = TextBox2115.Left
                    ListBox2271.Top = TextBox2115.Top + TextBox2115.Height
                    ListBox2271.TabIndex = 2216
                    ListBox2271.BringToFront()
                    ListBox2271.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    MonthCalendar2001.Visible = False
                    ClearDispFlag()
                    DispFlag(16) = 1
                Else
                    ListBox2271.Visible = False
                    ClearDispFlag()
                End If
        End Select
    End Sub
    '=======================================================================================
    '   カレンダーコントロール
    '=======================================================================================

    Private Sub MixedControls_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles _
        MonthCalendar1001.DateSelected, _
        MonthCalendar2001.DateSelected

        Dim year As Integer
        Dim month As Integer
        Dim day As Integer
        ' e.Start is the first day of the selected range, which is the clicked day for a
        ' single-day pick.
        year = e.Start.Year
        month = e.Start.Month
        day = e.Start.Day
        Dim ob As Integer
        ' The sender's TabIndex is the code ButtonClick2 wrote into MonthCalendar2001, or 1201 for
        ' MonthCalendar1001. It decides which text boxes get the date.
        ob = sender.tabindex

        ' A code with no case here leaves the calendar visible and writes nothing.
        Select Case ob
            Case 1201
                ' The year box gets year minus 1988, and Integers are turned into text implicitly.
                ' A pick of 2010-04-15 gives "22", "4" and "15", with no zero padding on month or
                ' day.
                TextBox1002.Text = year - 1988
                TextBox1003.Text = month
                TextBox1004.Text = day
                ' The calendar hides itself after a pick and calls ClearDispFlag, ending what the
                ' opening button press set up.
                MonthCalendar1001.Visible = False
                ClearDispFlag()
            Case 2211
                ' Same steps as case 1201, but for the triple starting at TextBox2100 and for
                ' MonthCalendar2001.
                TextBox2100.Text = year - 1988
                TextBox2101.Text = month
                TextBox2102.Text = day
                MonthCalendar2001.Visible = False
                ClearDispFlag()
            Case 2212
                TextBox2103.Text = year - 1988
                TextBox2104.Text = month
                TextBox2105.Text = day
                MonthCalendar2001.Visible = False
                ClearDispFlag()
            Case 2213
                TextBox2107.Text = year - 1988
                TextBox2108.Text = month
                TextBox2109.Text = day
                MonthCalendar2001.Visible = False
                ClearDispFlag()
            Case 2215
                TextBox2112.Text = year - 1988
                TextBox2113.Text = month
                TextBox2114.Text = day
                MonthCalendar2001.Visible = False
                ClearDispFlag()
        End Select
    End Sub
    ''' <summary>
    ''' One handler serves every picker list plus ComboBox2086. It dispatches on the sender's
    ''' TabIndex, which for the shared lists ButtonClick2 set when it opened them.
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1101.SelectedIndexChanged, ListBox2201.SelectedIndexChanged, ListBox2211.SelectedIndexChanged, ComboBox2086.SelectedIndexChanged, ListBox2241.SelectedIndexChanged, ListBox2261.SelectedIndexChanged, ListBox2271.SelectedIndexChanged
        ' Any run-time error jumps to Err and resumes at the next statement. For example, a
        ' SelectedIndex of -1 (nothing selected) makes each row lookup fail. Each failing
        ' assignment is then skipped and its field keeps its old text, while the hide and
        ' ClearDispFlag lines still run.
        On Error GoTo Err

        Dim pos As Integer
        Dim ob As Integer
        ob = sender.tabindex
        Select Case ob
            Case 1101                       ' ２階
                ' List position pos is read as row pos of ShareTBL5, so ListBox1101 items must
                ' follow that table's row order. A DBNull column is shown as an empty string.
                pos = ListBox1101.SelectedIndex
                If IsDBNull(dsShinsei.ShareTBL5(pos).Item("Name")) = True Then
                    TextBox1005.Text = ""
                Else
                    TextBox1005.Text = dsShinsei.ShareTBL5(pos).Item("Name")
                End If
                If IsDBNull(dsShinsei.ShareTBL5(pos).Item("Name2")) = True Then
                    TextBox1006.Text = ""
                Else
                    TextBox1006.Text = dsShinsei.ShareTBL5(pos).Item("Name2")
                End If
                ' This case hides the list without calling ClearDispFlag.
                ListBox1101.Visible = False
            Case 2201                       '  代表者 氏名
                ' ListBox2201 positions must match ShareTBL1 rows, which are read through
                ' ReadCommonData1.
                pos = ListBox2201.SelectedIndex
                Edit2001.Text = ReadCommonData1(pos, "Name")
                TextBox2002.Text = ReadCommonData1(pos, "Kana")
                Mask2003.Text = ReadCommonData1(pos, "Mail")
                ComboBox2004.Text = ReadCommonData1(pos, "Address1")
                TextBox2005.Text = ReadCommonData1(pos, "Address2")
                TextBox2006.Text = ReadCommonData1(pos, "Tel")
                ListBox2201.Visible = False
                ClearDispFlag()

            Case 2202                       '  管理技術者
                ' Cases 2202–2206 all read the SelectedIndex of the same ListBox2211 and the same
                ' ShareTBL2 rows. Only the target controls differ, and 2202 alone writes no
                ' "Books" field.
                pos = ListBox2211.SelectedIndex
                ComboBox2007.Text = ReadCommonData2(pos, "Qualification")
                ComboBox2008.Text = ReadCommonData2(pos, "RegistClass1")
                TextBox2009.Text = ReadCommonData2(pos, "RegistNum1")
                TextBox2010.Text = ReadCommonData2(pos, "Name")
                ComboBox2011.Text = ReadCommonData2(pos, "Office")
                ComboBox2012.Text = ReadCommonData2(pos, "RegistClass2")
                TextBox2013.Text = ReadCommonData2(pos, "RegistNum2")
                TextBox2014.Text = ReadCommonData2(pos, "OfficeName")
                Mask2015.Text = ReadCommonData2(pos, "Mail")
                ComboBox2016.Text = ReadCommonData2(pos, "Address1")
                TextBox2017.Text = ReadCommonData2(pos, "Address2")
                TextBox2018.Text = ReadCommonData2(pos, "Tel")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2203                      ' 照明管理者
                pos = ListBox2211.SelectedIndex
                ComboBox2019.Text = ReadCommonData2(pos, "Qualification")
                ComboBox2020.Text = ReadCommonData2(pos, "RegistClass1")
                TextBox2021.Text = ReadCommonData2(pos, "RegistNum1")
                TextBox2022.Text = ReadCommonData2(pos, "Name")
                ComboBox2023.Text = ReadCommonData2(pos, "Office")
                ComboBox2024.Text = ReadCommonData2(pos, "RegistClass2")
                TextBox2025.Text = ReadCommonData2(pos, "RegistNum2")
                TextBox2026.Text = ReadCommonData2(pos, "OfficeName")
                Mask2027.Text = ReadCommonData2(pos, "Mail")
                ComboBox2028.Text = ReadCommonData2(pos, "Address1")
                TextBox2029.Text = ReadCommonData2(pos, "Address2")
                TextBox2030.Text = ReadCommonData2(pos, "Tel")
                TextBox2031.Text = ReadCommonData2(pos, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2204                       ' 設計1
                pos = ListBox2211.SelectedIndex
                ComboBox2032.Text = ReadCommonData2(pos, "Qualification")
                ComboBox2033.Text = ReadCommonData2(pos, "RegistClass1")
                TextBox2034.Text = ReadCommonData2(pos, "RegistNum1")
                TextBox2035.Text = ReadCommonData2(pos, "Name")
                ComboBox2036.Text = ReadCommonData2(pos, "Office")
                ComboBox2037.Text = ReadCommonData2(pos, "RegistClass2")
                TextBox2038.Text = ReadCommonData2(pos, "RegistNum2")
                TextBox2039.Text = ReadCommonData2(pos, "OfficeName")
                Mask2040.Text = ReadCommonData2(pos, "Mail")
                ComboBox2041.Text = ReadCommonData2(pos, "Address1")
                TextBox2042.Text = ReadCommonData2(pos, "Address2")
                TextBox2043.Text = ReadCommonData2(pos, "Tel")
                TextBox2044.Text = ReadCommonData2(pos, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2205                      ' 設計2
                pos = ListBox2211.SelectedIndex
                ComboBox2045.Text = ReadCommonData2(pos, "Qualification")
                ComboBox2046.Text = ReadCommonData2(pos, "RegistClass1")
                TextBox2047.Text = ReadCommonData2(pos, "RegistNum1")
                TextBox2048.Text = ReadCommonData2(pos, "Name")
                ComboBox2049.Text = ReadCommonData2(pos, "Office")
                ComboBox2050.Text = ReadCommonData2(pos, "RegistClass2")
                TextBox2051.Text = ReadCommonData2(pos, "RegistNum2")
                TextBox2052.Text = ReadCommonData2(pos, "OfficeName")
                Mask2053.Text = ReadCommonData2(pos, "Mail")
                ComboBox2054.Text = ReadCommonData2(pos, "Address1")
                TextBox2055.Text = ReadCommonData2(pos, "Address2")
                TextBox2056.Text = ReadCommonData2(pos, "Tel")
                TextBox2057.Text = ReadCommonData2(pos, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2206                      '  意匠
                pos = ListBox2211.SelectedIndex
                ComboBox2058.Text = ReadCommonData2(pos, "Qualification")
                ComboBox2059.Text = ReadCommonData2(pos, "RegistClass1")
                TextBox2060.Text = ReadCommonData2(pos, "RegistNum1")
                TextBox2061.Text = ReadCommonData2(pos, "Name")
                ComboBox2062.Text = ReadCommonData2(pos, "Office")
                ComboBox2063.Text = ReadCommonData2(pos, "RegistClass2")
                TextBox2064.Text = ReadCommonData2(pos, "RegistNum2")
                TextBox2065.Text = ReadCommonData2(pos, "OfficeName")
                Mask2066.Text = ReadCommonData2(pos, "Mail")
                ComboBox2067.Text = ReadCommonData2(pos, "Address1")
                TextBox2068.Text = ReadCommonData2(pos, "Address2")
                TextBox2069.Text = ReadCommonData2(pos, "Tel")
                TextBox2070.Text = ReadCommonData2(pos, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2207                       ' 登録者
                pos = ListBox2241.SelectedIndex
                ' ReadCommonData4 reads ShareTBL4. These eight fields are exactly the ones case
                ' 2308 in ButtonClick2 sets to 未定 or blanks.
                TextBox2071.Text = ReadCommonData4(pos, "Name")
                ComboBox2072.Text = ReadCommonData4(pos, "PermissionClass")
                TextBox2073.Text = ReadCommonData4(pos, "RegistNum")
                TextBox2074.Text = ReadCommonData4(pos, "OfficeName")
                Mask2075.Text = ReadCommonData4(pos, "Mail")
                ComboBox2076.Text = ReadCommonData4(pos, "Address1")
                TextBox2077.Text = ReadCommonData4(pos, "Address2")
                TextBox2078.Text = ReadCommonData4(pos, "Tel")
                ListBox2241.Visible = False
                ClearDispFlag()
            Case 2209                       '事所在地１
                pos = ListBox2261.SelectedIndex
                ' adrs1 and adrs2 are indexed in step with ListBox2261 positions. The first part
                ' goes to the combo and the second to the text box beside it.
                ComboBox2079.Text = adrs1(pos)
                TextBox2080.Text = adrs2(pos)
                ListBox2261.Visible = False
                ClearDispFlag()
            Case 2210                       '事所在地２
                pos = ListBox2261.SelectedIndex
                ComboBox2081.Text = adrs1(pos)
                TextBox2082.Text = adrs2(pos)
                ListBox2261.Visible = False
                ClearDispFlag()
            Case 2086                          ' 構造分類４
                ' ComboBox2086 carries its own TabIndex 2086, which ButtonClick2 never assigns. A
                ' choice writes entry (pos, 1) of StructureClassification into TextBox2085,
                ' leaving the combo visible and the flags untouched.
                pos = ComboBox2086.SelectedIndex
                TextBox2085.Text = StructureClassification(pos, 1)
            Case 2214                          ' 照明月１
                ' Copies the selected item's displayed text, not its index, into the month box.
                TextBox2110.Text = ListBox2271.Text
                ListBox2271.Visible = False
                ClearDispFlag()
            Case 2216                          ' 照明月２
                TextBox2115.Text = ListBox2271.Text
                ListBox2271.Visible = False
                ClearDispFlag()
        End Select
        ' Exit Sub keeps the normal path from falling through into the Err label.
        Exit Sub
Err:
        ' Execution continues after the statement that failed, so one bad lookup does not stop the
        ' remaining assignments.
        Resume Next
    End Sub

#Region "共通データ読み込み処理"
    ''' <summary>
    ''' 共通データの代表者とタブを読み込む。
    ''' </summary>
    ''' <param name="rn">読み込む行番号</param>
    ''' <param name="itm">読み込むアイテム名</param>
    ''' <returns>読み込んだデータ</returns>
    Private Function ReadCommonData1(ByVal rn As Integer, _
                                     ByVal itm As String) As String
        ' rn is a row position in ShareTBL1. An out-of-range row raises an exception back to the
        ' caller, whose On Error handler skips that assignment. A non-null value is converted to
        ' String implicitly, so a numeric 5 comes back as "5".
        If IsDBNull(dsShinsei.ShareTBL1(rn).Item(itm)) = True Then
            ReadCommonData1 = ""
        Else
            ReadCommonData1 = dsShinsei.ShareTBL1(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' 共通データの管理技術者～設計２とタブを読み込む。
    ''' </summary>
    ''' <param name="rn">読み込む行番号</param>
    ''' <param name="itm">読み込むアイテム名</param>
    ''' <returns>読み込んだデータ</returns>
    Private Function ReadCommonData2(ByVal rn As Integer, _
                                     ByVal itm As String) As String
        ' Same pattern on ShareTBL2. Callers pass ListBox2211's SelectedIndex, so the list's item
        ' order must follow the table's row order.
        If IsDBNull(dsShinsei.ShareTBL2(rn).Item(itm)) = True Then
            ReadCommonData2 = ""
        Else
            ReadCommonData2 = dsShinsei.ShareTBL2(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' 共通データの申請者とタブの読み込み処理
    ''' </summary>
    ''' <param name="rn">読み込む行番号</param>
    ''' <param name="itm">読み込むアイテム名</param>
    ''' <returns>読み込んだデータ</returns>
    Private Function ReadCommonData4(ByVal rn As Integer, _
                                     ByVal itm As String) As String
        ' Same pattern on ShareTBL4, used here only for the 2207 registrant fill.
        If IsDBNull(dsShinsei.ShareTBL4(rn).Item(itm)) = True Then
            ReadCommonData4 = ""
        Else
            ReadCommonData4 = dsShinsei.ShareTBL4(rn).Item(itm)
        End If
    End Function
#End Region


End Class
