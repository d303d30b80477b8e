' Loads and manages the two input panels of AppliForm04. Panel 1 is filled from DataView1 and
' panel 2 from DataView2, DataView2_2 and DataView3, all filtered on HousingID = SelectIndex, and
' ClearPanel blanks either panel. Most handlers identify the sending control by its late-bound
' TabIndex rather than by reference, so their Case values depend on the tab order set in the
' designer. Panel 2's four check boxes share one 4-bit number stored as text in Label2088;
' SetCheckBox1 updates it and SetCheckBoxSub1 redraws the boxes. Leaving a masked field that holds
' eight characters looks it up in dsMail's postal table and fills the matching prefecture and
' address boxes. Enter in the text and combo boxes moves focus forward, and the last field wraps
' to the first.
Option Strict Off
Option Explicit On
Imports GrapeCity
Imports GrapeCity.Win.Input
Imports System.Data.OleDb
Imports C1.Win.C1FlexGrid

Partial Public Class AppliForm04
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Dispatches on the sender's TabIndex, not on the control reference, so each Case value must
    ''' equal the TabIndex the designer gives that control; renumbering the tab order silently
    ''' changes which branch runs. Clicking a list box hides the matching pop-up list. Clicking a
    ''' check box updates the shared bit mask. A sender at 10000 or 20000 closes the pop-ups of
    ''' panel 1 or panel 2.
    ''' </summary>
    Private Sub MixedControls_Click(sender As Object, e As System.EventArgs) Handles _
        CheckBox2088.Click, CheckBox2089.Click, CheckBox2090.Click, CheckBox2091.Click, Panel10.Click, _
        ListBox1101.Click, ListBox2201.Click, ListBox2211.Click, ListBox2241.Click, _
        ListBox2261.Click, ListBox2271.Click
        Dim n As Integer
        n = sender.tabindex
        Select Case n
            Case 1101
                ListBox1101.Visible = False
            Case 2201
                ListBox2201.Visible = False
            ' Several tab indexes share one list box: any sender from 2202 through 2206 hides
            ' ListBox2211, and the pairs 2209/2210 and 2214/2216 below work the same way.
            Case 2202, 2203, 2204, 2205, 2206
                ListBox2211.Visible = False
            Case 2207
                ListBox2241.Visible = False
            Case 2209, 2210
                ListBox2261.Visible = False
            Case 2214, 2216
                ListBox2271.Visible = False

            Case 2088, 2089, 2090, 2091
                ' Maps TabIndex 2088..2091 to 1..4, the argument SetCheckBox1 expects. For
                ' example, 2088 gives 1 (CheckBox2088) and 2091 gives 4 (CheckBox2091).
                n = sender.TabIndex - 2087
                SetCheckBox1(n)

            ' Panel 1 has one list box and one calendar to close, while the 20000 branch closes
            ' panel 2's five list boxes and its calendar. Both branches end by zeroing every
            ' DispFlag entry through ClearDispFlag.
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1001.Visible = False
                ClearDispFlag()
            Case 20000
                ListBox2201.Visible = False
                ListBox2211.Visible = False
                ListBox2241.Visible = False
                ListBox2261.Visible = False
                ListBox2271.Visible = False

                MonthCalendar2001.Visible = False
                ClearDispFlag()
        End Select

    End Sub

    ''' <summary>
    ''' An edit in any listed box closes the calendar of the panel PanelNum names and resets
    ''' DispFlag. Panel 1 also hides ListBox1101, whereas panel 2 leaves its list boxes open. Any
    ''' other PanelNum does nothing. Setting Text from code, as Reference02 and ClearPanel do,
    ''' raises this event as well.
    ''' </summary>
    Private Sub MixedControls_TextChanged(sender As Object, e As System.EventArgs) Handles _
        TextBox1002.TextChanged, TextBox1003.TextChanged, TextBox1004.TextChanged, TextBox1005.TextChanged, TextBox1006.TextChanged _
        , TextBox2094.TextChanged, TextBox2095.TextChanged, TextBox2096.TextChanged, TextBox2097.TextChanged, TextBox2098.TextChanged, TextBox2099.TextChanged _
        , TextBox2101.TextChanged, TextBox2102.TextChanged, TextBox2103.TextChanged _
        , TextBox2106.TextChanged, TextBox2107.TextChanged, TextBox2108.TextChanged
        Select Case PanelNum
            Case 1
                MonthCalendar1001.Visible = False
                ListBox1101.Visible = False
                ClearDispFlag()
            Case 2
                MonthCalendar2001.Visible = False
                ClearDispFlag()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Blanks every input of panel n; values other than 1 and 2 do nothing. For panel 2 it also
    ''' empties Label2088 and unticks the four check boxes through SetCheckBoxSub1(0). SetCheckBox1
    ''' reads an empty Label2088 as mask 0, so the label and the boxes stay consistent.
    ''' </summary>
    Private Sub ClearPanel(ByVal n As Integer)
        Select Case (n)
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
                ComboBox2081.Text = ""
                TextBox2082.Text = ""
                ComboBox2083.Text = ""
                TextBox2084.Text = ""
                ComboBox2085.Text = ""
                Number2086.Text = ""
                TextBox2087.Text = ""
                Label2088.Text = ""
                SetCheckBoxSub1(0)

                TextBox2092.Text = ""
                TextBox2093.Text = ""
                TextBox2094.Text = ""
                TextBox2095.Text = ""
                TextBox2096.Text = ""
                TextBox2097.Text = ""
                TextBox2098.Text = ""
                TextBox2099.Text = ""
                ComboBox2100.Text = ""
                TextBox2101.Text = ""
                TextBox2102.Text = ""
                TextBox2103.Text = ""
                TextBox2104.Text = ""
                ComboBox2105.Text = ""
                TextBox2106.Text = ""
                TextBox2107.Text = ""
                TextBox2108.Text = ""
                TextBox2109.Text = ""
                TextBox2110.Text = ""

        End Select
    End Sub

    ''' <summary>
    ''' Loads panel 1 from the first DataView1 row whose HousingID equals SelectIndex; SelectIndex
    ''' 12 gives the filter "HousingID = 12". The filter stays on DataView1 after the call. When no
    ''' row matches, TextBox1001, 1005 and 1006 keep their previous text, so a blank result needs
    ''' ClearPanel(1) first. TextBox1002 to 1004 are not written here.
    ''' </summary>
    Private Sub Reference01()
        Dim rowfilter As String
        rowfilter = "HousingID = " & CStr(SelectIndex)
        DataView1.RowFilter = rowfilter
        Dim rc As Integer
        rc = DataView1.Count
        If rc > 0 Then
            TextBox1001.Text = ReadDataView1(0, "Director")
            TextBox1005.Text = ReadDataView1(0, "Applicant")
            TextBox1006.Text = ReadDataView1(0, "Applicant2")
        End If
    End Sub


    ''' <summary>
    ''' Returns column itm of row rn as a String, turning DBNull into an empty string so the value
    ''' can go straight into a Text property. Other values pass through the implicit conversion that
    ''' Option Strict Off allows. rn must be below DataView1.Count under the current RowFilter,
    ''' which is why callers pass 0 only after checking Count &gt; 0.
    ''' </summary>
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView1(rn)(itm)) = True Then
            ReadDataView1 = ""
        Else
            ReadDataView1 = DataView1(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Loads panel 2 from three views that all use the same HousingID filter. Each view's Count is
    ''' checked separately, so a view with no matching row leaves only its own boxes untouched while
    ''' the other views still fill theirs. Only row 0 of each view is read, so further rows with the
    ''' same HousingID are ignored.
    ''' </summary>
    Private Sub Reference02()
        Dim rowfilter As String
        rowfilter = "HousingID = " & CStr(SelectIndex)


        DataView2.RowFilter = rowfilter
        Dim rc As Integer
        rc = DataView2.Count
        If rc > 0 Then
            ' DataView2 columns come in repeating groups (qualification, two registrations and
            ' numbers, name, office, mail, address, phone and, for designers, books). There is one
            ' group for Repre and one each for Designer1 to Designer4, placed in consecutively
            ' numbered controls.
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

        ' RowFilter belongs to each DataView, so the same expression must be assigned again before
        ' DataView2_2 can be counted or read.
        DataView2_2.RowFilter = rowfilter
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

        ' Year, month and day come from separate columns into separate boxes. Many of these boxes
        ' are wired to MixedControls_TextChanged, so loading them also closes the panel 2 calendar
        ' and resets DispFlag when PanelNum is 2.
        DataView3.RowFilter = rowfilter
        rc = DataView3.Count
        If rc > 0 Then
            ComboBox2079.Text = ReadDataView3(0, "Address0101")
            TextBox2080.Text = ReadDataView3(0, "Address0102")
            ComboBox2081.Text = ReadDataView3(0, "Address0201")
            TextBox2082.Text = ReadDataView3(0, "Address0202")

            TextBox2094.Text = ReadDataView3(0, "StartDateYear")
            TextBox2095.Text = ReadDataView3(0, "StartDateMonth")
            TextBox2096.Text = ReadDataView3(0, "StartDateDay")
            TextBox2097.Text = ReadDataView3(0, "CompletDateYear")
            TextBox2098.Text = ReadDataView3(0, "CompletDateMonth")
            TextBox2099.Text = ReadDataView3(0, "CompletDateDay")

            ComboBox2100.Text = ReadDataView3(0, "SpecDate01Num")
            TextBox2101.Text = ReadDataView3(0, "SpecDate01Year")
            TextBox2102.Text = ReadDataView3(0, "SpecDate01Month")
            TextBox2103.Text = ReadDataView3(0, "SpecDate01Day")
            TextBox2104.Text = ReadDataView3(0, "SpecDate01Name")
            ComboBox2105.Text = ReadDataView3(0, "SpecDate02Num")
            TextBox2106.Text = ReadDataView3(0, "SpecDate02Year")
            TextBox2107.Text = ReadDataView3(0, "SpecDate02Month")
            TextBox2108.Text = ReadDataView3(0, "SpecDate02Day")
            TextBox2109.Text = ReadDataView3(0, "SpecDate02Name")
        End If


    End Sub


    ''' <summary>
    ''' Same DBNull-to-empty conversion as ReadDataView1, applied to DataView2 under its current
    ''' filter; rn must be below its Count.
    ''' </summary>
    Private Function ReadDataView2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView2(rn)(itm)) = True Then
            ReadDataView2 = ""
        Else
            ReadDataView2 = DataView2(rn)(itm)
        End If

    End Function
    ''' <summary>
    ''' Same conversion for DataView2_2, whose filter Reference02 sets just before reading it.
    ''' </summary>
    Private Function ReadDataView2_2(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView2_2(rn)(itm)) = True Then
            ReadDataView2_2 = ""
        Else
            ReadDataView2_2 = DataView2_2(rn)(itm)
        End If

    End Function
    ''' <summary>
    ''' Same conversion for DataView3; every caller passes row 0 after confirming Count &gt; 0.
    ''' </summary>
    Private Function ReadDataView3(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView3(rn)(itm)) = True Then
            ReadDataView3 = ""
        Else
            ReadDataView3 = DataView3(rn)(itm)
        End If

    End Function

    ''' <summary>
    ''' Toggles one check box in a 4-bit mask kept as decimal text in Label2088. Bit 3 is
    ''' CheckBox2088 (n = 1), bit 2 CheckBox2089 (n = 2), bit 1 CheckBox2090 (n = 3) and bit 0
    ''' CheckBox2091 (n = 4). Bit 3 excludes the others: setting it clears bits 0 to 2, and setting
    ''' any other bit clears bit 3. Example: label "3" with n = 1 gives 8; then n = 2 gives 4; then
    ''' n = 4 gives 5.
    ''' </summary>
    Private Sub SetCheckBox1(ByVal n As Integer)
        Dim temp(3) As Integer
        Dim wk As Integer

        Dim wk2 As Integer
        Dim i As Integer

        ' An empty label, as ClearPanel leaves it, counts as 0; any other text is converted
        ' implicitly to Integer.
        If Label2088.Text = "" Then
            wk2 = 0
        Else
            wk2 = Label2088.Text
        End If


        ' Splits the mask into bits, with temp(i) holding bit i, so 5 becomes temp = {1, 0, 1, 0}.
        ' Only bits 0 to 3 are read, so any higher bits in the label are dropped when the mask is
        ' rebuilt below.
        For i = 0 To 0 + 3
            wk = wk2 >> i
            temp(i) = wk And &H1
        Next

        Select Case n
            Case 1
                If temp(3) = 1 Then
                    temp(3) = 0
                Else
                    temp(3) = 1
                    For i = 0 To 0 + 2
                        temp(i) = 0
                    Next
                End If
            Case 2
                If temp(2) = 1 Then
                    temp(2) = 0
                Else
                    temp(2) = 1
                    temp(3) = 0
                End If
            Case 3
                If temp(1) = 1 Then
                    temp(1) = 0
                Else
                    temp(1) = 1
                    temp(3) = 0
                End If
            Case 4
                If temp(0) = 1 Then
                    temp(0) = 0
                Else
                    temp(0) = 1
                    temp(3) = 0
                End If
        End Select

        ' Reassembles the bits into a value from 0 to 15, writes it back as text and redraws the
        ' boxes. The next click starts again from this stored value.
        wk2 = temp(3) * 8 + temp(2) * 4 + temp(1) * 2 + temp(0)
        Label2088.Text = wk2

        SetCheckBoxSub1(wk2)

    End Sub


    ''' <summary>
    ''' Redraws the four check boxes from mask n in the same bit order as SetCheckBox1. All boxes
    ''' are unticked first, then each box whose bit is 1 is ticked, so the result depends only on n
    ''' and not on what the click itself toggled. n = 0 unticks all four; n = 9 ticks CheckBox2088
    ''' and CheckBox2091.
    ''' </summary>
    Private Sub SetCheckBoxSub1(ByVal n As Integer)
        Dim i As Integer
        Dim temp(3) As Integer
        Dim wk As Integer

        CheckBox2088.Checked = False
        CheckBox2089.Checked = False
        CheckBox2090.Checked = False
        CheckBox2091.Checked = False

        For i = 0 To 0 + 3
            wk = n >> i
            temp(i) = wk And &H1
        Next

        If temp(3) = 1 Then
            CheckBox2088.Checked = True
        End If

        If temp(2) = 1 Then
            CheckBox2089.Checked = True
        End If


        If temp(1) = 1 Then
            CheckBox2090.Checked = True
        End If
        If temp(0) = 1 Then
            CheckBox2091.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Hides all six pop-up list boxes of both panels; unlike the 10000 and 20000 clicks it leaves
    ''' the calendars and DispFlag as they are.
    ''' </summary>
    Private Sub MenuItem1_Click(sender As Object, e As System.EventArgs) Handles MenuItem1.Click
        ListBox1101.Visible = False
        ListBox2201.Visible = False
        ListBox2211.Visible = False
        ListBox2241.Visible = False
        ListBox2261.Visible = False
        ListBox2271.Visible = False
    End Sub

    ''' <summary>
    ''' Appends each string the Furigana component raises to TextBox2002, the box Reference02 fills
    ''' from OwnerKana. Successive results therefore build up the reading instead of replacing it,
    ''' and nothing here clears the box first.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        TextBox2002.Text += e.ReadString
    End Sub

    ''' <summary>
    ''' 郵便物番号フォーカス離脱処理
    ''' </summary>
    Private Sub MixedControl_Leave2(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mask2003.Leave _
        , Mask2015.Leave, Mask2027.Leave, Mask2040.Leave, Mask2053.Leave _
        , Mask2066.Leave, Mask2075.Leave
        ' On Error sends any failure during the lookup to ErrorHandle, which simply ends the sub,
        ' so a failed lookup leaves every field as it was.
        On Error GoTo ErrorHandle
        Dim n As Integer
        Dim s As String
        Dim keynum As String
        Dim dr As System.Data.DataRow

        ' The sender's TabIndex picks which masked field lost focus, and so which prefecture combo
        ' and address box get filled. Every Case repeats the same steps for a different address
        ' group.
        n = sender.TabIndex
        Select Case n

            Case 2003
                ' The lookup runs only while the address box is still empty, so text already typed
                ' there is kept. It also needs exactly eight characters in the mask, so partial
                ' input is skipped. The control's Value, not its Text, is the key.
                If TextBox2005.TextLength = 0 And Mask2003.TextLength = 8 Then
                    keynum = Mask2003.Value

                    ' Rows.Find searches the table's primary key and returns Nothing for a code
                    ' that is not present. The dr.Item access that follows then fails, and control
                    ' moves to ErrorHandle.
                    dr = dsMail.郵便番号テーブル.Rows.Find(keynum)
                    ' The prefecture (都道府県) and address (住所) columns are tested for DBNull
                    ' independently, so a row holding only one of them still fills that one field.
                    If IsDBNull(dr.Item("都道府県")) <> True Then
                        s = dr.Item("都道府県")
                        ComboBox2004.Text = s
                    End If
                    If IsDBNull(dr.Item("住所")) <> True Then
                        s = dr.Item("住所")
                        TextBox2005.Text = s
                    End If
                End If

            Case 2015

                If TextBox2017.TextLength = 0 And Mask2015.TextLength = 8 Then
                    keynum = Mask2015.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(keynum)

                    If IsDBNull(dr.Item("都道府県")) <> True Then
                        s = dr.Item("都道府県")
                        ComboBox2016.Text = s
                    End If
                    If IsDBNull(dr.Item("住所")) <> True Then
                        s = dr.Item("住所")
                        TextBox2017.Text = s
                    End If

                End If
            Case 2027

                If TextBox2029.TextLength = 0 And Mask2027.TextLength = 8 Then
                    keynum = Mask2027.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(keynum)

                    If IsDBNull(dr.Item("都道府県")) <> True Then
                        s = dr.Item("都道府県")
                        ComboBox2028.Text = s
                    End If
                    If IsDBNull(dr.Item("住所")) <> True Then
                        s = dr.Item("住所")
                        TextBox2029.Text = s
                    End If

                End If
            Case 2040
                If TextBox2042.TextLength = 0 And Mask2040.TextLength = 8 Then
                    keynum = Mask2040.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(keynum)

                    If IsDBNull(dr.Item("都道府県")) <> True Then
                        s = dr.Item("都道府県")
                        ComboBox2041.Text = s
                    End If
                    If IsDBNull(dr.Item("住所")) <> True Then
                        s = dr.Item("住所")
                        TextBox2042.Text = s
                    End If

                End If
            Case 2053
                If TextBox2055.TextLength = 0 And Mask2053.TextLength = 8 Then
                    keynum = Mask2053.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(keynum)

                    If IsDBNull(dr.Item("都道府県")) <> True Then
                        s = dr.Item("都道府県")
                        ComboBox2054.Text = s
                    End If
                    If IsDBNull(dr.Item("住所")) <> True Then
                        s = dr.Item("住所")
                        TextBox2055.Text = s
                    End If

                End If
            Case 2066
                If TextBox2068.TextLength = 0 And Mask2066.TextLength = 8 Then
                    keynum = Mask2066.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(keynum)

                    If IsDBNull(dr.Item("都道府県")) <> True Then
                        s = dr.Item("都道府県")
                        ComboBox2067.Text = s
                    End If
                    If IsDBNull(dr.Item("住所")) <> True Then
                        s = dr.Item("住所")
                        TextBox2068.Text = s
                    End If
                End If

            Case 2075

                If TextBox2077.TextLength = 0 And Mask2075.TextLength = 8 Then
                    keynum = Mask2075.Value
                    dr = dsMail.郵便番号テーブル.Rows.Find(keynum)

                    If IsDBNull(dr.Item("都道府県")) <> True Then
                        s = dr.Item("都道府県")
                        ComboBox2076.Text = s
                    End If
                    If IsDBNull(dr.Item("住所")) <> True Then
                        s = dr.Item("住所")
                        TextBox2077.Text = s
                    End If
                End If
        End Select

        ' Skips the handler label on the normal path. ErrorHandle contains no statements, so
        ' errors are discarded without any message.
        Exit Sub
ErrorHandle:

    End Sub

    ''' <summary>
    ''' Zeroes DispFlag entries 0 through 16, seventeen in all. The array needs at least that many
    ''' elements, or the loop raises an index-out-of-range error.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim i As Integer

        For i = 0 To 0 + 16
            DispFlag(i) = 0
        Next
    End Sub

    ''' <summary>
    ''' Turns Enter in panel 1's text boxes into a move to the next field. Setting Handled keeps the
    ''' key from reaching the box. The box at TabIndex 1006 sends focus straight back to
    ''' TextBox1001, so repeated Enter cycles within the panel.
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1001.KeyPress, _
        TextBox1002.KeyPress, TextBox1003.KeyPress, TextBox1004.KeyPress, TextBox1005.KeyPress, TextBox1006.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True

            Select Case sender.tabindex
                Case 1006
                    TextBox1001.Focus()
                Case Else
                    ' Moves forward from ActiveControl among tab-stop controls, descending into
                    ' containers and wrapping at the end of the form's tab order.
                    SelectNextControl(ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same Enter handling for panel 2's text and combo boxes; the box at TabIndex 2110 sends focus
    ''' back to Edit2001 at the top. Edit2001, the Mask fields and Number2086 are not routed to this
    ''' handler.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
       TextBox2002.KeyPress, ComboBox2004.KeyPress, TextBox2005.KeyPress, TextBox2006.KeyPress, _
       ComboBox2007.KeyPress, ComboBox2008.KeyPress, TextBox2009.KeyPress, TextBox2010.KeyPress, _
       ComboBox2011.KeyPress, ComboBox2012.KeyPress, TextBox2013.KeyPress, TextBox2014.KeyPress, _
       ComboBox2016.KeyPress, TextBox2017.KeyPress, TextBox2018.KeyPress, _
       ComboBox2019.KeyPress, ComboBox2020.KeyPress, TextBox2021.KeyPress, TextBox2022.KeyPress, _
       ComboBox2023.KeyPress, ComboBox2024.KeyPress, TextBox2025.KeyPress, TextBox2026.KeyPress, _
       ComboBox2028.KeyPress, TextBox2029.KeyPress, TextBox2030.KeyPress, TextBox2031.KeyPress, _
       ComboBox2032.KeyPress, ComboBox2033.KeyPress, TextBox2034.KeyPress, TextBox2035.KeyPress, _
       ComboBox2036.KeyPress, ComboBox2037.KeyPress, TextBox2038.KeyPress, TextBox2039.KeyPress, _
       ComboBox2041.KeyPress, TextBox2042.KeyPress, TextBox2043.KeyPress, _
       TextBox2044.KeyPress, ComboBox2045.KeyPress, ComboBox2046.KeyPress, TextBox2047.KeyPress, TextBox2048.KeyPress, _
       ComboBox2049.KeyPress, ComboBox2050.KeyPress, TextBox2051.KeyPress, TextBox2052.KeyPress, _
       ComboBox2054.KeyPress, TextBox2055.KeyPress, TextBox2056.KeyPress, _
       TextBox2057.KeyPress, ComboBox2058.KeyPress, ComboBox2059.KeyPress, TextBox2060.KeyPress, TextBox2061.KeyPress, _
       ComboBox2062.KeyPress, ComboBox2063.KeyPress, TextBox2064.KeyPress, TextBox2065.KeyPress, _
       ComboBox2067.KeyPress, TextBox2068.KeyPress, TextBox2069.KeyPress, TextBox2070.KeyPress, _
       TextBox2071.KeyPress, ComboBox2072.KeyPress, TextBox2073.KeyPress, _
       TextBox2074.KeyPress, ComboBox2076.KeyPress, TextBox2077.KeyPress, TextBox2078.KeyPress, _
       ComboBox2079.KeyPress, TextBox2080.KeyPress, ComboBox2081.KeyPress, TextBox2082.KeyPress, _
       ComboBox2083.KeyPress, TextBox2084.KeyPress, ComboBox2085.KeyPress, TextBox2087.KeyPress, _
       TextBox2092.KeyPress, _
       TextBox2093.KeyPress, TextBox2094.KeyPress, TextBox2095.KeyPress, TextBox2096.KeyPress, TextBox2097.KeyPress, _
       TextBox2098.KeyPress, TextBox2099.KeyPress, _
       ComboBox2100.KeyPress, TextBox2101.KeyPress, TextBox2102.KeyPress, TextBox2103.KeyPress, TextBox2104.KeyPress, _
       ComboBox2105.KeyPress, _
       TextBox2106.KeyPress, TextBox2107.KeyPress, TextBox2108.KeyPress, TextBox2109.KeyPress, TextBox2110.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Select Case sender.tabindex
                Case 2110
                    Edit2001.Focus()
                Case Else
                    SelectNextControl(ActiveControl, True, True, True, True)
            End Select

        End If
    End Sub


End Class
