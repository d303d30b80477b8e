' Drives the popup pickers, date entry and site-area arithmetic for one page of the form. Each
' shared handler serves many controls and branches on sender.TabIndex through late binding, which
' Option Strict Off permits, so every control's TabIndex must equal a Case value used here. A
' button shows a calendar or list under its target field and marks DispFlag. Picking an item or
' date copies data from dsShinsei tables, address arrays, YotoKubun01 or the date parts into
' fields, hides the popup and calls ClearDispFlag. Leaving a numeric box stores its value in
' SiteArea, SiteAreaCapacityArr or SiteAreaRatioArr, and site-area entries also recompute rounded
' totals.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class AppliForm14
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles MonthCalendar2 under the TextBox263 date fields. DispFlag(7) records whether this
    ''' popup is open, so a second click hides it.
    ''' </summary>
    Private Sub Button206_Click(sender As Object, e As EventArgs) Handles Button206.Click
        If DispFlag(7) = 0 Then
            MonthCalendar2.Left = TextBox263.Left
            MonthCalendar2.Top = TextBox263.Top + TextBox263.Height
            ' MonthCalendar2 is shared by two date groups, and MixedControls_DateSelected uses
            ' this TabIndex to pick the target. 7202 sends the picked date to TextBox263 through
            ' TextBox265.
            MonthCalendar2.TabIndex = 7202
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ' ListBox1211 is hidden so the calendar does not overlap an open address list.
            ListBox1211.Visible = False
            ClearDispFlag()
            ' The flag is set after ClearDispFlag runs, so whatever that call resets cannot undo
            ' it.
            DispFlag(7) = 1
        Else
            MonthCalendar2.Visible = False
            ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' Toggles ListBox1301 under ComboBox304, using DispFlag(8) the same way Button206_Click uses
    ''' DispFlag(7).
    ''' </summary>
    Private Sub Button301_Click(sender As Object, e As EventArgs) Handles Button301.Click
        If DispFlag(8) = 0 Then
            ListBox1301.Left = ComboBox304.Left
            ListBox1301.Top = ComboBox304.Top + ComboBox304.Height
            ' 1301 is the Case value that both MixedControls_SelectedIndexChanged1 and
            ' MixedControls_Click1 use to recognise this list.
            ListBox1301.TabIndex = 1301
            ListBox1301.BringToFront()
            ListBox1301.Visible = True
            ClearDispFlag()
            DispFlag(8) = 1
        Else
            ListBox1301.Visible = False
            ClearDispFlag()
        End If
    End Sub

    '共通データを参照

    Private Sub MixedControls_SelectedIndexChanged1(sender As Object, e As EventArgs) Handles ListBox1131.SelectedIndexChanged, ListBox1121.SelectedIndexChanged, ListBox1111.SelectedIndexChanged, ListBox1301.SelectedIndexChanged, ListBox1211.SelectedIndexChanged
        Dim tbx As Integer
        Dim idx As Integer
        ' Resume Next makes a failing statement be skipped and execution continue with the line
        ' after it. For example, a lookup with idx = -1 fails but the list is still hidden and
        ' ClearDispFlag still runs.
        On Error GoTo TERR
        ' A ListBox's TabIndex picks both the source data and the fields to fill. ListBox1211 can
        ' carry 229 or 230, and that value decides which address pair receives its row.
        tbx = sender.tabindex
        Select Case tbx
            Case 1111
                idx = ListBox1111.SelectedIndex

                ' Row idx of ShareTBL5 feeds two text boxes. A DBNull column becomes an empty
                ' string instead of going through CStr.
                If IsDBNull(dsShinsei.ShareTBL5(idx)("Name")) = True Then
                    TextBox110.Text = ""
                Else
                    TextBox110.Text = CStr(dsShinsei.ShareTBL5(idx)("Name"))
                End If

                If IsDBNull(dsShinsei.ShareTBL5(idx)("Name2")) = True Then
                    TextBox111.Text = ""
                Else
                    TextBox111.Text = CStr(dsShinsei.ShareTBL5(idx)("Name2"))
                End If

                ListBox1111.Visible = False
                ClearDispFlag()
            Case 1121
                idx = ListBox1121.SelectedIndex
                ' ReadCommonData1 reads row idx of ShareTBL1, so the list order must match that
                ' table's row order.
                Edit112.Text = ReadCommonData1(idx, "Name")
                TextBox113.Text = ReadCommonData1(idx, "Kana")
                Mask114.Text = ReadCommonData1(idx, "Mail")
                ComboBox115.Text = ReadCommonData1(idx, "Address1")
                TextBox116.Text = ReadCommonData1(idx, "Address2")
                TextBox117.Text = ReadCommonData1(idx, "Tel")
                ListBox1121.Visible = False
                ClearDispFlag()
            Case 1131
                idx = ListBox1131.SelectedIndex
                ' Twelve columns of row idx in ShareTBL2 fill the combo and text boxes below, with
                ' DBNull giving "".
                ComboBox118.Text = ReadCommonData2(idx, "Qualification")
                ComboBox119.Text = ReadCommonData2(idx, "RegistClass1")
                TextBox120.Text = ReadCommonData2(idx, "RegistNum1")
                TextBox121.Text = ReadCommonData2(idx, "Name")
                ComboBox122.Text = ReadCommonData2(idx, "Office")
                ComboBox123.Text = ReadCommonData2(idx, "RegistClass2")
                TextBox124.Text = ReadCommonData2(idx, "RegistNum2")
                TextBox125.Text = ReadCommonData2(idx, "OfficeName")
                Mask126.Text = ReadCommonData2(idx, "Mail")
                ComboBox127.Text = ReadCommonData2(idx, "Address1")
                TextBox128.Text = ReadCommonData2(idx, "Address2")
                TextBox129.Text = ReadCommonData2(idx, "Tel")
                ListBox1131.Visible = False
                ClearDispFlag()
            ' TabIndex 229 copies entry idx of adrs1 and adrs2 into ComboBox201 and TextBox202.
            ' Case 230 fills ComboBox203 and TextBox204 from the same arrays.
            Case 229
                idx = ListBox1211.SelectedIndex
                ComboBox201.Text = adrs1(idx)
                TextBox202.Text = adrs2(idx)
                ListBox1211.Visible = False
                ClearDispFlag()
            Case 230
                idx = ListBox1211.SelectedIndex
                ComboBox203.Text = adrs1(idx)
                TextBox204.Text = adrs2(idx)
                ListBox1211.Visible = False
                ClearDispFlag()
            Case 1301
                ' Only the selected item's display text is copied, so ComboBox304 gets exactly
                ' what the list shows.
                ComboBox304.Text = ListBox1301.Text
                ListBox1301.Visible = False
                ClearDispFlag()
        End Select
        Exit Sub
TERR:
        ' Every error in the handler lands here and resumes at the next statement, so one bad
        ' column read does not stop the remaining fields from filling.
        Resume Next
    End Sub
    ''' <summary>
    ''' Returns column itm of row rn in ShareTBL1 as a string, or "" when the cell is DBNull.
    ''' </summary>
    Private Function ReadCommonData1(ByVal rn As Integer, ByVal itm As String) As String
        Dim strWork As String

        If IsDBNull(dsShinsei.ShareTBL1(rn)(itm)) = True Then
            strWork = ""
        Else
            strWork = CStr(dsShinsei.ShareTBL1(rn)(itm))
        End If
        Return strWork
    End Function

    ''' <summary>
    ''' Same as ReadCommonData1 but reads ShareTBL2.
    ''' </summary>
    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        Dim strWork As String

        If IsDBNull(dsShinsei.ShareTBL2(rn)(itm)) = True Then
            strWork = ""
        Else
            strWork = CStr(dsShinsei.ShareTBL2(rn)(itm))
        End If
        Return strWork
    End Function

    ''' <summary>
    ''' Each of the 26 combos writes YotoKubun01(idx, 1) into the text box numbered one below it.
    ''' For example, choosing item 2 in ComboBox313 sets TextBox312 to YotoKubun01(2, 1).
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged2(sender As Object, e As EventArgs) Handles ComboBox313.SelectedIndexChanged, ComboBox317.SelectedIndexChanged, ComboBox321.SelectedIndexChanged, ComboBox326.SelectedIndexChanged, ComboBox330.SelectedIndexChanged, ComboBox334.SelectedIndexChanged, ComboBox338.SelectedIndexChanged, ComboBox343.SelectedIndexChanged, ComboBox347.SelectedIndexChanged, ComboBox351.SelectedIndexChanged, ComboBox355.SelectedIndexChanged, ComboBox360.SelectedIndexChanged, ComboBox364.SelectedIndexChanged, ComboBox368.SelectedIndexChanged, ComboBox372.SelectedIndexChanged, ComboBox377.SelectedIndexChanged, ComboBox381.SelectedIndexChanged, ComboBox385.SelectedIndexChanged, ComboBox389.SelectedIndexChanged, ComboBox393.SelectedIndexChanged, ComboBox397.SelectedIndexChanged, ComboBox401.SelectedIndexChanged, ComboBox405.SelectedIndexChanged, ComboBox409.SelectedIndexChanged, ComboBox235.SelectedIndexChanged, ComboBox309.SelectedIndexChanged
        Dim tbx As Integer
        Dim idx As Integer

        ' Resume Next at TERR skips a failing lookup, such as SelectedIndex = -1 after a selection
        ' is cleared, and leaves the text box unchanged.
        On Error GoTo TERR
        tbx = sender.tabindex
        Select Case tbx
            Case 235
                idx = ComboBox235.SelectedIndex
                TextBox234.Text = YotoKubun01(idx, 1)
            Case 309
                idx = ComboBox309.SelectedIndex
                TextBox308.Text = YotoKubun01(idx, 1)
            Case 313
                idx = ComboBox313.SelectedIndex
                TextBox312.Text = YotoKubun01(idx, 1)
            Case 317
                idx = ComboBox317.SelectedIndex
                TextBox316.Text = YotoKubun01(idx, 1)
            Case 321
                idx = ComboBox321.SelectedIndex
                TextBox320.Text = YotoKubun01(idx, 1)
            Case 326
                idx = ComboBox326.SelectedIndex
                TextBox325.Text = YotoKubun01(idx, 1)
            Case 330
                idx = ComboBox330.SelectedIndex
                TextBox329.Text = YotoKubun01(idx, 1)
            Case 334
                idx = ComboBox334.SelectedIndex
                TextBox333.Text = YotoKubun01(idx, 1)
            Case 338
                idx = ComboBox338.SelectedIndex
                TextBox337.Text = YotoKubun01(idx, 1)
            Case 343
                idx = ComboBox343.SelectedIndex
                TextBox342.Text = YotoKubun01(idx, 1)
            Case 347
                idx = ComboBox347.SelectedIndex
                TextBox346.Text = YotoKubun01(idx, 1)
            Case 351
                idx = ComboBox351.SelectedIndex
                TextBox350.Text = YotoKubun01(idx, 1)
            Case 355
                idx = ComboBox355.SelectedIndex
                TextBox354.Text = YotoKubun01(idx, 1)
            Case 360
                idx = ComboBox360.SelectedIndex
                TextBox359.Text = YotoKubun01(idx, 1)
            Case 364
                idx = ComboBox364.SelectedIndex
                TextBox363.Text = YotoKubun01(idx, 1)
            Case 368
                idx = ComboBox368.SelectedIndex
                TextBox367.Text = YotoKubun01(idx, 1)
            Case 372
                idx = ComboBox372.SelectedIndex
                TextBox371.Text = YotoKubun01(idx, 1)
            Case 377
                idx = ComboBox377.SelectedIndex
                TextBox376.Text = YotoKubun01(idx, 1)
            Case 381
                idx = ComboBox381.SelectedIndex
                TextBox380.Text = YotoKubun01(idx, 1)
            Case 385
                idx = ComboBox385.SelectedIndex
                TextBox384.Text = YotoKubun01(idx, 1)
            Case 389
                idx = ComboBox389.SelectedIndex
                TextBox388.Text = YotoKubun01(idx, 1)
            Case 393
                idx = ComboBox393.SelectedIndex
                TextBox392.Text = YotoKubun01(idx, 1)
            Case 397
                idx = ComboBox397.SelectedIndex
                TextBox396.Text = YotoKubun01(idx, 1)
            Case 401
                idx = ComboBox401.SelectedIndex
                TextBox400.Text = YotoKubun01(idx, 1)
            Case 405
                idx = ComboBox405.SelectedIndex
                TextBox404.Text = YotoKubun01(idx, 1)
            Case 409
                idx = ComboBox409.SelectedIndex
                TextBox408.Text = YotoKubun01(idx, 1)
        End Select
        Exit Sub
TERR:
        Resume Next
    End Sub


    '******************************************************
    '* 日付設定
    '******************************************************
    Private Sub MixedControls_DateSelected(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected, MonthCalendar2.DateSelected
        Dim Year As Integer
        Dim Month As Integer
        Dim Day As Integer
        Dim ctrlnm As Integer

        ' Only e.Start is used, so for a range selection the first day wins.
        Year = e.Start.Year
        Month = e.Start.Month
        Day = e.Start.Day
        ' The calendar's TabIndex chooses the target. MonthCalendar1 uses 7101, and MonthCalendar2
        ' uses 7201 or 7202 depending on which button last opened it.
        ctrlnm = sender.tabindex
        Select Case ctrlnm
            Case 7101
                ' The year field gets the Gregorian year minus 1988. Picking 2020-05-03 writes
                ' "32", "5" and "3" with no zero padding.
                TextBox107.Text = CStr(Year - 1988)
                TextBox108.Text = CStr(Month)
                TextBox109.Text = CStr(Day)
                MonthCalendar1.Visible = False
                ClearDispFlag()
            Case 7201
                TextBox260.Text = CStr(Year - 1988)
                TextBox261.Text = CStr(Month)
                TextBox262.Text = CStr(Day)
                MonthCalendar2.Visible = False
                ClearDispFlag()
            Case 7202
                TextBox263.Text = CStr(Year - 1988)
                TextBox264.Text = CStr(Month)
                TextBox265.Text = CStr(Day)
                MonthCalendar2.Visible = False
                ClearDispFlag()
        End Select
    End Sub

    Private Sub MixedControls_Click1(sender As Object, e As EventArgs) Handles _
        Panel10.Click, Panel20.Click, Panel30.Click, ListBox1131.Click, ListBox1121.Click, ListBox1111.Click, ListBox1301.Click, _
        CheckBox1227.Click, CheckBox1226.Click, CheckBox1225.Click, CheckBox1221.Click, CheckBox1224.Click, CheckBox1223.Click, CheckBox1222.Click, _
        CheckBox1213.Click, CheckBox1212.Click, CheckBox1211.Click, CheckBox1315.Click, CheckBox1311.Click, CheckBox1314.Click, CheckBox1313.Click, _
        CheckBox1312.Click, CheckBox1318.Click, CheckBox1317.Click, CheckBox1316.Click, ListBox1211.Click, CheckBox1214.Click

        Dim i1 As Integer
        ' Check boxes, lists and the three panels share this handler and are told apart only by
        ' TabIndex.
        i1 = sender.TabIndex
        Select Case i1
            Case 1211, 1212, 1213, 1214
                ' TabIndex 1211 to 1214 maps to 1 to 4. That number is shown in Label205 and
                ' passed to SetCheckBox01; clicking CheckBox1213 gives 3.
                Label205.Text = CStr(i1 - 1210)
                SetCheckBox01(i1 - 1210)
            Case 1221, 1222, 1223, 1224, 1225, 1226, 1227
                ' TabIndex 1221 to 1227 becomes 1 to 7 for SetCheckBox02, and 1311 to 1318 below
                ' becomes 1 to 8 for SetCheckBox03.
                SetCheckBox02(i1 - 1220)
            Case 1311, 1312, 1313, 1314, 1315, 1316, 1317, 1318
                SetCheckBox03(i1 - 1310)
            Case 1111
                ListBox1111.Visible = False
            Case 1112, 1121
                ListBox1121.Visible = False
            Case 1131
                ListBox1131.Visible = False
            Case 229, 230
                ListBox1211.Visible = False
            Case 1301
                ListBox1301.Visible = False
            ' A click on a panel's background closes every popup belonging to that panel. Panel10,
            ' Panel20 and Panel30 are matched as 10000, 20000 and 30000.
            Case 10000
                ListBox1111.Visible = False
                ListBox1121.Visible = False
                ListBox1131.Visible = False
                MonthCalendar1.Visible = False
            Case 20000
                ListBox1211.Visible = False
                MonthCalendar2.Visible = False
            Case 30000
                ListBox1301.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Any change to a date part hides that group's calendar. This includes the change made by
    ''' MixedControls_DateSelected, where the calendar is already being hidden.
    ''' </summary>
    Private Sub MixedControls_TextChanged(sender As Object, e As EventArgs) Handles TextBox109.TextChanged, TextBox108.TextChanged, TextBox107.TextChanged, TextBox265.TextChanged, TextBox264.TextChanged, TextBox263.TextChanged, TextBox262.TextChanged, TextBox261.TextChanged, TextBox260.TextChanged
        Dim i1 As Integer
        i1 = sender.tabindex
        Select Case i1
            ' 107 to 109 belong to MonthCalendar1, and 260 to 265 cover both targets of the shared
            ' MonthCalendar2.
            Case 107, 108, 109
                MonthCalendar1.Visible = False
            Case 260, 261, 262, 263, 264, 265
                MonthCalendar2.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Each Leave handler for Number209 to Number212 stores one row-0 site area and refreshes the
    ''' totals.
    ''' </summary>
    Private Sub Number209_Leave(sender As Object, e As EventArgs) Handles Number209.Leave
        Layer2SetSiteArea0101()
    End Sub

    Private Sub Layer2SetSiteArea0101()
        ' An empty box counts as 0 instead of converting Value, so clearing a field removes its
        ' share from the total.
        If Me.Number209.TextLength = 0 Then
            SiteArea(0, 0) = 0
        Else
            SiteArea(0, 0) = CDbl(Me.Number209.Value)
        End If

        ' The total is recomputed before the two display calls after it, so anything they read
        ' from SiteAreaTotal1 is already up to date.
        DispSiteAreaTotal01()
        DispConstAreaRatio()
        DispTotalAreaCapacity()
    End Sub

    Private Sub Number210_Leave(sender As Object, e As EventArgs) Handles Number210.Leave
        Layer2SetSiteArea0102()
    End Sub

    Private Sub Layer2SetSiteArea0102()
        If Me.Number210.TextLength = 0 Then
            SiteArea(0, 1) = 0
        Else
            SiteArea(0, 1) = CDbl(Me.Number210.Value)
        End If

        DispSiteAreaTotal01()
        DispConstAreaRatio()
        DispTotalAreaCapacity()
    End Sub

    Private Sub Number211_Leave(sender As Object, e As EventArgs) Handles Number211.Leave
        Layer2SetSiteArea0103()
    End Sub

    Private Sub Layer2SetSiteArea0103()
        If Me.Number211.TextLength = 0 Then
            SiteArea(0, 2) = 0
        Else
            SiteArea(0, 2) = CDbl(Me.Number211.Value)
        End If
        DispSiteAreaTotal01()
        DispConstAreaRatio()
        DispTotalAreaCapacity()
    End Sub

    Private Sub Number212_Leave(sender As Object, e As EventArgs) Handles Number212.Leave
        Layer2SetSiteArea0104()
    End Sub

    Private Sub Layer2SetSiteArea0104()
        If Me.Number212.TextLength = 0 Then
            SiteArea(0, 3) = 0
        Else
            SiteArea(0, 3) = CDbl(Me.Number212.Value)
        End If
        DispSiteAreaTotal01()
        DispConstAreaRatio()
        DispTotalAreaCapacity()
    End Sub

    ''' <summary>
    ''' Sums the four row-0 site areas into SiteAreaTotal1 and shows the sum in Number229.
    ''' </summary>
    Private Sub DispSiteAreaTotal01()
        Dim i1 As Integer

        ' The total is rebuilt from all four cells each time, so re-entering one area cannot
        ' double count. With NumberDigits(1) = 2, 100.25 and 50.125 give 150.375.
        SiteAreaTotal1 = 0
        For i1 = 0 To 3
            SiteAreaTotal1 = SiteAreaTotal1 + SiteArea(0, i1)
        Next
        ' The total keeps one digit more than NumberDigits(1). Without the 1e-9, a sum stored just
        ' under a step, or an exact midpoint, could round down.
        SiteAreaTotal1 = Math.Round(SiteAreaTotal1 + 0.000000001, NumberDigits(1) + 1)
        Number229.Value = SiteAreaTotal1
    End Sub

    ''' <summary>
    ''' Number213 to Number216 fill row 1 of SiteArea. They refresh only SiteAreaTotal2, not the
    ''' ratio or capacity displays.
    ''' </summary>
    Private Sub Number213_Leave(sender As Object, e As EventArgs) Handles Number213.Leave
        Layer2SetSiteArea0201()
    End Sub

    Private Sub Layer2SetSiteArea0201()
        ' An empty box stores 0, as in row 0.
        If Me.Number213.TextLength = 0 Then
            SiteArea(1, 0) = 0
        Else
            SiteArea(1, 0) = CDbl(Me.Number213.Value)
        End If

        DispSiteAreaTotal02()
    End Sub

    Private Sub Number214_Leave(sender As Object, e As EventArgs) Handles Number214.Leave
        Layer2SetSiteArea0202()
    End Sub

    Private Sub Layer2SetSiteArea0202()
        If Me.Number214.TextLength = 0 Then
            SiteArea(1, 1) = 0
        Else
            SiteArea(1, 1) = CDbl(Me.Number214.Value)
        End If

        DispSiteAreaTotal02()
    End Sub

    Private Sub Number215_Leave(sender As Object, e As EventArgs) Handles Number215.Leave
        Layer2SetSiteArea0203()
    End Sub

    Private Sub Layer2SetSiteArea0203()
        If Me.Number215.TextLength = 0 Then
            SiteArea(1, 2) = 0
        Else
            SiteArea(1, 2) = CDbl(Me.Number215.Value)
        End If

        DispSiteAreaTotal02()
    End Sub

    Private Sub Number216_Leave(sender As Object, e As EventArgs) Handles Number216.Leave
        Layer2SetSiteArea0204()
    End Sub

    Private Sub Layer2SetSiteArea0204()
        If Me.Number216.TextLength = 0 Then
            SiteArea(1, 3) = 0
        Else
            SiteArea(1, 3) = CDbl(Me.Number216.Value)
        End If
        DispSiteAreaTotal02()
    End Sub

    ''' <summary>
    ''' Same as DispSiteAreaTotal01, but sums row 1 into SiteAreaTotal2 and shows it in Number230.
    ''' </summary>
    Private Sub DispSiteAreaTotal02()
        Dim i1 As Integer

        SiteAreaTotal2 = 0
        For i1 = 0 To 3
            SiteAreaTotal2 = SiteAreaTotal2 + SiteArea(1, i1)
        Next
        ' Same offset and precision as the row-0 total: NumberDigits(1) + 1 decimals.
        SiteAreaTotal2 = Math.Round(SiteAreaTotal2 + 0.000000001, NumberDigits(1) + 1)
        Number230.Value = SiteAreaTotal2
    End Sub

    ''' <summary>
    ''' The capacity and ratio Leave handlers only store values; no display is recomputed when they
    ''' change.
    ''' </summary>
    Private Sub Number221_Leave(sender As Object, e As EventArgs) Handles Number221.Leave
        Layer2SetSiteAreaCapacity1()
    End Sub

    Private Sub Layer2SetSiteAreaCapacity1()
        ' An empty box stores 0, so that area adds nothing to DispSiteAreaCapacity's weighted sum.
        If Me.Number221.TextLength = 0 Then
            SiteAreaCapacityArr(0) = 0
        Else
            SiteAreaCapacityArr(0) = CDbl(Me.Number221.Value)
        End If
    End Sub

    Private Sub Number222_Leave(sender As Object, e As EventArgs) Handles Number222.Leave
        Layer2SetSiteAreaCapacity2()
    End Sub

    Private Sub Layer2SetSiteAreaCapacity2()
        If Me.Number222.TextLength = 0 Then
            SiteAreaCapacityArr(1) = 0
        Else
            SiteAreaCapacityArr(1) = CDbl(Me.Number222.Value)
        End If
    End Sub

    Private Sub Number223_Leave(sender As Object, e As EventArgs) Handles Number223.Leave
        Layer2SetSiteAreaCapacity3()
    End Sub

    Private Sub Layer2SetSiteAreaCapacity3()
        If Me.Number223.TextLength = 0 Then
            SiteAreaCapacityArr(2) = 0
        Else
            SiteAreaCapacityArr(2) = CDbl(Me.Number223.Value)
        End If
    End Sub

    Private Sub Number224_Leave(sender As Object, e As EventArgs) Handles Number224.Leave
        Layer2SetSiteAreaCapacity4()
    End Sub

    Private Sub Layer2SetSiteAreaCapacity4()
        If Me.Number224.TextLength = 0 Then
            SiteAreaCapacityArr(3) = 0
        Else
            SiteAreaCapacityArr(3) = CDbl(Me.Number224.Value)
        End If
    End Sub

    ''' <summary>
    ''' Computes the area-weighted average of the four capacity percentages over the row-0 areas and
    ''' shows it in Number231.
    ''' </summary>
    Private Sub DispSiteAreaCapacity()
        Dim WorkArr(3) As Double
        Dim WorkTotal As Double
        Dim Total As Double
        Dim i1 As Integer

        WorkTotal = 0
        For i1 = 0 To 3
            ' 0.01F is a Single, and widened to Double it is not exactly 0.01. This is where the
            ' small float noise comes from. Areas 100 and 50 with capacities 60 and 80 give about
            ' 60 and 40.
            WorkArr(i1) = SiteArea(0, i1) * SiteAreaCapacityArr(i1) * 0.01F
            WorkTotal = WorkTotal + WorkArr(i1)
        Next

        ' A zero total area shows 0 instead of dividing by zero.
        If SiteAreaTotal1 = 0 Then
            Total = 0
        Else
            ' The numerator sums raw SiteArea values, but the divisor is the rounded
            ' SiteAreaTotal1. Continuing the example, 100 / 150 * 100 gives 66.666…, which the
            ' next line rounds to 66.667.
            Total = WorkTotal / SiteAreaTotal1 * 100 + 0.000000001
        End If
        ' This pre-round to one digit more than the display removes float noise before the
        ' rounding mode runs. With NumberDigits(2) = 2, a raw 59.9999986589 becomes 60.000, so 切り捨て
        ' then gives 60.00 instead of 59.99.
        Total = Math.Round(Total, NumberDigits(2) + 1)

        ' Any other NumericRound value skips all three branches and leaves Total at NumberDigits(2)
        ' + 1 digits.
        Select Case NumericRound(0)
            Case "切り上げ"
                ' Int floors. The upward step therefore comes from adding ROUNDKEISUM(0) before
                ' scaling by ROUNDKEISUP(0) and dividing back.
                Total = Int((Total + ROUNDKEISUM(0)) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)     ' 丸め条件を追加, 1.00001を切り上げた場合,端数処理後の値が1.00009とならない。'
            Case "切り捨て"
                ' Scaling, flooring with Int and dividing back drops every digit past the step
                ' that ROUNDKEISUP(0) sets.
                Total = Int(Total * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "四捨五入"
                ' Math.Round with AwayFromZero sends exact midpoints up, away from zero.
                Total = System.Math.Round(Total, NumberDigits(2), System.MidpointRounding.AwayFromZero)
        End Select

        ' Number231 gets the value produced by whichever rounding branch ran.
        Number231.Value = Total
    End Sub

    ''' <summary>
    ''' Number225 to Number228 each store one entry of SiteAreaRatioArr, indexed 0 to 3 in the same
    ''' order as the site-area boxes.
    ''' </summary>
    Private Sub Number225_Leave(sender As Object, e As EventArgs) Handles Number225.Leave
        Layer2SetSiteAreaRatio1()
    End Sub

    Private Sub Layer2SetSiteAreaRatio1()
        ' An empty box stores 0 instead of converting Value.
        If Me.Number225.TextLength = 0 Then
            SiteAreaRatioArr(0) = 0
        Else
            SiteAreaRatioArr(0) = CDbl(Me.Number225.Value)
        End If
    End Sub

    Private Sub Number226_Leave(sender As Object, e As EventArgs) Handles Number226.Leave
        Layer2SetSiteAreaRatio2()
    End Sub

    Private Sub Layer2SetSiteAreaRatio2()
        If Me.Number226.TextLength = 0 Then
            SiteAreaRatioArr(1) = 0
        Else
            SiteAreaRatioArr(1) = CDbl(Me.Number226.Value)
        End If
    End Sub

    Private Sub Number227_Leave(sender As Object, e As EventArgs) Handles Number227.Leave
        Layer2SetSiteAreaRatio3()
    End Sub

    Private Sub Layer2SetSiteAreaRatio3()
        If Me.Number227.TextLength = 0 Then
            SiteAreaRatioArr(2) = 0
        Else
            SiteAreaRatioArr(2) = CDbl(Me.Number227.Value)
        End If
    End Sub

    Private Sub Number228_Leave(sender As Object, e As EventArgs) Handles Number228.Leave
        Layer2SetSiteAreaRatio4()
    End Sub

    Private Sub Layer2SetSiteAreaRatio4()
        If Me.Number228.TextLength = 0 Then
            SiteAreaRatioArr(3) = 0
        Else
            SiteAreaRatioArr(3) = CDbl(Me.Number228.Value)
        End If
    End Sub
End Class
