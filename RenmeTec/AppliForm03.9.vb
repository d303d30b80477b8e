' Loads, clears and helps fill in two entry panels on this form: one for office and reporter data,
' one for owner, drawing creators, builder and dates. Reference01 and Reference02 filter their
' DataViews to the row whose HousingID equals SelectIndex and copy the first match into the
' controls through ReadDataView helpers that turn DBNull into an empty string. ClearPanel blanks
' the same controls. Leaving a postal-code mask looks the code up in dsMail and fills the empty
' address pair beside it. Pressing Enter moves focus forward through each panel and wraps at its
' last box. PanelNum and DispFlag are shared form state read or reset by these handlers.
Option Explicit On 

Imports System.Runtime.InteropServices
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Input

Partial Public Class AppliForm03
    Inherits System.Windows.Forms.Form


    'Mixed Control用共通処理
    Private Sub MixedControls_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1002.TextChanged, TextBox1003.TextChanged, TextBox1004.TextChanged, TextBox1005.TextChanged, TextBox2085.TextChanged, TextBox2086.TextChanged, TextBox2087.TextChanged, TextBox2088.TextChanged, TextBox2089.TextChanged, TextBox2090.TextChanged, TextBox2092.TextChanged, TextBox2093.TextChanged, TextBox2094.TextChanged, TextBox2097.TextChanged, TextBox2098.TextChanged, TextBox2099.TextChanged

        ' The branch is chosen by PanelNum, not by which box raised the event, so typing in any
        ' listed box hides the popups of whichever panel is current. A PanelNum other than 1 or 2
        ' does nothing. Assigning Text in ClearPanel or Reference02 also raises TextChanged
        ' whenever the value changes, so loading or clearing a panel runs this handler as well.
        Select Case PanelNum
            Case 1
                '当社関連テキストボックスの場合       
                MonthCalendar1001.Visible = False
                ListBox1101.Visible = False
                ClearDispFlag()
            Case 2
                '建て主関連テキストボックスの場合
                MonthCalendar2001.Visible = False
                ClearDispFlag()
    
        End Select


    End Sub

    '初期化
    Private Sub ClearPanel(ByVal n As Integer)

        ' Only n = 1 and n = 2 do anything. Every other value returns without change. Panel 1
        ' clears all six boxes, including TextBox1002 to 1004, which Reference01 never fills.
        ' Panel 2 also blanks controls that Reference02 never loads, such as ComboBox2079,
        ' TextBox2080 to 2084 and TextBox2101. Call this before a Reference routine when stale
        ' values must not survive a lookup that finds no row.
        Select Case n
            Case 1
                '事務所
                TextBox1001.Text = ""
                TextBox1002.Text = ""
                TextBox1003.Text = ""
                TextBox1004.Text = ""
                TextBox1005.Text = ""
                TextBox1006.Text = ""
            Case 2
                '建て主・建築物
                Edit2001.Text = ""
                TextBox2002.Text = ""
                Mask2003.Text = ""
                ComboBox2004.Text = ""
                TextBox2005.Text = ""
                TextBox2006.Text = ""
                ComboBox2007.Text = ""
                ComboBox2008.Text = ""
                TextBox2009.Text = ""
                TextBox2010.Text = ""
                ComboBox2011.Text = ""
                ComboBox2012.Text = ""
                TextBox2013.Text = ""
                TextBox2014.Text = ""
                Mask2015.Text = ""
                ComboBox2016.Text = ""
                TextBox2017.Text = ""
                TextBox2018.Text = ""
                ComboBox2019.Text = ""
                ComboBox2020.Text = ""
                TextBox2021.Text = ""
                TextBox2022.Text = ""
                ComboBox2023.Text = ""
                ComboBox2024.Text = ""
                TextBox2025.Text = ""
                TextBox2026.Text = ""
                Mask2027.Text = ""
                ComboBox2028.Text = ""
                TextBox2029.Text = ""
                TextBox2030.Text = ""
                TextBox2031.Text = ""
                ComboBox2032.Text = ""
                ComboBox2033.Text = ""
                TextBox2034.Text = ""
                TextBox2035.Text = ""
                ComboBox2036.Text = ""
                ComboBox2037.Text = ""
                TextBox2038.Text = ""
                TextBox2039.Text = ""
                Mask2040.Text = ""
                ComboBox2041.Text = ""
                TextBox2042.Text = ""
                TextBox2043.Text = ""
                TextBox2044.Text = ""
                ComboBox2045.Text = ""
                ComboBox2046.Text = ""
                TextBox2047.Text = ""
                TextBox2048.Text = ""
                ComboBox2049.Text = ""
                ComboBox2050.Text = ""
                TextBox2051.Text = ""
                TextBox2052.Text = ""
                Mask2053.Text = ""
                ComboBox2054.Text = ""
                TextBox2055.Text = ""
                TextBox2056.Text = ""
                TextBox2057.Text = ""
                ComboBox2058.Text = ""
                ComboBox2059.Text = ""
                TextBox2060.Text = ""
                TextBox2061.Text = ""
                ComboBox2062.Text = ""
                ComboBox2063.Text = ""
                TextBox2064.Text = ""
                TextBox2065.Text = ""
                Mask2066.Text = ""
                ComboBox2067.Text = ""
                TextBox2068.Text = ""
                TextBox2069.Text = ""
                TextBox2070.Text = ""
                TextBox2071.Text = ""
                ComboBox2072.Text = ""
                TextBox2073.Text = ""
                TextBox2074.Text = ""
                Mask2075.Text = ""
                ComboBox2076.Text = ""
                TextBox2077.Text = ""
                TextBox2078.Text = ""
                ComboBox2079.Text = ""
                TextBox2080.Text = ""
                Edit2081.Text = ""
                TextBox2082.Text = ""
                TextBox2083.Text = ""
                TextBox2084.Text = ""
                TextBox2085.Text = ""
                TextBox2086.Text = ""
                TextBox2087.Text = ""
                TextBox2088.Text = ""
                TextBox2089.Text = ""
                TextBox2090.Text = ""
                ComboBox2091.Text = ""
                TextBox2092.Text = ""
                TextBox2093.Text = ""
                TextBox2094.Text = ""
                TextBox2095.Text = ""
                ComboBox2096.Text = ""
                TextBox2097.Text = ""
                TextBox2098.Text = ""
                TextBox2099.Text = ""
                TextBox2100.Text = ""
                TextBox2101.Text = ""
        End Select

    End Sub


    'レコードの呼び出し（事務所テーブル）
    Private Sub Reference01()

        Dim fil As String
        Dim RecordCount As Integer

        ' SelectIndex is joined straight into the filter expression, so SelectIndex 12 gives
        ' "HousingID = 12". Setting RowFilter replaces any earlier filter on DataView1, and Count
        ' then reports only the matching rows.
        fil = "HousingID = " & SelectIndex
        DataView1.RowFilter = fil
        RecordCount = DataView1.Count

        ' Only row 0 is read, so any further rows with the same HousingID are ignored. When
        ' nothing matches, the boxes keep whatever text they already had.
        If RecordCount > 0 Then
            '対象事務所
            TextBox1001.Text = ReadDataView1(0, "Director")

            '報告者：担当
            TextBox1005.Text = ReadDataView1(0, "Applicant")
            TextBox1006.Text = ReadDataView1(0, "Applicant2")

        End If

    End Sub

    ' DataView1(事務所テーブル）のレコードを読む
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
        ' rn must be below DataView1.Count, or the indexer throws. Callers pass 0 only after
        ' checking that Count is greater than zero. A column name missing from the view also
        ' throws. A DBNull value comes back as an empty string, and any other value goes through
        ' CStr.
        If IsDBNull(DataView1.Item(rn).Item(itm)) Then
            ReadDataView1 = ""
        Else
            ReadDataView1 = CStr(DataView1.Item(rn).Item(itm))
        End If
    End Function

    'レコードの呼び出し
    Private Sub Reference02()

        Dim fil As String
        Dim RecordCount As Integer

        ' The same filter string is later applied to DataView2_2 and DataView3. Each view is
        ' counted and checked on its own, so a view with no matching row leaves only its own group
        ' of controls untouched.
        fil = "HousingID = " & SelectIndex
        DataView2.RowFilter = fil
        RecordCount = DataView2.Count

        If RecordCount > 0 Then
            '建て主
            Edit2001.Text = ReadDataView2(0, "OwnerName")
            TextBox2002.Text = ReadDataView2(0, "OwnerKana")
            Mask2003.Text = ReadDataView2(0, "OwnerMail")
            ComboBox2004.Text = ReadDataView2(0, "OwnerAddress1")
            TextBox2005.Text = ReadDataView2(0, "OwnerAddress2")
            TextBox2006.Text = ReadDataView2(0, "OwnerTel")

            '建て主：図面の作成者1
            ComboBox2007.Text = ReadDataView2(0, "RepreQuolification")
            ComboBox2008.Text = ReadDataView2(0, "RepreRegist1")
            TextBox2009.Text = ReadDataView2(0, "RepreNum1")
            TextBox2010.Text = ReadDataView2(0, "RepreName")
            ComboBox2011.Text = ReadDataView2(0, "RepreOffice")
            ComboBox2012.Text = ReadDataView2(0, "RepreRegist2")
            TextBox2013.Text = ReadDataView2(0, "RepreNum2")
            TextBox2014.Text = ReadDataView2(0, "RepreOfficeName")
            Mask2015.Text = ReadDataView2(0, "RepreMail")
            ComboBox2016.Text = ReadDataView2(0, "RepreAddress1")
            TextBox2017.Text = ReadDataView2(0, "RepreAddress2")
            TextBox2018.Text = ReadDataView2(0, "RepreTel")

            '図面の作成者2
            ComboBox2019.Text = ReadDataView2(0, "Designer1Quolification")
            ComboBox2020.Text = ReadDataView2(0, "Designer1Regist1")
            TextBox2021.Text = ReadDataView2(0, "Designer1Num1")
            TextBox2022.Text = ReadDataView2(0, "Designer1Name")
            ComboBox2023.Text = ReadDataView2(0, "Designer1Office")
            ComboBox2024.Text = ReadDataView2(0, "Designer1Regist2")
            TextBox2025.Text = ReadDataView2(0, "Designer1Num2")
            TextBox2026.Text = ReadDataView2(0, "Designer1OfficeName")
            Mask2027.Text = ReadDataView2(0, "Designer1Mail")
            ComboBox2028.Text = ReadDataView2(0, "Designer1Address1")
            TextBox2029.Text = ReadDataView2(0, "Designer1Address2")
            TextBox2030.Text = ReadDataView2(0, "Designer1Tel")
            TextBox2031.Text = ReadDataView2(0, "Designer1Books")

            '図面の作成者3
            ComboBox2032.Text = ReadDataView2(0, "Designer2Quolification")
            ComboBox2033.Text = ReadDataView2(0, "Designer2Regist1")
            TextBox2034.Text = ReadDataView2(0, "Designer2Num1")
            TextBox2035.Text = ReadDataView2(0, "Designer2Name")
            ComboBox2036.Text = ReadDataView2(0, "Designer2Office")
            ComboBox2037.Text = ReadDataView2(0, "Designer2Regist2")
            TextBox2038.Text = ReadDataView2(0, "Designer2Num2")
            TextBox2039.Text = ReadDataView2(0, "Designer2OfficeName")
            Mask2040.Text = ReadDataView2(0, "Designer2Mail")
            ComboBox2041.Text = ReadDataView2(0, "Designer2Address1")
            TextBox2042.Text = ReadDataView2(0, "Designer2Address2")
            TextBox2043.Text = ReadDataView2(0, "Designer2Tel")
            TextBox2044.Text = ReadDataView2(0, "Designer2Books")

            '図面の作成者4
            ComboBox2045.Text = ReadDataView2(0, "Designer3Quolification")
            ComboBox2046.Text = ReadDataView2(0, "Designer3Regist1")
            TextBox2047.Text = ReadDataView2(0, "Designer3Num1")
            TextBox2048.Text = ReadDataView2(0, "Designer3Name")
            ComboBox2049.Text = ReadDataView2(0, "Designer3Office")
            ComboBox2050.Text = ReadDataView2(0, "Designer3Regist2")
            TextBox2051.Text = ReadDataView2(0, "Designer3Num2")
            TextBox2052.Text = ReadDataView2(0, "Designer3OfficeName")
            Mask2053.Text = ReadDataView2(0, "Designer3Mail")
            ComboBox2054.Text = ReadDataView2(0, "Designer3Address1")
            TextBox2055.Text = ReadDataView2(0, "Designer3Address2")
            TextBox2056.Text = ReadDataView2(0, "Designer3Tel")
            TextBox2057.Text = ReadDataView2(0, "Designer3Books")

            '図面の作成者5
            ComboBox2058.Text = ReadDataView2(0, "Designer4Quolification")
            ComboBox2059.Text = ReadDataView2(0, "Designer4Regist1")
            TextBox2060.Text = ReadDataView2(0, "Designer4Num1")
            TextBox2061.Text = ReadDataView2(0, "Designer4Name")
            ComboBox2062.Text = ReadDataView2(0, "Designer4Office")
            ComboBox2063.Text = ReadDataView2(0, "Designer4Regist2")
            TextBox2064.Text = ReadDataView2(0, "Designer4Num2")
            TextBox2065.Text = ReadDataView2(0, "Designer4OfficeName")
            Mask2066.Text = ReadDataView2(0, "Designer4Mail")
            ComboBox2067.Text = ReadDataView2(0, "Designer4Address1")
            TextBox2068.Text = ReadDataView2(0, "Designer4Address2")
            TextBox2069.Text = ReadDataView2(0, "Designer4Tel")
            TextBox2070.Text = ReadDataView2(0, "Designer4Books")
        End If

        ' fil still holds the HousingID expression built above, so the builder view is narrowed to
        ' the same record.
        DataView2_2.RowFilter = fil
        RecordCount = DataView2_2.Count

        If RecordCount > 0 Then
            '施工者
            TextBox2071.Text = ReadDataView2_2(0, "ConstName")
            ComboBox2072.Text = ReadDataView2_2(0, "ConstRegist")
            TextBox2073.Text = ReadDataView2_2(0, "ConstNum")
            TextBox2074.Text = ReadDataView2_2(0, "ConstOfficeName")
            Mask2075.Text = ReadDataView2_2(0, "ConstMail")
            ComboBox2076.Text = ReadDataView2_2(0, "ConstAddress1")
            TextBox2077.Text = ReadDataView2_2(0, "ConstAddress2")
            TextBox2078.Text = ReadDataView2_2(0, "ConstTel")
        End If

        ' The start, completion and two special dates are stored as separate year, month and day
        ' columns. Writing them into TextBox2085 to 2099 raises MixedControls_TextChanged for
        ' those boxes.
        DataView3.RowFilter = fil
        RecordCount = DataView3.Count

        If RecordCount > 0 Then
            '日付
            TextBox2085.Text = ReadDataView3(0, "StartDateYear")
            TextBox2086.Text = ReadDataView3(0, "StartDateMonth")
            TextBox2087.Text = ReadDataView3(0, "StartDateDay")
            TextBox2088.Text = ReadDataView3(0, "CompletDateYear")
            TextBox2089.Text = ReadDataView3(0, "CompletDateMonth")
            TextBox2090.Text = ReadDataView3(0, "CompletDateDay")
            ComboBox2091.Text = ReadDataView3(0, "SpecDate01Num")
            TextBox2092.Text = ReadDataView3(0, "SpecDate01Year")
            TextBox2093.Text = ReadDataView3(0, "SpecDate01Month")
            TextBox2094.Text = ReadDataView3(0, "SpecDate01Day")
            TextBox2095.Text = ReadDataView3(0, "SpecDate01Name")
            ComboBox2096.Text = ReadDataView3(0, "SpecDate02Num")
            TextBox2097.Text = ReadDataView3(0, "SpecDate02Year")
            TextBox2098.Text = ReadDataView3(0, "SpecDate02Month")
            TextBox2099.Text = ReadDataView3(0, "SpecDate02Day")
            TextBox2100.Text = ReadDataView3(0, "SpecDate02Name")
        End If

    End Sub

    '関数名　：ReadDataView2
    '機能　　：DataView2（建て主・建物テーブル)のレコードを読む
    '引数　　：rn：レコード番号、itm：フィールド名
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String

        ' The same rule as ReadDataView1 applies: DBNull becomes an empty string, and rn must be a
        ' valid index of the view as it is currently filtered.
        If IsDBNull(DataView2.Item(rn).Item(itm)) Then
            ReadDataView2 = ""
        Else
            ReadDataView2 = CStr(DataView2.Item(rn).Item(itm))
        End If

    End Function

    '関数名　：ReadDataView2_2
    '機能　　：DataView2_2（施工者テーブル)のレコードを読む
    '引数　　：rn：レコード番号、itm：フィールド名
    Private Function ReadDataView2_2(ByVal rn As Integer, ByVal itm As String) As String

        ' Reference02 calls this only after checking that DataView2_2.Count is greater than zero,
        ' so row 0 exists.
        If IsDBNull(DataView2_2.Item(rn).Item(itm)) Then
            ReadDataView2_2 = ""
        Else
            ReadDataView2_2 = CStr(DataView2_2.Item(rn).Item(itm))
        End If

    End Function

    '関数名　：ReadDataView3
    '機能　　：DataView3（図書テーブル)のレコードを読む
    '引数　　：rn：レコード番号、itm：フィールド名
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String

        ' This is used only for the date block. CStr here turns numeric year, month or day columns
        ' into text for the boxes.
        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            ReadDataView3 = ""
        Else
            ReadDataView3 = CStr(DataView3.Item(rn).Item(itm))
        End If

    End Function

    '-----------------------------------------------------------------
    'MenuItem1 Click Event
    '-----------------------------------------------------------------
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        ' All six list boxes are hidden whatever PanelNum is, unlike the TextChanged handler,
        ' which hides only ListBox1101 on panel 1.
        ListBox1101.Visible = False
        ListBox2201.Visible = False
        ListBox2211.Visible = False
        ListBox2241.Visible = False
        ListBox2261.Visible = False
        ListBox2271.Visible = False

    End Sub


    '******************************************************************
    'フリガナコントロール Result イベント

    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        ' Each result is appended rather than assigned, so repeated results accumulate in
        ' TextBox2002. The box is emptied only by ClearPanel(2) or by Reference02 loading a row.
        TextBox2002.Text += e.ReadString
    End Sub


    '******************************************************************
    'ふりがなコントロール　Leave イベント

    Private Sub Edit2081_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Edit2081.Leave
        Dim katakana() As String
        Dim FirstInput As String

        ' The IME reverse conversion returns candidate readings for the text. Only the first is
        ' used, converted to katakana and then to narrow width. For example, the reading やまだ
        ' becomes ヤマダ and then ﾔﾏﾀﾞ. An empty list leaves TextBox2082 as it was.
        katakana = Edit2081.Ime.GetReverseConversionList(Edit2081.Text)

        If katakana.Length > 0 Then
            FirstInput = StrConv(katakana(0), VbStrConv.Katakana)
            FirstInput = StrConv(FirstInput, VbStrConv.Narrow)
            TextBox2082.Text = FirstInput
        End If

    End Sub

    '------------------------------------------------------------------------
    'まとめ：複数のコントロールが、共通の処理を行う場合のイベント処理

    Private Sub MixedControl_Leave2(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mask2003.Leave _
     , Mask2015.Leave _
     , Mask2027.Leave _
     , Mask2040.Leave _
     , Mask2053.Leave _
     , Mask2066.Leave _
     , Mask2075.Leave
        Dim tbnum As Integer
        Dim stmp As String
        Dim dr As DataRow
        Dim mailCode As String

        ' Any runtime error jumps to LError and ends the handler silently. For example, Rows.Find
        ' returns Nothing for a code that is not in the table, so the next dr.Item call raises an
        ' error and the address fields are left unchanged.
        On Error GoTo LError

        ' sender is an Object, so TabIndex is read by late binding. Each branch below runs only if
        ' the mask's TabIndex equals the number in its name, for example Mask2003 must have
        ' TabIndex 2003.
        tbnum = sender.tabindex

        Select Case tbnum

            Case 2003
                ' The lookup runs only when the address line is still empty, so text the user has
                ' typed is never overwritten. The mask must also hold exactly 8 characters. Value,
                ' not Text, is used as the key.
                If TextBox2005.TextLength = 0 And Mask2003.TextLength = 8 Then
                    mailCode = Mask2003.Value
                    ' Rows.Find searches the table's primary key, so 郵便番号テーブル must have one
                    ' defined, or Find throws. That error is also swallowed by the handler.
                    dr = dsMail.郵便番号テーブル.Rows.Find(mailCode)
                    ' The prefecture and address columns are checked separately, so a null
                    ' prefecture still lets the address fill in, and the reverse is also true.
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        stmp = CStr(dr.Item("都道府県"))
                        ComboBox2004.Text = stmp
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        stmp = CStr(dr.Item("住所"))
                        TextBox2005.Text = stmp
                    End If
                End If

            ' Every branch follows the same layout: mask N feeds combo N+1 for the prefecture and
            ' text box N+2 for the address. For example, Mask2015 feeds ComboBox2016 and
            ' TextBox2017.
            Case 2015
                If TextBox2017.TextLength = 0 And Mask2015.TextLength = 8 Then
                    mailCode = Mask2015.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(mailCode)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        stmp = CStr(dr.Item("都道府県"))
                        ComboBox2016.Text = stmp
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        stmp = CStr(dr.Item("住所"))
                        TextBox2017.Text = stmp
                    End If
                End If

            ' This is the first designer group: Mask2027 fills ComboBox2028 and TextBox2029 when
            ' TextBox2029 is empty.
            Case 2027
                If TextBox2029.TextLength = 0 And Mask2027.TextLength = 8 Then
                    mailCode = Mask2027.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(mailCode)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        stmp = CStr(dr.Item("都道府県"))
                        ComboBox2028.Text = stmp
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        stmp = CStr(dr.Item("住所"))
                        TextBox2029.Text = stmp
                    End If
                End If

            ' Mask2040 fills ComboBox2041 and TextBox2042. The step from 2027 to 2040 is 13
            ' because the designer groups carry the extra Books field.
            Case 2040
                If TextBox2042.TextLength = 0 And Mask2040.TextLength = 8 Then
                    mailCode = Mask2040.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(mailCode)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        stmp = CStr(dr.Item("都道府県"))
                        ComboBox2041.Text = stmp
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        stmp = CStr(dr.Item("住所"))
                        TextBox2042.Text = stmp
                    End If
                End If

            ' The third designer group follows the same rule with Mask2053, ComboBox2054 and
            ' TextBox2055.
            Case 2053
                If TextBox2055.TextLength = 0 And Mask2053.TextLength = 8 Then
                    mailCode = Mask2053.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(mailCode)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        stmp = CStr(dr.Item("都道府県"))
                        ComboBox2054.Text = stmp
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        stmp = CStr(dr.Item("住所"))
                        TextBox2055.Text = stmp
                    End If
                End If

            ' The fourth designer group follows the same rule with Mask2066, ComboBox2067 and
            ' TextBox2068.
            Case 2066
                If TextBox2068.TextLength = 0 And Mask2066.TextLength = 8 Then
                    mailCode = Mask2066.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(mailCode)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        stmp = CStr(dr.Item("都道府県"))
                        ComboBox2067.Text = stmp
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        stmp = CStr(dr.Item("住所"))
                        TextBox2068.Text = stmp
                    End If
                End If

            ' The builder group follows the same rule with Mask2075, ComboBox2076 and TextBox2077.
            Case 2075
                If TextBox2077.TextLength = 0 And Mask2075.TextLength = 8 Then
                    mailCode = Mask2075.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(mailCode)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        stmp = CStr(dr.Item("都道府県"))
                        ComboBox2076.Text = stmp
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        stmp = CStr(dr.Item("住所"))
                        TextBox2077.Text = stmp
                    End If
                End If

        End Select

        ' Exit Sub keeps a normal run from falling into LError. The label is followed directly by
        ' End Sub, so an error simply ends the handler.
        Exit Sub

LError:
    End Sub

    '****************************************************
    'それぞれのマウスダウンイベント時に、表示フラグをクリアする
    Private Sub ClearDispFlag()

        Dim n As Integer

        ' Entries 0 to 15 are reset, which is sixteen in all, so DispFlag must have an upper bound
        ' of at least 15, or this loop throws.
        For n = 0 To 15
            DispFlag(n) = 0
        Next

    End Sub


    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1001.KeyPress, TextBox1002.KeyPress, TextBox1003.KeyPress, TextBox1004.KeyPress, TextBox1005.KeyPress, TextBox1006.KeyPress

        ' Only the carriage return is intercepted. Setting Handled keeps the control from
        ' processing the Enter character itself, and every other key passes through untouched.
        If CStr(e.KeyChar) = vbCr Then

            e.Handled = True

            ' TabIndex 1006 is treated as the last box of panel 1 and sends focus back to
            ' TextBox1001. Any other box moves forward from the active control to the next tab
            ' stop, searching nested containers and wrapping at the end.
            Select Case CInt(sender.tabindex)
                Case 1006
                    TextBox1001.Focus()
                Case Else
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select

        End If

    End Sub

    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2002.KeyPress, ComboBox2004.KeyPress, TextBox2005.KeyPress, TextBox2006.KeyPress, ComboBox2007.KeyPress, ComboBox2008.KeyPress, TextBox2009.KeyPress, TextBox2010.KeyPress, ComboBox2011.KeyPress, ComboBox2012.KeyPress, TextBox2013.KeyPress, TextBox2014.KeyPress, ComboBox2016.KeyPress, TextBox2017.KeyPress, TextBox2018.KeyPress, ComboBox2019.KeyPress, ComboBox2020.KeyPress, TextBox2021.KeyPress, TextBox2022.KeyPress, ComboBox2023.KeyPress, ComboBox2024.KeyPress, TextBox2025.KeyPress, TextBox2026.KeyPress, ComboBox2028.KeyPress, TextBox2029.KeyPress, TextBox2030.KeyPress, TextBox2031.KeyPress, ComboBox2032.KeyPress, ComboBox2033.KeyPress, TextBox2034.KeyPress, TextBox2035.KeyPress, ComboBox2036.KeyPress, ComboBox2037.KeyPress, TextBox2038.KeyPress, TextBox2039.KeyPress, ComboBox2041.KeyPress, TextBox2042.KeyPress, TextBox2043.KeyPress, TextBox2044.KeyPress, ComboBox2045.KeyPress, ComboBox2046.KeyPress, TextBox2047.KeyPress, TextBox2048.KeyPress, ComboBox2049.KeyPress, ComboBox2050.KeyPress, TextBox2051.KeyPress, TextBox2052.KeyPress, ComboBox2054.KeyPress, TextBox2055.KeyPress, TextBox2056.KeyPress, TextBox2057.KeyPress, ComboBox2058.KeyPress, ComboBox2059.KeyPress, TextBox2060.KeyPress, TextBox2061.KeyPress, ComboBox2062.KeyPress, ComboBox2063.KeyPress, TextBox2064.KeyPress, TextBox2065.KeyPress, ComboBox2067.KeyPress, TextBox2068.KeyPress, TextBox2069.KeyPress, TextBox2070.KeyPress, TextBox2071.KeyPress, ComboBox2072.KeyPress, TextBox2073.KeyPress, TextBox2074.KeyPress, ComboBox2076.KeyPress, TextBox2077.KeyPress, TextBox2078.KeyPress, ComboBox2079.KeyPress, TextBox2080.KeyPress, TextBox2082.KeyPress, TextBox2083.KeyPress, TextBox2084.KeyPress, TextBox2085.KeyPress, TextBox2086.KeyPress, TextBox2087.KeyPress, TextBox2088.KeyPress, TextBox2089.KeyPress, TextBox2090.KeyPress, ComboBox2091.KeyPress, TextBox2092.KeyPress, TextBox2093.KeyPress, TextBox2094.KeyPress, TextBox2095.KeyPress, ComboBox2096.KeyPress, TextBox2097.KeyPress, TextBox2098.KeyPress, TextBox2099.KeyPress, TextBox2100.KeyPress, TextBox2101.KeyPress

        If CStr(e.KeyChar) = vbCr Then

            e.Handled = True

            ' TabIndex 2101 wraps focus back to Edit2001. Edit2001, Edit2081 and the Mask controls
            ' are not in this handler's list, so Enter pressed in them is not redirected here.
            Select Case CInt(sender.tabindex)
                Case 2101
                    Edit2001.Focus()
                Case Else
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select

        End If

    End Sub

End Class
