' Fills the form's fields from pop-up helpers: two month calendars, several list boxes, a facility
' drop-down and a row of check boxes. Each shared handler reads the sender's TabIndex through late
' binding on Object and uses it as a routing code. That code picks which group of text boxes
' receives the chosen date or record, so one calendar or list box can serve several targets
' according to whatever code its TabIndex holds when the event fires. After copying values in, a
' handler hides the pop-up and, in most cases, calls ClearDispFlag. Clicking a panel or typing
' into a date field hides that area's pop-ups, and the ReadCommonData functions turn shared-table
' cells into strings for the list selections.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports C1.C1FlexGrid

Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

#Region "フォームイベント"
    '日付選択カレンダーサブルーチン
    Private Sub MixedControls_DateSelected( _
    ByVal sender As Object, ByVal e As DateRangeEventArgs) _
    Handles MonthCalendar1.DateSelected, MonthCalendar2.DateSelected
        ' Splits the picked date into year, month and day. msg holds the calendar's TabIndex,
        ' which selects the three text boxes to fill. A TabIndex that matches no case leaves every
        ' field, and the calendar itself, unchanged.
        Dim yy, mm, dd, msg As Integer
        yy = e.Start.Year
        mm = e.Start.Month
        dd = e.Start.Day
        ' MonthCalendar1 is routed with 7101. MonthCalendar2 carries one of 7301 to 7308, one code
        ' for each of the eight date groups it can serve.
        msg = sender.tabindex
        Select Case msg
            Case 7101
                ' The year is stored as the calendar year minus 1988, so picking a day in 2005
                ' writes 17. The Integer results reach Text through implicit conversion.
                TextBox102.Text = yy - 1988
                TextBox103.Text = mm
                TextBox104.Text = dd
                ' Writing the text boxes above raises MixedControls_TextChanged, which already
                ' hides this calendar when the text actually changes. This explicit line also
                ' closes it when the picked date equals what the boxes already held.
                MonthCalendar1.Visible = False
                ClearDispFlag()
            Case 7301
                ' Cases 7301 to 7308 all use MonthCalendar2 and the same minus-1988 year. They
                ' differ only in which three boxes they fill, and none of those boxes are shared
                ' between cases.
                TextBox309.Text = yy - 1988
                TextBox310.Text = mm
                TextBox311.Text = dd
                MonthCalendar2.Visible = False
                ClearDispFlag()
            Case 7302
                TextBox313.Text = yy - 1988
                TextBox314.Text = mm
                TextBox315.Text = dd
                MonthCalendar2.Visible = False
                ClearDispFlag()
            Case 7303
                TextBox316.Text = yy - 1988
                TextBox317.Text = mm
                TextBox318.Text = dd
                MonthCalendar2.Visible = False
                ClearDispFlag()
            Case 7304
                TextBox320.Text = yy - 1988
                TextBox321.Text = mm
                TextBox322.Text = dd
                MonthCalendar2.Visible = False
                ClearDispFlag()
            Case 7305
                TextBox332.Text = yy - 1988
                TextBox333.Text = mm
                TextBox334.Text = dd
                MonthCalendar2.Visible = False
                ClearDispFlag()
            Case 7306
                TextBox335.Text = yy - 1988
                TextBox336.Text = mm
                TextBox337.Text = dd
                MonthCalendar2.Visible = False
                ClearDispFlag()
            Case 7307
                TextBox342.Text = yy - 1988
                TextBox343.Text = mm
                TextBox344.Text = dd
                MonthCalendar2.Visible = False
                ClearDispFlag()
            Case 7308
                TextBox345.Text = yy - 1988
                TextBox346.Text = mm
                TextBox347.Text = dd
                MonthCalendar2.Visible = False
                ClearDispFlag()
        End Select
    End Sub
#End Region

#Region "コンボボックス選択サブルーチン"
    '選択されたコンボボックスを判別し、選択されたインデックスを取得する
    Private Sub MixedControls_SelectedIndexChanged( _
            ByVal sender As Object, ByVal e As EventArgs) _
            Handles ComboBox1000.SelectedIndexChanged, _
                    ListBox1101.SelectedIndexChanged, _
                    ListBox1301.SelectedIndexChanged, _
                    ListBox1305.SelectedIndexChanged, _
                    ListBox2201.SelectedIndexChanged, _
                    ListBox2211.SelectedIndexChanged, _
                    ListBox2231.SelectedIndexChanged, _
                    ListBox2241.SelectedIndexChanged
        ' Any runtime error, such as row index -1 when the list has no selection or a row past the
        ' end of a table, jumps to ErrorHandler. Its Resume Next carries on with the statement
        ' after the failing one, so the failing field keeps its old text while the remaining
        ' fields, the hiding and ClearDispFlag still run.
        On Error GoTo ErrorHandler
        Dim msg, rn As Integer
        ' The code, not the control, picks the target. ListBox1101, ListBox2211, ListBox2231 and
        ' ListBox1301 each answer to several codes, one for each field group they can fill.
        msg = sender.tabindex
        Select Case msg
            Case 1000 '施設選択ドロップダウン
                ' SelectedIndex is zero-based, so the first facility gives BuildingItem 1, and an
                ' empty selection (-1) gives 0.
                BuildingItem = ComboBox1000.SelectedIndex + 1
                SetCheckBox01(BuildingItem)
                ' BuildingItem and PanelNum are both assigned before EditPage01 runs, so anything
                ' it reads from them sees the new choice.
                PanelNum = 1
                EditPage01()
            Case 1102 '依頼者・氏名漢字入力ヘルプリストボックス用
                ' Codes 1102 and 1103 both read ListBox1101 and the same row of ShareTBL5. The
                ' list's item order must therefore match that table's row order.
                rn = ListBox1101.SelectedIndex
                ' Name and Name2 are tested for DBNull separately because either can be empty.
                ' CStr on DBNull would raise, so a null becomes an empty string instead.
                If IsDBNull(dsShinsei.ShareTBL5(rn)("Name")) Then
                    TextBox105.Text = ""
                Else
                    TextBox105.Text = CStr(dsShinsei.ShareTBL5(rn)("Name"))
                End If
                If IsDBNull(dsShinsei.ShareTBL5(rn)("Name2")) Then
                    TextBox106.Text = ""
                Else
                    TextBox106.Text = CStr(dsShinsei.ShareTBL5(rn)("Name2"))
                End If
                ' Each list-selection case ends the same way: hide the list that was used, then
                ' call ClearDispFlag.
                ListBox1101.Visible = False
                ClearDispFlag()
            Case 1103 '受任者・氏名漢字入力ヘルプリストボックス用
                rn = ListBox1101.SelectedIndex
                If IsDBNull(dsShinsei.ShareTBL5(rn)("Name")) Then
                    TextBox107.Text = ""
                Else
                    TextBox107.Text = CStr(dsShinsei.ShareTBL5(rn)("Name"))
                End If
                If IsDBNull(dsShinsei.ShareTBL5(rn)("Name2")) Then
                    TextBox108.Text = ""
                Else
                    TextBox108.Text = CStr(dsShinsei.ShareTBL5(rn)("Name2"))
                End If
                ListBox1101.Visible = False
                ClearDispFlag()
            Case 2201
                'リストボックスのインデックスを取得する
                rn = ListBox2201.SelectedIndex
                '一般データから選択インデックスのデータを読み出し表示する
                Edit2001.Text = ReadCommonData1(rn, "Name")
                TextBox2002.Text = ReadCommonData1(rn, "Kana")
                Mask2003.Text = ReadCommonData1(rn, "Mail")
                ComboBox2004.Text = ReadCommonData1(rn, "Address1")
                TextBox2005.Text = ReadCommonData1(rn, "Address2")
                TextBox2006.Text = ReadCommonData1(rn, "Tel")
                'フォームのリストボックスを消去する
                ListBox2201.Visible = False
                ClearDispFlag()
            ' Cases 2211 to 2219 all read ListBox2211 and ShareTBL2 and differ only in their
            ' target controls. Case 2211 fills twelve fields, while 2212 to 2219 add a thirteenth
            ' from the Books column.
            Case 2211
                'リストボックスのインデックスを取得する
                rn = ListBox2211.SelectedIndex
                '管理技術者から選択インデックスのデータを読み出し表示する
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
                'フォームのリストボックスを消去する
                ListBox2211.Visible = False
                ClearDispFlag()
            ' From here on, each group's controls are numbered consecutively, thirteen per group.
            ' Case 2212 uses 2019 to 2031, so case 2213 starts at 2032 and case 2214 at 2045.
            Case 2212
                'リストボックスのインデックスを取得する
                rn = ListBox2211.SelectedIndex
                '担当技術者から選択インデックスのデータを読み出し表示する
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
                'フォームのリストボックスを消去する
                ListBox2211.Visible = False
                ClearDispFlag()
            Case 2213
                'リストボックスのインデックスを取得する
                rn = ListBox2211.SelectedIndex
                '実施予定技術者から選択インデックスのデータを読み出し表示する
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
                'フォームのリストボックスを消去する
                ListBox2211.Visible = False
                ClearDispFlag()
            Case 2214
                'リストボックスのインデックスを取得する
                rn = ListBox2211.SelectedIndex
                '補助者から選択インデックスのデータを読み出し表示する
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
                'フォームのリストボックスを消去する
                ListBox2211.Visible = False
                ClearDispFlag()
            Case 2215
                'リストボックスのインデックスを取得する
                rn = ListBox2211.SelectedIndex
                '試験員から選択インデックスのデータを読み出し表示する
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
                'フォームのリストボックスを消去する
                ListBox2211.Visible = False
                ClearDispFlag()
            Case 2216
                'リストボックスのインデックスを取得する
                rn = ListBox2211.SelectedIndex
                '建築主情報から選択インデックスのデータを読み出し表示する
                ComboBox2071.Text = ReadCommonData2(rn, "Qualification")
                ComboBox2072.Text = ReadCommonData2(rn, "RegistClass1")
                TextBox2073.Text = ReadCommonData2(rn, "RegistNum1")
                TextBox2074.Text = ReadCommonData2(rn, "Name")
                ComboBox2075.Text = ReadCommonData2(rn, "Office")
                ComboBox2076.Text = ReadCommonData2(rn, "RegistClass2")
                TextBox2077.Text = ReadCommonData2(rn, "RegistNum2")
                TextBox2078.Text = ReadCommonData2(rn, "OfficeName")
                Mask2079.Text = ReadCommonData2(rn, "Mail")
                ComboBox2080.Text = ReadCommonData2(rn, "Address1")
                TextBox2081.Text = ReadCommonData2(rn, "Address2")
                TextBox2082.Text = ReadCommonData2(rn, "Tel")
                TextBox2083.Text = ReadCommonData2(rn, "Books")
                'フォームのリストボックスを消去する
                ListBox2211.Visible = False
                ClearDispFlag()
            Case 2217
                'リストボックスのインデックスを取得する
                rn = ListBox2211.SelectedIndex
                '施工者１から選択インデックスのデータを読み出し表示する
                ComboBox2084.Text = ReadCommonData2(rn, "Qualification")
                ComboBox2085.Text = ReadCommonData2(rn, "RegistClass1")
                TextBox2086.Text = ReadCommonData2(rn, "RegistNum1")
                TextBox2087.Text = ReadCommonData2(rn, "Name")
                ComboBox2088.Text = ReadCommonData2(rn, "Office")
                ComboBox2089.Text = ReadCommonData2(rn, "RegistClass2")
                TextBox2090.Text = ReadCommonData2(rn, "RegistNum2")
                TextBox2091.Text = ReadCommonData2(rn, "OfficeName")
                Mask2092.Text = ReadCommonData2(rn, "Mail")
                ComboBox2093.Text = ReadCommonData2(rn, "Address1")
                TextBox2094.Text = ReadCommonData2(rn, "Address2")
                TextBox2095.Text = ReadCommonData2(rn, "Tel")
                TextBox2096.Text = ReadCommonData2(rn, "Books")
                'フォームのリストボックスを消去する
                ListBox2211.Visible = False
                ClearDispFlag()
            Case 2218
                'リストボックスのインデックスを取得する
                rn = ListBox2211.SelectedIndex
                '施工者２から選択インデックスのデータを読み出し表示する
                ComboBox2097.Text = ReadCommonData2(rn, "Qualification")
                ComboBox2098.Text = ReadCommonData2(rn, "RegistClass1")
                TextBox2099.Text = ReadCommonData2(rn, "RegistNum1")
                TextBox2100.Text = ReadCommonData2(rn, "Name")
                ComboBox2101.Text = ReadCommonData2(rn, "Office")
                ComboBox2102.Text = ReadCommonData2(rn, "RegistClass2")
                TextBox2103.Text = ReadCommonData2(rn, "RegistNum2")
                TextBox2104.Text = ReadCommonData2(rn, "OfficeName")
                Mask2105.Text = ReadCommonData2(rn, "Mail")
                ComboBox2106.Text = ReadCommonData2(rn, "Address1")
                TextBox2107.Text = ReadCommonData2(rn, "Address2")
                TextBox2108.Text = ReadCommonData2(rn, "Tel")
                TextBox2109.Text = ReadCommonData2(rn, "Books")
                'フォームのリストボックスを消去する
                ListBox2211.Visible = False
                ClearDispFlag()
            Case 2219
                'リストボックスのインデックスを取得する
                rn = ListBox2211.SelectedIndex
                '施工者３から選択インデックスのデータを読み出し表示する
                ComboBox2110.Text = ReadCommonData2(rn, "Qualification")
                ComboBox2111.Text = ReadCommonData2(rn, "RegistClass1")
                TextBox2112.Text = ReadCommonData2(rn, "RegistNum1")
                TextBox2113.Text = ReadCommonData2(rn, "Name")
                ComboBox2114.Text = ReadCommonData2(rn, "Office")
                ComboBox2115.Text = ReadCommonData2(rn, "RegistClass2")
                TextBox2116.Text = ReadCommonData2(rn, "RegistNum2")
                TextBox2117.Text = ReadCommonData2(rn, "OfficeName")
                Mask2118.Text = ReadCommonData2(rn, "Mail")
                ComboBox2119.Text = ReadCommonData2(rn, "Address1")
                TextBox2120.Text = ReadCommonData2(rn, "Address2")
                TextBox2121.Text = ReadCommonData2(rn, "Tel")
                TextBox2122.Text = ReadCommonData2(rn, "Books")
                'フォームのリストボックスを消去する
                ListBox2211.Visible = False
                ClearDispFlag()
            ' Cases 2231 to 2234 share ListBox2231 and ShareTBL3, eight fields each, including
            ' Num, which the ShareTBL2 groups lack. The groups start eight controls apart, at
            ' 2123, 2131, 2139 and 2147.
            Case 2231
                'リストボックスのインデックスを取得する
                rn = ListBox2231.SelectedIndex
                '管理技術者から選択インデックスのデータを読み出し表示する
                TextBox2123.Text = ReadCommonData3(rn, "Name")
                TextBox2124.Text = ReadCommonData3(rn, "OfficeName")
                Mask2125.Text = ReadCommonData3(rn, "Mail")
                ComboBox2126.Text = ReadCommonData3(rn, "Address1")
                TextBox2127.Text = ReadCommonData3(rn, "Address2")
                TextBox2128.Text = ReadCommonData3(rn, "Tel")
                TextBox2129.Text = ReadCommonData3(rn, "Num")
                TextBox2130.Text = ReadCommonData3(rn, "Books")
                'フォームのリストボックスを消去する
                ListBox2231.Visible = False
                ClearDispFlag()
            Case 2232
                'リストボックスのインデックスを取得する
                rn = ListBox2231.SelectedIndex
                '担当技術者から選択インデックスのデータを読み出し表示する
                TextBox2131.Text = ReadCommonData3(rn, "Name")
                TextBox2132.Text = ReadCommonData3(rn, "OfficeName")
                Mask2133.Text = ReadCommonData3(rn, "Mail")
                ComboBox2134.Text = ReadCommonData3(rn, "Address1")
                TextBox2135.Text = ReadCommonData3(rn, "Address2")
                TextBox2136.Text = ReadCommonData3(rn, "Tel")
                TextBox2137.Text = ReadCommonData3(rn, "Num")
                TextBox2138.Text = ReadCommonData3(rn, "Books")
                'フォームのリストボックスを消去する
                ListBox2231.Visible = False
                ClearDispFlag()
            Case 2233
                'リストボックスのインデックスを取得する
                rn = ListBox2231.SelectedIndex
                '実施予定技術者から選択インデックスのデータを読み出し表示する
                TextBox2139.Text = ReadCommonData3(rn, "Name")
                TextBox2140.Text = ReadCommonData3(rn, "OfficeName")
                Mask2141.Text = ReadCommonData3(rn, "Mail")
                ComboBox2142.Text = ReadCommonData3(rn, "Address1")
                TextBox2143.Text = ReadCommonData3(rn, "Address2")
                TextBox2144.Text = ReadCommonData3(rn, "Tel")
                TextBox2145.Text = ReadCommonData3(rn, "Num")
                TextBox2146.Text = ReadCommonData3(rn, "Books")
                'フォームのリストボックスを消去する
                ListBox2231.Visible = False
                ClearDispFlag()
            Case 2234
                'リストボックスのインデックスを取得する
                rn = ListBox2231.SelectedIndex
                '補助者から選択インデックスのデータを読み出し表示する
                TextBox2147.Text = ReadCommonData3(rn, "Name")
                TextBox2148.Text = ReadCommonData3(rn, "OfficeName")
                Mask2149.Text = ReadCommonData3(rn, "Mail")
                ComboBox2150.Text = ReadCommonData3(rn, "Address1")
                TextBox2151.Text = ReadCommonData3(rn, "Address2")
                TextBox2152.Text = ReadCommonData3(rn, "Tel")
                TextBox2153.Text = ReadCommonData3(rn, "Num")
                TextBox2154.Text = ReadCommonData3(rn, "Books")
                'フォームのリストボックスを消去する
                ListBox2231.Visible = False
                ClearDispFlag()
            ' ListBox2241 answers to this single code. It reads ShareTBL4, which supplies
            ' PermissionClass and one RegistNum rather than the two registration pairs that
            ' ShareTBL2 provides.
            Case 2241
                'リストボックスのインデックスを取得する
                rn = ListBox2241.SelectedIndex
                '管理技術者から選択インデックスのデータを読み出し表示する
                TextBox2155.Text = ReadCommonData4(rn, "Name")
                ComboBox2156.Text = ReadCommonData4(rn, "PermissionClass")
                TextBox2157.Text = ReadCommonData4(rn, "RegistNum")
                TextBox2158.Text = ReadCommonData4(rn, "OfficeName")
                Mask2159.Text = ReadCommonData4(rn, "Mail")
                ComboBox2160.Text = ReadCommonData4(rn, "Address1")
                TextBox2161.Text = ReadCommonData4(rn, "Address2")
                TextBox2162.Text = ReadCommonData4(rn, "Tel")
                'フォームのリストボックスを消去する
                ListBox2241.Visible = False
                ClearDispFlag()
            Case 1301
                '過去管理番号のリストボックス
                rn = ListBox1301.SelectedIndex
                ' The selected index is used directly on the parallel arrays adrs1 and adrs2, so
                ' both arrays must be in the same order as ListBox1301's items. Code 1301 fills
                ' ComboBox301 and TextBox302, and code 1302 fills ComboBox303 and TextBox304.
                ComboBox301.Text = adrs1(rn)
                TextBox302.Text = adrs2(rn)
                ListBox1301.Visible = False
                ClearDispFlag()
            Case 1302
                '過去管理番号のリストボックス
                rn = ListBox1301.SelectedIndex
                ComboBox303.Text = adrs1(rn)
                TextBox304.Text = adrs2(rn)
                ListBox1301.Visible = False
                ClearDispFlag()
            Case 1319
                'テキストボックスの入力値を記録する
                TextBox319.Text = ListBox1305.Text
                ListBox1305.Visible = False
                ClearDispFlag()
            Case 1326
                'テキストボックスの入力値を記録する
                TextBox326.Text = ListBox1305.Text
                ListBox1305.Visible = False
                ClearDispFlag()
            Case 1327
                'テキストボックスの入力値を記録する
                TextBox327.Text = ListBox1305.Text
                ListBox1305.Visible = False
                ClearDispFlag()
            Case 1340
                'テキストボックスの入力値を記録する
                TextBox340.Text = ListBox1305.Text
                ListBox1305.Visible = False
                ClearDispFlag()
            Case 1341
                'テキストボックスの入力値を記録する
                TextBox341.Text = ListBox1305.Text
                ListBox1305.Visible = False
                ClearDispFlag()
        End Select
        ' Keeps the normal path from running into the handler label.
        Exit Sub
ErrorHandler:
        ' Resume Next does not report the error to the user.
        Resume Next
    End Sub
    'データを読み出す関数(共通データ１)
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String
        ' Returns the ShareTBL1 cell at row rn and column itm as a string, mapping DBNull to an
        ' empty string so callers can assign straight into Text. A bad row index or column name
        ' raises here, and the caller's On Error handles it by skipping that one assignment.
        If IsDBNull(dsShinsei.ShareTBL1(rn)(itm)) Then
            ReadCommonData1 = ""
        Else
            ReadCommonData1 = CStr(dsShinsei.ShareTBL1(rn)(itm))
        End If
    End Function
    'データを読み出す関数(共通データ２)
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        ' Same mapping over ShareTBL2. It is used by the nine codes 2211 to 2219, with column
        ' names such as Qualification, RegistClass1 and Books.
        If IsDBNull(dsShinsei.ShareTBL2(rn)(itm)) Then
            ReadCommonData2 = ""
        Else
            ReadCommonData2 = CStr(dsShinsei.ShareTBL2(rn)(itm))
        End If
    End Function
    'データを読み出す関数(共通データ３)
    Private Function ReadCommonData3(ByVal rn As Integer, ByVal itm As String) As String
        ' Same mapping over ShareTBL3. It is used by codes 2231 to 2234, the only callers that
        ' read the Num column.
        If IsDBNull(dsShinsei.ShareTBL3(rn)(itm)) Then
            ReadCommonData3 = ""
        Else
            ReadCommonData3 = CStr(dsShinsei.ShareTBL3(rn)(itm))
        End If
    End Function
    'データを読み出す関数(共通データ４)
    Private Function ReadCommonData4(ByVal rn As Integer, ByVal itm As String) As String
        ' Same mapping over ShareTBL4. It is used only by code 2241, for PermissionClass and
        ' RegistNum.
        If IsDBNull(dsShinsei.ShareTBL4(rn)(itm)) Then
            ReadCommonData4 = ""
        Else
            ReadCommonData4 = CStr(dsShinsei.ShareTBL4(rn)(itm))
        End If
    End Function
#End Region

#Region "クリックイベント"
    '選択されたコントロールを判別し、適宜クリック操作を処理する
    Private Sub MixedControls_Click1( _
                    ByVal sender As Object, ByVal e As EventArgs) _
                    Handles ListBox1101.Click, _
                            ListBox1301.Click, _
                            ListBox1305.Click, _
                            ListBox2201.Click, _
                            ListBox2211.Click, _
                            ListBox2231.Click, _
                            ListBox2241.Click, _
                            CheckBox361.Click, _
                            CheckBox362.Click, _
                            CheckBox363.Click, _
                            CheckBox364.Click, _
                            CheckBox365.Click, _
                            CheckBox366.Click, _
                            CheckBox367.Click, _
                            Panel10.Click, _
                            Panel20.Click, _
                            Panel30.Click
        ' Closes pop-ups on a click even when the selection does not change. Clicking a list item
        ' that is already selected raises no SelectedIndexChanged, so this handler hides the list
        ' in that case too. Check boxes 361 to 367 and the three panels go through the same
        ' TabIndex switch.
        Dim tbi As Integer
        Dim ckb As Integer
        tbi = sender.TabIndex
        Select Case tbi
            ' The name-help, address and ListBox1305 codes (1102, 1103, 1301, 1302 and the 13xx
            ' text codes) only hide their list, without calling ClearDispFlag, unlike the 22xx
            ' lists below.
            Case 1102, 1103
                ListBox1101.Visible = False
            Case 2201
                ListBox2201.Visible = False
                ClearDispFlag()
            Case 2211, 2212, 2213, 2214, 2215, 2216, 2217, 2218, 2219
                ListBox2211.Visible = False
                ClearDispFlag()
            Case 2231, 2232, 2233, 2234
                ListBox2231.Visible = False
                ClearDispFlag()
            Case 2241
                ListBox2241.Visible = False
                ClearDispFlag()
            Case 1301, 1302
                ListBox1301.Visible = False
            Case 1319, 1326, 1327, 1340, 1341
                ListBox1305.Visible = False
            Case 361, 362, 363, 364, 365, 366, 367
                ' TabIndex 361 to 367 maps to 1 to 7, so a check box with TabIndex 363 passes 3 to
                ' SetCheckBox02.
                ckb = tbi - 360
                SetCheckBox02(ckb)
            ' A click on a panel's own surface closes every pop-up that area uses. 10000 closes
            ' the name list and MonthCalendar1, 20000 the four 22xx lists, and 30000 the address
            ' and text lists plus MonthCalendar2.
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1.Visible = False
                ClearDispFlag()
            Case 20000
                ListBox2201.Visible = False
                ListBox2211.Visible = False
                ListBox2231.Visible = False
                ListBox2241.Visible = False
                ClearDispFlag()
            Case 30000
                ListBox1301.Visible = False
                ListBox1305.Visible = False
                MonthCalendar2.Visible = False
                ClearDispFlag()
        End Select
    End Sub
#End Region

#Region "テキストチェンジイベント"
    '選択されたテキストを判別し、カレンダーが表示されていれば消去
    Private Sub MixedControls_TextChanged( _
                    ByVal sender As Object, ByVal e As EventArgs) _
                    Handles TextBox102.TextChanged, _
                            TextBox103.TextChanged, _
                            TextBox104.TextChanged, _
                            TextBox309.TextChanged, _
                            TextBox310.TextChanged, _
                            TextBox311.TextChanged, _
                            TextBox313.TextChanged, _
                            TextBox314.TextChanged, _
                            TextBox315.TextChanged, _
                            TextBox316.TextChanged, _
                            TextBox317.TextChanged, _
                            TextBox318.TextChanged, _
                            TextBox320.TextChanged, _
                            TextBox321.TextChanged, _
                            TextBox322.TextChanged, _
                            TextBox332.TextChanged, _
                            TextBox333.TextChanged, _
                            TextBox334.TextChanged, _
                            TextBox335.TextChanged, _
                            TextBox336.TextChanged, _
                            TextBox337.TextChanged, _
                            TextBox342.TextChanged, _
                            TextBox343.TextChanged, _
                            TextBox344.TextChanged, _
                            TextBox345.TextChanged, _
                            TextBox346.TextChanged, _
                            TextBox347.TextChanged
        ' Typing into any date text box hides the calendar that fills it, so a hand-typed date
        ' does not leave a calendar open over the form. Text written by the DateSelected handler
        ' raises this event as well.
        Dim tbi As Integer
        tbi = sender.tabindex
        Select Case tbi
            ' These are the three fields that MonthCalendar1 writes under code 7101.
            Case 102, 103, 104
                MonthCalendar1.Visible = False
            Case 309, 310, 311, 313, 314, 315, 316, 317, 318, 320, 321, 322, _
                 332, 333, 334, 335, 336, 337, 342, 343, 344, 345, 346, 347
                ' The twenty-four boxes above are the eight three-field groups that MonthCalendar2
                ' fills under codes 7301 to 7308. Each is matched by a TabIndex equal to its box
                ' number.
                MonthCalendar2.Visible = False
        End Select
    End Sub
#End Region

End Class
