' Handles data entry on a two-panel application form. It copies the selected housing's rows from
' four filtered DataViews into the panel 1 and panel 2 controls. When a postal-code field is left,
' it fills prefecture and address from a lookup table. It also derives a half-width katakana
' reading for one name field and moves focus on Enter. The handlers read shared form state
' (PanelNum, SelectIndex, the DataViews and dsMail) and zero DispFlag whenever watched text
' changes. Control numbers match TabIndex values, and several handlers dispatch on sender.TabIndex
' through late binding, which compiles only because Option Strict is Off.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports GrapeCity.Win.Input
Partial Public Class AppliForm02
    Inherits System.Windows.Forms.Form

    'タブページの内容が変更された時
    Private Sub MixedControls_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2105.TextChanged, TextBox2104.TextChanged, _
        TextBox2103.TextChanged, TextBox2100.TextChanged, TextBox2099.TextChanged, _
        TextBox2098.TextChanged, TextBox2096.TextChanged, TextBox2095.TextChanged, _
        TextBox2094.TextChanged, TextBox2093.TextChanged, TextBox2092.TextChanged, _
        TextBox2091.TextChanged, TextBox1002.TextChanged, TextBox1003.TextChanged, _
        TextBox1004.TextChanged, TextBox1005.TextChanged, TextBox1006.TextChanged

        ' PanelNum picks which panel's popups to hide: any edit in a watched box closes that
        ' panel's calendar (on panel 1 also ListBox1101) and zeroes DispFlag. Filling these boxes
        ' from code, as Reference01 and Reference02 do, raises the same event, so loading a record
        ' also resets the flags. A PanelNum other than 1 or 2 does nothing.
        Select Case PanelNum
            Case 1
                MonthCalendar1001.Visible = False
                ListBox1101.Visible = False
                ClearDispFlag()
            Case 2
                MonthCalendar2001.Visible = False
                ClearDispFlag()
        End Select
    End Sub
    '表示されているパネルをクリアする(棟数の変更の時)
    Private Sub ClearPanel(ByVal n As Integer)
        ' Empties every data control of panel n by setting Text to an empty string; any n other
        ' than 1 or 2 is ignored. Panel 2 covers 2001 through 2107, a wider range than Reference02
        ' fills, so 2079–2090 and 2107 are emptied here but not reloaded there. Clearing watched
        ' boxes also fires MixedControls_TextChanged and so resets DispFlag.
        Select Case n
            Case 1
                TextBox1001.Text = ""
                TextBox1002.Text = ""
                TextBox1003.Text = ""
                TextBox1004.Text = ""
                TextBox1005.Text = ""
                TextBox1006.Text = ""
            Case 2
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
                ComboBox2085.Text = ""
                ComboBox2086.Text = ""
                TextBox2087.Text = ""
                TextBox2088.Text = ""
                TextBox2089.Text = ""
                TextBox2090.Text = ""
                TextBox2091.Text = ""
                TextBox2092.Text = ""
                TextBox2093.Text = ""
                TextBox2094.Text = ""
                TextBox2095.Text = ""
                TextBox2096.Text = ""
                ComboBox2097.Text = ""
                TextBox2098.Text = ""
                TextBox2099.Text = ""
                TextBox2100.Text = ""
                TextBox2101.Text = ""
                ComboBox2102.Text = ""
                TextBox2103.Text = ""
                TextBox2104.Text = ""
                TextBox2105.Text = ""
                TextBox2106.Text = ""
                TextBox2107.Text = ""
        End Select
    End Sub
    '物件に連動(一棟番号テーブルをARに反映)
    Private Sub Reference01()
        ' Builds a filter such as "HousingID = 42" when SelectIndex is 42; the value is
        ' concatenated without quotes, so it only matches a numeric column. The filter stays on
        ' DataView1 after this method returns, so ReadDataView1 and any later read of the view see
        ' only this housing's rows.
        Dim sel As String = "HousingID = " & SelectIndex
        DataView1.RowFilter = sel
        Dim rc As Integer = DataView1.Count
        ' Only the first matching row is used. With no match the three boxes keep whatever they
        ' held, so stale values stay unless ClearPanel(1) ran earlier. TextBox1002–1004 are never
        ' written here.
        If rc > 0 Then
            TextBox1001.Text = ReadDataView1(0, "Director")
            TextBox1005.Text = ReadDataView1(0, "Applicant")
            TextBox1006.Text = ReadDataView1(0, "Applicant2")
        End If
    End Sub
    ''' <summary>
    ''' Returns column itm of row rn in the currently filtered DataView1 as a string, mapping DBNull
    ''' to an empty string so it can go straight into Text. A row index at or beyond Count, or an
    ''' unknown column name, raises an exception instead of returning empty.
    ''' </summary>
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView1.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CStr(DataView1.Item(rn).Item(itm))
        End If
    End Function
    '物件に連動(フォーム規制データをARに反映)
    Private Sub Reference02()
        ' One filter string is reused for the three views below. Each view is filtered and checked
        ' separately, so a housing may have owner and designer data but no construction-summary
        ' row, and only the groups with a matching row change.
        Dim sel As String = "HousingID = " & SelectIndex
        DataView2.RowFilter = sel
        Dim rc As Integer = DataView2.Count
        ' Fields 2001–2070 come from the first DataView2 row: owner, representative and four
        ' designer blocks. Each designer block is a fixed run of thirteen controls in the same
        ' column order, e.g. Designer1 spans 2019–2031 and Designer2 spans 2032–2044.
        If rc > 0 Then
            Edit2001.Text = ReadDataView2(0, "OwnerName")
            TextBox2002.Text = ReadDataView2(0, "OwnerKana")
            Mask2003.Text = ReadDataView2(0, "OwnerMail")
            ComboBox2004.Text = ReadDataView2(0, "OwnerAddress1")
            TextBox2005.Text = ReadDataView2(0, "OwnerAddress2")
            TextBox2006.Text = ReadDataView2(0, "OwnerTel")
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
        '建築主以外
        DataView2_2.RowFilter = sel
        ' Count is read after the new filter is applied, so rc covers only this housing's rows;
        ' the contractor block 2071–2078 is taken from the first of them.
        rc = DataView2_2.Count
        If rc > 0 Then
            TextBox2071.Text = ReadDataView2_2(0, "ConstName")
            ComboBox2072.Text = ReadDataView2_2(0, "ConstRegist")
            TextBox2073.Text = ReadDataView2_2(0, "ConstNum")
            TextBox2074.Text = ReadDataView2_2(0, "ConstOfficeName")
            Mask2075.Text = ReadDataView2_2(0, "ConstMail")
            ComboBox2076.Text = ReadDataView2_2(0, "ConstAddress1")
            TextBox2077.Text = ReadDataView2_2(0, "ConstAddress2")
            TextBox2078.Text = ReadDataView2_2(0, "ConstTel")
        End If
        '工事概要
        DataView3.RowFilter = sel
        ' Start, completion and two special dates are stored as separate year, month and day
        ' columns and copied as text. Writing them raises MixedControls_TextChanged for the
        ' watched date boxes, which resets DispFlag.
        rc = DataView3.Count
        If rc > 0 Then
            TextBox2091.Text = ReadDataView3(0, "StartDateYear")
            TextBox2092.Text = ReadDataView3(0, "StartDateMonth")
            TextBox2093.Text = ReadDataView3(0, "StartDateDay")
            TextBox2094.Text = ReadDataView3(0, "CompletDateYear")
            TextBox2095.Text = ReadDataView3(0, "CompletDateMonth")
            TextBox2096.Text = ReadDataView3(0, "CompletDateDay")
            ComboBox2097.Text = ReadDataView3(0, "SpecDate01Num")
            TextBox2098.Text = ReadDataView3(0, "SpecDate01Year")
            TextBox2099.Text = ReadDataView3(0, "SpecDate01Month")
            TextBox2100.Text = ReadDataView3(0, "SpecDate01Day")
            TextBox2101.Text = ReadDataView3(0, "SpecDate01Name")
            ComboBox2102.Text = ReadDataView3(0, "SpecDate02Num")
            TextBox2103.Text = ReadDataView3(0, "SpecDate02Year")
            TextBox2104.Text = ReadDataView3(0, "SpecDate02Month")
            TextBox2105.Text = ReadDataView3(0, "SpecDate02Day")
            TextBox2106.Text = ReadDataView3(0, "SpecDate02Name")
        End If
    End Sub
    ''' <summary>
    ''' Same DBNull-to-empty rule as ReadDataView1, but reading the filtered DataView2; an
    ''' out-of-range row or unknown column still throws.
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView2.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CStr(DataView2.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Same rule against DataView2_2, used only for the contractor block.
    ''' </summary>
    Private Function ReadDataView2_2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView2_2.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CStr(DataView2_2.Item(rn).Item(itm))
        End If
    End Function
    ''' <summary>
    ''' Same rule against DataView3, used only for the date fields.
    ''' </summary>
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView3.Item(rn).Item(itm)) Then
            Return ""
        Else
            Return CStr(DataView3.Item(rn).Item(itm))
        End If
    End Function

    ''' <summary>
    ''' Hides the six list boxes of both panels at once, whatever PanelNum holds.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox1101.Visible = False
        ListBox2201.Visible = False
        ListBox2211.Visible = False
        ListBox2241.Visible = False
        ListBox2261.Visible = False
        ListBox2271.Visible = False
    End Sub
    ''' <summary>
    ''' Appends each reading delivered by the Furigana component to TextBox2002, the OwnerKana
    ''' field, instead of replacing it. Successive results therefore build up in order, and nothing
    ''' here clears the box first.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As ResultStringEventArgs) Handles Furigana.ResultString
        TextBox2002.Text &= e.ReadString
    End Sub
    '建築主
    Private Sub Edit2081_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Edit2081.Leave
        ' Asks the IME of Edit2081 for reverse conversions of its text and uses only the first
        ' candidate. That candidate is turned into katakana and then into half-width form, e.g. a
        ' full-width hiragana reading ends up as half-width katakana. The result overwrites
        ' TextBox2082 every time focus leaves. An empty candidate list leaves TextBox2082
        ' unchanged.
        Dim r() As String = Edit2081.Ime.GetReverseConversionList(Edit2081.Text)
        If r.Length > 0 Then
            Dim hira As String = StrConv(r(0), VbStrConv.Katakana)
            hira = StrConv(hira, VbStrConv.Narrow)
            TextBox2082.Text = hira
        End If
    End Sub
    '郵便番号
    Private Sub MixedControl_Leave2(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mask2066.Leave, _
        Mask2053.Leave, Mask2040.Leave, Mask2075.Leave, Mask2027.Leave, Mask2015.Leave, Mask2003.Leave
        ' Any runtime error jumps to Err_ and ends the handler silently, leaving the address
        ' fields as they were. For example, Rows.Find returns Nothing for a code not in the table,
        ' and dr.Item then fails.
        On Error GoTo Err_
        ' The sender's TabIndex, read late-bound, equals its control number and picks the target
        ' pair. The combo box one number higher gets the prefecture and the text box two higher
        ' gets the address, e.g. Mask2015 fills ComboBox2016 and TextBox2017. Mask2075 is the
        ' exception and fills ComboBox2076 and TextBox2077. Renumbering a TabIndex silently
        ' disables its case.
        Select Case CInt(sender.tabindex)
            Case 2003
                ' The lookup runs only while the address box is empty and the mask text is exactly
                ' 8 characters, so an address already typed or filled earlier is never
                ' overwritten. The mask's Value, not its Text, is the key passed to Rows.Find on
                ' the table's primary key.
                If TextBox2005.TextLength = 0 And Mask2003.TextLength = 8 Then
                    Dim s As String = Mask2003.Value
                    Dim dr As DataRow = dsMail.郵便番号テーブル.Rows.Find(s)
                    ' Each column is checked for DBNull separately, so a row with a prefecture but
                    ' no address still fills the prefecture combo box.
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        Dim pre As String = CStr(dr.Item("都道府県"))
                        ComboBox2004.Text = pre
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        Dim adr1 As String = CStr(dr.Item("住所"))
                        TextBox2005.Text = adr1
                    End If
                End If
            ' The representative's code, filling ComboBox2016 and TextBox2017 under the same
            ' empty-address and 8-character rule.
            Case 2015
                If TextBox2017.TextLength = 0 And Mask2015.TextLength = 8 Then
                    Dim s As String = Mask2015.Value
                    Dim dr As DataRow = dsMail.郵便番号テーブル.Rows.Find(s)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        Dim pre As String = CStr(dr.Item("都道府県"))
                        ComboBox2016.Text = pre
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        Dim adr1 As String = CStr(dr.Item("住所"))
                        TextBox2017.Text = adr1
                    End If
                End If
            ' Designer 1's code, filling ComboBox2028 and TextBox2029.
            Case 2027
                If TextBox2029.TextLength = 0 And Mask2027.TextLength = 8 Then
                    Dim s As String = Mask2027.Value
                    Dim dr As DataRow = dsMail.郵便番号テーブル.Rows.Find(s)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        Dim pre As String = CStr(dr.Item("都道府県"))
                        ComboBox2028.Text = pre
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        Dim adr1 As String = CStr(dr.Item("住所"))
                        TextBox2029.Text = adr1
                    End If
                End If
            ' Designer 2's code, filling ComboBox2041 and TextBox2042.
            Case 2040
                If TextBox2042.TextLength = 0 And Mask2040.TextLength = 8 Then
                    Dim s As String = Mask2040.Value
                    Dim dr As DataRow = dsMail.郵便番号テーブル.Rows.Find(s)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        Dim pre As String = CStr(dr.Item("都道府県"))
                        ComboBox2041.Text = pre
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        Dim adr1 As String = CStr(dr.Item("住所"))
                        TextBox2042.Text = adr1
                    End If
                End If
            ' Designer 3's code, filling ComboBox2054 and TextBox2055.
            Case 2053
                If TextBox2055.TextLength = 0 And Mask2053.TextLength = 8 Then
                    Dim s As String = Mask2053.Value
                    Dim dr As DataRow = dsMail.郵便番号テーブル.Rows.Find(s)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        Dim pre As String = CStr(dr.Item("都道府県"))
                        ComboBox2054.Text = pre
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        Dim adr1 As String = CStr(dr.Item("住所"))
                        TextBox2055.Text = adr1
                    End If
                End If
            ' Designer 4's code, filling ComboBox2067 and TextBox2068.
            Case 2066
                If TextBox2068.TextLength = 0 And Mask2066.TextLength = 8 Then
                    Dim s As String = Mask2066.Value
                    Dim dr As DataRow = dsMail.郵便番号テーブル.Rows.Find(s)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        Dim pre As String = CStr(dr.Item("都道府県"))
                        ComboBox2067.Text = pre
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        Dim adr1 As String = CStr(dr.Item("住所"))
                        TextBox2068.Text = adr1
                    End If
                End If
            ' The contractor's code, filling ComboBox2076 and TextBox2077.
            Case 2075
                If TextBox2077.TextLength = 0 And Mask2075.TextLength = 8 Then
                    Dim s As String = Mask2075.Value
                    Dim dr As DataRow = dsMail.郵便番号テーブル.Rows.Find(s)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        Dim pre As String = CStr(dr.Item("都道府県"))
                        ComboBox2076.Text = pre
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        Dim adr1 As String = CStr(dr.Item("住所"))
                        TextBox2077.Text = adr1
                    End If
                End If
        End Select
' Reached both by normal fall-through and by On Error, so a failed lookup is never reported to the
' user.
Err_:
    End Sub
    Private Sub ClearDispFlag()
        ' Resets the 16 entries 0 to 15 of DispFlag. The array must hold at least 16 elements, or
        ' this raises an index-out-of-range error.
        For i As Integer = 0 To 15
            DispFlag(i) = 0
        Next
    End Sub
    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles TextBox1001.KeyPress, TextBox1002.KeyPress, TextBox1003.KeyPress, TextBox1004.KeyPress, _
        TextBox1005.KeyPress, TextBox1006.KeyPress
        ' Enter acts like Tab on panel 1. Setting e.Handled keeps the carriage return out of the
        ' box. Focus then moves forward through tab stops, including controls inside containers,
        ' and wraps at the end.
        If e.KeyChar = vbCr Then
            e.Handled = True
            Select Case CInt(sender.TabIndex)
                ' TextBox1006 is the last panel 1 field, so Enter there sends focus back to
                ' TextBox1001 explicitly rather than relying on the form-wide tab order.
                Case 1006
                    TextBox1001.Focus()
                Case Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub
    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles TextBox2068.KeyPress, TextBox2064.KeyPress, TextBox2061.KeyPress, TextBox2060.KeyPress, _
        TextBox2065.KeyPress, ComboBox2063.KeyPress, ComboBox2059.KeyPress, ComboBox2062.KeyPress, _
        TextBox2070.KeyPress, ComboBox2058.KeyPress, TextBox2069.KeyPress, ComboBox2067.KeyPress, _
        TextBox2055.KeyPress, TextBox2051.KeyPress, TextBox2048.KeyPress, TextBox2047.KeyPress, _
        TextBox2052.KeyPress, ComboBox2050.KeyPress, ComboBox2046.KeyPress, ComboBox2049.KeyPress, _
        TextBox2057.KeyPress, ComboBox2045.KeyPress, TextBox2056.KeyPress, ComboBox2054.KeyPress, _
        TextBox2031.KeyPress, TextBox2078.KeyPress, TextBox2074.KeyPress, TextBox2030.KeyPress, _
        TextBox2026.KeyPress, TextBox2022.KeyPress, TextBox2018.KeyPress, TextBox2014.KeyPress, _
        TextBox2010.KeyPress, TextBox2006.KeyPress, ComboBox2072.KeyPress, ComboBox2024.KeyPress, _
        ComboBox2012.KeyPress, ComboBox2020.KeyPress, ComboBox2008.KeyPress, ComboBox2023.KeyPress, _
        ComboBox2011.KeyPress, ComboBox2019.KeyPress, ComboBox2007.KeyPress, ComboBox2076.KeyPress, _
        ComboBox2028.KeyPress, ComboBox2016.KeyPress, ComboBox2004.KeyPress, TextBox2077.KeyPress, _
        TextBox2073.KeyPress, TextBox2071.KeyPress, TextBox2029.KeyPress, TextBox2025.KeyPress, _
        TextBox2021.KeyPress, TextBox2017.KeyPress, TextBox2013.KeyPress, TextBox2009.KeyPress, _
        TextBox2005.KeyPress, TextBox2002.KeyPress, TextBox2042.KeyPress, TextBox2038.KeyPress, _
        TextBox2035.KeyPress, TextBox2034.KeyPress, TextBox2039.KeyPress, ComboBox2037.KeyPress, _
        ComboBox2033.KeyPress, ComboBox2036.KeyPress, TextBox2044.KeyPress, ComboBox2032.KeyPress, _
        TextBox2043.KeyPress, ComboBox2041.KeyPress, TextBox2083.KeyPress, TextBox2082.KeyPress, _
        TextBox2080.KeyPress, ComboBox2079.KeyPress, TextBox2087.KeyPress, TextBox2090.KeyPress, _
        TextBox2089.KeyPress, TextBox2088.KeyPress, TextBox2084.KeyPress, ComboBox2086.KeyPress, _
        ComboBox2085.KeyPress, TextBox2105.KeyPress, TextBox2104.KeyPress, TextBox2103.KeyPress, _
        TextBox2100.KeyPress, TextBox2099.KeyPress, TextBox2098.KeyPress, TextBox2096.KeyPress, _
        TextBox2095.KeyPress, TextBox2094.KeyPress, TextBox2093.KeyPress, TextBox2092.KeyPress, _
        TextBox2091.KeyPress, TextBox2106.KeyPress, TextBox2101.KeyPress, ComboBox2102.KeyPress, _
        ComboBox2097.KeyPress, TextBox2107.KeyPress

        ' Same Enter-to-next-field behaviour for panel 2. Edit2001, Edit2081 and the Mask fields
        ' are not in the handler list, so Enter gets no special handling in them.
        If e.KeyChar = vbCr Then
            e.Handled = True
            Select Case CInt(sender.TabIndex)
                ' TextBox2107 closes the cycle by returning focus to Edit2001, the first panel 2
                ' field.
                Case 2107
                    Edit2001.Focus()
                Case Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub
End Class
