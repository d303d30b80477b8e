' Runs the pop-up pickers of the form. Sixteen buttons are wired to one handler; fifteen of them
' show or hide a shared list box or the shared month calendar beside an input field, and the
' remaining one marks a field group as 未定. Each button writes its own code (2201 to 2216, skipping
' 2208) into the popup's TabIndex. The DateSelected and SelectedIndexChanged handlers then branch
' on sender.TabIndex to decide which fields receive the choice, and hide the popup afterwards.
' DispFlag records which button's popup is open, and address-book rows come from dsShinsei through
' the ReadCommonData helpers.
Option Strict Off
Option Explicit On
Imports C1.Win.C1Resizer
Imports C1.Win.C1FlexGrid
Imports System.Drawing
Imports Microsoft.Win32


Partial Public Class AppliForm04
    Inherits System.Windows.Forms.Form

#Region "リストボックス表示ボタンが押された時の処理(ButtonClick)"
    ' リストボックス表示ボタンが押された時の処理
    Private Sub ButtonClick2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                        Button2301.Click, _
                                                        Button2302.Click, _
                                                        Button2303.Click, _
                                                        Button2304.Click, _
                                                        Button2305.Click, _
                                                        Button2306.Click, _
                                                        Button2307.Click, _
                                                        Button2308.Click, _
                                                        Button2309.Click, _
                                                        Button2310.Click, _
                                                        Button2311.Click, _
                                                        Button2312.Click, _
                                                        Button2313.Click, _
                                                        Button2314.Click, _
                                                        Button2315.Click, _
                                                        Button2316.Click

        ' Holds the MsgBox result for the 2308 branch only; no other branch reads it.
        Dim dummy As Integer
        ' The button's TabIndex doubles as its identifier. The member is resolved at run time on
        ' an Object sender, which Option Strict Off permits, so renumbering a button's TabIndex
        ' silently moves it to another case.
        Dim idx As Integer = sender.tabindex
        ' Every toggle branch follows the same order. It places the popup, writes its code into
        ' the popup's TabIndex, hides every other popup and calls ClearDispFlag. Only then does it
        ' set its own DispFlag slot to 1, so a second press of the same button sees 1 and takes
        ' the Else branch, which hides the popup.
        Select Case idx
            ' Button 2301 uses slot DispFlag(2); each later toggle button uses the next slot, up
            ' to DispFlag(16) for 2316. Button 2308 has no slot.
            Case 2301
                If DispFlag(2) = 0 Then
                    ' ListBox2201, ListBox2211 and ListBox2241 are placed at the field's own Left
                    ' and Top, so they cover the field. The other popups are placed at Top +
                    ' Height, just below their field.
                    ListBox2201.Left = Edit2001.Left
                    ListBox2201.Top = Edit2001.Top
                    ' This TabIndex value is what MixedControls_SelectedIndexChanged matches, so
                    ' it must equal the Case label there (2201 fills the applicant fields).
                    ListBox2201.TabIndex = 2201
                    ListBox2201.BringToFront()
                    ListBox2201.Visible = True
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                    DispFlag(2) = 1
                Else
                    ListBox2201.Visible = False
                    Call ClearDispFlag()
                End If

            ' Buttons 2302 to 2306 all reuse ListBox2211. They differ only in the anchor combo box
            ' and in the TabIndex code 2202 to 2206, which later selects the field group to fill.
            Case Is = 2302
                If DispFlag(3) = 0 Then
                    ' For example, pressing 2302 moves ListBox2211 onto ComboBox2007 and sets
                    ' TabIndex 2202. Choosing a row then fills ComboBox2007 through TextBox2018.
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

            ' Unlike the 2202 group, the 2203, 2204, 2205 and 2206 codes also copy a "Books"
            ' column when a row is picked.
            Case Is = 2303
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
                    Call ClearDispFlag()
                    DispFlag(4) = 1
                Else
                    ListBox2211.Visible = False
                    Call ClearDispFlag()
                End If

            Case Is = 2304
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

            Case Is = 2305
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

            Case Is = 2306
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

            ' ListBox2241 is used only here. Code 2207 later fills TextBox2071 through TextBox2078
            ' from ShareTBL4.
            Case Is = 2307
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
                    Call ClearDispFlag()
                    DispFlag(8) = 1
                Else
                    ListBox2241.Visible = False
                    Call ClearDispFlag()
                End If

            ' Button 2308 opens no popup and leaves DispFlag untouched. It asks for confirmation
            ' and then overwrites the same eight fields that code 2207 fills.
            Case Is = 2308
                dummy = MsgBox("未定に設定します。", vbExclamation + vbOKCancel + vbDefaultButton1, "未定")
                ' Pressing Cancel leaves every field unchanged. Any other answer falls through to
                ' the overwrite below.
                If dummy = vbCancel Then
                    Exit Sub
                End If

                ' TextBox2071 receives the same word shown in the confirmation title. The other
                ' seven fields in the group are emptied.
                TextBox2071.Text = "未定"
                ComboBox2072.Text = ""
                TextBox2073.Text = ""
                TextBox2074.Text = ""
                Mask2075.Text = ""
                ComboBox2076.Text = ""
                TextBox2077.Text = ""
                TextBox2078.Text = ""

            ' Buttons 2309 and 2310 share ListBox2261. Their codes 2209 and 2210 pick which
            ' address pair receives adrs1 and adrs2 for the chosen row.
            Case Is = 2309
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
                    Call ClearDispFlag()
                    DispFlag(9) = 1
                Else
                    ListBox2261.Visible = False
                    Call ClearDispFlag()
                End If

            Case Is = 2310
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
                    Call ClearDispFlag()
                    DispFlag(10) = 1
                Else
                    ListBox2261.Visible = False
                    Call ClearDispFlag()
                End If

            ' Buttons 2311, 2312, 2313 and 2315 share MonthCalendar2001. Their codes 2211, 2212,
            ' 2213 and 2215 tell MixedControls_DateSelected which year, month and day text boxes
            ' to fill.
            Case Is = 2311
                If DispFlag(11) = 0 Then
                    ' The calendar is anchored under TextBox2094, the year box. The two boxes that
                    ' follow it (2095 and 2096) receive month and day.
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

            Case Is = 2312
                If DispFlag(12) = 0 Then
                    MonthCalendar2001.Left = TextBox2097.Left
                    MonthCalendar2001.Top = TextBox2097.Top + TextBox2097.Height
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

            Case Is = 2313
                If DispFlag(13) = 0 Then
                    MonthCalendar2001.Left = TextBox2101.Left
                    MonthCalendar2001.Top = TextBox2101.Top + TextBox2101.Height
                    MonthCalendar2001.TabIndex = 2213
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    Call ClearDispFlag()
                    DispFlag(13) = 1
                Else
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                End If

            ' Buttons 2314 and 2316 share ListBox2271. Its selected text is copied verbatim into
            ' TextBox2104 or TextBox2109.
            Case Is = 2314
                If DispFlag(14) = 0 Then
                    ListBox2271.Left = TextBox2104.Left
                    ListBox2271.Top = TextBox2104.Top + TextBox2104.Height
                    ListBox2271.TabIndex = 2214
                    ListBox2271.BringToFront()
                    ListBox2271.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                    DispFlag(14) = 1
                Else
                    ListBox2271.Visible = False
                    Call ClearDispFlag()
                End If

            Case Is = 2315
                If DispFlag(15) = 0 Then
                    MonthCalendar2001.Left = TextBox2106.Left
                    MonthCalendar2001.Top = TextBox2106.Top + TextBox2106.Height
                    MonthCalendar2001.TabIndex = 2215
                    MonthCalendar2001.BringToFront()
                    MonthCalendar2001.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    ListBox2271.Visible = False
                    Call ClearDispFlag()
                    DispFlag(15) = 1
                Else
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                End If

            ' This is the last toggle. Every toggle branch, this one included, hides all of the
            ' other four popups plus the calendar, so at most one popup stays visible after any
            ' press.
            Case Is = 2316
                If DispFlag(16) = 0 Then
                    ListBox2271.Left = TextBox2109.Left
                    ListBox2271.Top = TextBox2109.Top + TextBox2109.Height
                    ListBox2271.TabIndex = 2216
                    ListBox2271.BringToFront()
                    ListBox2271.Visible = True
                    ListBox2201.Visible = False
                    ListBox2211.Visible = False
                    ListBox2241.Visible = False
                    ListBox2261.Visible = False
                    MonthCalendar2001.Visible = False
                    Call ClearDispFlag()
                    DispFlag(16) = 1
                Else
                    ListBox2271.Visible = False
                    Call ClearDispFlag()
                End If
        End Select
    End Sub
#End Region

#Region "日付選択(MonthCalendar)"
    ' 日付選択(MonthCalendar)
    Private Sub MixedControls_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1001.DateSelected, MonthCalendar2001.DateSelected
        ' Only e.Start is used, so selecting a range keeps just its first day.
        Dim yr, mn, dy As Integer
        yr = e.Start.Year
        mn = e.Start.Month
        dy = e.Start.Day
        ' The calendar's current TabIndex was set by the button that opened it. This tells the
        ' handler which field group the date belongs to.
        Dim idx As Integer = sender.tabindex

        ' A calendar TabIndex with no case here, such as 2214, ignores the selection and leaves
        ' the calendar visible.
        Select Case idx
            Case Is = 1201
                ' The year is stored as an offset from 1988. For example, a date in 1989 writes 1
                ' and a date in 2020 writes 32. The integer is converted to text implicitly under
                ' Option Strict Off.
                TextBox1002.Text = yr - 1988
                TextBox1003.Text = mn
                TextBox1004.Text = dy
                ' Hiding the calendar after a pick means a further button press starts from a
                ' closed state, because the flags are reset as well.
                MonthCalendar1001.Visible = False
                Call ClearDispFlag()

            ' Codes 2211 to 2213 and 2215 match the TabIndex values written by buttons 2311 to
            ' 2313 and 2315.
            Case Is = 2211
                TextBox2094.Text = yr - 1988
                TextBox2095.Text = mn
                TextBox2096.Text = dy
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()

            Case Is = 2212
                TextBox2097.Text = yr - 1988
                TextBox2098.Text = mn
                TextBox2099.Text = dy
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()

            Case Is = 2213
                TextBox2101.Text = yr - 1988
                TextBox2102.Text = mn
                TextBox2103.Text = dy
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()

            Case Is = 2215
                TextBox2106.Text = yr - 1988
                TextBox2107.Text = mn
                TextBox2108.Text = dy
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()
        End Select
    End Sub
#End Region

#Region "コンボボックスリストボックス選択時の処理"
    ' コンボボックスリストボックス選択時の処理
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2085.SelectedIndexChanged, ListBox1101.SelectedIndexChanged, _
                                                                                                               ListBox2201.SelectedIndexChanged, ListBox2211.SelectedIndexChanged, _
                                                                                                               ListBox2241.SelectedIndexChanged, ListBox2261.SelectedIndexChanged, _
                                                                                                               ListBox2271.SelectedIndexChanged

        ' Any run-time error jumps to err_, where Resume Next continues with the statement after
        ' the failing one. The remaining fields still get filled, and the failing field keeps its
        ' old text. An example is indexing with SelectedIndex -1 after the selection is cleared.
        On Error GoTo err_
        Dim rn, idx As Integer
        ' ListBox1101 and ComboBox2085 are matched by their designer TabIndex. The shared list
        ' boxes are matched by the code written into them by ButtonClick2.
        idx = sender.tabindex

        Select Case idx
            ' This branch reads ShareTBL5 directly with its own null checks instead of a helper.
            ' It does not call ClearDispFlag.
            Case Is = 1101 '設管一覧取得
                rn = ListBox1101.SelectedIndex
                ' A database null would not convert to text, so it is replaced by an empty string
                ' first.
                If IsDBNull(dsShinsei.ShareTBL5(rn)("Name")) Then
                    TextBox1005.Text = ""
                Else
                    TextBox1005.Text = dsShinsei.ShareTBL5(rn)("Name")
                End If
                If IsDBNull(dsShinsei.ShareTBL5(rn)("Name2")) Then
                    TextBox1006.Text = ""
                Else
                    TextBox1006.Text = dsShinsei.ShareTBL5(rn)("Name2")
                End If
                ListBox1101.Visible = False

            ' Each ReadCommonData1 call reads the same row rn of ShareTBL1. The row index is the
            ' list box index, so list order must match the table's row order.
            Case Is = 2201  '申請者情報  氏名
                rn = ListBox2201.SelectedIndex
                Edit2001.Text = ReadCommonData1(rn, "Name") '氏名
                TextBox2002.Text = ReadCommonData1(rn, "Kana") 'ふりがな
                Mask2003.Text = ReadCommonData1(rn, "Mail")  'メールアドレス
                ComboBox2004.Text = ReadCommonData1(rn, "Address1") '住所１
                TextBox2005.Text = ReadCommonData1(rn, "Address2") '住所２
                TextBox2006.Text = ReadCommonData1(rn, "Tel")  '電話番号
                ListBox2201.Visible = False
                Call ClearDispFlag()

            ' Codes 2202 to 2206 all read ListBox2211's current index against ShareTBL2. They
            ' differ only in which form fields receive the columns.
            Case Is = 2202  '設計者情報  資格
                rn = ListBox2211.SelectedIndex
                ComboBox2007.Text = ReadCommonData2(rn, "Qualification")
                ComboBox2008.Text = ReadCommonData2(rn, "RegistClass1")
                TextBox2009.Text = ReadCommonData2(rn, "RegistNum1")
                TextBox2010.Text = ReadCommonData2(rn, "Name")
                ComboBox2011.Text = ReadCommonData2(rn, "Office")
                ComboBox2012.Text = ReadCommonData2(rn, "RegistClass2")
                TextBox2013.Text = ReadCommonData2(rn, "RegistNum2")
                TextBox2014.Text = ReadCommonData2(rn, "OfficeName")
                Mask2015.Text = ReadCommonData2(rn, "Mail")
                ComboBox2016.Text = ReadCommonData2(rn, "Address1")
                TextBox2017.Text = ReadCommonData2(rn, "Address2")
                TextBox2018.Text = ReadCommonData2(rn, "Tel")
                ListBox2211.Visible = False
                Call ClearDispFlag()

            ' This branch copies the same twelve columns as 2202 plus "Books" into TextBox2031.
            Case Is = 2203  '工事監理者情報①  資格
                rn = ListBox2211.SelectedIndex
                ComboBox2019.Text = ReadCommonData2(rn, "Qualification")
                ComboBox2020.Text = ReadCommonData2(rn, "RegistClass1")
                TextBox2021.Text = ReadCommonData2(rn, "RegistNum1")
                TextBox2022.Text = ReadCommonData2(rn, "Name")
                ComboBox2023.Text = ReadCommonData2(rn, "Office")
                ComboBox2024.Text = ReadCommonData2(rn, "RegistClass2")
                TextBox2025.Text = ReadCommonData2(rn, "RegistNum2")
                TextBox2026.Text = ReadCommonData2(rn, "OfficeName")
                Mask2027.Text = ReadCommonData2(rn, "Mail")
                ComboBox2028.Text = ReadCommonData2(rn, "Address1")
                TextBox2029.Text = ReadCommonData2(rn, "Address2")
                TextBox2030.Text = ReadCommonData2(rn, "Tel")
                TextBox2031.Text = ReadCommonData2(rn, "Books")

                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case Is = 2204  '工事監理者情報②  資格
                rn = ListBox2211.SelectedIndex
                ComboBox2032.Text = ReadCommonData2(rn, "Qualification")
                ComboBox2033.Text = ReadCommonData2(rn, "RegistClass1")
                TextBox2034.Text = ReadCommonData2(rn, "RegistNum1")
                TextBox2035.Text = ReadCommonData2(rn, "Name")
                ComboBox2036.Text = ReadCommonData2(rn, "Office")
                ComboBox2037.Text = ReadCommonData2(rn, "RegistClass2")
                TextBox2038.Text = ReadCommonData2(rn, "RegistNum2")
                TextBox2039.Text = ReadCommonData2(rn, "OfficeName")
                Mask2040.Text = ReadCommonData2(rn, "Mail")
                ComboBox2041.Text = ReadCommonData2(rn, "Address1")
                TextBox2042.Text = ReadCommonData2(rn, "Address2")
                TextBox2043.Text = ReadCommonData2(rn, "Tel")
                TextBox2044.Text = ReadCommonData2(rn, "Books")
                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case Is = 2205  '工事監理者情報③  資格
                rn = ListBox2211.SelectedIndex
                ComboBox2045.Text = ReadCommonData2(rn, "Qualification")
                ComboBox2046.Text = ReadCommonData2(rn, "RegistClass1")
                TextBox2047.Text = ReadCommonData2(rn, "RegistNum1")
                TextBox2048.Text = ReadCommonData2(rn, "Name")
                ComboBox2049.Text = ReadCommonData2(rn, "Office")
                ComboBox2050.Text = ReadCommonData2(rn, "RegistClass2")
                TextBox2051.Text = ReadCommonData2(rn, "RegistNum2")
                TextBox2052.Text = ReadCommonData2(rn, "OfficeName")
                Mask2053.Text = ReadCommonData2(rn, "Mail")
                ComboBox2054.Text = ReadCommonData2(rn, "Address1")
                TextBox2055.Text = ReadCommonData2(rn, "Address2")
                TextBox2056.Text = ReadCommonData2(rn, "Tel")
                TextBox2057.Text = ReadCommonData2(rn, "Books")
                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case Is = 2206  '建築施工者情報  資格
                rn = ListBox2211.SelectedIndex
                ComboBox2058.Text = ReadCommonData2(rn, "Qualification")
                ComboBox2059.Text = ReadCommonData2(rn, "RegistClass1")
                TextBox2060.Text = ReadCommonData2(rn, "RegistNum1")
                TextBox2061.Text = ReadCommonData2(rn, "Name")
                ComboBox2062.Text = ReadCommonData2(rn, "Office")
                ComboBox2063.Text = ReadCommonData2(rn, "RegistClass2")
                TextBox2064.Text = ReadCommonData2(rn, "RegistNum2")
                TextBox2065.Text = ReadCommonData2(rn, "OfficeName")
                Mask2066.Text = ReadCommonData2(rn, "Mail")
                ComboBox2067.Text = ReadCommonData2(rn, "Address1")
                TextBox2068.Text = ReadCommonData2(rn, "Address2")
                TextBox2069.Text = ReadCommonData2(rn, "Tel")
                TextBox2070.Text = ReadCommonData2(rn, "Books")
                ListBox2211.Visible = False
                Call ClearDispFlag()

            ' Reads ShareTBL4 by the index picked in ListBox2241. It fills the same eight fields
            ' that button 2308 can reset.
            Case Is = 2207  '構造設計者情報  名称
                '構造設計者　選択時
                rn = ListBox2241.SelectedIndex
                TextBox2071.Text = ReadCommonData4(rn, "Name") '名称
                ComboBox2072.Text = ReadCommonData4(rn, "PermissionClass") '許可証区分
                TextBox2073.Text = ReadCommonData4(rn, "RegistNum") '許可証番号
                TextBox2074.Text = ReadCommonData4(rn, "OfficeName") '事務所名
                Mask2075.Text = ReadCommonData4(rn, "Mail")  'メールアドレス
                ComboBox2076.Text = ReadCommonData4(rn, "Address1") '住所１
                TextBox2077.Text = ReadCommonData4(rn, "Address2") '住所２
                TextBox2078.Text = ReadCommonData4(rn, "Tel")  '電話番号
                ListBox2241.Visible = False
                Call ClearDispFlag()

            Case Is = 2209  '申請物件所在地
                rn = ListBox2261.SelectedIndex
                ComboBox2079.Text = adrs1(rn)  '住所１
                TextBox2080.Text = adrs2(rn)  '住所２
                ListBox2261.Visible = False
                Call ClearDispFlag()

            ' Same lookup as 2209, written into the second address pair, ComboBox2081 and
            ' TextBox2082.
            Case Is = 2210  '工事施工場所
                rn = ListBox2261.SelectedIndex
                ComboBox2081.Text = adrs1(rn) '住所１
                TextBox2082.Text = adrs2(rn)   '住所２
                ListBox2261.Visible = False
                Call ClearDispFlag()

            ' ComboBox2085 keeps its own designer TabIndex. Its handler stays open because it
            ' neither hides anything nor touches the flags.
            Case Is = 2085  'コンボボックス
                rn = ComboBox2085.SelectedIndex
                ' Column 1 of StructureClassification's row rn is shown; other columns of that row
                ' are not used here.
                TextBox2084.Text = StructureClassification(rn, 1)

            ' The list item's display text is copied as-is, with no table lookup, unlike the other
            ' list boxes.
            Case Is = 2214   '設計 完了日西暦
                TextBox2104.Text = ListBox2271.Text
                ListBox2271.Visible = False
                Call ClearDispFlag()

            ' Same as 2214 but for the field under button 2316.
            Case Is = 2216
                TextBox2109.Text = ListBox2271.Text
                ListBox2271.Visible = False
                Call ClearDispFlag()
        End Select
        ' Skips the error label on normal completion; without it the code would fall into Resume
        ' Next with no active error.
        Exit Sub
err_:
        ' Returns to the statement after the one that failed, so one bad value never aborts the
        ' rest of the branch.
        Resume Next
    End Sub
#End Region

#Region "リストボックスの値 Read"
    '使用するリストボックスの値を　リストボックスの行、列の名称で指定して　Readする共通関数

    '共通アドレス帳　氏名情報の読込　Readする共通関数
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String
        ' Row rn is taken as given. An out-of-range index raises here, and the caller's On Error
        ' Resume Next then skips that single assignment.
        If IsDBNull(dsShinsei.ShareTBL1(rn).Item(itm)) Then
            ReadCommonData1 = ""
        Else
            ' The result is returned by assigning to the function name. The column value is
            ' converted to String implicitly under Option Strict Off.
            ReadCommonData1 = dsShinsei.ShareTBL1(rn).Item(itm)
        End If
    End Function

    '共通アドレス帳　設計士,工事監理者、施工者情報の読込　Readする共通関数
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        ' Same null-to-empty rule as ReadCommonData1, applied to ShareTBL2. This table serves the
        ' designer, supervisor and builder groups.
        If IsDBNull(dsShinsei.ShareTBL2(rn).Item(itm)) Then
            ReadCommonData2 = ""
        Else
            ReadCommonData2 = dsShinsei.ShareTBL2(rn).Item(itm)
        End If
    End Function

    '共通アドレス帳　構造・測量・地質・各種図書‐（１）情報の読込　Readする共通関数
    Private Function ReadCommonData4(ByVal rn As Integer, ByVal itm As String) As String
        ' Same rule applied to ShareTBL4. Only the 2207 branch calls this helper.
        If IsDBNull(dsShinsei.ShareTBL4(rn).Item(itm)) Then
            ReadCommonData4 = ""
        Else
            ReadCommonData4 = dsShinsei.ShareTBL4(rn).Item(itm)
        End If
    End Function
#End Region

End Class
