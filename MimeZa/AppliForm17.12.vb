' Event handlers and helpers for part of a form with four panels: they copy picked dates, list
' entries and option clicks into the form's fields, clear a panel, and load saved data for one
' housing record. Many controls share one handler, and the sender's TabIndex is used as a routing
' code, so a list or calendar whose TabIndex is switched writes into a different group of fields.
' Picks from a pop-up list or calendar write their fields and hide the pop-up, and clicks on a
' panel's background hide that panel's pop-ups. Writing the start or completion date boxes fires
' the TextChanged handler, which recomputes the period fields through DateCalc. This happens
' whether the dates are typed, picked, cleared by ClearPanel or loaded by Reference02. The row
' readers turn DBNull into an empty string or zero, so the loaders can assign fields directly.
Imports GrapeCity.Win.Input

Partial Public Class AppliForm17
    Inherits System.Windows.Forms.Form

    '---年月カレンダー選択------------------------------------------------
    Private Sub MixedControls_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected, MonthCalendar2.DateSelected
        ' Only e.Start is read, which for a single-day pick is the chosen day.
        Dim yy As Integer = e.Start.Year
        Dim mm As Integer = e.Start.Month
        Dim dd As Integer = e.Start.Day
        ' sender is typed as Object, so TabIndex is read by late binding. The calendar's current
        ' TabIndex picks the three boxes that get the date: MonthCalendar1 fills 101–103 under
        ' 7101 and 123–125 under 7102, and MonthCalendar2 does the same with 7201 and 7202.
        Dim ti As Integer = CType(sender.tabindex, Integer)

        ' Any other TabIndex leaves every field untouched and the calendar open.
        Select Case ti
            Case 7101
                ' The year is stored as the Gregorian year minus 1988, so a pick in 2005 writes
                ' 17. Month and day are stored as picked.
                Me.TextBox101.Text = CStr(yy - 1988)
                Me.TextBox102.Text = CStr(mm)
                Me.TextBox103.Text = CStr(dd)
                Me.MonthCalendar1.Visible = False
                Call ClearDispFlag()
            Case 7102
                Me.TextBox123.Text = CStr(yy - 1988)
                Me.TextBox124.Text = CStr(mm)
                Me.TextBox125.Text = CStr(dd)
                Me.MonthCalendar1.Visible = False
                Call ClearDispFlag()
            Case 7201
                ' Each of these three writes fires MixedControls_TextChanged, so the period in
                ' TextBox213 and TextBox214 is recomputed three times. Only the last run sees the
                ' whole new start date.
                Me.TextBox207.Text = CStr(yy - 1988)
                Me.TextBox208.Text = CStr(mm)
                Me.TextBox209.Text = CStr(dd)
                Me.MonthCalendar2.Visible = False
                Call ClearDispFlag()
            Case 7202
                ' These are the completion date boxes, so the same three recomputations follow,
                ' with the start date already in place.
                Me.TextBox210.Text = CStr(yy - 1988)
                Me.TextBox211.Text = CStr(mm)
                Me.TextBox212.Text = CStr(dd)
                Me.MonthCalendar2.Visible = False
                Call ClearDispFlag()
        End Select
    End Sub


    '---マスク処理付きエディットボックス選択--------------------------------------
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1102.SelectedIndexChanged, ListBox1103.SelectedIndexChanged, ListBox1105.SelectedIndexChanged, ListBox2001.SelectedIndexChanged, ListBox2002.SelectedIndexChanged, ListBox3001.SelectedIndexChanged, ComboBox461.SelectedIndexChanged, ComboBox217.SelectedIndexChanged
        ' A runtime error resumes at the statement after the failing one. For example, with
        ' SelectedIndex at -1, each read of row -1 throws, that field keeps its old text, and the
        ' rest of the branch still runs.
        On Error GoTo ee
        ' The sender's TabIndex is the routing code. ListBox1103 answers as 1103 or 1104,
        ' ListBox1105 as 1105 or 1106, ListBox2002 as 2002 or 2003 and ListBox3001 as 3001 or
        ' 3002, so one list fills whichever group its current TabIndex names.
        Dim ti As Integer = CType(sender.tabindex, Integer)

        Select Case ti
            Case 1102
                ' The list's selected position is used directly as the row number in ShareTBL1, so
                ' the list items must follow the table's row order.
                Dim idx As Integer = Me.ListBox1102.SelectedIndex
                Me.TextBox105.Text = ReadCommonData1(idx, "Name")
                Me.Mask106.Text = ReadCommonData1(idx, "Mail")
                Me.ComboBox107.Text = ReadCommonData1(idx, "Address1")
                Me.TextBox108.Text = ReadCommonData1(idx, "Address2")
                Me.TextBox109.Text = ReadCommonData1(idx, "Tel")
                Me.ListBox1102.Visible = False
                Call ClearDispFlag()
            Case 1103
                Dim idx As Integer = Me.ListBox1103.SelectedIndex
                ' ListBox1103 reads from ShareTBL4. It fills the 110–115 group under TabIndex 1103
                ' and the 127–132 group under 1104.
                Me.TextBox110.Text = ReadCommonData4(idx, "Name")
                Me.TextBox111.Text = ReadCommonData4(idx, "OfficeName")
                Me.Mask112.Text = ReadCommonData4(idx, "Mail")
                Me.ComboBox113.Text = ReadCommonData4(idx, "Address1")
                Me.TextBox114.Text = ReadCommonData4(idx, "Address2")
                Me.TextBox115.Text = ReadCommonData4(idx, "Tel")
                Me.ListBox1103.Visible = False
                Call ClearDispFlag()
            Case 1106
                Dim idx As Integer = Me.ListBox1105.SelectedIndex
                ' ListBox1105 reads from ShareTBL2. Under 1106 it fills 116–121, and under 1105 it
                ' fills the same 110–115 group that ListBox1103 fills from ShareTBL4.
                Me.TextBox116.Text = ReadCommonData2(idx, "Name")
                Me.TextBox117.Text = ReadCommonData2(idx, "OfficeName")
                Me.Mask118.Text = ReadCommonData2(idx, "Mail")
                Me.ComboBox119.Text = ReadCommonData2(idx, "Address1")
                Me.TextBox120.Text = ReadCommonData2(idx, "Address2")
                Me.TextBox121.Text = ReadCommonData2(idx, "Tel")
                Me.ListBox1105.Visible = False
                Call ClearDispFlag()
            Case 1105
                Dim idx As Integer = Me.ListBox1105.SelectedIndex
                Me.TextBox110.Text = ReadCommonData2(idx, "Name")
                Me.TextBox111.Text = ReadCommonData2(idx, "OfficeName")
                Me.Mask112.Text = ReadCommonData2(idx, "Mail")
                Me.ComboBox113.Text = ReadCommonData2(idx, "Address1")
                Me.TextBox114.Text = ReadCommonData2(idx, "Address2")
                Me.TextBox115.Text = ReadCommonData2(idx, "Tel")
                Me.ListBox1105.Visible = False
                Call ClearDispFlag()
            Case 1104
                Dim idx As Integer = Me.ListBox1103.SelectedIndex
                Me.TextBox127.Text = ReadCommonData4(idx, "Name")
                Me.TextBox128.Text = ReadCommonData4(idx, "OfficeName")
                Me.Mask129.Text = ReadCommonData4(idx, "Mail")
                Me.ComboBox130.Text = ReadCommonData4(idx, "Address1")
                Me.TextBox131.Text = ReadCommonData4(idx, "Address2")
                Me.TextBox132.Text = ReadCommonData4(idx, "Tel")
                Me.ListBox1103.Visible = False
                Call ClearDispFlag()
            Case 217
                ' The label holds a one-based code, so index 0 shows as 1, and column 1 of
                ' YotoKubun02 gives the matching text. Unlike the list branches, this combo box is
                ' not hidden and ClearDispFlag is not called.
                Dim idx As Integer = Me.ComboBox217.SelectedIndex
                Me.Label217.Text = CStr(idx + 1)
                Me.TextBox217.Text = YotoKubun02(idx, 1)
                Exit Select
            Case 2001
                Dim idx As Integer = Me.ListBox2001.SelectedIndex
                ' adrs1 and adrs2 are read at the list's selected position, so both arrays must
                ' follow the list's item order.
                Me.ComboBox204.Text = adrs1(idx)
                Me.TextBox205.Text = adrs2(idx)
                Me.ListBox2001.Visible = False
                Call ClearDispFlag()
            Case 2002
                Dim idx As Integer = Me.ListBox2002.SelectedIndex
                Me.Label218.Text = CStr(idx + 1)
                ' Each YotoKubun03 row gives two texts: column 2 goes to TextBox218 and column 1
                ' to TextBox2180. The label again shows the one-based code.
                Me.TextBox218.Text = YotoKubun03(idx, 2)
                Me.TextBox2180.Text = YotoKubun03(idx, 1)
                Me.ListBox2002.Visible = False
                Call ClearDispFlag()
            Case 2003
                Dim idx As Integer = Me.ListBox2002.SelectedIndex
                Me.Label219.Text = CStr(idx + 1)
                ' Under TabIndex 2003 the same list fills the second set, Label219, TextBox219 and
                ' TextBox2190.
                Me.TextBox219.Text = YotoKubun03(idx, 2)
                Me.TextBox2190.Text = YotoKubun03(idx, 1)
                Me.ListBox2002.Visible = False
                Call ClearDispFlag()
            Case 461
                ' This works like ComboBox217, except that ClearDispFlag is called. The combo
                ' still stays visible.
                Dim idx As Integer = Me.ComboBox461.SelectedIndex
                Me.Label402.Text = CStr(idx + 1)
                Me.TextBox451.Text = YotoKubun02(idx, 1)
                Call ClearDispFlag()
            Case 3001
                Dim idx As Integer = Me.ListBox3001.SelectedIndex
                Me.Label403.Text = CStr(idx + 1)
                ' ListBox3001 fills the 403/452/462 set under TabIndex 3001 and the 404/453/463
                ' set under 3002.
                Me.TextBox452.Text = YotoKubun03(idx, 2)
                Me.TextBox462.Text = YotoKubun03(idx, 1)
                Me.ListBox3001.Visible = False
                Call ClearDispFlag()
            Case 3002
                Dim idx As Integer = Me.ListBox3001.SelectedIndex
                Me.Label404.Text = CStr(idx + 1)
                Me.TextBox453.Text = YotoKubun03(idx, 2)
                Me.TextBox463.Text = YotoKubun03(idx, 1)
                Me.ListBox3001.Visible = False
                Call ClearDispFlag()
        End Select
        ' Normal flow leaves here so that it doesn't fall into the error label.
        Exit Sub
ee:
        Resume Next
    End Sub
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String
        ' Reads column itm of row rn in ShareTBL1 of dsShinsei. A null field becomes an empty
        ' string, and any other value is converted with CType. An rn outside the table throws,
        ' which the calling handler's On Error absorbs.
        If IsDBNull(Me.dsShinsei.ShareTBL1(rn).Item(itm)) Then
            Return ""
        Else
            Return CType(Me.dsShinsei.ShareTBL1(rn).Item(itm), String)
        End If
    End Function
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        ' This is the same read as ReadCommonData1, but against ShareTBL2, the source behind
        ' ListBox1105.
        If IsDBNull(Me.dsShinsei.ShareTBL2(rn).Item(itm)) Then
            Return ""
        Else
            Return CType(Me.dsShinsei.ShareTBL2(rn).Item(itm), String)
        End If
    End Function
    Private Function ReadCommonData4(ByVal rn As Integer, ByVal itm As String) As String
        ' This is the same read against ShareTBL4, the source behind ListBox1103.
        If IsDBNull(Me.dsShinsei.ShareTBL4(rn).Item(itm)) Then
            Return ""
        Else
            Return CType(Me.dsShinsei.ShareTBL4(rn).Item(itm), String)
        End If
    End Function


    '---ラジオボタン・チェックボックス選択--------------------------------------
    Private Sub MixedControls_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1201.Click, CheckBox1202.Click, CheckBox2101.Click, CheckBox2102.Click, CheckBox2103.Click, CheckBox2104.Click, CheckBox2105.Click, CheckBox2106.Click, CheckBox2111.Click, CheckBox2112.Click, CheckBox2113.Click, CheckBox2114.Click, CheckBox2115.Click, CheckBox2116.Click, CheckBox2117.Click, CheckBox2118.Click, CheckBox2119.Click, CheckBox2120.Click, CheckBox2121.Click, CheckBox2122.Click, CheckBox2123.Click, CheckBox2124.Click, CheckBox2125.Click, CheckBox2131.Click, CheckBox2132.Click, CheckBox2133.Click, CheckBox2134.Click, CheckBox2135.Click, CheckBox2141.Click, CheckBox2142.Click, CheckBox2143.Click, CheckBox2144.Click, CheckBox2151.Click, CheckBox2152.Click, CheckBox2153.Click, CheckBox2161.Click, CheckBox2162.Click, CheckBox2163.Click, CheckBox2164.Click, CheckBox2165.Click, CheckBox2166.Click, CheckBox2167.Click, CheckBox2171.Click, CheckBox2172.Click, CheckBox2173.Click, CheckBox2174.Click, CheckBox2175.Click, CheckBox2176.Click, CheckBox2177.Click, CheckBox2181.Click, CheckBox2182.Click, CheckBox2183.Click, CheckBox2184.Click, CheckBox2185.Click, CheckBox2186.Click, CheckBox2187.Click, CheckBox2191.Click, CheckBox2192.Click, CheckBox2193.Click, CheckBox2194.Click, CheckBox2195.Click, CheckBox2196.Click, CheckBox2201.Click, CheckBox2202.Click, CheckBox2203.Click, CheckBox2204.Click, CheckBox2205.Click, CheckBox2206.Click, CheckBox2211.Click, CheckBox2212.Click, CheckBox2213.Click, CheckBox2214.Click, CheckBox2215.Click, CheckBox2216.Click, CheckBox3011.Click, CheckBox3012.Click, CheckBox3013.Click, CheckBox3014.Click, CheckBox3015.Click, CheckBox3021.Click, CheckBox3022.Click, CheckBox3023.Click, CheckBox3031.Click, CheckBox3032.Click, CheckBox3033.Click, CheckBox3034.Click, CheckBox3035.Click, CheckBox3036.Click, CheckBox3037.Click, CheckBox3038.Click, CheckBox3039.Click, CheckBox3041.Click, CheckBox3042.Click, CheckBox3043.Click, CheckBox3044.Click, CheckBox4001.Click, CheckBox4002.Click, CheckBox4003.Click, CheckBox4011.Click, CheckBox4012.Click, CheckBox4021.Click, CheckBox4022.Click, CheckBox4031.Click, CheckBox4032.Click, CheckBox4033.Click, CheckBox3001.Click, CheckBox3002.Click, CheckBox3003.Click, CheckBox3004.Click, CheckBox3005.Click, Panel10.Click, Panel20.Click, Panel40.Click, ListBox1102.Click, ListBox1103.Click, ListBox1105.Click, ListBox2001.Click, ListBox2002.Click
        ' A checkbox's TabIndex encodes both its group and its option: subtracting the group's
        ' base gives a one-based option number. For example, a sender at 2113 falls in 2111–2125,
        ' so Label202 becomes 3 and SetCheckBox03 gets 3.
        Dim ti As Integer = CType(sender.TabIndex, Integer)

        Select Case ti
            Case 1201, 1202
                ' The label keeps the chosen option as text next to what SetCheckBoxNN shows.
                ' ClearPanel writes an empty label and 0 to mean no choice.
                Me.Label127.Text = CStr(ti - 1200)
                Call SetCheckBox01(ti - 1200)
            Case 2101, 2102, 2103, 2104, 2105, 2106
                Me.Label201.Text = CStr(ti - 2100)
                Call SetCheckBox02(ti - 2100)
            Case 2111, 2112, 2113, 2114, 2115, 2116, 2117, 2118, 2119, 2120, 2121, 2122, 2123, 2124, 2125
                ' This group has fifteen options, so 2111 to 2125 map to 1 to 15.
                Me.Label202.Text = CStr(ti - 2110)
                Call SetCheckBox03(ti - 2110)
            Case 2131, 2132, 2133, 2134, 2135
                Me.Label206.Text = CStr(ti - 2130)
                Call SetCheckBox04(ti - 2130)
            Case 2141, 2142, 2143, 2144
                Me.Label215.Text = CStr(ti - 2140)
                Call SetCheckBox05(ti - 2140)
            Case 2151, 2152, 2153
                Me.Label216.Text = CStr(ti - 2150)
                Call SetCheckBox06(ti - 2150)
            Case 2161, 2162, 2163, 2164, 2165, 2166, 2167
                Me.Label226.Text = CStr(ti - 2160)
                Call SetCheckBox07(ti - 2160)
            Case 2171, 2172, 2173, 2174, 2175, 2176, 2177
                Me.Label227.Text = CStr(ti - 2170)
                Call SetCheckBox08(ti - 2170)
            Case 2181, 2182, 2183, 2184, 2185, 2186, 2187
                Me.Label228.Text = CStr(ti - 2180)
                Call SetCheckBox09(ti - 2180)
            Case 2191, 2192, 2193, 2194, 2195, 2196
                Me.Label229.Text = CStr(ti - 2190)
                Call SetCheckBox10(ti - 2190)
            Case 2201, 2202, 2203, 2204, 2205, 2206
                Me.Label230.Text = CStr(ti - 2200)
                Call SetCheckBox11(ti - 2200)
            Case 2211, 2212, 2213, 2214, 2215, 2216
                Me.Label231.Text = CStr(ti - 2210)
                Call SetCheckBox12(ti - 2210)
            Case 3001, 3002, 3003, 3004, 3005
                Me.Label302.Text = CStr(ti - 3000)
                Call SetCheckBox13(ti - 3000)
            Case 3011, 3012, 3013, 3014, 3015
                Me.Label303.Text = CStr(ti - 3010)
                Call SetCheckBox14(ti - 3010)
            Case 3021, 3022, 3023
                Me.Label304.Text = CStr(ti - 3020)
                Call SetCheckBox15(ti - 3020)
            ' Nine options here: 3031 to 3039 map to 1 to 9 for Label305.
            Case 3031, 3032, 3033, 3034, 3035, 3036, 3037, 3038, 3039
                Me.Label305.Text = CStr(ti - 3030)
                Call SetCheckBox16(ti - 3030)
            Case 3041, 3042, 3043, 3044
                Me.Label306.Text = CStr(ti - 3040)
                Call SetCheckBox17(ti - 3040)
            Case 4001, 4002, 4003
                Me.Label401.Text = CStr(ti - 4000)
                Call SetCheckBox18(ti - 4000)
            Case 4011, 4012
                Me.Label405.Text = CStr(ti - 4010)
                Call SetCheckBox19(ti - 4010)
            Case 4021, 4022
                Me.Label406.Text = CStr(ti - 4020)
                Call SetCheckBox20(ti - 4020)
            Case 4031, 4032, 4033
                Me.Label409.Text = CStr(ti - 4030)
                Call SetCheckBox21(ti - 4030)
            ' A click inside an open list hides it. Both routing codes of a shared list are
            ' listed, so the list is hidden whichever group it currently targets.
            Case 1102
                Me.ListBox1102.Visible = False
            Case 1103, 1104
                Me.ListBox1103.Visible = False
            Case 1106
                Me.ListBox1105.Visible = False
            Case 1105
                Me.ListBox1105.Visible = False
            Case 2001
                Me.ListBox2001.Visible = False
            Case 2002, 2003
                Me.ListBox2002.Visible = False
            Case 3001, 3002
                Me.ListBox3001.Visible = False
            ' The codes 10000, 20000 and 40000 hide a whole group of pop-ups at once. This lets a
            ' click on a panel's background close any list or calendar open there.
            Case 10000
                Me.ListBox1102.Visible = False
                Me.ListBox1103.Visible = False
                Me.ListBox1105.Visible = False
                Me.MonthCalendar1.Visible = False
            Case 20000
                Me.ListBox2001.Visible = False
                Me.ListBox2002.Visible = False
                Me.MonthCalendar2.Visible = False
            Case 40000
                Me.ListBox3001.Visible = False
        End Select
    End Sub


    '---テキストから数値(日付)変換--------------------------------------------------
    Private Sub MixedControls_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox101.TextChanged, TextBox102.TextChanged, TextBox103.TextChanged, TextBox123.TextChanged, TextBox124.TextChanged, TextBox125.TextChanged, TextBox207.TextChanged, TextBox208.TextChanged, TextBox209.TextChanged, TextBox210.TextChanged, TextBox211.TextChanged, TextBox212.TextChanged
        ' The box's TabIndex tells which group was edited, so typing into any part of a date
        ' closes that group's calendar.
        Dim ti As Integer = CType(sender.tabindex, Integer)

        Select Case ti
            Case 101, 102, 103, 123, 124, 125
                Me.MonthCalendar1.Visible = False
            Case 207, 208, 209, 210, 211, 212
                Me.MonthCalendar2.Visible = False
                ' Only the start date (207–209) and completion date (210–212) feed a derived
                ' period. The dates in 101–103 and 123–125 do not.
                Dim yy2, mm2, dd2, yy3, mm3, dd3 As Integer
                ' Blank fields count as 0. Any other text that is not a whole number also counts
                ' as 0.
                If Me.TextBox207.Text = "" Then
                    yy2 = 0
                Else
                    Call Integer.TryParse(Me.TextBox207.Text, yy2)
                End If
                If Me.TextBox208.Text = "" Then
                    mm2 = 0
                Else
                    Call Integer.TryParse(Me.TextBox208.Text, mm2)
                End If
                If Me.TextBox209.Text = "" Then
                    dd2 = 0
                Else
                    Call Integer.TryParse(Me.TextBox209.Text, dd2)
                End If
                If Me.TextBox210.Text = "" Then
                    yy3 = 0
                Else
                    Call Integer.TryParse(Me.TextBox210.Text, yy3)
                End If
                If Me.TextBox211.Text = "" Then
                    mm3 = 0
                Else
                    Call Integer.TryParse(Me.TextBox211.Text, mm3)
                End If
                If Me.TextBox212.Text = "" Then
                    dd3 = 0
                Else
                    Call Integer.TryParse(Me.TextBox212.Text, dd3)
                End If
                Dim dd, mm, yy As Integer
                ' DateCalc is given yy and mm first, then the start and completion dates.
                ' Afterwards, yy and mm are shown as the years and months in TextBox213 and
                ' TextBox214. With both dates blank, all six inputs are 0.
                Call DateCalc(yy, mm, yy2, mm2, dd2, yy3, mm3, dd3)
                Me.TextBox213.Text = CStr(yy)
                Me.TextBox214.Text = CStr(mm)
        End Select
    End Sub


    '----------------------------------------------------------------------
    Private Sub ClearPanel(ByVal n As Integer)
        ' n picks the panel, 1 to 4. Any other value changes nothing.
        Dim i As Integer
        Select Case n
            Case 1
                ' Clearing the date boxes fires MixedControls_TextChanged, which hides
                ' MonthCalendar1.
                Me.TextBox101.Text = ""
                Me.TextBox102.Text = ""
                Me.TextBox103.Text = ""
                Me.TextBox104.Text = ""
                Me.TextBox105.Text = ""
                Me.Mask106.Text = ""
                Me.ComboBox107.Text = ""
                Me.TextBox108.Text = ""
                Me.TextBox109.Text = ""
                Me.TextBox110.Text = ""
                Me.TextBox111.Text = ""
                Me.Mask112.Text = ""
                Me.ComboBox113.Text = ""
                Me.TextBox114.Text = ""
                Me.TextBox115.Text = ""
                Me.TextBox116.Text = ""
                Me.TextBox117.Text = ""
                Me.Mask118.Text = ""
                Me.ComboBox119.Text = ""
                Me.TextBox120.Text = ""
                Me.TextBox121.Text = ""
                Me.TextBox122.Text = ""
                Me.TextBox123.Text = ""
                Me.TextBox124.Text = ""
                Me.TextBox125.Text = ""
                Me.ComboBox126.Text = ""
                Me.TextBox127.Text = ""
                Me.TextBox128.Text = ""
                Me.Mask129.Text = ""
                Me.ComboBox130.Text = ""
                Me.TextBox131.Text = ""
                Me.TextBox132.Text = ""
                ' An empty label together with option 0 marks no choice. This is the pair that
                ' MixedControls_Click1 otherwise sets to a number.
                Me.Label127.Text = ""
                Call SetCheckBox01(0)
            Case 2
                Me.Label201.Text = "" : Call SetCheckBox02(0)
                Me.Label202.Text = "" : Call SetCheckBox03(0)
                Me.Number203.Text = ""
                Me.ComboBox204.Text = ""
                Me.TextBox205.Text = ""
                Me.Label206.Text = "" : Call SetCheckBox04(0)
                ' Clearing 207–212 fires MixedControls_TextChanged, which rewrites TextBox213 and
                ' TextBox214 from the blank dates. Clearing those two afterwards is what leaves
                ' them empty, so this order must be kept.
                Me.TextBox207.Text = ""
                Me.TextBox208.Text = ""
                Me.TextBox209.Text = ""
                Me.TextBox210.Text = ""
                Me.TextBox211.Text = ""
                Me.TextBox212.Text = ""
                Me.TextBox213.Text = ""
                Me.TextBox214.Text = ""
                Me.Label215.Text = "" : Call SetCheckBox05(0)
                Me.Label216.Text = "" : Call SetCheckBox06(0)
                ' Code labels are cleared along with the texts they index, so no label is left
                ' showing a code without its text.
                Me.Label217.Text = ""
                Me.Label218.Text = ""
                Me.Label219.Text = ""
                Me.TextBox217.Text = ""
                Me.TextBox218.Text = ""
                Me.TextBox219.Text = ""
                Me.ComboBox217.Text = ""
                Me.TextBox2180.Text = ""
                Me.TextBox2190.Text = ""
                Me.ComboBox220.Text = ""
                Me.ComboBox221.Text = ""
                Me.ComboBox222.Text = ""
                Me.ComboBox223.Text = ""
                Me.ComboBox224.Text = ""
                Me.ComboBox225.Text = ""
                Me.Label226.Text = "" : Call SetCheckBox07(0)
                Me.Label227.Text = "" : Call SetCheckBox08(0)
                Me.Label228.Text = "" : Call SetCheckBox09(0)
                Me.Label229.Text = "" : Call SetCheckBox10(0)
                Me.Label230.Text = "" : Call SetCheckBox11(0)
                Me.Label231.Text = "" : Call SetCheckBox12(0)
                Me.Number232.Text = ""
                Me.Number233.Text = ""
                Me.Number234.Text = ""
                Me.Number235.Text = ""
                Me.Number236.Text = ""
                Me.Number237.Text = ""
                Me.TextBox238.Text = ""
                Me.TextBox239.Text = ""
                Me.TextBox240.Text = ""
                Me.TextBox241.Text = ""
                Me.TextBox242.Text = ""
                Me.TextBox243.Text = ""
                Me.Number244.Text = ""
            Case 3
                Me.TextBox301.Text = ""
                Me.Label302.Text = "" : Call SetCheckBox13(0)
                Me.Label303.Text = "" : Call SetCheckBox14(0)
                Me.Label304.Text = "" : Call SetCheckBox15(0)
                Me.Label305.Text = "" : Call SetCheckBox16(0)
                Me.Label306.Text = "" : Call SetCheckBox17(0)
                Me.TextBox307.Text = ""
                Me.TextBox308.Text = ""
                Me.TextBox309.Text = ""
                Me.TextBox310.Text = ""
                Me.Number311.Text = ""
                Me.Number312.Text = ""
                Me.Number313.Text = ""
                Me.Number314.Text = ""
            Case 4
                Me.Label401.Text = "" : Call SetCheckBox18(0)
                ' Labels 402–404 hold the one-based codes set from ComboBox461 and ListBox3001,
                ' and they are cleared with those texts.
                Me.Label402.Text = ""
                Me.Label403.Text = ""
                Me.Label404.Text = ""
                Me.TextBox451.Text = ""
                Me.TextBox452.Text = ""
                Me.TextBox453.Text = ""
                Me.ComboBox461.Text = ""
                Me.TextBox462.Text = ""
                Me.TextBox463.Text = ""
                Me.Label405.Text = "" : Call SetCheckBox19(0)
                Me.Label406.Text = "" : Call SetCheckBox20(0)
                Me.TextBox407.Text = ""
                Me.TextBox408.Text = ""
                Me.Label409.Text = "" : Call SetCheckBox21(0)
                Me.Number410.Text = ""
                Me.Number411.Text = ""
        End Select
    End Sub
    Private Sub Reference01()
        Dim selectString As String
        ' The same HousingID filter string is applied to all three views in turn.
        selectString = "HousingID = " & SelectIndex
        ' Setting RowFilter changes DataView2 for all its users, and the filter stays in place
        ' after this method returns.
        Me.DataView2.RowFilter = selectString
        ' Only row 0 is read, even if several rows match. With no match, the fields keep whatever
        ' they held before, since nothing is cleared here.
        Dim rCount As Integer = Me.DataView2.Count
        If rCount > 0 Then
            Me.TextBox105.Text = ReadDataView2(0, "OwnerName")
            Me.Mask106.Text = ReadDataView2(0, "OwnerMail")
            Me.ComboBox107.Text = ReadDataView2(0, "OwnerAddress1")
            Me.TextBox108.Text = ReadDataView2(0, "OwnerAddress2")
            Me.TextBox109.Text = ReadDataView2(0, "OwnerTel")
        End If

        Me.DataView2_2.RowFilter = selectString
        rCount = Me.DataView2_2.Count
        If rCount > 0 Then
            ' Const* columns from DataView2_2 fill the 110–115 group, the same fields ListBox1103
            ' fills under TabIndex 1103.
            Me.TextBox110.Text = ReadDataView2_2(0, "ConstName")
            Me.TextBox111.Text = ReadDataView2_2(0, "ConstOfficeName")
            Me.Mask112.Text = ReadDataView2_2(0, "ConstMail")
            Me.ComboBox113.Text = ReadDataView2_2(0, "ConstAddress1")
            Me.TextBox114.Text = ReadDataView2_2(0, "ConstAddress2")
            Me.TextBox115.Text = ReadDataView2_2(0, "ConstTel")
        End If

        Me.DataView2_1.RowFilter = selectString
        rCount = Me.DataView2_1.Count
        If rCount > 0 Then
            ' Super1* columns from DataView2_1 fill the 116–121 group, the fields ListBox1105
            ' fills under 1106. The 127–132 group is not loaded here.
            Me.TextBox116.Text = ReadDataView2_1(0, "Super1Name")
            Me.TextBox117.Text = ReadDataView2_1(0, "Super1OfficeName")
            Me.Mask118.Text = ReadDataView2_1(0, "Super1Mail")
            Me.ComboBox119.Text = ReadDataView2_1(0, "Super1Address1")
            Me.TextBox120.Text = ReadDataView2_1(0, "Super1Address2")
            Me.TextBox121.Text = ReadDataView2_1(0, "Super1Tel")
        End If
    End Sub
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String
        ' Reads column itm of row rn in the filtered view, and DBNull becomes an empty string.
        ' Callers read row 0 only after checking Count, because a row past the end would throw.
        If IsDBNull(Me.DataView2.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CType(Me.DataView2.Item(rn).Item(itm), String)
        End If
    End Function
    Private Function ReadDataView2_1(ByVal rn As Integer, ByVal itm As String) As String
        ' This is the same read against DataView2_1, the Super1* source.
        If IsDBNull(Me.DataView2_1.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CType(Me.DataView2_1.Item(rn).Item(itm), String)
        End If
    End Function
    Private Function ReadDataView2_2(ByVal rn As Integer, ByVal itm As String) As String
        ' This is the same read against DataView2_2, the Const* source.
        If IsDBNull(Me.DataView2_2.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CType(Me.DataView2_2.Item(rn).Item(itm), String)
        End If
    End Function
    Private Sub Reference02()
        ' t holds the four SiteArea0101–0104 values; Dim t(3) gives indexes 0 to 3.
        Dim t(3) As Double
        Dim i, n As Integer
        Dim selectString As String = "HousingID = " & SelectIndex
        Me.DataView3.RowFilter = selectString
        Dim rCount As Integer = Me.DataView3.Count
        If rCount > 0 Then
            ' Only the first matching row is used. With no match, the address, dates and area keep
            ' their current contents.
            Me.ComboBox204.Text = ReadDataView3(0, "Address0101")
            Me.TextBox205.Text = ReadDataView3(0, "Address0102")
            ' Table3 stores 都市計画区域内 as 1 and this page's options (1) to (5) as 2 to 6, so the
            ' code is one lower here. A null CityPlan or a bare 都市計画区域内 gives 0, no option.
            n = ReadDataView3int(0, "CityPlan")
            If n > 0 Then n = n - 1
            Me.Label206.Text = CStr(n)
            Call SetCheckBox04(n)
            ' Each of these six writes fires MixedControls_TextChanged, so the period in
            ' TextBox213 and TextBox214 is recomputed after each one. It ends up matching the
            ' loaded dates.
            Me.TextBox207.Text = ReadDataView3(0, "StartDateYear")
            Me.TextBox208.Text = ReadDataView3(0, "StartDateMonth")
            Me.TextBox209.Text = ReadDataView3(0, "StartDateDay")
            Me.TextBox210.Text = ReadDataView3(0, "CompletDateYear")
            Me.TextBox211.Text = ReadDataView3(0, "CompletDateMonth")
            Me.TextBox212.Text = ReadDataView3(0, "CompletDateDay")
            ' A null area reads as 0 through ReadDataView3dbl, so a missing part adds nothing to
            ' the total.
            t(0) = ReadDataView3dbl(0, "SiteArea0101")
            t(1) = ReadDataView3dbl(0, "SiteArea0102")
            t(2) = ReadDataView3dbl(0, "SiteArea0103")
            t(3) = ReadDataView3dbl(0, "SiteArea0104")
            Dim tt As Double = 0
            For i = 0 To 3
                tt += t(i)
            Next
            ' The four parts are summed into Number244. For example, 120.5, 30, null and 0 give
            ' 150.5.
            Me.Number244.Value = tt
        End If
    End Sub
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String
        ' A null field becomes an empty string, and any other value is converted with CType. For
        ' example, a stored number 17 becomes "17" for the date boxes.
        If IsDBNull(Me.DataView3.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CType(Me.DataView3.Item(rn).Item(itm), String)
        End If
    End Function
    Private Function ReadDataView3int(ByVal rn As Integer, ByVal itm As String) As Integer
        ' A null becomes 0, which Reference02 treats as no option. Other values go through CType,
        ' so a value that can't become an Integer throws out of this method.
        If IsDBNull(Me.DataView3.Item(rn).Item(itm)) Then
            Return 0
        Else
            Return CType(Me.DataView3.Item(rn).Item(itm), Integer)
        End If
    End Function
    Private Function ReadDataView3dbl(ByVal rn As Integer, ByVal itm As String) As Double
        ' A null becomes 0 so it drops out of the SiteArea sum. Other values are converted to
        ' Double with CType.
        If IsDBNull(Me.DataView3.Item(rn).Item(itm)) Then
            Return 0
        Else
            Return CType(Me.DataView3.Item(rn).Item(itm), Double)
        End If
    End Function
End Class
