' Copies the entry the user picks in a pop-up list box into the fields of a three-panel
' application form, and hides those lists and the date calendars when the user clicks elsewhere or
' edits a field. All three event handlers branch on the sender's TabIndex, read late-bound, rather
' than on which control raised the event. The leading digit of the index (1, 2 or 3) names the
' panel, and a list box's index names the group of fields it fills. Panel 2 takes its values from
' rows of ShareTBL1, ShareTBL2 and ShareTBL4 in dsShinsei, through small readers that turn DBNull
' into an empty string; panel 1 uses ShareTBL5 and DataView1, and panel 3 uses adrs1, adrs2 and
' another list's text. Each matched pick or outside click hides the list and then calls
' ClearDispFlag, while ClearPanel empties one panel and Reference01 refills panel 1 from the
' DataView1 row matching SelectIndex.
Partial Public Class AppliForm18
    Inherits System.Windows.Forms.Form

#Region "事項定義欄のコントロールイベント処理（MixedControls用）"
    'MixedControls用リストボックスのアイテムを現在のコントロールに転記
    Private Sub MixedControls_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1101.SelectedIndexChanged, ListBox2201.SelectedIndexChanged, ListBox2211.SelectedIndexChanged, ListBox2241.SelectedIndexChanged, ListBox3101.SelectedIndexChanged, ListBox3104.SelectedIndexChanged
        ' Any runtime error in this handler jumps to L_ERR, which resumes after the failing
        ' statement. Examples are a SelectedIndex of -1 after the selection is cleared, or a row
        ' number past a table's end. Later statements, including hiding the list and calling
        ' ClearDispFlag, still run.
        On Error GoTo L_ERR
        Dim i As Integer
        ' sender is typed Object, so tabindex is resolved by late binding at run time. Its value
        ' alone picks the branch, and a value that matches no case leaves the form unchanged.
        Dim senderIndex As Integer = sender.tabindex
        Select Case senderIndex
            Case 1101
                ' SelectedIndex is used directly as a row number of ShareTBL5, so the list's items
                ' must be in the same order as that table's rows; picking item 2 fills the fields
                ' from ShareTBL5(2).
                i = ListBox1101.SelectedIndex
                '氏名
                If IsDBNull(dsShinsei.ShareTBL5(i).Item("Name")) Then
                    TextBox1005.Text = ""
                Else
                    TextBox1005.Text = CType(dsShinsei.ShareTBL5(i).Item("Name"), String)
                End If
                '連絡先
                If IsDBNull(dsShinsei.ShareTBL5(i).Item("Name2")) Then
                    TextBox1006.Text = ""
                Else
                    TextBox1006.Text = CType(dsShinsei.ShareTBL5(i).Item("Name2"), String)
                End If
                ' The two assignments above raise TextChanged, which MixedControls_TextChanged
                ' answers for tab indexes 1001 to 1006 by hiding MonthCalendar1001. The list is
                ' then hidden and ClearDispFlag runs, the same closing pair that ends every branch
                ' of this Select.
                ListBox1101.Visible = False
                ClearDispFlag()
            Case 2201
                ' The person block of panel 2 reads ShareTBL1 by the same position rule. Because
                ' ReadCommonData1 returns an empty string for DBNull, an empty column overwrites
                ' old text instead of leaving it in place.
                i = ListBox2201.SelectedIndex
                '氏名
                Edit2001.Text = ReadCommonData1(i, "Name")
                '氏名(かな)
                TextBox2002.Text = ReadCommonData1(i, "Kana")
                'E-Mail
                Mask2003.Text = ReadCommonData1(i, "Mail")
                '都道府県
                ComboBox2004.Text = ReadCommonData1(i, "Address1")
                '住所
                TextBox2005.Text = ReadCommonData1(i, "Address2")
                '連絡先
                TextBox2006.Text = ReadCommonData1(i, "Tel")
                ListBox2201.Visible = False
                ClearDispFlag()

            ' Cases 2211 to 2219 all take the row from ListBox2211's selection in ShareTBL2. They
            ' differ only in which block of controls they write, and the sender's TabIndex decides
            ' the block.
            Case 2211
                ' This first block writes twelve columns and, unlike cases 2212 to 2219, no Books
                ' column.
                i = ListBox2211.SelectedIndex
                '資格
                ComboBox2007.Text = ReadCommonData2(i, "Qualification")
                '登録区分
                ComboBox2008.Text = ReadCommonData2(i, "RegistClass1")
                '登録番号
                TextBox2009.Text = ReadCommonData2(i, "RegistNum1")
                '氏名
                TextBox2010.Text = ReadCommonData2(i, "Name")
                '勤務先資格
                ComboBox2011.Text = ReadCommonData2(i, "Office")
                '勤務先資格登録区分
                ComboBox2012.Text = ReadCommonData2(i, "RegistClass2")
                '勤務先資格登録番号
                TextBox2013.Text = ReadCommonData2(i, "RegistNum2")
                '所属している団体の名称
                TextBox2014.Text = ReadCommonData2(i, "OfficeName")
                'E-Mail
                Mask2015.Text = ReadCommonData2(i, "Mail")
                '都道府県
                ComboBox2016.Text = ReadCommonData2(i, "Address1")
                '住所
                TextBox2017.Text = ReadCommonData2(i, "Address2")
                '連絡先
                TextBox2018.Text = ReadCommonData2(i, "Tel")
                ListBox2211.Visible = False
                ClearDispFlag()

            ' Any handled list whose TabIndex is 2212 lands here, but the row number is still
            ' taken from ListBox2211. The case writes thirteen columns, Books included, into
            ' controls 2019 to 2031.
            Case 2212
                i = ListBox2211.SelectedIndex
                ComboBox2019.Text = ReadCommonData2(i, "Qualification")
                ComboBox2020.Text = ReadCommonData2(i, "RegistClass1")
                TextBox2021.Text = ReadCommonData2(i, "RegistNum1")
                TextBox2022.Text = ReadCommonData2(i, "Name")
                ComboBox2023.Text = ReadCommonData2(i, "Office")
                ComboBox2024.Text = ReadCommonData2(i, "RegistClass2")
                TextBox2025.Text = ReadCommonData2(i, "RegistNum2")
                '所属している団体の名称
                TextBox2026.Text = ReadCommonData2(i, "OfficeName")
                Mask2027.Text = ReadCommonData2(i, "Mail")
                ComboBox2028.Text = ReadCommonData2(i, "Address1")
                TextBox2029.Text = ReadCommonData2(i, "Address2")
                TextBox2030.Text = ReadCommonData2(i, "Tel")
                '懲戒処分の状況
                TextBox2031.Text = ReadCommonData2(i, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            ' This is the same thirteen-column copy into controls 2032 to 2044; here OfficeName
            ' goes to the box the comment labels as a corporate name.
            Case 2213
                i = ListBox2211.SelectedIndex
                ComboBox2032.Text = ReadCommonData2(i, "Qualification")
                ComboBox2033.Text = ReadCommonData2(i, "RegistClass1")
                TextBox2034.Text = ReadCommonData2(i, "RegistNum1")
                TextBox2035.Text = ReadCommonData2(i, "Name")
                ComboBox2036.Text = ReadCommonData2(i, "Office")
                ComboBox2037.Text = ReadCommonData2(i, "RegistClass2")
                TextBox2038.Text = ReadCommonData2(i, "RegistNum2")
                '法人名
                TextBox2039.Text = ReadCommonData2(i, "OfficeName")
                Mask2040.Text = ReadCommonData2(i, "Mail")
                ComboBox2041.Text = ReadCommonData2(i, "Address1")
                TextBox2042.Text = ReadCommonData2(i, "Address2")
                TextBox2043.Text = ReadCommonData2(i, "Tel")
                '懲戒処分の状況
                TextBox2044.Text = ReadCommonData2(i, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            ' The same copy goes into controls 2045 to 2057, with OfficeName and Books landing in
            ' the contractor-organisation and responsibility boxes noted in the comments.
            Case 2214
                i = ListBox2211.SelectedIndex
                ComboBox2045.Text = ReadCommonData2(i, "Qualification")
                ComboBox2046.Text = ReadCommonData2(i, "RegistClass1")
                TextBox2047.Text = ReadCommonData2(i, "RegistNum1")
                TextBox2048.Text = ReadCommonData2(i, "Name")
                ComboBox2049.Text = ReadCommonData2(i, "Office")
                ComboBox2050.Text = ReadCommonData2(i, "RegistClass2")
                TextBox2051.Text = ReadCommonData2(i, "RegistNum2")
                '受注者の所属する団体名
                TextBox2052.Text = ReadCommonData2(i, "OfficeName")
                Mask2053.Text = ReadCommonData2(i, "Mail")
                ComboBox2054.Text = ReadCommonData2(i, "Address1")
                TextBox2055.Text = ReadCommonData2(i, "Address2")
                TextBox2056.Text = ReadCommonData2(i, "Tel")
                '受注者の責任等
                TextBox2057.Text = ReadCommonData2(i, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            ' The same thirteen-column copy from ListBox2211's row goes into controls 2058 to
            ' 2070.
            Case 2215
                i = ListBox2211.SelectedIndex
                ComboBox2058.Text = ReadCommonData2(i, "Qualification")
                ComboBox2059.Text = ReadCommonData2(i, "RegistClass1")
                TextBox2060.Text = ReadCommonData2(i, "RegistNum1")
                TextBox2061.Text = ReadCommonData2(i, "Name")
                ComboBox2062.Text = ReadCommonData2(i, "Office")
                ComboBox2063.Text = ReadCommonData2(i, "RegistClass2")
                TextBox2064.Text = ReadCommonData2(i, "RegistNum2")
                '所属している団体の名称
                TextBox2065.Text = ReadCommonData2(i, "OfficeName")
                Mask2066.Text = ReadCommonData2(i, "Mail")
                ComboBox2067.Text = ReadCommonData2(i, "Address1")
                TextBox2068.Text = ReadCommonData2(i, "Address2")
                TextBox2069.Text = ReadCommonData2(i, "Tel")
                '懲戒処分の状況
                TextBox2070.Text = ReadCommonData2(i, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            ' Control numbers jump from 2070 to 2103 here; this block fills 2103 to 2115 from the
            ' same ShareTBL2 columns.
            Case 2216
                i = ListBox2211.SelectedIndex
                ComboBox2103.Text = ReadCommonData2(i, "Qualification")
                ComboBox2104.Text = ReadCommonData2(i, "RegistClass1")
                TextBox2105.Text = ReadCommonData2(i, "RegistNum1")
                TextBox2106.Text = ReadCommonData2(i, "Name")
                ComboBox2107.Text = ReadCommonData2(i, "Office")
                ComboBox2108.Text = ReadCommonData2(i, "RegistClass2")
                TextBox2109.Text = ReadCommonData2(i, "RegistNum2")
                '所属している団体の名称
                TextBox2110.Text = ReadCommonData2(i, "OfficeName")
                Mask2111.Text = ReadCommonData2(i, "Mail")
                ComboBox2112.Text = ReadCommonData2(i, "Address1")
                TextBox2113.Text = ReadCommonData2(i, "Address2")
                TextBox2114.Text = ReadCommonData2(i, "Tel")
                '懲戒処分の状況
                TextBox2115.Text = ReadCommonData2(i, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            ' The same copy goes into controls 2116 to 2128.
            Case 2217
                i = ListBox2211.SelectedIndex
                ComboBox2116.Text = ReadCommonData2(i, "Qualification")
                ComboBox2117.Text = ReadCommonData2(i, "RegistClass1")
                TextBox2118.Text = ReadCommonData2(i, "RegistNum1")
                TextBox2119.Text = ReadCommonData2(i, "Name")
                ComboBox2120.Text = ReadCommonData2(i, "Office")
                ComboBox2121.Text = ReadCommonData2(i, "RegistClass2")
                TextBox2122.Text = ReadCommonData2(i, "RegistNum2")
                '所属している団体の名称
                TextBox2123.Text = ReadCommonData2(i, "OfficeName")
                Mask2124.Text = ReadCommonData2(i, "Mail")
                ComboBox2125.Text = ReadCommonData2(i, "Address1")
                TextBox2126.Text = ReadCommonData2(i, "Address2")
                TextBox2127.Text = ReadCommonData2(i, "Tel")
                '懲戒処分の状況
                TextBox2128.Text = ReadCommonData2(i, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            ' The same copy goes into controls 2129 to 2141.
            Case 2218
                i = ListBox2211.SelectedIndex
                ComboBox2129.Text = ReadCommonData2(i, "Qualification")
                ComboBox2130.Text = ReadCommonData2(i, "RegistClass1")
                TextBox2131.Text = ReadCommonData2(i, "RegistNum1")
                TextBox2132.Text = ReadCommonData2(i, "Name")
                ComboBox2133.Text = ReadCommonData2(i, "Office")
                ComboBox2134.Text = ReadCommonData2(i, "RegistClass2")
                TextBox2135.Text = ReadCommonData2(i, "RegistNum2")
                '所属している団体の名称
                TextBox2136.Text = ReadCommonData2(i, "OfficeName")
                Mask2137.Text = ReadCommonData2(i, "Mail")
                ComboBox2138.Text = ReadCommonData2(i, "Address1")
                TextBox2139.Text = ReadCommonData2(i, "Address2")
                TextBox2140.Text = ReadCommonData2(i, "Tel")
                '懲戒処分の状況
                TextBox2141.Text = ReadCommonData2(i, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            ' This is the last ShareTBL2 block, filling controls 2142 to 2154, with OfficeName
            ' again in a corporate-name box.
            Case 2219
                i = ListBox2211.SelectedIndex
                ComboBox2142.Text = ReadCommonData2(i, "Qualification")
                ComboBox2143.Text = ReadCommonData2(i, "RegistClass1")
                TextBox2144.Text = ReadCommonData2(i, "RegistNum1")
                TextBox2145.Text = ReadCommonData2(i, "Name")
                ComboBox2146.Text = ReadCommonData2(i, "Office")
                ComboBox2147.Text = ReadCommonData2(i, "RegistClass2")
                TextBox2148.Text = ReadCommonData2(i, "RegistNum2")
                '法人名
                TextBox2149.Text = ReadCommonData2(i, "OfficeName")
                Mask2150.Text = ReadCommonData2(i, "Mail")
                ComboBox2151.Text = ReadCommonData2(i, "Address1")
                TextBox2152.Text = ReadCommonData2(i, "Address2")
                TextBox2153.Text = ReadCommonData2(i, "Tel")
                '懲戒処分の状況
                TextBox2154.Text = ReadCommonData2(i, "Books")
                ListBox2211.Visible = False
                ClearDispFlag()

            Case 2241
                ' ShareTBL4 supplies this block through ReadCommonData4, again using the list
                ' position as the row number. This table has no Qualification or Books column, and
                ' it uses PermissionClass and a single RegistNum.
                i = ListBox2241.SelectedIndex
                '氏名または名称
                TextBox2155.Text = ReadCommonData4(i, "Name")
                '許可区分
                ComboBox2156.Text = ReadCommonData4(i, "PermissionClass")
                '登録（許可）番号
                TextBox2157.Text = ReadCommonData4(i, "RegistNum")
                '所属している団体の名称
                TextBox2158.Text = ReadCommonData4(i, "OfficeName")
                'E-Mail
                Mask2159.Text = ReadCommonData4(i, "Mail")
                '都道府県
                ComboBox2160.Text = ReadCommonData4(i, "Address1")
                '住所
                TextBox2161.Text = ReadCommonData4(i, "Address2")
                '連絡先
                TextBox2162.Text = ReadCommonData4(i, "Tel")
                ListBox2241.Visible = False
                ClearDispFlag()

            ' Cases 3201 and 3202 share ListBox3101 and its selection. The inner Select sends the
            ' chosen address to the pick-up pair (3001, 3002) or the return pair (3003, 3004).
            Case 3201, 3202
                ' One index is used for both adrs1 and adrs2, so the two must hold matching
                ' entries at the same positions. For example, picking item 1 writes adrs1(1) into
                ' the combo box and adrs2(1) into the text box.
                i = ListBox3101.SelectedIndex
                Select Case senderIndex
                    Case 3201
                        '出迎えアドレス１
                        ComboBox3001.Text = adrs1(i)
                        '出迎えアドレス２
                        TextBox3002.Text = adrs2(i)
                        ListBox3101.Visible = False
                        ClearDispFlag()

                    Case 3202
                        '帰しアドレス１
                        ComboBox3003.Text = adrs1(i)
                        '帰しアドレス２
                        TextBox3004.Text = adrs2(i)
                        ListBox3101.Visible = False
                        ClearDispFlag()

                End Select

            ' Unlike the other cases, this one copies the list's displayed text rather than
            ' looking up a row by index, so no table or array is read.
            Case 3203
                ComboBox3009.Text = ListBox3104.Text
                ListBox3104.Visible = False
                ClearDispFlag()

        End Select

        ' This exit keeps the error label below from running on the normal path.
        Exit Sub
L_ERR:
        ' Resume Next clears the error and continues with the statement after the one that failed;
        ' nothing is logged or shown to the user.
        Resume Next
    End Sub
    ''' <summary>
    ''' Returns column itm of row rn in ShareTBL1 as a String, with DBNull mapped to an empty
    ''' string; for example, rn 0 with a DBNull Kana gives "". A bad row number or column name
    ''' raises an error to the caller, which the selection handler absorbs through L_ERR.
    ''' </summary>
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL1(rn).Item(itm)) = True Then
            ReadCommonData1 = ""
        Else
            ' CType turns non-string values such as numbers into their string form; a value that
            ' cannot be converted raises an error.
            ReadCommonData1 = CType(dsShinsei.ShareTBL1(rn).Item(itm), String)
        End If
    End Function
    ''' <summary>
    ''' Applies the same DBNull-to-empty rule to ShareTBL2, the table behind every ListBox2211
    ''' group.
    ''' </summary>
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL2(rn).Item(itm)) = True Then
            ReadCommonData2 = ""
        Else
            ReadCommonData2 = CType(dsShinsei.ShareTBL2(rn).Item(itm), String)
        End If
    End Function
    ''' <summary>
    ''' Applies the same DBNull-to-empty rule to ShareTBL4, used only by the ListBox2241 pick.
    ''' </summary>
    Private Function ReadCommonData4(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(dsShinsei.ShareTBL4(rn).Item(itm)) = True Then
            ReadCommonData4 = ""
        Else
            ReadCommonData4 = CType(dsShinsei.ShareTBL4(rn).Item(itm), String)
        End If
    End Function

    'リストボックスのフォーカスをはずしてリスト削除
    Private Sub MixedControls_Click1(ByVal sender As Object, e As System.EventArgs) Handles ListBox1101.Click, Panel10.Click, ListBox2201.Click, ListBox2211.Click, ListBox2241.Click, Panel20.Click, Panel30.Click, ListBox3101.Click, ListBox3104.Click
        ' This handler has no error trap, and an unmatched TabIndex does nothing. Clicking the
        ' item that is already selected raises no SelectedIndexChanged, so in that case this
        ' handler is what closes the list.
        Dim senderIndex As Integer = sender.tabindex
        Select Case senderIndex
            Case 1101
                ListBox1101.Visible = False
                ClearDispFlag()
            Case 2201
                ListBox2201.Visible = False
                ClearDispFlag()
            ' Every group number that the selection handler serves through ListBox2211 closes that
            ' same list here.
            Case 2211, 2212, 2213, 2214, 2215, 2216, 2217, 2218, 2219
                ListBox2211.Visible = False
                ClearDispFlag()
            Case 2241
                ListBox2241.Visible = False
                ClearDispFlag()

            Case 3201, 3202
                ListBox3101.Visible = False
                ClearDispFlag()
            Case 3203
                ListBox3104.Visible = False
                ClearDispFlag()

            ' None of the list boxes handled in the selection handler has a case for 10000, 20000
            ' or 30000. These three cases close every list of panel 1, 2 or 3 respectively, plus
            ' that panel's calendar for panels 1 and 3.
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1001.Visible = False
                ClearDispFlag()

            Case 20000 '共通テキストボックス:Click
                ' Panel 2 has no calendar in this code, so only its three lists are hidden.
                ListBox2201.Visible = False
                ListBox2211.Visible = False
                ListBox2241.Visible = False
                ClearDispFlag()

            Case 30000 '共通テキストボックス:Click
                ListBox3101.Visible = False
                ListBox3104.Visible = False
                MonthCalendar3201.Visible = False
                ClearDispFlag()

        End Select
    End Sub

    'MixedControls用テキストボックスの内容を変更したらカレンダーを消す
    Private Sub MixedControls_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1001.TextChanged, TextBox1002.TextChanged, TextBox1003.TextChanged, TextBox1004.TextChanged, TextBox1005.TextChanged, TextBox1006.TextChanged, ComboBox3001.TextChanged, TextBox3002.TextChanged, ComboBox3003.TextChanged, TextBox3004.TextChanged, ComboBox3005.TextChanged, ComboBox3006.TextChanged, ComboBox3007.TextChanged, ComboBox3008.TextChanged, ComboBox3009.TextChanged, Number3010.TextChanged, Number3011.TextChanged, Number3012.TextChanged, TextBox3013.TextChanged, TextBox3014.TextChanged, TextBox3015.TextChanged, TextBox3016.TextChanged, ComboBox3017.TextChanged, TextBox3018.TextChanged, TextBox3019.TextChanged, TextBox3020.TextChanged, TextBox3021.TextChanged, TextBox3022.TextChanged, TextBox3023.TextChanged, TextBox3024.TextChanged, TextBox3025.TextChanged, TextBox3026.TextChanged
        ' Typing into, or filling in code, any field wired here hides that panel's calendar.
        ' ClearDispFlag is not called on this path, and no panel 2 control is wired to this
        ' handler.
        Dim senderIndex As Integer = sender.tabindex
        Select Case senderIndex
            ' Matching is by exact tab index, so a new field on panel 1 or 3 needs both a Handles
            ' entry and its tab index added to the matching Case.
            Case 1001, 1002, 1003, 1004, 1005, 1006
                MonthCalendar1001.Visible = False
            Case 3001, 3002, 3003, 3004, 3005, 3006, 3007, 3008, 3009, 3010, 3011, 3012, 3013, 3014, 3015, 3016, 3017, 3018, 3019, 3020, 3021, 3022, 3023, 3024, 3025, 3026
                MonthCalendar3201.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' n picks the panel by the leading digit of its controls' tab indexes, and any value other
    ''' than 1, 2 or 3 clears nothing. Clearing panel 1 or 3 raises TextChanged wherever text
    ''' actually changes, which hides MonthCalendar1001 or MonthCalendar3201.
    ''' </summary>
    Private Sub ClearPanel(ByVal n As Integer) 'nはtabindexの最初の1桁目
        Select Case n
            Case 1
                ComboBox1001.Text = ""
                TextBox1002.Text = ""
                TextBox1003.Text = ""
                TextBox1004.Text = ""
                TextBox1005.Text = ""
                TextBox1006.Text = ""
            ' Panel 2 clears every block that the list selections fill, plus TextBox2163, which no
            ' list in this code writes.
            Case 2
                TextBox2002.Text = "" '氏名(かな)
                Edit2001.Text = "" '氏名
                Mask2003.Text = "" 'E-Mail
                ComboBox2004.Text = "" '都道府県
                TextBox2005.Text = "" '住所
                TextBox2006.Text = "" '連絡先

                ComboBox2007.Text = "" '資格
                ComboBox2008.Text = "" '登録区分
                TextBox2009.Text = "" '登録番号

                TextBox2010.Text = "" '氏名

                ComboBox2011.Text = "" '勤務先資格
                ComboBox2012.Text = "" '勤務先資格登録区分
                TextBox2013.Text = "" '勤務先資格登録番号

                TextBox2014.Text = "" '所属している団体の名称
                Mask2015.Text = "" 'E-Mail
                ComboBox2016.Text = "" '都道府県
                TextBox2017.Text = "" '住所
                TextBox2018.Text = "" '連絡先

                ComboBox2019.Text = "" '資格
                ComboBox2020.Text = "" '登録区分
                TextBox2021.Text = "" '登録番号

                TextBox2022.Text = "" '氏名

                ComboBox2023.Text = "" '勤務先資格
                ComboBox2024.Text = "" '勤務先資格登録区分
                TextBox2025.Text = "" '勤務先資格登録番号

                TextBox2026.Text = "" '所属している団体の名称
                Mask2027.Text = "" 'E-Mail
                ComboBox2028.Text = "" '都道府県
                TextBox2029.Text = "" '住所
                TextBox2030.Text = "" '連絡先

                TextBox2031.Text = "" '懲罰

                ComboBox2032.Text = "" '資格
                ComboBox2033.Text = "" '登録区分
                TextBox2034.Text = "" '登録番号

                TextBox2035.Text = "" '氏名

                ComboBox2036.Text = "" '勤務先資格
                ComboBox2037.Text = "" '勤務先資格登録区分
                TextBox2038.Text = "" '勤務先資格登録番号

                TextBox2039.Text = "" '法人名
                Mask2040.Text = "" 'E-Mail
                ComboBox2041.Text = "" '都道府県
                TextBox2042.Text = "" '住所
                TextBox2043.Text = "" '連絡先

                TextBox2044.Text = "" '懲罰

                ComboBox2045.Text = "" '資格
                ComboBox2046.Text = "" '登録区分
                TextBox2047.Text = "" '登録番号

                TextBox2048.Text = "" '氏名

                ComboBox2049.Text = "" '勤務先資格
                ComboBox2050.Text = "" '勤務先資格登録区分
                TextBox2051.Text = "" '勤務先資格登録番号

                TextBox2052.Text = "" '受注者の所属する団体名
                Mask2053.Text = "" 'E-Mail
                ComboBox2054.Text = "" '都道府県
                TextBox2055.Text = "" '住所
                TextBox2056.Text = "" '連絡先

                TextBox2057.Text = "" '受注者の責任等

                ComboBox2058.Text = "" '資格
                ComboBox2059.Text = "" '登録区分
                TextBox2060.Text = "" '登録番号

                TextBox2061.Text = "" '氏名

                ComboBox2062.Text = "" '勤務先資格
                ComboBox2063.Text = "" '勤務先資格登録区分
                TextBox2064.Text = "" '勤務先資格登録番号

                TextBox2065.Text = "" '所属している団体の名称
                Mask2066.Text = "" 'E-Mail
                ComboBox2067.Text = "" '都道府県
                TextBox2068.Text = "" '住所
                TextBox2069.Text = "" '連絡先

                TextBox2070.Text = "" '懲罰

                ComboBox2103.Text = "" '資格
                ComboBox2104.Text = "" '登録区分
                TextBox2105.Text = "" '登録番号

                TextBox2106.Text = "" '氏名

                ComboBox2107.Text = "" '勤務先資格
                ComboBox2108.Text = "" '勤務先資格登録区分
                TextBox2109.Text = "" '勤務先資格登録番号

                TextBox2110.Text = "" '所属している団体の名称
                Mask2111.Text = "" 'E-Mail
                ComboBox2112.Text = "" '都道府県
                TextBox2113.Text = "" '住所
                TextBox2114.Text = "" '連絡先

                TextBox2115.Text = "" '懲罰

                ComboBox2116.Text = "" '資格
                ComboBox2117.Text = "" '登録区分
                TextBox2118.Text = "" '登録番号

                TextBox2119.Text = "" '氏名

                ComboBox2120.Text = "" '勤務先資格
                ComboBox2121.Text = "" '勤務先資格登録区分
                TextBox2122.Text = "" '勤務先資格登録番号

                TextBox2123.Text = "" '所属している団体の名称
                Mask2124.Text = "" 'E-Mail
                ComboBox2125.Text = "" '都道府県
                TextBox2126.Text = "" '住所
                TextBox2127.Text = "" '連絡先

                TextBox2128.Text = "" '懲罰

                ComboBox2129.Text = "" '資格
                ComboBox2130.Text = "" '登録区分
                TextBox2131.Text = "" '登録番号

                TextBox2132.Text = "" '氏名

                ComboBox2133.Text = "" '勤務先資格
                ComboBox2134.Text = "" '勤務先資格登録区分
                TextBox2135.Text = "" '勤務先資格登録番号

                TextBox2136.Text = "" '所属している団体の名称
                Mask2137.Text = "" 'E-Mail
                ComboBox2138.Text = "" '都道府県
                TextBox2139.Text = "" '住所
                TextBox2140.Text = "" '連絡先

                TextBox2141.Text = "" '懲罰

                ComboBox2142.Text = "" '資格
                ComboBox2143.Text = "" '登録区分
                TextBox2144.Text = "" '登録番号

                TextBox2145.Text = "" '氏名

                ComboBox2146.Text = "" '勤務先資格
                ComboBox2147.Text = "" '勤務先資格登録区分
                TextBox2148.Text = "" '勤務先資格登録番号

                TextBox2149.Text = "" '法人名
                Mask2150.Text = "" 'E-Mail
                ComboBox2151.Text = "" '都道府県
                TextBox2152.Text = "" '住所
                TextBox2153.Text = "" '連絡先

                TextBox2154.Text = "" '懲罰

                TextBox2155.Text = "" '氏名または名称

                ComboBox2156.Text = "" '許可区分
                TextBox2157.Text = "" '登録（許可）番号
                TextBox2158.Text = "" '所属団体名
                Mask2159.Text = "" 'E-Mail
                ComboBox2160.Text = "" '都道府県
                TextBox2161.Text = "" '住所
                TextBox2162.Text = "" '連絡先

                TextBox2163.Text = "" '備考
            ' Emptying ComboBox3009, the target of the ListBox3104 pick, does not hide ListBox3104
            ' itself; only the lists' own handlers do that.
            Case 3
                ComboBox3001.Text = "" '出迎えアドレス１
                TextBox3002.Text = "" '出迎えアドレス２
                ComboBox3003.Text = "" '帰しアドレス１
                TextBox3004.Text = "" '帰しアドレス２
                ComboBox3005.Text = "" '出発
                ComboBox3006.Text = "" '現地
                ComboBox3007.Text = "" '宿泊
                ComboBox3008.Text = "" '帰路

                ComboBox3009.Text = ""
                Number3010.Text = "" '人数
                Number3011.Text = "" '内ゴールド免許
                Number3012.Text = "" '内取得予定者人数
                TextBox3013.Text = "" '障害２－１
                TextBox3014.Text = "" '障害２－２
                TextBox3015.Text = "" '障害３－１
                TextBox3016.Text = "" '障害３－２

                ComboBox3017.Text = ""
                TextBox3018.Text = "" '１つ目
                TextBox3019.Text = "" 'メーカー
                TextBox3020.Text = "" '機種
                TextBox3021.Text = "" '現地までの交通手段
                TextBox3022.Text = "" '現地までの交通費
                TextBox3023.Text = "" '現地からの交通手段
                TextBox3024.Text = "" '現地からの交通費
                TextBox3025.Text = "" '貸付額
                TextBox3026.Text = "" '納金額

        End Select
    End Sub
    ''' <summary>
    ''' Fills the panel 1 fields from the first DataView1 row whose HousingID equals SelectIndex.
    ''' </summary>
    Private Sub Reference01()
        Dim cnd As String
        ' The filter is built by string concatenation; for example, SelectIndex 12 gives
        ' "HousingID = 12".
        cnd = "HousingID = " & SelectIndex

        ' The filter stays on DataView1 after this method returns, so later reads of DataView1 see
        ' only the rows for this HousingID.
        DataView1.RowFilter = cnd
        ' When no row matches, the three fields keep whatever text they already held. When several
        ' rows match, only row 0 is used.
        If DataView1.Count > 0 Then
            ' Filling ComboBox1001, TextBox1005 and TextBox1006 raises TextChanged, which hides
            ' MonthCalendar1001 when their tab indexes fall in 1001 to 1006.
            ComboBox1001.Text = ReadDataView1(0, "Director")
            TextBox1005.Text = ReadDataView1(0, "Applicant")
            TextBox1006.Text = ReadDataView1(0, "Applicant2")
        End If
    End Sub
    ''' <summary>
    ''' Applies the same DBNull-to-empty rule as the ShareTBL readers, but to the filtered view. rn
    ''' therefore counts rows that pass the current RowFilter, not rows of the underlying table.
    ''' </summary>
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView1.Item(rn).Item(itm)) = True Then
            ReadDataView1 = ""
        Else
            ReadDataView1 = CType(DataView1.Item(rn).Item(itm), String)
        End If
    End Function
#End Region

End Class
