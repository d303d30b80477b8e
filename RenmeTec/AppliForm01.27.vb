' Drives the form's pop-up pickers. Four buttons toggle shared list boxes that appear just below
' their target text boxes. Two shared handlers copy a picked date or list entry into the matching
' fields. Each picker control serves several targets, and its TabIndex, set before it is shown, is
' the key the handlers switch on to choose which fields receive the value. DispFlag entries record
' which picker a button opened, so a second click on the same button takes the closing branch.
' List picks are looked up by row position in the dsShinsei shared tables, and the ReadCommonData
' helpers turn DBNull into an empty string.
Option Explicit On

Imports System.Data.OleDb
Imports C1.Win.C1FlexGrid

Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles ListBox4102 under TextBox4078. When DispFlag(31) is 0, the list is placed flush
    ''' below the text box and given TabIndex 4102, so the shared SelectedIndexChanged handler
    ''' routes its pick into TextBox4078 through Case 4102. The list is then raised above
    ''' neighbouring controls and shown. The other three pop-up lists are hidden, so only one of
    ''' them is open at a time.
    ''' </summary>
    Private Sub Button4002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4002.Click
        '委任先選択

        If DispFlag(31) = 0 Then
            ListBox4102.Left = TextBox4078.Left
            ListBox4102.Top = TextBox4078.Top + TextBox4078.Height
            ListBox4102.TabIndex = 4102
            ListBox4102.BringToFront()
            ListBox4102.Visible = True
            ListBox4101.Visible = False
            ListBox4103.Visible = False
            ListBox4105.Visible = False
            ' The flag is set only after ClearDispFlag, so that whatever that call resets, this
            ' button's entry reads 1 on the next click and the Else branch hides the list.
            Call ClearDispFlag()
            DispFlag(31) = 1
        Else
            ListBox4102.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' Opens or closes ListBox4103 below TextBox4079, toggled by DispFlag(32). TabIndex 4103 is
    ''' what makes a later pick land in TextBox4079 through Case 4103. Button4004 reuses the same
    ''' list with a different TabIndex for another target.
    ''' </summary>
    Private Sub Button4003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4003.Click
        '代理人　業務実施者
        If DispFlag(32) = 0 Then
            ListBox4103.Left = TextBox4079.Left
            ListBox4103.Top = TextBox4079.Top + TextBox4079.Height
            ListBox4103.TabIndex = 4103
            ListBox4103.BringToFront()
            ListBox4103.Visible = True
            ListBox4101.Visible = False
            ListBox4102.Visible = False
            ListBox4105.Visible = False
            Call ClearDispFlag()
            DispFlag(32) = 1
        Else
            ListBox4103.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same list as Button4003, but places it under TextBox4080 and tags it 4104, so Case
    ''' 4104 writes the pick into TextBox4080. Because this button tests DispFlag(33) rather than
    ''' DispFlag(32), a click here while the list is open for Button4003 takes the opening branch
    ''' whenever DispFlag(33) is 0. The list then moves under TextBox4080 instead of being hidden.
    ''' </summary>
    Private Sub Button4004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4004.Click
        '代理人　業務実施者
        If DispFlag(33) = 0 Then
            ListBox4103.Left = TextBox4080.Left
            ListBox4103.Top = TextBox4080.Top + TextBox4080.Height
            ListBox4103.TabIndex = 4104
            ListBox4103.BringToFront()
            ListBox4103.Visible = True
            ListBox4101.Visible = False
            ListBox4102.Visible = False
            ListBox4105.Visible = False
            Call ClearDispFlag()
            DispFlag(33) = 1
        Else
            ListBox4103.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' Toggles ListBox4105 beneath TextBox4028 via DispFlag(34). TabIndex 4105 routes the pick to
    ''' TextBox4028 through Case 4105. It hides ListBox4101, 4102 and 4103 so this is the only
    ''' pop-up list showing.
    ''' </summary>
    Private Sub Button4005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4005.Click
        '界上章入力者　前回、今回、今後
        If DispFlag(34) = 0 Then
            ListBox4105.Left = TextBox4028.Left
            ListBox4105.Top = TextBox4028.Top + TextBox4028.Height
            ListBox4105.TabIndex = 4105
            ListBox4105.BringToFront()
            ListBox4105.Visible = True
            ListBox4101.Visible = False
            ListBox4102.Visible = False
            ListBox4103.Visible = False
            Call ClearDispFlag()
            DispFlag(34) = 1
        Else
            ListBox4105.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' Shared DateSelected handler for both calendars. e.Start is the first day of the selected
    ''' range, which for a single click is the clicked date. The sender's TabIndex, not which
    ''' calendar fired, picks the destination. MonthCalendar3301 serves five date rows, so it must
    ''' carry 3389, 3392, 3396, 3401 or 3406 when a date is picked. Any other TabIndex matches no
    ''' Case, the selection is ignored, and the calendar stays visible.
    ''' </summary>
    Private Sub MixedControls_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar3301.DateSelected, MonthCalendar1201.DateSelected

        Dim years As Integer
        Dim months As Integer
        Dim days As Integer
        ' tabind is filled from sender.tabindex, a late-bound member access on an Object parameter
        ' that resolves at run time against the calendar that raised the event.
        Dim tabind As Integer

        '年月日を選択
        years = e.Start.Year
        months = e.Start.Month 'カレンダー上部の月を選択（＊数字キーで不可）
        days = e.Start.Day

        '字のTabIndexを取得
        tabind = CType(sender.tabindex, Integer)

        '各日付
        '数字キーで選択したカレンダーは非表示にする
        Select Case tabind
            ' The year is stored as the year minus 1988, the Heisei era count, so a date in 2010
            ' fills TextBox1002 with 22. Month and day are written unchanged. The Integer values
            ' reach the Text properties by implicit conversion to String.
            Case 1201
                TextBox1002.Text = years - 1988
                TextBox1003.Text = months
                TextBox1004.Text = days

                MonthCalendar1201.Visible = False

                ' Of the calendar cases, only this one calls ClearDispFlag. The MonthCalendar3301
                ' cases instead hide the calendar and move focus to a following control.
                Call ClearDispFlag()

            ' The five MonthCalendar3301 cases follow one pattern: three boxes receive era year,
            ' month and day, then focus moves on. For example, picking 15 March 2011 under
            ' TabIndex 3389 writes 23, 3 and 15 into TextBox3090 to 3092 and focuses TextBox3093,
            ' the first box of the 3392 row.
            Case 3389
                TextBox3090.Text = years - 1988
                TextBox3091.Text = months
                TextBox3092.Text = days
                MonthCalendar3301.Visible = False
                TextBox3093.Focus()
            Case 3392
                TextBox3093.Text = years - 1988
                TextBox3094.Text = months
                TextBox3095.Text = days
                MonthCalendar3301.Visible = False
                ComboBox3096.Focus()
            Case 3396
                TextBox3097.Text = years - 1988
                TextBox3098.Text = months
                TextBox3099.Text = days
                MonthCalendar3301.Visible = False
                TextBox3100.Focus()
            Case 3401
                TextBox3102.Text = years - 1988
                TextBox3103.Text = months
                TextBox3104.Text = days
                MonthCalendar3301.Visible = False
                TextBox3105.Focus()
            Case 3406
                TextBox3107.Text = years - 1988
                TextBox3108.Text = months
                TextBox3109.Text = days
                MonthCalendar3301.Visible = False
                TextBox3110.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Single SelectedIndexChanged handler for the combo boxes and pop-up lists named in Handles,
    ''' dispatched by the sender's TabIndex. The combos in the 3044, 4003 to 4011 and 5008 to 5023
    ''' cases copy a code into a neighbouring text box. The pop-up list cases copy one or more
    ''' fields of the chosen entry into their targets, then hide the list and call ClearDispFlag.
    ''' Several lists serve more than one target, so the TabIndex given to the list before it was
    ''' shown picks the Case.
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.SelectedIndexChanged, ComboBox5023.SelectedIndexChanged, ComboBox5020.SelectedIndexChanged, ComboBox5017.SelectedIndexChanged, ComboBox5014.SelectedIndexChanged, ComboBox5011.SelectedIndexChanged, ComboBox5008.SelectedIndexChanged, ListBox4101.SelectedIndexChanged, ListBox4103.SelectedIndexChanged, ListBox4102.SelectedIndexChanged, ComboBox4032.SelectedIndexChanged, ComboBox4021.SelectedIndexChanged, ComboBox4019.SelectedIndexChanged, ComboBox4011.SelectedIndexChanged, ComboBox4009.SelectedIndexChanged, ComboBox4007.SelectedIndexChanged, ComboBox4005.SelectedIndexChanged, ComboBox4003.SelectedIndexChanged, ListBox3201.SelectedIndexChanged, ListBox3205.SelectedIndexChanged, ListBox3203.SelectedIndexChanged, ListBox3204.SelectedIndexChanged, ComboBox3029.SelectedIndexChanged, ComboBox3028.SelectedIndexChanged, ComboBox3027.SelectedIndexChanged, ComboBox3026.SelectedIndexChanged, ComboBox3044.SelectedIndexChanged, ComboBox3003.SelectedIndexChanged, ComboBox3001.SelectedIndexChanged, ComboBox3081.SelectedIndexChanged, ListBox2201.SelectedIndexChanged, ComboBox2024.SelectedIndexChanged, ComboBox2012.SelectedIndexChanged, ComboBox2020.SelectedIndexChanged, ComboBox2008.SelectedIndexChanged, ComboBox2023.SelectedIndexChanged, ComboBox2011.SelectedIndexChanged, ComboBox2019.SelectedIndexChanged, ComboBox2007.SelectedIndexChanged, ComboBox2028.SelectedIndexChanged, ComboBox2016.SelectedIndexChanged, ComboBox2004.SelectedIndexChanged, ListBox2211.SelectedIndexChanged, ListBox2231.SelectedIndexChanged, ListBox2241.SelectedIndexChanged, ComboBox4082.SelectedIndexChanged, ListBox4105.SelectedIndexChanged, ComboBox3106.SelectedIndexChanged, ComboBox3101.SelectedIndexChanged, ComboBox3096.SelectedIndexChanged, ComboBox2176.SelectedIndexChanged, ComboBox2172.SelectedIndexChanged, ComboBox2128.SelectedIndexChanged, ComboBox2124.SelectedIndexChanged, ComboBox2123.SelectedIndexChanged, ComboBox2120.SelectedIndexChanged, ComboBox2119.SelectedIndexChanged, ComboBox2090.SelectedIndexChanged

        ' A run-time error jumps to ComboChangeEnd, whose Resume Next continues with the statement
        ' after the failing one. A SelectedIndex of -1, reported when nothing is selected, makes a
        ' row lookup fail. Execution then carries on rather than leaving the handler, so later
        ' steps of the Case, such as hiding the list and clearing the flags, still run.
        On Error GoTo ComboChangeEnd

        Dim k As Integer
        Dim j As Integer
        Dim SelectIndex As Integer


        'TabIndexに応じてコンボの選択変更処理
        k = CType(sender.TabIndex, Integer)
        ' k comes from the late-bound TabIndex of the sender. A TabIndex that matches no Case
        ' leaves the form unchanged.
        Select Case k
            ' In each combo case, the combo's SelectedIndex is the row number into YotoKubun01,
            ' and column 1 of that row goes into the text box numbered just below the combo. Item
            ' order in each combo must therefore match row order in YotoKubun01. For example,
            ' choosing the third item (index 2) copies YotoKubun01(2, 1).
            Case 3044
                SelectIndex = ComboBox3044.SelectedIndex
                TextBox3043.Text = YotoKubun01(SelectIndex, 1)
            Case 4003
                SelectIndex = ComboBox4003.SelectedIndex
                TextBox4002.Text = YotoKubun01(SelectIndex, 1)
            Case 4005
                SelectIndex = ComboBox4005.SelectedIndex
                TextBox4004.Text = YotoKubun01(SelectIndex, 1)
            Case 4007
                SelectIndex = ComboBox4007.SelectedIndex
                TextBox4006.Text = YotoKubun01(SelectIndex, 1)
            Case 4009
                SelectIndex = ComboBox4009.SelectedIndex
                TextBox4008.Text = YotoKubun01(SelectIndex, 1)
            Case 4011
                SelectIndex = ComboBox4011.SelectedIndex
                TextBox4010.Text = YotoKubun01(SelectIndex, 1)
            Case 5008
                SelectIndex = ComboBox5008.SelectedIndex
                TextBox5007.Text = YotoKubun01(SelectIndex, 1)
            Case 5011
                SelectIndex = ComboBox5011.SelectedIndex
                TextBox5010.Text = YotoKubun01(SelectIndex, 1)
            Case 5014
                SelectIndex = ComboBox5014.SelectedIndex
                TextBox5013.Text = YotoKubun01(SelectIndex, 1)
            Case 5017
                SelectIndex = ComboBox5017.SelectedIndex
                TextBox5016.Text = YotoKubun01(SelectIndex, 1)
            Case 5020
                SelectIndex = ComboBox5020.SelectedIndex
                TextBox5019.Text = YotoKubun01(SelectIndex, 1)
            Case 5023
                SelectIndex = ComboBox5023.SelectedIndex
                TextBox5022.Text = YotoKubun01(SelectIndex, 1)

            ' ListBox1101 serves two targets. Under 1102 it fills the owner pair TextBox1005 and
            ' 1006; under 1103 it fills the user pair TextBox1007 and 1008. The list position j is
            ' used as the ShareTBL5 row number, so list items must be in table row order. Each
            ' column is checked for DBNull and written as an empty string in that case.
            Case 1102
                '－－－－－－－－－－－＜物件所在地　所有者＞－－－－－－－－－－－－－－－－－
                j = ListBox1101.SelectedIndex

                If IsDBNull(dsShinsei.ShareTBL5(j).Item("Name")) = True Then
                    TextBox1005.Text = ""
                Else
                    TextBox1005.Text = dsShinsei.ShareTBL5(j).Item("Name")
                End If

                If IsDBNull(dsShinsei.ShareTBL5(j).Item("Name2")) = True Then
                    TextBox1006.Text = ""
                Else
                    TextBox1006.Text = dsShinsei.ShareTBL5(j).Item("Name2")
                End If

                ListBox1101.Visible = False
                Call ClearDispFlag()

            Case 1103
                '－－－－－－－－－－－＜物件所在地　使用者＞－－－－－－－－－－－－－－－－－
                j = ListBox1101.SelectedIndex

                If IsDBNull(dsShinsei.ShareTBL5(j).Item("Name")) = True Then
                    TextBox1007.Text = ""
                Else
                    TextBox1007.Text = dsShinsei.ShareTBL5(j).Item("Name")
                End If

                If IsDBNull(dsShinsei.ShareTBL5(j).Item("Name2")) = True Then
                    TextBox1008.Text = ""
                Else
                    TextBox1008.Text = dsShinsei.ShareTBL5(j).Item("Name2")
                End If

                ListBox1101.Visible = False
                Call ClearDispFlag()

            ' Copies the selected ShareTBL1 row into the applicant fields through ReadCommonData1,
            ' which returns empty strings for null columns. ComboBox2004 is itself wired to this
            ' handler, as are several combos filled by later cases. If setting its Text changes
            ' its selection, the handler re-enters with that combo's TabIndex and acts only if
            ' that value matches a Case.
            Case 2201
                '－－－－－－－－－－－＜障害者　優先郵便申請者　障害者等２選択＞－－－－－－－－－－－－
                j = ListBox2201.SelectedIndex
                Edit2001.Text = ReadCommonData1(j, "Name")
                TextBox2002.Text = ReadCommonData1(j, "Kana")
                Mask2003.Text = ReadCommonData1(j, "Mail")
                ComboBox2004.Text = ReadCommonData1(j, "Address1")
                TextBox2005.Text = ReadCommonData1(j, "Address2")
                TextBox2006.Text = ReadCommonData1(j, "Tel")

                ListBox2201.Visible = False
                Call ClearDispFlag()

            ' Cases 2211 to 2219 share ListBox2211 and ShareTBL2, and the TabIndex chooses which
            ' of nine architect blocks is filled. Case 2211 writes twelve columns, while 2212 to
            ' 2219 also write Books into a thirteenth box. The column names are the same in every
            ' block; only the target controls differ, so a new column has to be added to each Case
            ' separately.
            Case 2211
                '－－－－－－－－－－－＜障害者　申請者１－１　建築士選択＞－－－－－－－－－－－－
                j = ListBox2211.SelectedIndex
                ComboBox2007.Text = ReadCommonData2(j, "Qualification")
                ComboBox2008.Text = ReadCommonData2(j, "RegistClass1")
                TextBox2009.Text = ReadCommonData2(j, "RegistNum1")
                TextBox2010.Text = ReadCommonData2(j, "Name")
                ComboBox2011.Text = ReadCommonData2(j, "Office")
                ComboBox2012.Text = ReadCommonData2(j, "RegistClass2")
                TextBox2013.Text = ReadCommonData2(j, "RegistNum2")
                TextBox2014.Text = ReadCommonData2(j, "OfficeName")
                Mask2015.Text = ReadCommonData2(j, "Mail")
                ComboBox2016.Text = ReadCommonData2(j, "Address1")
                TextBox2017.Text = ReadCommonData2(j, "Address2")
                TextBox2018.Text = ReadCommonData2(j, "Tel")

                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2212
                '－－－－－－－－－－－＜障害者　申請者１－２　建築士選択＞－－－－－－－－－－－－
                j = ListBox2211.SelectedIndex
                ComboBox2019.Text = ReadCommonData2(j, "Qualification")
                ComboBox2020.Text = ReadCommonData2(j, "RegistClass1")
                TextBox2021.Text = ReadCommonData2(j, "RegistNum1")
                TextBox2022.Text = ReadCommonData2(j, "Name")
                ComboBox2023.Text = ReadCommonData2(j, "Office")
                ComboBox2024.Text = ReadCommonData2(j, "RegistClass2")
                TextBox2025.Text = ReadCommonData2(j, "RegistNum2")
                TextBox2026.Text = ReadCommonData2(j, "OfficeName")
                Mask2027.Text = ReadCommonData2(j, "Mail")
                ComboBox2028.Text = ReadCommonData2(j, "Address1")
                TextBox2029.Text = ReadCommonData2(j, "Address2")
                TextBox2030.Text = ReadCommonData2(j, "Tel")
                TextBox2031.Text = ReadCommonData2(j, "Books")

                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2213
                '－－－－－－－－－－－＜障害者　申請者１－３　建築士選択＞－－－－－－－－－－－－
                j = ListBox2211.SelectedIndex
                ComboBox2032.Text = ReadCommonData2(j, "Qualification")
                ComboBox2033.Text = ReadCommonData2(j, "RegistClass1")
                TextBox2034.Text = ReadCommonData2(j, "RegistNum1")
                TextBox2035.Text = ReadCommonData2(j, "Name")
                ComboBox2036.Text = ReadCommonData2(j, "Office")
                ComboBox2037.Text = ReadCommonData2(j, "RegistClass2")
                TextBox2038.Text = ReadCommonData2(j, "RegistNum2")
                TextBox2039.Text = ReadCommonData2(j, "OfficeName")
                Mask2040.Text = ReadCommonData2(j, "Mail")
                ComboBox2041.Text = ReadCommonData2(j, "Address1")
                TextBox2042.Text = ReadCommonData2(j, "Address2")
                TextBox2043.Text = ReadCommonData2(j, "Tel")
                TextBox2044.Text = ReadCommonData2(j, "Books")

                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2214
                '－－－－－－－－－－－＜障害者　申請者１－４　建築士選択＞－－－－－－－－－－－－
                j = ListBox2211.SelectedIndex
                ComboBox2045.Text = ReadCommonData2(j, "Qualification")
                ComboBox2046.Text = ReadCommonData2(j, "RegistClass1")
                TextBox2047.Text = ReadCommonData2(j, "RegistNum1")
                TextBox2048.Text = ReadCommonData2(j, "Name")
                ComboBox2049.Text = ReadCommonData2(j, "Office")
                ComboBox2050.Text = ReadCommonData2(j, "RegistClass2")
                TextBox2051.Text = ReadCommonData2(j, "RegistNum2")
                TextBox2052.Text = ReadCommonData2(j, "OfficeName")
                Mask2053.Text = ReadCommonData2(j, "Mail")
                ComboBox2054.Text = ReadCommonData2(j, "Address1")
                TextBox2055.Text = ReadCommonData2(j, "Address2")
                TextBox2056.Text = ReadCommonData2(j, "Tel")
                TextBox2057.Text = ReadCommonData2(j, "Books")

                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2215
                '－－－－－－－－－－－＜障害者　申請者１－５　建築士選択＞－－－－－－－－－－－－
                j = ListBox2211.SelectedIndex
                ComboBox2058.Text = ReadCommonData2(j, "Qualification")
                ComboBox2059.Text = ReadCommonData2(j, "RegistClass1")
                TextBox2060.Text = ReadCommonData2(j, "RegistNum1")
                TextBox2061.Text = ReadCommonData2(j, "Name")
                ComboBox2062.Text = ReadCommonData2(j, "Office")
                ComboBox2063.Text = ReadCommonData2(j, "RegistClass2")
                TextBox2064.Text = ReadCommonData2(j, "RegistNum2")
                TextBox2065.Text = ReadCommonData2(j, "OfficeName")
                Mask2066.Text = ReadCommonData2(j, "Mail")
                ComboBox2067.Text = ReadCommonData2(j, "Address1")
                TextBox2068.Text = ReadCommonData2(j, "Address2")
                TextBox2069.Text = ReadCommonData2(j, "Tel")
                TextBox2070.Text = ReadCommonData2(j, "Books")

                ListBox2211.Visible = False
                Call ClearDispFlag()

            ' Cases 2231 to 2234 share ListBox2231 and read ShareTBL3 through ReadCommonData3.
            ' Each writes the same eight columns, including Num and Books, into one of four
            ' contractor blocks chosen by TabIndex.
            Case 2231
                '－－－－－－－－－－－＜工事施工者　２－１　建築士選択－－－－－－－－－－－－－－
                j = ListBox2231.SelectedIndex
                TextBox2087.Text = ReadCommonData3(j, "Name")
                TextBox2088.Text = ReadCommonData3(j, "OfficeName")
                Mask2089.Text = ReadCommonData3(j, "Mail")
                ComboBox2090.Text = ReadCommonData3(j, "Address1")
                TextBox2091.Text = ReadCommonData3(j, "Address2")
                TextBox2092.Text = ReadCommonData3(j, "Tel")
                TextBox2093.Text = ReadCommonData3(j, "Num")
                TextBox2094.Text = ReadCommonData3(j, "Books")

                ListBox2231.Visible = False
                Call ClearDispFlag()

            Case 2232
                '－－－－－－－－－－－＜工事施工者　２－２　建築士選択－－－－－－－－－－－－－－
                j = ListBox2231.SelectedIndex
                TextBox2095.Text = ReadCommonData3(j, "Name")
                TextBox2096.Text = ReadCommonData3(j, "OfficeName")
                Mask2097.Text = ReadCommonData3(j, "Mail")
                ComboBox2098.Text = ReadCommonData3(j, "Address1")
                TextBox2099.Text = ReadCommonData3(j, "Address2")
                TextBox2100.Text = ReadCommonData3(j, "Tel")
                TextBox2101.Text = ReadCommonData3(j, "Num")
                TextBox2102.Text = ReadCommonData3(j, "Books")

                ListBox2231.Visible = False
                Call ClearDispFlag()

            Case 2233
                '－－－－－－－－－－－＜工事施工者　２－３　建築士選択－－－－－－－－－－－－－－
                j = ListBox2231.SelectedIndex
                TextBox2103.Text = ReadCommonData3(j, "Name")
                TextBox2104.Text = ReadCommonData3(j, "OfficeName")
                Mask2105.Text = ReadCommonData3(j, "Mail")
                ComboBox2106.Text = ReadCommonData3(j, "Address1")
                TextBox2107.Text = ReadCommonData3(j, "Address2")
                TextBox2108.Text = ReadCommonData3(j, "Tel")
                TextBox2109.Text = ReadCommonData3(j, "Num")
                TextBox2110.Text = ReadCommonData3(j, "Books")

                ListBox2231.Visible = False
                Call ClearDispFlag()

            Case 2234
                '－－－－－－－－－－－＜工事施工者　２－４　建築士選択－－－－－－－－－－－－－－
                j = ListBox2231.SelectedIndex
                TextBox2111.Text = ReadCommonData3(j, "Name")
                TextBox2112.Text = ReadCommonData3(j, "OfficeName")
                Mask2113.Text = ReadCommonData3(j, "Mail")
                ComboBox2114.Text = ReadCommonData3(j, "Address1")
                TextBox2115.Text = ReadCommonData3(j, "Address2")
                TextBox2116.Text = ReadCommonData3(j, "Tel")
                TextBox2117.Text = ReadCommonData3(j, "Num")
                TextBox2118.Text = ReadCommonData3(j, "Books")

                ListBox2231.Visible = False
                Call ClearDispFlag()

            ' Cases 2216 to 2219 fill the supervisor blocks from the same ListBox2211 list and
            ' ShareTBL2 rows as the designer blocks above. Only the TabIndex the list carries
            ' decides whether a pick goes to a designer or a supervisor block.
            Case 2216
                '－－－－－－－－－－－＜工事監理者　申請者２－１　建築士選択＞－－－－－－－－－－－－
                j = ListBox2211.SelectedIndex
                ComboBox2119.Text = ReadCommonData2(j, "Qualification")
                ComboBox2120.Text = ReadCommonData2(j, "RegistClass1")
                TextBox2121.Text = ReadCommonData2(j, "RegistNum1")
                TextBox2122.Text = ReadCommonData2(j, "Name")
                ComboBox2123.Text = ReadCommonData2(j, "Office")
                ComboBox2124.Text = ReadCommonData2(j, "RegistClass2")
                TextBox2125.Text = ReadCommonData2(j, "RegistNum2")
                TextBox2126.Text = ReadCommonData2(j, "OfficeName")
                Mask2127.Text = ReadCommonData2(j, "Mail")
                ComboBox2128.Text = ReadCommonData2(j, "Address1")
                TextBox2129.Text = ReadCommonData2(j, "Address2")
                TextBox2130.Text = ReadCommonData2(j, "Tel")
                TextBox2131.Text = ReadCommonData2(j, "Books")

                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2217
                '－－－－－－－－－－－＜工事監理者　申請者２－２　建築士選択＞－－－－－－－－－－－－
                j = ListBox2211.SelectedIndex
                ComboBox2132.Text = ReadCommonData2(j, "Qualification")
                ComboBox2133.Text = ReadCommonData2(j, "RegistClass1")
                TextBox2134.Text = ReadCommonData2(j, "RegistNum1")
                TextBox2135.Text = ReadCommonData2(j, "Name")
                ComboBox2136.Text = ReadCommonData2(j, "Office")
                ComboBox2137.Text = ReadCommonData2(j, "RegistClass2")
                TextBox2138.Text = ReadCommonData2(j, "RegistNum2")
                TextBox2139.Text = ReadCommonData2(j, "OfficeName")
                Mask2140.Text = ReadCommonData2(j, "Mail")
                ComboBox2141.Text = ReadCommonData2(j, "Address1")
                TextBox2142.Text = ReadCommonData2(j, "Address2")
                TextBox2143.Text = ReadCommonData2(j, "Tel")
                TextBox2144.Text = ReadCommonData2(j, "Books")

                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2218
                '－－－－－－－－－－－＜工事監理者　申請者２－３　建築士選択＞－－－－－－－－－－－－
                j = ListBox2211.SelectedIndex
                ComboBox2145.Text = ReadCommonData2(j, "Qualification")
                ComboBox2146.Text = ReadCommonData2(j, "RegistClass1")
                TextBox2147.Text = ReadCommonData2(j, "RegistNum1")
                TextBox2148.Text = ReadCommonData2(j, "Name")
                ComboBox2149.Text = ReadCommonData2(j, "Office")
                ComboBox2150.Text = ReadCommonData2(j, "RegistClass2")
                TextBox2151.Text = ReadCommonData2(j, "RegistNum2")
                TextBox2152.Text = ReadCommonData2(j, "OfficeName")
                Mask2153.Text = ReadCommonData2(j, "Mail")
                ComboBox2154.Text = ReadCommonData2(j, "Address1")
                TextBox2155.Text = ReadCommonData2(j, "Address2")
                TextBox2156.Text = ReadCommonData2(j, "Tel")
                TextBox2157.Text = ReadCommonData2(j, "Books")

                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2219
                '－－－－－－－－－－－＜工事監理者　申請者２－４　建築士選択＞－－－－－－－－－－－－
                j = ListBox2211.SelectedIndex
                ComboBox2158.Text = ReadCommonData2(j, "Qualification")
                ComboBox2159.Text = ReadCommonData2(j, "RegistClass1")
                TextBox2160.Text = ReadCommonData2(j, "RegistNum1")
                TextBox2161.Text = ReadCommonData2(j, "Name")
                ComboBox2162.Text = ReadCommonData2(j, "Office")
                ComboBox2163.Text = ReadCommonData2(j, "RegistClass2")
                TextBox2164.Text = ReadCommonData2(j, "RegistNum2")
                TextBox2165.Text = ReadCommonData2(j, "OfficeName")
                Mask2166.Text = ReadCommonData2(j, "Mail")
                ComboBox2167.Text = ReadCommonData2(j, "Address1")
                TextBox2168.Text = ReadCommonData2(j, "Address2")
                TextBox2169.Text = ReadCommonData2(j, "Tel")
                TextBox2170.Text = ReadCommonData2(j, "Books")

                ListBox2211.Visible = False
                Call ClearDispFlag()

            ' ListBox2241 has a single target and reads ShareTBL4 through ReadCommonData4. Its
            ' columns differ from ShareTBL2, using PermissionClass and a single RegistNum instead
            ' of two registration pairs.
            Case 2241
                '－－－－－－－－－－－＜設計住宅性能評価機関　申請者２－２ 設計工事監理　建築士選択＞－－－－－－－－－－－－
                j = ListBox2241.SelectedIndex
                TextBox2171.Text = ReadCommonData4(j, "Name")
                ComboBox2172.Text = ReadCommonData4(j, "PermissionClass")
                TextBox2173.Text = ReadCommonData4(j, "RegistNum")
                TextBox2174.Text = ReadCommonData4(j, "OfficeName")
                Mask2175.Text = ReadCommonData4(j, "Mail")
                ComboBox2176.Text = ReadCommonData4(j, "Address1")
                TextBox2177.Text = ReadCommonData4(j, "Address2")
                TextBox2178.Text = ReadCommonData4(j, "Tel")

                ListBox2241.Visible = False
                Call ClearDispFlag()

            ' ListBox3201 fills one of two address pairs: 3201 targets ComboBox3001 and
            ' TextBox3002, and 3202 targets ComboBox3003 and TextBox3004. j indexes the adrs1 and
            ' adrs2 arrays in parallel, so both arrays must hold their entries in the list's
            ' order.
            Case 3201
                '－－－－－－－－－－－－－－－－－－－＜配置設計 郵便番号　１＞－－－－－－－－－－－－－－－－－－－－－－
                j = ListBox3201.SelectedIndex
                ComboBox3001.Text = adrs1(j)
                TextBox3002.Text = adrs2(j)
                ListBox3201.Visible = False
                Call ClearDispFlag()
            Case 3202
                '－－－－－－－－－－－－－－－－－－－＜配置設計 郵便番号　２＞－－－－－－－－－－－－－－－－－－－－－－
                j = ListBox3201.SelectedIndex
                ComboBox3003.Text = adrs1(j)
                TextBox3004.Text = adrs2(j)
                ListBox3201.Visible = False
                Call ClearDispFlag()

            ' Here the list's visible Text is copied as is, with no table lookup, so the target
            ' receives exactly the string the item shows.
            Case 3203
                '－－－－－－－－－－－－－－－－－－－－－＜消防法　消防長・本部長＞－－－－－－－－－－－－－－－－－－－－－－－－－－
                ComboBox3082.Text = ListBox3203.Text

                ListBox3203.Visible = False
                Call ClearDispFlag()
            ' As with the ShareTBL5 lookups, the list position is taken as the ShareTBL6 row
            ' number, and DBNull in Permission or Permission2 becomes an empty string.
            Case 3204
                '＜消防法　消防長・本部長　生成＞
                j = ListBox3204.SelectedIndex

                If IsDBNull(dsShinsei.ShareTBL6(j).Item("Permission")) = True Then
                    TextBox3088.Text = ""
                Else
                    TextBox3088.Text = dsShinsei.ShareTBL6(j).Item("Permission")
                End If

                If IsDBNull(dsShinsei.ShareTBL6(j).Item("Permission2")) = True Then
                    TextBox3089.Text = ""
                Else
                    TextBox3089.Text = dsShinsei.ShareTBL6(j).Item("Permission2")
                End If

                ListBox3204.Visible = False
                Call ClearDispFlag()

            ' ListBox3205 serves three permission-date rows: 3205, 3206 and 3207 write its Text to
            ' TextBox3100, 3105 and 3110. These are the same boxes that calendar cases 3396, 3401
            ' and 3406 move focus to after a date is picked.
            Case 3205
                '-------------＜消防法　告示第四四号記載事項　許可年月日１＞---------------
                TextBox3100.Text = ListBox3205.Text

                ListBox3205.Visible = False
                Call ClearDispFlag()
            Case 3206
                '-------------＜消防法　告示第四四号記載事項　許可年月日２＞---------------
                TextBox3105.Text = ListBox3205.Text

                ListBox3205.Visible = False
                Call ClearDispFlag()

            Case 3207
                '-------------＜消防法　告示第四四号記載事項　許可年月日３＞---------------
                TextBox3110.Text = ListBox3205.Text

                ListBox3205.Visible = False
                Call ClearDispFlag()

            ' Copies the chosen ListBox4101 text into ComboBox4020. Each of Button4002 to
            ' Button4005 hides this list when opening its own.
            Case 4101
                '-------------＜民間審査機関名等　申請代理人　建築士選択＞---------------
                ComboBox4020.Text = ListBox4101.Text
                ListBox4101.Visible = False
                Call ClearDispFlag()

            Case 4102
                '-------------＜民間審査機関名等　委任先選択＞---------------
                TextBox4078.Text = ListBox4102.Text

                ListBox4102.Visible = False
                Call ClearDispFlag()

            ' Cases 4103 and 4104 read the same ListBox4103. Button4003 or Button4004 sets its
            ' TabIndex to send the pick to TextBox4079 or TextBox4080.
            Case 4103
                '-------------＜民間審査機関名等　代理人　業務実施者選択＞---------------
                TextBox4079.Text = ListBox4103.Text

                ListBox4103.Visible = False
                Call ClearDispFlag()

            Case 4104
                '-------------＜民間審査機関名等　代理人　業務実施者選択＞---------------
                TextBox4080.Text = ListBox4103.Text

                ListBox4103.Visible = False
                Call ClearDispFlag()
            ' ListBox4105, opened by Button4005, copies its visible text into TextBox4028.
            Case 4105
                '<民間審査機関呼び出し>（前回、今回、今後） 20100406
                TextBox4028.Text = ListBox4105.Text

                ListBox4105.Visible = False
                Call ClearDispFlag()
        End Select
        ' Exit Sub keeps the normal path from falling through into the error label.
        Exit Sub

' Reached only through On Error. Resume Next returns to the statement after the one that raised,
' so a single failed lookup does not abandon the rest of the Case.
ComboChangeEnd:
        Resume Next

    End Sub
    ''' <summary>
    ''' Returns one column of row rn of ShareTBL1 as a String, or an empty string when the column
    ''' holds DBNull. A non-null value is converted to String implicitly. An rn outside the table
    ''' raises an error, which the calling handler's On Error routine absorbs.
    ''' </summary>
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String

        If IsDBNull(dsShinsei.ShareTBL1(rn).Item(itm)) = True Then
            ReadCommonData1 = ""
        Else
            ReadCommonData1 = dsShinsei.ShareTBL1(rn).Item(itm)
        End If

    End Function
    ''' <summary>
    ''' Same null-to-empty read over ShareTBL2, used by the nine architect blocks in cases 2211 to
    ''' 2219.
    ''' </summary>
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String

        If IsDBNull(dsShinsei.ShareTBL2(rn).Item(itm)) = True Then
            ReadCommonData2 = ""
        Else
            ReadCommonData2 = dsShinsei.ShareTBL2(rn).Item(itm)
        End If

    End Function
    ''' <summary>
    ''' Same null-to-empty read over ShareTBL3, used by the four contractor blocks in cases 2231 to
    ''' 2234.
    ''' </summary>
    Private Function ReadCommonData3(ByVal rn As Integer, ByVal itm As String) As String

        If IsDBNull(dsShinsei.ShareTBL3(rn).Item(itm)) = True Then
            ReadCommonData3 = ""
        Else
            ReadCommonData3 = dsShinsei.ShareTBL3(rn).Item(itm)
        End If

    End Function
    ''' <summary>
    ''' Same null-to-empty read over ShareTBL4, used only by case 2241.
    ''' </summary>
    Private Function ReadCommonData4(ByVal rn As Integer, ByVal itm As String) As String

        If IsDBNull(dsShinsei.ShareTBL4(rn).Item(itm)) = True Then
            ReadCommonData4 = ""
        Else
            ReadCommonData4 = dsShinsei.ShareTBL4(rn).Item(itm)
        End If

    End Function

End Class
