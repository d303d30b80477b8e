' Handles the input logic of a two-panel application form: it hides pop-up list boxes and
' calendars, fills fields from filtered data views, clears panels, keeps running totals and looks
' up addresses from postal codes. Handlers dispatch on the sender's TabIndex, which works only
' because Option Strict Off allows the late-bound sender.tabindex calls. State is shared through
' form-level fields: PanelNum picks the active panel, DispFlag holds display flags, ConstArea and
' Constnum hold summed values, and SelectIndex picks the record. Label2088 stores a four-checkbox
' selection as a number. Reference01 and Reference02 fill fields only where their view has a
' matching row, so calling ClearPanel first is what leaves unmatched fields blank.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic

Partial Public Class AppliForm05
    Inherits System.Windows.Forms.Form

    ' イベント処理
    Private Sub MixedControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.Click, ListBox2201.Click, ListBox2211.Click, ListBox2241.Click, ListBox2261.Click, ListBox2271.Click, CheckBox2088.Click, CheckBox2089.Click, CheckBox2090.Click, CheckBox2091.Click, Panel10.Click
        ' Clicks on the list boxes, the four checkboxes and Panel10 all arrive here and are told
        ' apart only by TabIndex, so changing a TabIndex in the designer changes which branch
        ' runs.
        Dim MixedNum As Integer
        MixedNum = sender.tabindex
        ' Clicking a pop-up list hides it after use. Several TabIndex values can share one list
        ' box: any control indexed 2202 to 2206 hides ListBox2211.
        Select Case MixedNum
            Case 1101
                ListBox1101.Visible = False
            Case 2201
                ListBox2201.Visible = False
            Case 2202, 2203, 2204, 2205, 2206
                ListBox2211.Visible = False
            Case 2207
                ListBox2241.Visible = False
            Case 2209, 2210
                ListBox2261.Visible = False
            Case 2214, 2216
                ListBox2271.Visible = False
            ' The checkboxes carry TabIndex 2088 to 2091, which maps to 1 to 4. For example, 2090
            ' - 2087 = 3, and 3 selects bit 1 in SetCheckBox1.
            Case 2088, 2089, 2090, 2091
                MixedNum = sender.TabIndex - 2087
                Call SetCheckBox1(MixedNum)
            ' TabIndex 10000 hides every first-panel pop-up and resets the display flags, so a
            ' click on the panel background closes whatever list or calendar was open.
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1001.Visible = False
                Call ClearDispFlag()
            ' TabIndex 20000 does the same for the second panel: it hides all five list boxes and
            ' its calendar, then resets the display flags.
            Case 20000
                ListBox2201.Visible = False
                ListBox2211.Visible = False
                ListBox2241.Visible = False
                ListBox2261.Visible = False
                ListBox2271.Visible = False
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()
        End Select
        Exit Sub
    End Sub
    ''' <summary>
    ''' Typing in any of the listed date and text boxes closes the open pop-ups of the panel named
    ''' by the form-level PanelNum. On panel 2 only the calendar is hidden and the list boxes stay
    ''' as they are. Any other PanelNum value does nothing.
    ''' </summary>
    Private Sub MixedControls_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1002.TextChanged, TextBox1003.TextChanged, TextBox1004.TextChanged, TextBox1005.TextChanged, TextBox1006.TextChanged, TextBox2100.TextChanged, TextBox2101.TextChanged, TextBox2102.TextChanged, TextBox2103.TextChanged, TextBox2104.TextChanged, TextBox2105.TextChanged, TextBox2107.TextChanged, TextBox2108.TextChanged, TextBox2109.TextChanged, TextBox2112.TextChanged, TextBox2113.TextChanged, TextBox2114.TextChanged
        Select Case PanelNum
            Case 1
                MonthCalendar1001.Visible = False
                ListBox1101.Visible = False
                Call ClearDispFlag()
            Case 2
                MonthCalendar2001.Visible = False
                Call ClearDispFlag()
        End Select
        Exit Sub

    End Sub

    ''' <summary>
    ''' Any change in the first area input recomputes its slot and the total shown in Number2095.
    ''' </summary>
    Private Sub Number2093_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Number2093.ValueChanged
        Call SetArea1()
    End Sub
    ''' <summary>
    ''' An empty control is read as 0 instead of its Value, so clearing the field removes its part
    ''' from the total.
    ''' </summary>
    Private Sub SetArea1()
        If Number2093.TextLength = 0 Then
            ConstArea(0) = 0.0#
        Else
            ConstArea(0) = Number2093.Value
        End If
        Call DispAreaTotal()
    End Sub

    ''' <summary>
    ''' Any change in the second area input recomputes slot 1 and the total.
    ''' </summary>
    Private Sub Number2094_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Number2094.ValueChanged
        Call SetArea2()
    End Sub
    ''' <summary>
    ''' Same empty-means-zero rule as SetArea1, applied to ConstArea(1).
    ''' </summary>
    Private Sub SetArea2()
        If Number2094.TextLength = 0 Then
            ConstArea(1) = 0.0#
        Else
            ConstArea(1) = Number2094.Value
        End If
        Call DispAreaTotal()
    End Sub
    ''' <summary>
    ''' ConstArea(2) is rebuilt from zero on each call instead of adjusted, so the order of edits
    ''' doesn't matter. For example, 12.5 in slot 0 and 7.5 in slot 1 give 20.0, and Number2095
    ''' shows 20.0.
    ''' </summary>
    Private Sub DispAreaTotal()
        Dim n As Integer
        ConstArea(2) = 0.0#
        For n = 0 To 1
            ConstArea(2) = ConstArea(2) + ConstArea(n)
        Next n
        Number2095.Value = ConstArea(2)
    End Sub

    ''' <summary>
    ''' Any change in the first count input recomputes Constnum(0) and the total in Number2098.
    ''' </summary>
    Private Sub Number2096_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Number2096.ValueChanged
        Call SetConstnum1()
    End Sub
    ''' <summary>
    ''' An empty control counts as 0, so a cleared field drops out of the sum.
    ''' </summary>
    Private Sub SetConstnum1()
        If Number2096.TextLength = 0 Then
            Constnum(0) = 0
        Else
            Constnum(0) = Number2096.Value
        End If
        Call DispConstTotal()
    End Sub

    ''' <summary>
    ''' Any change in the second count input recomputes Constnum(1) and the total.
    ''' </summary>
    Private Sub Number2097_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Number2097.ValueChanged
        Call SetConstnum2()
    End Sub
    ''' <summary>
    ''' Same empty-means-zero rule, for Constnum(1).
    ''' </summary>
    Private Sub SetConstnum2()
        If Number2097.TextLength = 0 Then
            Constnum(1) = 0
        Else
            Constnum(1) = Number2097.Value
        End If
        Call DispConstTotal()
    End Sub
    ''' <summary>
    ''' Slot 2 holds the sum of slots 0 and 1 and is recomputed from scratch. For example, 3 and 2
    ''' give 5, and Number2098 shows 5.
    ''' </summary>
    Private Sub DispConstTotal()
        Dim n As Integer
        Constnum(2) = 0
        For n = 0 To 1
            Constnum(2) = Constnum(2) + Constnum(n)
        Next n
        Number2098.Value = Constnum(2)
    End Sub


    ''' <summary>
    ''' n selects the panel: 1 clears the six first-panel text boxes and 2 clears every second-panel
    ''' field. Any other value leaves the form unchanged.
    ''' </summary>
    Private Sub ClearPanel(ByVal n As Integer)
        Select Case n
            Case 1
                TextBox1001.Text = ""
                TextBox1002.Text = ""
                TextBox1003.Text = ""
                TextBox1004.Text = ""
                TextBox1005.Text = ""
                TextBox1006.Text = ""
            Case 2
                Edit2001.Text = ""      '名称
                TextBox2002.Text = ""   'フリガナ
                Mask2003.Text = ""
                ComboBox2004.Text = ""
                TextBox2005.Text = ""
                TextBox2006.Text = ""
                ComboBox2007.Text = "" '資格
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
                ComboBox2019.Text = "" '資格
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
                ComboBox2032.Text = "" '資格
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
                ComboBox2045.Text = "" '資格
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
                ComboBox2058.Text = "" '資格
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
                ComboBox2072.Text = ""  '登録番号
                TextBox2073.Text = ""
                TextBox2074.Text = ""
                Mask2075.Text = ""
                ComboBox2076.Text = ""
                TextBox2077.Text = ""
                TextBox2078.Text = ""
                ComboBox2079.Text = ""
                TextBox2080.Text = ""
                ComboBox2081.Text = ""
                TextBox2082.Text = ""
                TextBox2085.Text = ""
                ComboBox2086.Text = ""
                Number2087.Text = ""
                Label2088.Text = ""
                ' Passing 0 unchecks all four checkboxes. Label2088 was just emptied, and
                ' SetCheckBox1 reads an empty label as 0 too, so the stored mask and the boxes
                ' stay in step.
                Call SetCheckBoxSub1(0)
                TextBox2092.Text = ""
                Number2093.Text = ""
                Number2094.Text = ""
                Number2095.Text = ""
                Number2096.Text = ""
                Number2097.Text = ""
                Number2098.Text = ""
                TextBox2099.Text = ""
                TextBox2100.Text = ""
                TextBox2101.Text = ""
                TextBox2102.Text = ""
                TextBox2103.Text = ""
                TextBox2104.Text = ""
                TextBox2105.Text = ""
                ComboBox2106.Text = ""
                TextBox2107.Text = ""
                TextBox2108.Text = ""
                TextBox2109.Text = ""
                TextBox2110.Text = ""
                ComboBox2111.Text = ""
                TextBox2112.Text = ""
                TextBox2113.Text = ""
                TextBox2114.Text = ""
                TextBox2115.Text = ""
                TextBox2116.Text = ""
        End Select
    End Sub

    '出力処理(1ページ目）
    Private Sub Reference01()
        ' Fills the first panel from the first DataView1 row whose HousingID equals SelectIndex.
        Dim StrFilter As String
        Dim rownum As Integer

        ' SelectIndex is joined into the filter as a bare value with no quotes, so the filter
        ' compares HousingID as a number.
        StrFilter = "HousingID = " & SelectIndex
        ' The RowFilter stays on DataView1 after this method returns, so later readers of the view
        ' see only the matching rows.
        DataView1.RowFilter = StrFilter
        rownum = DataView1.Count
        ' When no row matches, the three text boxes keep whatever text they already held.
        If rownum > 0 Then
            TextBox1001.Text = ReadDataView1(0, "Director")
            TextBox1005.Text = ReadDataView1(0, "Applicant")
            TextBox1006.Text = ReadDataView1(0, "Applicant2")
        End If

    End Sub
    ''' <summary>
    ''' Returns the column itm of row rn as a string and turns a database null into "". A column
    ''' name the view doesn't have makes the DataRowView indexer throw.
    ''' </summary>
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView1(rn)(itm)) Then
            ReadDataView1 = ""
        Else
            ReadDataView1 = CStr(DataView1(rn)(itm))
        End If
    End Function

    ''' <summary>
    ''' Fills the second panel from three views: DataView2 for owner, representative and four
    ''' designers, DataView2_2 for the builder, and DataView3 for the site and dates. All three are
    ''' filtered by the same HousingID.
    ''' </summary>
    Private Sub Reference02()
        Dim StrFilter As String
        Dim rownum As Integer
        ' One filter string serves all three views, so each must have a HousingID column.
        StrFilter = "HousingID = " & SelectIndex

        ' Each view is checked on its own. A view with no match leaves only its own group of
        ' fields untouched, while the other groups still fill.
        DataView2.RowFilter = StrFilter
        rownum = DataView2.Count
        If rownum > 0 Then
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

        ' Only the first matching builder row is used, even if the filter matches more than one.
        DataView2_2.RowFilter = StrFilter
        rownum = DataView2_2.Count
        If rownum > 0 Then
            TextBox2071.Text = ReadDataView2_2(0, "ConstName")
            ComboBox2072.Text = ReadDataView2_2(0, "ConstRegist")
            TextBox2073.Text = ReadDataView2_2(0, "ConstNum")
            TextBox2074.Text = ReadDataView2_2(0, "ConstOfficeName")
            Mask2075.Text = ReadDataView2_2(0, "ConstMail")
            ComboBox2076.Text = ReadDataView2_2(0, "ConstAddress1")
            TextBox2077.Text = ReadDataView2_2(0, "ConstAddress2")
            TextBox2078.Text = ReadDataView2_2(0, "ConstTel")
        End If
        ' Dates come back as separate year, month and day strings put into separate text boxes.
        ' Setting them fires MixedControls_TextChanged for those boxes and closes the open panel
        ' pop-ups.
        DataView3.RowFilter = StrFilter
        rownum = DataView3.Count
        If rownum > 0 Then
            ComboBox2079.Text = ReadDataView3(0, "Address0101")
            TextBox2080.Text = ReadDataView3(0, "Address0102")
            ComboBox2081.Text = ReadDataView3(0, "Address0201")
            TextBox2082.Text = ReadDataView3(0, "Address0202")
            TextBox2100.Text = ReadDataView3(0, "StartDateYear")
            TextBox2101.Text = ReadDataView3(0, "StartDateMonth")
            TextBox2102.Text = ReadDataView3(0, "StartDateDay")
            TextBox2103.Text = ReadDataView3(0, "CompletDateYear")
            TextBox2104.Text = ReadDataView3(0, "CompletDateMonth")
            TextBox2105.Text = ReadDataView3(0, "CompletDateDay")
            ComboBox2106.Text = ReadDataView3(0, "SpecDate01Num")
            TextBox2107.Text = ReadDataView3(0, "SpecDate01Year")
            TextBox2108.Text = ReadDataView3(0, "SpecDate01Month")
            TextBox2109.Text = ReadDataView3(0, "SpecDate01Day")
            TextBox2110.Text = ReadDataView3(0, "SpecDate01Name")
            ComboBox2111.Text = ReadDataView3(0, "SpecDate02Num")
            TextBox2112.Text = ReadDataView3(0, "SpecDate02Year")
            TextBox2113.Text = ReadDataView3(0, "SpecDate02Month")
            TextBox2114.Text = ReadDataView3(0, "SpecDate02Day")
            TextBox2115.Text = ReadDataView3(0, "SpecDate02Name")
        End If

    End Sub
    ''' <summary>
    ''' Same null-to-empty read as ReadDataView1, against DataView2.
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView2(rn)(itm)) Then
            ReadDataView2 = ""
        Else
            ReadDataView2 = CStr(DataView2(rn)(itm))
        End If
    End Function
    ''' <summary>
    ''' Same null-to-empty read, against DataView2_2.
    ''' </summary>
    Private Function ReadDataView2_2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView2_2(rn)(itm)) Then
            ReadDataView2_2 = ""
        Else
            ReadDataView2_2 = CStr(DataView2_2(rn)(itm))
        End If
    End Function
    ''' <summary>
    ''' Same null-to-empty read, against DataView3.
    ''' </summary>
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView3(rn)(itm)) Then
            ReadDataView3 = ""
        Else
            ReadDataView3 = CStr(DataView3(rn)(itm))
        End If
    End Function

    ''' <summary>
    ''' Toggles checkbox n (1 to 4) in the four-bit selection kept as text in Label2088. Bit 3 is
    ''' CheckBox2088, bit 2 is 2089, bit 1 is 2090 and bit 0 is 2091.
    ''' </summary>
    Private Sub SetCheckBox1(ByVal n As Integer)
        Dim CheckNum As Integer
        Dim chkw(3) As Integer
        Dim m As Integer
        Dim wnum As Integer

        ' An empty label means nothing is selected. Otherwise Option Strict Off converts the label
        ' text to Integer.
        If Label2088.Text = "" Then
            wnum = 0
        Else
            wnum = Label2088.Text
        End If

        ' Splits the mask into bits 0 to 3, and any higher bits are dropped. For example, 6 gives
        ' chkw = {0, 1, 1, 0}, so CheckBox2089 and CheckBox2090 are on.
        For m = 0 To 3
            Dim wnum2 As Integer = wnum >> m
            chkw(m) = wnum2 And &H1
        Next m

        ' Box 1 excludes all the others. Turning it on clears bits 0 to 2, and turning on any of
        ' boxes 2 to 4 clears bit 3. Turning a box off changes no other bit.
        Select Case n
            ' Example: the mask is 6 and box 1 is clicked. chkw(3) was 0, so it becomes 1 and bits
            ' 0 to 2 are cleared, which gives 8.
            Case 1
                If chkw(3) = 1 Then
                    chkw(3) = 0
                Else
                    chkw(3) = 1
                    For m = 0 To 2
                        chkw(m) = 0
                    Next m
                End If
            ' Example: the mask is 8 and box 2 is clicked. Bit 2 is set and bit 3 cleared, which
            ' gives 4.
            Case 2
                If chkw(2) = 1 Then
                    chkw(2) = 0
                Else
                    chkw(2) = 1
                    chkw(3) = 0
                End If
            Case 3
                If chkw(1) = 1 Then
                    chkw(1) = 0
                Else
                    chkw(1) = 1
                    chkw(3) = 0
                End If
            Case 4
                If chkw(0) = 1 Then
                    chkw(0) = 0
                Else
                    chkw(0) = 1
                    chkw(3) = 0
                End If
        End Select

        ' Rebuilds the mask from the bits. For example, chkw(3)=0, chkw(2)=1, chkw(1)=1, chkw(0)=0
        ' gives 0*8 + 1*4 + 1*2 + 0 = 6.
        CheckNum = chkw(3) * 8 + chkw(2) * 4 + chkw(1) * 2 + chkw(0)

        ' The label is where the selection is stored, and it is read back on the next click.
        ' Writing the Integer into Text relies on the implicit conversion to a string.
        Label2088.Text = CheckNum
        ' Redraws all four boxes from the mask. Whatever Checked state the click itself toggled on
        ' the sender, the boxes end up matching the stored number.
        Call SetCheckBoxSub1(CheckNum)

    End Sub
    ''' <summary>
    ''' Sets the four checkboxes from mask n using the same bit order as SetCheckBox1. For example,
    ''' n = 9 checks CheckBox2088 and CheckBox2091.
    ''' </summary>
    Private Sub SetCheckBoxSub1(ByVal n As Integer)
        Dim m As Integer
        Dim chkw(3) As Integer
        ' Every box is unchecked first, so a bit that is 0 always leaves its box off, whatever its
        ' state was before.
        CheckBox2088.Checked = False
        CheckBox2089.Checked = False
        CheckBox2090.Checked = False
        CheckBox2091.Checked = False

        ' Reads bits 0 to 3 of n only, so a value above 15 shows just its low four bits.
        For m = 0 To 3
            Dim chknum2 As Integer = n >> m
            chkw(m) = chknum2 And &H1
        Next m

        If chkw(3) = 1 Then
            CheckBox2088.Checked = True
        End If
        If chkw(2) = 1 Then
            CheckBox2089.Checked = True
        End If
        If chkw(1) = 1 Then
            CheckBox2090.Checked = True
        End If
        If chkw(0) = 1 Then
            CheckBox2091.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' This menu command hides all six pop-up list boxes. It leaves the calendars and DispFlag
    ''' unchanged.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox1101.Visible = False
        ListBox2201.Visible = False
        ListBox2211.Visible = False
        ListBox2241.Visible = False
        ListBox2261.Visible = False
        ListBox2271.Visible = False

    End Sub
    ''' <summary>
    ''' Appends each reading string the input component reports to the kana box instead of replacing
    ''' it, so repeated results add up in TextBox2002.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        Me.TextBox2002.Text = Me.TextBox2002.Text & e.ReadString
    End Sub

    '郵便番号処理
    Private Sub MixedControl_Leave2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mask2003.Leave, Mask2015.Leave, Mask2027.Leave, Mask2040.Leave, Mask2053.Leave, Mask2066.Leave, Mask2075.Leave
        ' Any error in the lookup jumps to the empty handler and the sub exits quietly. An unknown
        ' postal code makes Rows.Find return Nothing, the first dr.Item call fails, and no field
        ' is changed.
        On Error GoTo ErrorHandler
        Dim AddMessage As String
        Dim MaskValue As String

        Dim dr As DataRow
        Dim TabIndex As Integer

        ' The TabIndex of the mask box that lost focus picks which prefecture combo and address
        ' box get filled. Each mask box pairs with the two controls right after it in numbering,
        ' such as 2003 with 2004 and 2005.
        TabIndex = sender.tabindex

        Select Case TabIndex
            Case 2003
                ' The lookup runs only when the address box is still empty, so an address the user
                ' typed is never overwritten. It also needs the masked text to be exactly 8
                ' characters long.
                If TextBox2005.TextLength = 0 And Mask2003.TextLength = 8 Then
                    MaskValue = Mask2003.Value
                    ' Rows.Find searches on the primary key of the postal code table in dsMail,
                    ' using the mask's Value as the key.
                    dr = dsMail.Tables("郵便番号テーブル").Rows.Find(MaskValue)
                    ' Prefecture and street part are checked for null separately, so a row with
                    ' only one of them set fills just that field.
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        AddMessage = CStr(dr.Item("都道府県"))
                        ComboBox2004.Text = AddMessage
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        AddMessage = CStr(dr.Item("住所"))
                        TextBox2005.Text = AddMessage
                    End If
                End If


            ' Same lookup for the representative's postal code, filling ComboBox2016 and
            ' TextBox2017.
            Case 2015
                If TextBox2017.TextLength = 0 And Mask2015.TextLength = 8 Then
                    MaskValue = Mask2015.Value
                    dr = dsMail.Tables("郵便番号テーブル").Rows.Find(MaskValue)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        AddMessage = CStr(dr.Item("都道府県"))
                        ComboBox2016.Text = AddMessage
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        AddMessage = CStr(dr.Item("住所"))
                        TextBox2017.Text = AddMessage
                    End If
                End If

            Case 2027
                If TextBox2029.TextLength = 0 And Mask2027.TextLength = 8 Then
                    MaskValue = Mask2027.Value
                    dr = dsMail.Tables("郵便番号テーブル").Rows.Find(MaskValue)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        AddMessage = CStr(dr.Item("都道府県"))
                        ComboBox2028.Text = AddMessage
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        AddMessage = CStr(dr.Item("住所"))
                        TextBox2029.Text = AddMessage
                    End If
                End If

            Case 2040
                If TextBox2042.TextLength = 0 And Mask2040.TextLength = 8 Then
                    MaskValue = Mask2040.Value
                    dr = dsMail.Tables("郵便番号テーブル").Rows.Find(MaskValue)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        AddMessage = CStr(dr.Item("都道府県"))
                        ComboBox2041.Text = AddMessage
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        AddMessage = CStr(dr.Item("住所"))
                        TextBox2042.Text = AddMessage
                    End If
                End If

            Case 2053
                If TextBox2055.TextLength = 0 And Mask2053.TextLength = 8 Then
                    MaskValue = Mask2053.Value
                    dr = dsMail.Tables("郵便番号テーブル").Rows.Find(MaskValue)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        AddMessage = CStr(dr.Item("都道府県"))
                        ComboBox2054.Text = AddMessage
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        AddMessage = CStr(dr.Item("住所"))
                        TextBox2055.Text = AddMessage
                    End If
                End If


            Case 2066
                If TextBox2068.TextLength = 0 And Mask2066.TextLength = 8 Then
                    MaskValue = Mask2066.Value
                    dr = dsMail.Tables("郵便番号テーブル").Rows.Find(MaskValue)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        AddMessage = CStr(dr.Item("都道府県"))
                        ComboBox2067.Text = AddMessage
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        AddMessage = CStr(dr.Item("住所"))
                        TextBox2068.Text = AddMessage
                    End If
                End If

            Case 2075
                If TextBox2077.TextLength = 0 And Mask2075.TextLength = 8 Then
                    MaskValue = Mask2075.Value
                    dr = dsMail.Tables("郵便番号テーブル").Rows.Find(MaskValue)
                    If Not IsDBNull(dr.Item("都道府県")) Then
                        AddMessage = CStr(dr.Item("都道府県"))
                        ComboBox2076.Text = AddMessage
                    End If
                    If Not IsDBNull(dr.Item("住所")) Then
                        AddMessage = CStr(dr.Item("住所"))
                        TextBox2077.Text = AddMessage
                    End If
                End If
        End Select


        ' Exit Sub keeps the normal path from falling into the error label.
        Exit Sub
' The empty handler discards every lookup error, so a failed lookup shows no message.
ErrorHandler:
    End Sub
    ''' <summary>
    ''' Resets the display flags for all 17 slots, 0 to 16, so DispFlag must have an upper bound of
    ''' at least 16.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim n As Integer

        ' The loop bound is fixed at 16 instead of using the array's own bound, so growing
        ' DispFlag leaves the extra slots untouched here.
        For n = 0 To 16
            DispFlag(n) = 0
        Next

    End Sub

    ''' <summary>
    ''' On the first panel, Enter acts like Tab. It moves through the six text boxes and wraps from
    ''' the last one back to the first.
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1001.KeyPress,
        TextBox1002.KeyPress,
        TextBox1003.KeyPress,
        TextBox1004.KeyPress,
        TextBox1005.KeyPress,
        TextBox1006.KeyPress

        If CStr(e.KeyChar) = vbCr Then
            ' Marking the key as handled stops the Enter character from reaching the text box.
            e.Handled = True
            Dim TabIndex As Integer
            TabIndex = sender.tabindex
            ' TabIndex 1006 is the last field of the panel, so focus jumps straight back to
            ' TextBox1001 instead of leaving the panel.
            If TabIndex = 1006 Then
                TextBox1001.Focus()
            Else
                ' SelectNextControl moves forward among tab-stop controls, including nested ones,
                ' and wraps at the end of the tab order.
                SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If

        End If

    End Sub
    ''' <summary>
    ''' On the second panel, Enter acts like Tab across the listed fields. Edit2001 and the mask
    ''' boxes are not in this list, so Enter in them is not handled here.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2002.KeyPress,
        ComboBox2004.KeyPress,
        TextBox2005.KeyPress,
        TextBox2006.KeyPress,
        ComboBox2007.KeyPress,
        ComboBox2008.KeyPress,
        TextBox2009.KeyPress,
        TextBox2010.KeyPress,
        ComboBox2011.KeyPress,
        ComboBox2012.KeyPress,
        TextBox2013.KeyPress,
        TextBox2014.KeyPress,
        ComboBox2016.KeyPress,
        TextBox2017.KeyPress,
        TextBox2018.KeyPress,
        ComboBox2019.KeyPress,
        ComboBox2020.KeyPress,
        TextBox2021.KeyPress,
        TextBox2022.KeyPress,
        ComboBox2023.KeyPress,
        ComboBox2024.KeyPress,
        TextBox2025.KeyPress,
        TextBox2026.KeyPress,
        ComboBox2028.KeyPress,
        TextBox2029.KeyPress,
        TextBox2030.KeyPress,
        TextBox2031.KeyPress,
        ComboBox2032.KeyPress,
        ComboBox2033.KeyPress,
        TextBox2034.KeyPress,
        TextBox2035.KeyPress,
        ComboBox2036.KeyPress,
        ComboBox2037.KeyPress,
        TextBox2038.KeyPress,
        TextBox2039.KeyPress,
        ComboBox2041.KeyPress,
        TextBox2042.KeyPress,
        TextBox2043.KeyPress,
        TextBox2044.KeyPress,
        ComboBox2045.KeyPress,
        ComboBox2046.KeyPress,
        TextBox2047.KeyPress,
        TextBox2048.KeyPress,
        ComboBox2049.KeyPress,
        ComboBox2050.KeyPress,
        TextBox2051.KeyPress,
        TextBox2052.KeyPress,
        ComboBox2054.KeyPress,
        TextBox2055.KeyPress,
        TextBox2056.KeyPress,
        TextBox2057.KeyPress,
        ComboBox2058.KeyPress,
        ComboBox2059.KeyPress,
        TextBox2060.KeyPress,
        TextBox2061.KeyPress,
        ComboBox2062.KeyPress,
        ComboBox2063.KeyPress,
        TextBox2064.KeyPress,
        TextBox2065.KeyPress,
        ComboBox2067.KeyPress,
        TextBox2068.KeyPress,
        TextBox2069.KeyPress,
        TextBox2070.KeyPress,
        TextBox2071.KeyPress,
        ComboBox2072.KeyPress,
        TextBox2073.KeyPress,
        TextBox2074.KeyPress,
        ComboBox2076.KeyPress,
        TextBox2077.KeyPress,
        TextBox2078.KeyPress,
        ComboBox2079.KeyPress,
        TextBox2080.KeyPress,
        ComboBox2081.KeyPress,
        TextBox2082.KeyPress,
        ComboBox2083.KeyPress,
        TextBox2084.KeyPress,
        TextBox2085.KeyPress,
        ComboBox2086.KeyPress,
        TextBox2092.KeyPress,
        TextBox2099.KeyPress,
        TextBox2100.KeyPress,
        TextBox2101.KeyPress,
        TextBox2102.KeyPress,
        TextBox2103.KeyPress,
        TextBox2104.KeyPress,
        TextBox2105.KeyPress,
        ComboBox2106.KeyPress,
        TextBox2107.KeyPress,
        TextBox2108.KeyPress,
        TextBox2109.KeyPress,
        TextBox2110.KeyPress,
        ComboBox2111.KeyPress,
        TextBox2112.KeyPress,
        TextBox2113.KeyPress,
        TextBox2114.KeyPress,
        TextBox2115.KeyPress,
        TextBox2116.KeyPress

        ' Enter is swallowed and turned into a focus move, just as in MixedControl_KeyPress1.
        If CStr(e.KeyChar) = vbCr Then
            e.Handled = True
            Dim TabIndex As Integer
            TabIndex = sender.tabindex
            ' TabIndex 2116 is the last field, and Enter there returns focus to Edit2001, the
            ' first field of the panel.
            If TabIndex = 2116 Then
                Edit2001.Focus()
            Else
                SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If

        End If

    End Sub

End Class
