' Fills the form's input fields from pop-up list boxes and hides those pop-ups and the month
' calendars when the user moves on. Each of the three handlers reads the sender's TabIndex and
' branches on that number, not on which control raised the event. Choosing a list item copies one
' row from a dsShinsei shared table, from the adrs1/adrs2 arrays or from the list's own text into
' a fixed group of fields, hides the list and calls ClearDispFlag. Clicks only hide pop-ups or
' pass a checkbox number to SetCheckBox02, and typing in the handled text boxes hides a calendar.
' The four ReadCommonData functions turn DBNull columns into empty strings, so every copied field
' receives text.
Imports System.Data.SqlClient

Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

#Region "イベント"

    '********************************************************************************
    '　アイテム変更時の処理(ComboBox,TextBox用)
    '********************************************************************************
    Private Sub MixedControls_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        ComboBox1000.SelectedIndexChanged, ListBox1101.SelectedIndexChanged, ListBox1301.SelectedIndexChanged, _
        ListBox1305.SelectedIndexChanged, ListBox2201.SelectedIndexChanged, ListBox2211.SelectedIndexChanged, _
        ListBox2231.SelectedIndexChanged, ListBox2241.SelectedIndexChanged

        ' Any runtime error jumps to L0, where Resume Next carries on with the statement after the
        ' failing one, so the rest of the chosen case still runs (for example, a SelectedIndex of
        ' -1 that makes a table lookup fail).
        On Error GoTo L0

        ' Clears any error left over from earlier code, so Err reflects only errors raised inside
        ' this handler.
        If Err.Number <> 0 Then
            Err.Clear()
        End If
        ' The sender is late-bound, so TabIndex is read from whichever handled control raised the
        ' event; that value alone picks the case below.
        Dim Tabindex As Integer

        'タブインデックスの設定
        Tabindex = sender.tabindex

        ' Row index taken from the list that was used and passed straight to the table or array,
        ' so the list's item order must match the row order of its source.
        Dim n As Integer

        ' Several cases read the same list box but fill different field groups (1102 and 1103 both
        ' read ListBox1101; 2211 to 2219 all read ListBox2211), so the sender's TabIndex value
        ' decides which fields receive the row.
        Select Case Tabindex
            Case 1000   '建築物
                ' SelectedIndex is zero-based, so BuildingItem is one-based: the first entry
                ' (index 0) gives 1, the third (index 2) gives 3, and no selection (index -1)
                ' gives 0.
                BuildingItem = ComboBox1000.SelectedIndex + 1
                SetCheckBox01(BuildingItem)
                ' Sets PanelNum to 1 before EditPage01 runs, then refreshes page one with the new
                ' building setting.
                PanelNum = 1
                EditPage01()
            ' Copies columns Name and Name2 of the chosen ShareTBL5 row into TextBox105 and
            ' TextBox106; case 1103 does the same into TextBox107 and TextBox108.
            Case 1102   '割り当て
                n = ListBox1101.SelectedIndex
                ' A DBNull column becomes an empty string so the text box is cleared instead of
                ' keeping an older value.
                If IsDBNull(dsShinsei.ShareTBL5(n).Item("Name")) Then
                    TextBox105.Text = ""
                Else
                    TextBox105.Text = dsShinsei.ShareTBL5(n).Item("Name")
                End If

                If IsDBNull(dsShinsei.ShareTBL5(n).Item("Name2")) Then
                    TextBox106.Text = ""
                Else
                    TextBox106.Text = dsShinsei.ShareTBL5(n).Item("Name2")
                End If

                ' The list is hidden as soon as its row is copied, and ClearDispFlag is called
                ' next, as in the other list cases below.
                ListBox1101.Visible = False
                ClearDispFlag()
            Case 1103   '割り当て
                n = ListBox1101.SelectedIndex

                If IsDBNull(dsShinsei.ShareTBL5(n).Item("Name")) Then
                    TextBox107.Text = ""
                Else
                    TextBox107.Text = dsShinsei.ShareTBL5(n).Item("Name")
                End If

                If IsDBNull(dsShinsei.ShareTBL5(n).Item("Name2")) Then
                    TextBox108.Text = ""
                Else
                    TextBox108.Text = dsShinsei.ShareTBL5(n).Item("Name2")
                End If

                ListBox1101.Visible = False
                ClearDispFlag()

            ' Copies name, kana, mail, two address parts and phone from ShareTBL1 into the 2001 to
            ' 2006 fields.
            Case 2201
                n = ListBox2201.SelectedIndex
                Edit2001.Text = ReadCommonData1(n, "Name")
                TextBox2002.Text = ReadCommonData1(n, "Kana")
                Mask2003.Text = ReadCommonData1(n, "Mail")
                ComboBox2004.Text = ReadCommonData1(n, "Address1")
                TextBox2005.Text = ReadCommonData1(n, "Address2")
                TextBox2006.Text = ReadCommonData1(n, "Tel")
                ListBox2201.Visible = False
                ClearDispFlag()


            ' Each of cases 2211 to 2219 copies one ShareTBL2 row into its own run of fields, 2007
            ' to 2018 here, then 2019 to 2031, 2032 to 2044 and so on in steps of 13, ending at
            ' 2110 to 2122; this first group has no field for the Books column.
            Case 2211   '建築士名簿
                n = ListBox2211.SelectedIndex
                ComboBox2007.Text = ReadCommonData2(n, "Qualification")
                ComboBox2008.Text = ReadCommonData2(n, "RegistClass1")
                TextBox2009.Text = ReadCommonData2(n, "RegistNum1")
                TextBox2010.Text = ReadCommonData2(n, "Name")
                ComboBox2011.Text = ReadCommonData2(n, "Office")
                ComboBox2012.Text = ReadCommonData2(n, "RegistClass2")
                TextBox2013.Text = ReadCommonData2(n, "RegistNum2")
                TextBox2014.Text = ReadCommonData2(n, "OfficeName")
                Mask2015.Text = ReadCommonData2(n, "Mail")
                ComboBox2016.Text = ReadCommonData2(n, "Address1")
                TextBox2017.Text = ReadCommonData2(n, "Address2")
                TextBox2018.Text = ReadCommonData2(n, "Tel")
                ListBox2211.Visible = False
                ClearDispFlag()


            ' Same thirteen-column copy as the cases that follow, including Books; only the target
            ' controls differ.
            Case 2212
                n = ListBox2211.SelectedIndex
                ComboBox2019.Text = ReadCommonData2(n, "Qualification")
                ComboBox2020.Text = ReadCommonData2(n, "RegistClass1")
                TextBox2021.Text = ReadCommonData2(n, "RegistNum1")
                TextBox2022.Text = ReadCommonData2(n, "Name")
                ComboBox2023.Text = ReadCommonData2(n, "Office")
                ComboBox2024.Text = ReadCommonData2(n, "RegistClass2")
                TextBox2025.Text = ReadCommonData2(n, "RegistNum2")
                TextBox2026.Text = ReadCommonData2(n, "OfficeName")
                Mask2027.Text = ReadCommonData2(n, "Mail")
                ComboBox2028.Text = ReadCommonData2(n, "Address1")
                TextBox2029.Text = ReadCommonData2(n, "Address2")
                TextBox2030.Text = ReadCommonData2(n, "Tel")
                TextBox2031.Text = ReadCommonData2(n, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2213
                n = ListBox2211.SelectedIndex
                ComboBox2032.Text = ReadCommonData2(n, "Qualification")
                ComboBox2033.Text = ReadCommonData2(n, "RegistClass1")
                TextBox2034.Text = ReadCommonData2(n, "RegistNum1")
                TextBox2035.Text = ReadCommonData2(n, "Name")
                ComboBox2036.Text = ReadCommonData2(n, "Office")
                ComboBox2037.Text = ReadCommonData2(n, "RegistClass2")
                TextBox2038.Text = ReadCommonData2(n, "RegistNum2")
                TextBox2039.Text = ReadCommonData2(n, "OfficeName")
                Mask2040.Text = ReadCommonData2(n, "Mail")
                ComboBox2041.Text = ReadCommonData2(n, "Address1")
                TextBox2042.Text = ReadCommonData2(n, "Address2")
                TextBox2043.Text = ReadCommonData2(n, "Tel")
                TextBox2044.Text = ReadCommonData2(n, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2214
                n = ListBox2211.SelectedIndex
                ComboBox2045.Text = ReadCommonData2(n, "Qualification")
                ComboBox2046.Text = ReadCommonData2(n, "RegistClass1")
                TextBox2047.Text = ReadCommonData2(n, "RegistNum1")
                TextBox2048.Text = ReadCommonData2(n, "Name")
                ComboBox2049.Text = ReadCommonData2(n, "Office")
                ComboBox2050.Text = ReadCommonData2(n, "RegistClass2")
                TextBox2051.Text = ReadCommonData2(n, "RegistNum2")
                TextBox2052.Text = ReadCommonData2(n, "OfficeName")
                Mask2053.Text = ReadCommonData2(n, "Mail")
                ComboBox2054.Text = ReadCommonData2(n, "Address1")
                TextBox2055.Text = ReadCommonData2(n, "Address2")
                TextBox2056.Text = ReadCommonData2(n, "Tel")
                TextBox2057.Text = ReadCommonData2(n, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2215
                n = ListBox2211.SelectedIndex
                ComboBox2058.Text = ReadCommonData2(n, "Qualification")
                ComboBox2059.Text = ReadCommonData2(n, "RegistClass1")
                TextBox2060.Text = ReadCommonData2(n, "RegistNum1")
                TextBox2061.Text = ReadCommonData2(n, "Name")
                ComboBox2062.Text = ReadCommonData2(n, "Office")
                ComboBox2063.Text = ReadCommonData2(n, "RegistClass2")
                TextBox2064.Text = ReadCommonData2(n, "RegistNum2")
                TextBox2065.Text = ReadCommonData2(n, "OfficeName")
                Mask2066.Text = ReadCommonData2(n, "Mail")
                ComboBox2067.Text = ReadCommonData2(n, "Address1")
                TextBox2068.Text = ReadCommonData2(n, "Address2")
                TextBox2069.Text = ReadCommonData2(n, "Tel")
                TextBox2070.Text = ReadCommonData2(n, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2216
                n = ListBox2211.SelectedIndex
                ComboBox2071.Text = ReadCommonData2(n, "Qualification")
                ComboBox2072.Text = ReadCommonData2(n, "RegistClass1")
                TextBox2073.Text = ReadCommonData2(n, "RegistNum1")
                TextBox2074.Text = ReadCommonData2(n, "Name")
                ComboBox2075.Text = ReadCommonData2(n, "Office")
                ComboBox2076.Text = ReadCommonData2(n, "RegistClass2")
                TextBox2077.Text = ReadCommonData2(n, "RegistNum2")
                TextBox2078.Text = ReadCommonData2(n, "OfficeName")
                Mask2079.Text = ReadCommonData2(n, "Mail")
                ComboBox2080.Text = ReadCommonData2(n, "Address1")
                TextBox2081.Text = ReadCommonData2(n, "Address2")
                TextBox2082.Text = ReadCommonData2(n, "Tel")
                TextBox2083.Text = ReadCommonData2(n, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2217
                n = ListBox2211.SelectedIndex
                ComboBox2084.Text = ReadCommonData2(n, "Qualification")
                ComboBox2085.Text = ReadCommonData2(n, "RegistClass1")
                TextBox2086.Text = ReadCommonData2(n, "RegistNum1")
                TextBox2087.Text = ReadCommonData2(n, "Name")
                ComboBox2088.Text = ReadCommonData2(n, "Office")
                ComboBox2089.Text = ReadCommonData2(n, "RegistClass2")
                TextBox2090.Text = ReadCommonData2(n, "RegistNum2")
                TextBox2091.Text = ReadCommonData2(n, "OfficeName")
                Mask2092.Text = ReadCommonData2(n, "Mail")
                ComboBox2093.Text = ReadCommonData2(n, "Address1")
                TextBox2094.Text = ReadCommonData2(n, "Address2")
                TextBox2095.Text = ReadCommonData2(n, "Tel")
                TextBox2096.Text = ReadCommonData2(n, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2218
                n = ListBox2211.SelectedIndex
                ComboBox2097.Text = ReadCommonData2(n, "Qualification")
                ComboBox2098.Text = ReadCommonData2(n, "RegistClass1")
                TextBox2099.Text = ReadCommonData2(n, "RegistNum1")
                TextBox2100.Text = ReadCommonData2(n, "Name")
                ComboBox2101.Text = ReadCommonData2(n, "Office")
                ComboBox2102.Text = ReadCommonData2(n, "RegistClass2")
                TextBox2103.Text = ReadCommonData2(n, "RegistNum2")
                TextBox2104.Text = ReadCommonData2(n, "OfficeName")
                Mask2105.Text = ReadCommonData2(n, "Mail")
                ComboBox2106.Text = ReadCommonData2(n, "Address1")
                TextBox2107.Text = ReadCommonData2(n, "Address2")
                TextBox2108.Text = ReadCommonData2(n, "Tel")
                TextBox2109.Text = ReadCommonData2(n, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2219
                n = ListBox2211.SelectedIndex
                ComboBox2110.Text = ReadCommonData2(n, "Qualification")
                ComboBox2111.Text = ReadCommonData2(n, "RegistClass1")
                TextBox2112.Text = ReadCommonData2(n, "RegistNum1")
                TextBox2113.Text = ReadCommonData2(n, "Name")
                ComboBox2114.Text = ReadCommonData2(n, "Office")
                ComboBox2115.Text = ReadCommonData2(n, "RegistClass2")
                TextBox2116.Text = ReadCommonData2(n, "RegistNum2")
                TextBox2117.Text = ReadCommonData2(n, "OfficeName")
                Mask2118.Text = ReadCommonData2(n, "Mail")
                ComboBox2119.Text = ReadCommonData2(n, "Address1")
                TextBox2120.Text = ReadCommonData2(n, "Address2")
                TextBox2121.Text = ReadCommonData2(n, "Tel")
                TextBox2122.Text = ReadCommonData2(n, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            ' Cases 2231 to 2234 copy a ShareTBL3 row (name, office name, mail, address, phone,
            ' Num, Books) into eight-field groups that start at 2123, 2131, 2139 and 2147.
            Case 2231
                n = ListBox2231.SelectedIndex
                TextBox2123.Text = ReadCommonData3(n, "Name")
                TextBox2124.Text = ReadCommonData3(n, "OfficeName")
                Mask2125.Text = ReadCommonData3(n, "Mail")
                ComboBox2126.Text = ReadCommonData3(n, "Address1")
                TextBox2127.Text = ReadCommonData3(n, "Address2")
                TextBox2128.Text = ReadCommonData3(n, "Tel")
                TextBox2129.Text = ReadCommonData3(n, "Num")
                TextBox2130.Text = ReadCommonData3(n, "Books")
                ListBox2231.Visible = False
                ClearDispFlag()

            Case 2232
                n = ListBox2231.SelectedIndex
                TextBox2131.Text = ReadCommonData3(n, "Name")
                TextBox2132.Text = ReadCommonData3(n, "OfficeName")
                Mask2133.Text = ReadCommonData3(n, "Mail")
                ComboBox2134.Text = ReadCommonData3(n, "Address1")
                TextBox2135.Text = ReadCommonData3(n, "Address2")
                TextBox2136.Text = ReadCommonData3(n, "Tel")
                TextBox2137.Text = ReadCommonData3(n, "Num")
                TextBox2138.Text = ReadCommonData3(n, "Books")
                ListBox2231.Visible = False
                ClearDispFlag()

            Case 2233
                n = ListBox2231.SelectedIndex
                TextBox2139.Text = ReadCommonData3(n, "Name")
                TextBox2140.Text = ReadCommonData3(n, "OfficeName")
                Mask2141.Text = ReadCommonData3(n, "Mail")
                ComboBox2142.Text = ReadCommonData3(n, "Address1")
                TextBox2143.Text = ReadCommonData3(n, "Address2")
                TextBox2144.Text = ReadCommonData3(n, "Tel")
                TextBox2145.Text = ReadCommonData3(n, "Num")
                TextBox2146.Text = ReadCommonData3(n, "Books")
                ListBox2231.Visible = False
                ClearDispFlag()

            Case 2234
                n = ListBox2231.SelectedIndex
                TextBox2147.Text = ReadCommonData3(n, "Name")
                TextBox2148.Text = ReadCommonData3(n, "OfficeName")
                Mask2149.Text = ReadCommonData3(n, "Mail")
                ComboBox2150.Text = ReadCommonData3(n, "Address1")
                TextBox2151.Text = ReadCommonData3(n, "Address2")
                TextBox2152.Text = ReadCommonData3(n, "Tel")
                TextBox2153.Text = ReadCommonData3(n, "Num")
                TextBox2154.Text = ReadCommonData3(n, "Books")
                ListBox2231.Visible = False
                ClearDispFlag()

            ' Copies a ShareTBL4 row, including PermissionClass and RegistNum, into the 2155 to
            ' 2162 fields.
            Case 2241
                n = ListBox2241.SelectedIndex
                TextBox2155.Text = ReadCommonData4(n, "Name")
                ComboBox2156.Text = ReadCommonData4(n, "PermissionClass")
                TextBox2157.Text = ReadCommonData4(n, "RegistNum")
                TextBox2158.Text = ReadCommonData4(n, "OfficeName")
                Mask2159.Text = ReadCommonData4(n, "Mail")
                ComboBox2160.Text = ReadCommonData4(n, "Address1")
                TextBox2161.Text = ReadCommonData4(n, "Address2")
                TextBox2162.Text = ReadCommonData4(n, "Tel")
                ListBox2241.Visible = False
                ClearDispFlag()

            ' Address entries come from the adrs1 and adrs2 arrays at the same index as the
            ' selected ListBox1301 item; 1301/1302 fill the first address pair and 1303/1304 the
            ' second.
            Case 1301, 1302
                n = ListBox1301.SelectedIndex
                ComboBox301.Text = adrs1(n)
                TextBox302.Text = adrs2(n)
                ListBox1301.Visible = False
                ClearDispFlag()
            Case 1303, 1304
                n = ListBox1301.SelectedIndex
                ComboBox303.Text = adrs1(n)
                TextBox304.Text = adrs2(n)
                ListBox1301.Visible = False
                ClearDispFlag()
            ' For ListBox1305 the visible item text is copied directly, with no table lookup.
            Case 1326
                TextBox322.Text = ListBox1305.Text
                ListBox1305.Visible = False
                ClearDispFlag()
            Case 1327
                TextBox323.Text = ListBox1305.Text
                ListBox1305.Visible = False
                ClearDispFlag()
            ' Any other TabIndex, such as 1000 reached through a handled list box, falls through
            ' with no change.
            Case Else

        End Select

        ' Leaves before the label so normal execution never reaches Resume Next.
        Exit Sub
' Reached only after a runtime error; Resume Next continues at the statement following the one
' that failed.
L0:
        Resume Next

    End Sub

    ''' <summary>
    ''' Reads column itm of row rn in ShareTBL1 and returns "" for DBNull; other values are
    ''' converted to String implicitly. An rn outside the table's rows raises an error, which the
    ''' calling handler's Resume Next skips past.
    ''' </summary>
    Private Function ReadCommonData1(rn As Integer, itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL1(rn).Item(itm)) Then
            Return ""
        Else
            Return dsShinsei.ShareTBL1(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Same null-to-empty read as ReadCommonData1, but from ShareTBL2, the table behind
    ''' ListBox2211.
    ''' </summary>
    Private Function ReadCommonData2(rn As Integer, itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL2(rn).Item(itm)) Then
            Return ""
        Else
            Return dsShinsei.ShareTBL2(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Same null-to-empty read from ShareTBL3, the table behind ListBox2231.
    ''' </summary>
    Private Function ReadCommonData3(rn As Integer, itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL3(rn).Item(itm)) Then
            Return ""
        Else
            Return dsShinsei.ShareTBL3(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Same null-to-empty read from ShareTBL4, the table behind ListBox2241.
    ''' </summary>
    Private Function ReadCommonData4(rn As Integer, itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL4(rn).Item(itm)) Then
            Return ""
        Else
            Return dsShinsei.ShareTBL4(rn).Item(itm)
        End If
    End Function

    '********************************************************************************
    '　アイテムクリック時の処理(ComboBox,TextBox用)
    '********************************************************************************
    Private Sub MixedControls_Click1(sender As Object, e As EventArgs) Handles _
        ListBox1101.Click, ListBox1301.Click, ListBox1305.Click, ListBox2201.Click, ListBox2211.Click, _
        ListBox2231.Click, ListBox2241.Click, CheckBox361.Click, CheckBox362.Click, CheckBox363.Click, CheckBox364.Click, CheckBox365.Click, _
        CheckBox366.Click, CheckBox367.Click, Panel10.Click, Panel20.Click, Panel30.Click

        ' Handles clicks on the list boxes, checkboxes 361 to 367 and the three panels. A click on
        ' an item that is already selected raises no SelectedIndexChanged, so this handler still
        ' closes the list in that case.
        Dim Tabindex As Integer

        'タブインデックスの設定
        Tabindex = sender.TabIndex

        'その他の設定については、各セクションで行う
        '****************************************************

        Select Case Tabindex
            ' The ListBox1101 and address cases hide the list without calling ClearDispFlag,
            ' unlike the applicant, register and certificate lists below.
            Case 1102, 1103 '割り当て
                ListBox1101.Visible = False
            ' Hides the list and calls ClearDispFlag without copying any row; copying happens only
            ' in the selection-change handler.
            Case 2201       '申請者
                ListBox2201.Visible = False
                ClearDispFlag()
            ' All nine TabIndex values share ListBox2211, so any of them closes it.
            Case 2211, 2212, 2213, 2214, 2215, 2216, 2217, 2218, 2219   '建築士名簿
                ListBox2211.Visible = False
                ClearDispFlag()
            ' The four 2231 to 2234 field groups share ListBox2231, so any of them closes it and
            ' calls ClearDispFlag.
            Case 2231, 2232, 2233, 2234 '建築士事務所名簿
                ListBox2231.Visible = False
                ClearDispFlag()

            Case 2241   '適合証交付登録
                ListBox2241.Visible = False
                ClearDispFlag()

            ' The four address TabIndex values share ListBox1301, matching the pairs used in the
            ' selection-change handler.
            Case 1301,1302,1303,1304    '住所
                ListBox1301.Visible = False

            ' Values 1319, 1326, 1327, 1340 and 1341 all hide ListBox1305, so that one list serves
            ' several fields.
            Case 1319  '工事種別選択
                ListBox1305.Visible = False
            Case 1326, 1327 '所在地
                ListBox1305.Visible = False
            Case 1340, 1341 '敷地面積
                ListBox1305.Visible = False

            ' Maps checkbox TabIndex 361 to 367 onto 1 to 7, e.g. CheckBox364 with TabIndex 364
            ' passes 4 to SetCheckBox02.
            Case 361, 362, 363, 364, 365, 366, 367
                SetCheckBox02(Tabindex - 360)

            ' A click on the panel with TabIndex 10000 hides ListBox1101 and MonthCalendar1 and
            ' calls ClearDispFlag.
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1.Visible = False
                ClearDispFlag()
            ' The panel with TabIndex 20000 hides all four list boxes of the 22xx field groups at
            ' once, whichever one was open.
            Case 20000
                ListBox2201.Visible = False
                ListBox2211.Visible = False
                ListBox2231.Visible = False
                ListBox2241.Visible = False
                ClearDispFlag()
            ' The panel with TabIndex 30000 hides both address and ListBox1305 lists and
            ' MonthCalendar2.
            Case 30000
                ListBox1301.Visible = False
                ListBox1305.Visible = False
                MonthCalendar2.Visible = False
                ClearDispFlag()

            ' Other values, such as a checkbox or panel with an unlisted TabIndex, do nothing.
            Case Else

        End Select

    End Sub

    '********************************************************************************
    '　テキスト変更時の処理(TextBox用)
    '********************************************************************************
    Private Sub MixedControls_TextChanged(sender As Object, e As EventArgs) Handles TextBox333.TextChanged, _
        TextBox332.TextChanged, TextBox331.TextChanged, TextBox330.TextChanged, TextBox329.TextChanged, TextBox328.TextChanged, _
        TextBox318.TextChanged, TextBox317.TextChanged, TextBox316.TextChanged, TextBox315.TextChanged, TextBox314.TextChanged, _
        TextBox313.TextChanged, TextBox311.TextChanged, TextBox310.TextChanged, TextBox309.TextChanged, TextBox104.TextChanged, _
        TextBox102.TextChanged, TextBox103.TextChanged

        ' Hides the month calendar that belongs to a field once the user edits that field's text.
        Dim Tabindex As Integer

        Tabindex = sender.tabindex

        ' Dispatch again uses the late-bound TabIndex of the text box whose text changed.
        Select Case Tabindex
            ' Editing the fields with TabIndex 102 to 104 hides MonthCalendar1.
            Case 102, 103, 104

                MonthCalendar1.Visible = False
            ' These TabIndex values hide MonthCalendar2; only the text boxes named in the Handles
            ' clause can raise this event.
            Case 309, 310, 311, 313, 314, 315, 316, 317, 318, 320, 321, 322, 328, 329, _
                330, 331, 332, 333, 342, 343, 344, 345, 346, 347

                MonthCalendar2.Visible = False
        End Select
    End Sub

#End Region


End Class
