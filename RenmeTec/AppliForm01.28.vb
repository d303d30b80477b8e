' Keeps one input page of the form in step with its controls. Two shared handlers route clicks and
' text changes by the sender's TabIndex. A click branch either records a check-box choice as a
' digit in a label and passes it to a SetCheckBox routine, or hides popup list boxes and calendars
' and calls ClearDispFlag. Each numeric box's Leave handler reads an empty box as 0, stores the
' value into SiteArea, SiteAreaCapacityArr, SiteAreaRatioArr, ConstArea or TotalArea, and then
' refreshes the derived sums and ratios. SiteAreaTotal1 is written by DispSiteAreaTotal01 and used
' as the divisor in the ratio routines, so it must be refreshed before any ratio.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Input
Imports System.Math


Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    'フォームのコントロール5401の処理
    Private Sub MixedControls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        ListBox1101.Click, Panel10.Click, Panel30.Click, Panel40.Click, Panel20.Click, _
        ListBox4101.Click, ListBox4103.Click, ListBox4102.Click, _
        CheckBox4031.Click, CheckBox4030.Click, CheckBox4018.Click, CheckBox4017.Click, _
        CheckBox4016.Click, CheckBox4012.Click, CheckBox4015.Click, CheckBox4014.Click, _
        CheckBox4013.Click, ListBox3201.Click, ListBox3205.Click, ListBox3203.Click, _
        ListBox3204.Click, CheckBox3014.Click, CheckBox3087.Click, CheckBox3086.Click, _
        CheckBox3085.Click, CheckBox3084.Click, CheckBox3083.Click, CheckBox3051.Click, _
        CheckBox3050.Click, CheckBox3049.Click, CheckBox3045.Click, CheckBox3048.Click, _
        CheckBox3047.Click, CheckBox3046.Click, CheckBox3013.Click, CheckBox3012.Click, _
        CheckBox3011.Click, CheckBox3010.Click, CheckBox3009.Click, CheckBox3008.Click, _
        CheckBox3007.Click, CheckBox3006.Click, ListBox2201.Click, ListBox2211.Click, _
        ListBox2231.Click, ListBox2241.Click, ListBox4105.Click, CheckBox2004.Click, _
        CheckBox2003.Click, CheckBox2002.Click, CheckBox2001.Click

        ' Every handled control lands here, and its TabIndex alone picks the branch. Changing a
        ' tab index in the designer therefore moves that control to another branch, or to none.
        ' The property is read late-bound from an Object, which compiles because Option Strict is
        ' Off.
        Dim Index As Integer = sender.TabIndex
        ' w and y are used only by the 4030/4031 toggle, and z only by the 2501-2504 check-box
        ' branches.
        Dim w As Integer
        Dim y As Integer
        Dim z As Integer

        Select Case Index

            Case 2501
                ' The check state is kept as the text "1" or "0" in LabelKozo1. The same pattern
                ' repeats for LabelKozo2 to LabelKozo4.
                If CheckBox2001.Checked Then z = 1 Else z = 0
                LabelKozo1.Text = CStr(z)

            Case 2502
                If CheckBox2002.Checked Then z = 1 Else z = 0
                LabelKozo2.Text = CStr(z)

            Case 2503
                If CheckBox2003.Checked Then z = 1 Else z = 0
                LabelKozo3.Text = CStr(z)

            Case 2504
                If CheckBox2004.Checked Then z = 1 Else z = 0
                LabelKozo4.Text = CStr(z)

            ' The offset turns tab indices 3005-3010 into choices 1-6. For example, tab index 3008
            ' stores "4" in Label3005 and passes 4 to SetCheckBox31. The following groups subtract
            ' their own base the same way, so each group numbers its choices from 1.
            Case 3005, 3006, 3007, 3008, 3009, 3010
                Label3005.Text = CStr(Index - 3004)
                Call SetCheckBox31(Index - 3004)

            Case 3011, 3012, 3013, 3014
                Label3011.Text = CStr(Index - 3010)
                Call SetCheckBox32(Index - 3010)

            ' Choices 1-7 go straight to SetCheckBox33. Unlike the neighbouring groups, no label
            ' records the choice here.
            Case 3045, 3046, 3047, 3048, 3049, 3050, 3051
                Call SetCheckBox33(Index - 3044)

            Case 3083, 3084
                Label3083.Text = CStr(Index - 3082)
                Call SetCheckBox34(Index - 3082)

            Case 3085, 3086, 3087
                Label3085.Text = CStr(Index - 3084)
                Call SetCheckBox35(Index - 3084)

            ' Tab indices 4012-4018 become choices 1-7, again without a label recording them.
            Case 4012, 4013, 4014, 4015, 4016, 4017, 4018
                Call SetCheckBox41(Index - 4011)

            ' Label4030 holds the current choice of a two-box group, with 0 meaning none. Clicking
            ' the box that is already chosen clears it: with "1" stored, tab index 4030 gives w =
            ' 1, equal to y, so 0 is stored and passed on. Tab index 4031 gives 2 and replaces the
            ' choice. Empty label text counts as 0, but other non-numeric text would make CInt
            ' throw.
            Case 4030, 4031
                If (Label4030.Text = "") Then
                    y = 0
                Else
                    y = CInt(Label4030.Text)
                End If
                w = Index - 4029
                If (w = y) Then w = 0
                Label4030.Text = CStr(w)
                Call SetCheckBox07(w)

            ' The remaining branches close popups: each hides the list box tied to its tab index
            ' and calls ClearDispFlag. Several tab indices, such as 2211-2219 or 3205-3207, close
            ' the same list box.
            Case 1102
                ListBox1101.Visible = False
                Call ClearDispFlag()

            Case 1103
                ListBox1101.Visible = False
                Call ClearDispFlag()

            Case 2201
                ListBox2201.Visible = False
                Call ClearDispFlag()

            Case 2211, 2212, 2213, 2214, 2215, 2216, 2217, 2218, 2219
                ListBox2211.Visible = False
                Call ClearDispFlag()

            Case 2231, 2232, 2233, 2234
                ListBox2231.Visible = False
                Call ClearDispFlag()

            Case 2241
                ListBox2241.Visible = False
                Call ClearDispFlag()

            Case 3201, 3202
                ListBox3201.Visible = False
                Call ClearDispFlag()

            Case 3203
                ListBox3203.Visible = False
                Call ClearDispFlag()

            Case 3204
                ListBox3204.Visible = False
                Call ClearDispFlag()

            Case 3205, 3206, 3207
                ListBox3205.Visible = False
                Call ClearDispFlag()

            Case 4101
                ListBox4101.Visible = False
                Call ClearDispFlag()

            Case 4102
                ListBox4102.Visible = False
                Call ClearDispFlag()

            Case 4103, 4104
                ListBox4103.Visible = False
                Call ClearDispFlag()

            Case 4105
                ListBox4105.Visible = False
                Call ClearDispFlag()


            ' The round values 10000 to 40000 close all the popup lists of one group at once, plus
            ' its calendar where the group has one, before calling ClearDispFlag.
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1201.Visible = False
                Call ClearDispFlag()

            Case 20000
                ListBox2201.Visible = False
                ListBox2211.Visible = False
                ListBox2231.Visible = False
                ListBox2241.Visible = False
                Call ClearDispFlag()

            Case 30000
                ListBox3201.Visible = False
                ListBox3203.Visible = False
                ListBox3204.Visible = False
                ListBox3205.Visible = False
                MonthCalendar3301.Visible = False
                Call ClearDispFlag()

            Case 40000
                ListBox4101.Visible = False
                ListBox4102.Visible = False
                ListBox4103.Visible = False
                ListBox4105.Visible = False
                Call ClearDispFlag()

        End Select


    End Sub

    'フォームのコントロール5402の処理
    Private Sub MixedControls_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        TextBox1004.TextChanged, TextBox1003.TextChanged, TextBox1002.TextChanged, _
        TextBox1005.TextChanged, TextBox1007.TextChanged, TextBox1008.TextChanged, _
        TextBox1006.TextChanged, TextBox3109.TextChanged, TextBox3108.TextChanged, _
        TextBox3107.TextChanged, TextBox3104.TextChanged, TextBox3103.TextChanged, _
        TextBox3102.TextChanged, TextBox3099.TextChanged, TextBox3098.TextChanged, _
        TextBox3097.TextChanged, TextBox3095.TextChanged, TextBox3094.TextChanged, _
        TextBox3093.TextChanged, TextBox3092.TextChanged, TextBox3091.TextChanged, _
        TextBox3090.TextChanged

        ' Uses the same TabIndex dispatch as the click handler. The lower-case property name still
        ' binds because late-bound member lookup in Visual Basic ignores case.
        Dim Index As Integer = sender.tabindex

        Select Case Index

            'カレンダー非表示
            Case 1002, 1003, 1004
                ' Editing one of these boxes hides the calendar, so a calendar opened for them
                ' disappears once the text changes.
                MonthCalendar1201.Visible = False
                Call ClearDispFlag()

            ' These boxes hide ListBox1101 instead of the calendar.
            Case 1005, 1006, 1007, 1008
                ListBox1101.Visible = False
                Call ClearDispFlag()

                'カレンダー表示にともなう、カレンダーの消去
            Case 3090, 3091, 3092, 3093, 3094, 3095, 3097, 3098, 3099, 3102, 3103, 3104, 3107, 3108, 3109
                ' Only the calendar is hidden in this branch; unlike the other branches,
                ' ClearDispFlag is not called.
                MonthCalendar3301.Visible = False

        End Select


    End Sub

    '3018建築面積(局所)
    Private Sub Number3018_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3018.Leave
        ' Values are committed when focus leaves the box, not on each keystroke, so the derived
        ' figures update only when the user moves on.
        Call Layer3SetSiteArea0101()
    End Sub

    '3018建築面積(局所)設定を変数へ
    Private Sub Layer3SetSiteArea0101()

        Dim w As Double

        ' An empty box reads as 0; otherwise the control's Value is converted to Double. The same
        ' guard appears in every setter below.
        If Number3018.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3018.Value)
        End If

        ' Row 0 of SiteArea holds the four local site areas, with columns 0-3 fed by Number3018 to
        ' Number3021.
        SiteArea(0, 0) = w
        ' The order matters. DispSiteAreaTotal01 rewrites SiteAreaTotal1, which DispConstAreaRatio
        ' then divides by, so the ratio is always based on the fresh total.
        Call DispSiteAreaTotal01()
        Call DispConstAreaRatio()
        Call DispTotalAreaCapacity()

    End Sub


    '3019建築面積(局所)
    Private Sub Number3019_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3019.Leave
        Call Layer3SetSiteArea0102()
    End Sub

    '3019建築面積(局所)設定を変数へ
    Private Sub Layer3SetSiteArea0102()

        Dim w As Double

        If Number3019.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3019.Value)
        End If

        ' Column 1 of row 0, with the same refresh order as the 3018 setter.
        SiteArea(0, 1) = w
        Call DispSiteAreaTotal01()
        Call DispConstAreaRatio()
        Call DispTotalAreaCapacity()

    End Sub


    '3020建築面積(局所)
    Private Sub Number3020_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3020.Leave
        Call Layer3SetSiteArea0103()
    End Sub

    '3020建築面積(局所)設定を変数へ
    Private Sub Layer3SetSiteArea0103()

        Dim w As Double

        If Number3020.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3020.Value)
        End If

        SiteArea(0, 2) = w
        Call DispSiteAreaTotal01()
        Call DispConstAreaRatio()
        Call DispTotalAreaCapacity()

    End Sub


    '3021建築面積(局所)
    Private Sub Number3021_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3021.Leave
        Call Layer3SetSiteArea0104()
    End Sub

    '3021建築面積(局所)設定を変数へ
    Private Sub Layer3SetSiteArea0104()

        Dim w As Double

        If Number3021.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3021.Value)
        End If

        ' Column 3 of row 0, the last column summed by DispSiteAreaTotal01.
        SiteArea(0, 3) = w
        Call DispSiteAreaTotal01()
        Call DispConstAreaRatio()
        Call DispTotalAreaCapacity()

    End Sub


    '敷地面積(局所)合計の表示
    Private Sub DispSiteAreaTotal01()
        Dim i As Integer

        ' The total is rebuilt from zero over all four columns on each call, so earlier values
        ' never accumulate.
        SiteAreaTotal1 = 0
        For i = 0 To 3
            SiteAreaTotal1 = SiteAreaTotal1 + SiteArea(0, i)
        Next
        ' Adding 1e-9 first pushes an exact midpoint up, because Math.Round on Double rounds
        ' halves to even. The total keeps one more decimal than NumberDigits(1). For example, with
        ' NumberDigits(1) = 2, a sum of 100.1234 becomes 100.123.
        SiteAreaTotal1 = Math.Round(SiteAreaTotal1 + 0.000000001, NumberDigits(1) + 1)

        ' The rounded total is kept in the shared SiteAreaTotal1 and also shown in Number3038.
        Number3038.Value = SiteAreaTotal1

    End Sub

    '3022建築面積(二次医療法定有効デッキ)
    Private Sub Number3022_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3022.Leave
        Call Layer3SetSiteArea0201()
    End Sub

    '3022建築面積設定を変数へ
    Private Sub Layer3SetSiteArea0201()

        Dim w As Double

        If Number3022.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3022.Value)
        End If

        ' Row 1 feeds only SiteAreaTotal2 and Number3039; no ratio is refreshed from it here.
        SiteArea(1, 0) = w
        Call DispSiteAreaTotal02()

    End Sub

    '3023建築面積(二次医療法定有効デッキ)
    Private Sub Number3023_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3023.Leave
        Call Layer3SetSiteArea0202()
    End Sub

    '3023建築面積設定を変数へ
    Private Sub Layer3SetSiteArea0202()

        Dim w As Double

        If Number3023.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3023.Value)
        End If

        SiteArea(1, 1) = w
        Call DispSiteAreaTotal02()

    End Sub


    '3024建築面積(二次医療法定有効デッキ)
    Private Sub Number3024_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3024.Leave
        Call Layer3SetSiteArea0203()
    End Sub

    '3024建築面積設定を変数へ
    Private Sub Layer3SetSiteArea0203()

        Dim w As Double

        If Number3024.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3024.Value)
        End If

        SiteArea(1, 2) = w
        Call DispSiteAreaTotal02()

    End Sub


    '3025建築面積(二次医療法定有効デッキ)
    Private Sub Number3025_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3025.Leave
        Call Layer3SetSiteArea0204()
    End Sub

    '3025建築面積設定を変数へ
    Private Sub Layer3SetSiteArea0204()

        Dim w As Double

        If Number3025.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3025.Value)
        End If

        SiteArea(1, 3) = w
        Call DispSiteAreaTotal02()

    End Sub


    '敷地面積(二次医療法定有効デッキ)合計の表示
    Private Sub DispSiteAreaTotal02()
        Dim i As Integer

        SiteAreaTotal2 = 0
        For i = 0 To 3
            SiteAreaTotal2 = SiteAreaTotal2 + SiteArea(1, i)
        Next
        ' Uses the same midpoint nudge and NumberDigits(1) + 1 rounding as the row 0 total.
        SiteAreaTotal2 = Math.Round(SiteAreaTotal2 + 0.000000001, NumberDigits(1) + 1)

        Number3039.Value = SiteAreaTotal2

    End Sub


    Private Sub Number3030_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3030.Leave
        Call Layer3SetSiteAreaCapacity1()
    End Sub

    '3030建築面積(25%緩和)設定を変数へ
    Private Sub Layer3SetSiteAreaCapacity1()

        Dim w As Double

        If Number3030.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3030.Value)
        End If

        ' SiteAreaCapacityArr holds one percentage per SiteArea column for DispSiteAreaCapacity.
        ' Storing a value here triggers no recalculation or display update.
        SiteAreaCapacityArr(0) = w

    End Sub


    '3031建築面積(25%緩和)
    Private Sub Number3031_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3031.Leave
        Call Layer3SetSiteAreaCapacity2()
    End Sub

    '3031建築面積(25%緩和)設定を変数へ
    Private Sub Layer3SetSiteAreaCapacity2()

        Dim w As Double

        If Number3031.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3031.Value)
        End If

        SiteAreaCapacityArr(1) = w

    End Sub


    '3032建築面積(25%緩和)
    Private Sub Number3032_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3032.Leave
        Call Layer3SetSiteAreaCapacity3()
    End Sub

    '3032建築面積(25%緩和)設定を変数へ
    Private Sub Layer3SetSiteAreaCapacity3()

        Dim w As Double

        If Number3032.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3032.Value)
        End If

        SiteAreaCapacityArr(2) = w

    End Sub


    '3033建築面積(25%緩和)二
    Private Sub Number3033_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3033.Leave
        Call Layer3SetSiteAreaCapacity4()
    End Sub

    '3033建築面積(25%緩和)設定を変数へ
    Private Sub Layer3SetSiteAreaCapacity4()

        Dim w As Double

        If Number3033.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3033.Value)
        End If

        ' The fourth percentage, paired with SiteArea(0, 3).
        SiteAreaCapacityArr(3) = w


    End Sub


    '緩和敷地面積25%の表示
    Private Sub DispSiteAreaCapacity()

        Dim i As Integer
        Dim w(3) As Double
        Dim w1 As Double = 0
        Dim w2 As Double
        Dim w3 As String

        ' Each column's area is weighted by its percentage. For example, areas 100 and 50 with 25
        ' and 40 percent give 25 + 20 = 45. Divided by SiteAreaTotal1 = 150 and multiplied by 100,
        ' this yields 30, the area-weighted average percentage.
        For i = 0 To 3
            w(i) = SiteArea(0, i) * SiteAreaCapacityArr(i) * 0.01
            w1 = w1 + w(i)
        Next

        ' A zero total is guarded because Double division by zero would produce NaN or infinity
        ' rather than raising an error.
        If SiteAreaTotal1 = 0 Then
            w2 = 0
        Else
            w2 = (w1 / SiteAreaTotal1) * 100 + 0.000000001
        End If

        'ヌメリックの端数処理から限度値を取得()
        w2 = Math.Round(w2, NumberDigits(2) + 1)
        ' The ratio is first rounded to one digit beyond NumberDigits(2). Then rule 0 is applied. A
        ' rule string other than the three below leaves that one-extra-digit value as it is.
        w3 = NumericRound(0)        '0:25%
        If w3 = "切り上げ" Then
            ' Round-up adds ROUNDKEISUM(0), scales by ROUNDKEISUP(0), floors with Int and scales
            ' back. Truncation does the same without the added term. Int floors toward negative
            ' infinity.
            w2 = Int((w2 + ROUNDKEISUM(0)) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
        ElseIf w3 = "切り捨て" Then
            w2 = Int(w2 * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
        ElseIf w3 = "四捨五入" Then
            ' This rounds halves away from zero, unlike the plain Math.Round calls above, which
            ' round halves to even.
            w2 = Math.Round(w2, NumberDigits(2), MidpointRounding.AwayFromZero)
        End If

        Number3040.Value = w2

    End Sub

    '3034建築面積(40%緩和)
    Private Sub Number3034_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3034.Leave
        Call Layer3SetSiteAreaRatio1()
    End Sub

    '3034建築面積(40%緩和)設定を変数へ
    Private Sub Layer3SetSiteAreaRatio1()

        Dim w As Double

        If Number3034.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3034.Value)
        End If

        ' SiteAreaRatioArr is the percentage set used by DispSiteAreaRatio. It is stored without
        ' refreshing any display.
        SiteAreaRatioArr(0) = w

    End Sub


    '3035建築面積(40%緩和)
    Private Sub Number3035_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3035.Leave
        Call Layer3SetSiteAreaRatio2()
    End Sub

    '3035建築面積(40%緩和)設定を変数へ
    Private Sub Layer3SetSiteAreaRatio2()

        Dim w As Double

        If Number3035.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3035.Value)
        End If

        SiteAreaRatioArr(1) = w

    End Sub


    '3036建築面積(40%緩和)
    Private Sub Number3036_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3036.Leave
        Call Layer3SetSiteAreaRatio3()
    End Sub

    '3036建築面積(40%緩和)設定を変数へ
    Private Sub Layer3SetSiteAreaRatio3()

        Dim w As Double

        If Number3036.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3036.Value)
        End If

        SiteAreaRatioArr(2) = w

    End Sub


    '3037建築面積(40%緩和)二
    Private Sub Number3037_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3037.Leave
        Call Layer3SetSiteAreaRatio4()
    End Sub

    '3037建築面積(40%緩和)設定を変数へ
    Private Sub Layer3SetSiteAreaRatio4()

        Dim w As Double

        If Number3037.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3037.Value)
        End If

        SiteAreaRatioArr(3) = w

    End Sub


    '緩和敷地面積40%の表示
    Private Sub DispSiteAreaRatio()

        Dim i As Integer
        Dim w(3) As Double
        Dim w1 As Double = 0
        Dim w2 As Double
        Dim w3 As String

        ' Same weighting as the 25% display, but the rounding digits come from NumberDigits(3) and
        ' the rule from NumericRound(1).
        For i = 0 To 3
            ' For example, areas 100 and 50 with 40 and 10 percent give 40 + 5 = 45, so w2 becomes
            ' 30 against a total of 150.
            w(i) = SiteArea(0, i) * SiteAreaRatioArr(i) * 0.01
            w1 = w1 + w(i)
        Next

        If SiteAreaTotal1 = 0 Then
            w2 = 0
        Else
            w2 = (w1 / SiteAreaTotal1) * 100 + 0.000000001
        End If

        'ヌメリックの端数処理から限度値を取得()
        w2 = Math.Round(w2, NumberDigits(3) + 1)
        w3 = NumericRound(1)
        If w3 = "切り上げ" Then
            ' Round-up and truncation here use slot 1 of ROUNDKEISUM and ROUNDKEISUP, matching
            ' NumericRound(1).
            w2 = Int((w2 + ROUNDKEISUM(1)) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
        ElseIf w3 = "切り捨て" Then
            w2 = Int(w2 * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
        ElseIf w3 = "四捨五入" Then
            w2 = Math.Round(w2, NumberDigits(3), MidpointRounding.AwayFromZero)
        End If

        Number3041.Value = w2


    End Sub

    '3052建築面積(敷地内)
    Private Sub Number3052_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3052.Leave
        Call Layer3SetConstAreaArea1()
    End Sub

    '3052建築面積(敷地内)設定を変数へ
    Private Sub Layer3SetConstAreaArea1()

        Dim w As Double

        If Number3052.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3052.Value)
        End If

        ' ConstArea(0) and ConstArea(1) are the inputs, and ConstArea(2) holds their sum.
        ' DispConstAreaTotal must run before DispConstAreaRatio, because the ratio divides
        ' ConstArea(2).
        ConstArea(0) = w
        Call DispConstAreaTotal()
        Call DispConstAreaRatio()

    End Sub
    '3053建築面積(敷地内)
    Private Sub Number3053_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3053.Leave
        Call Layer3SetConstAreaArea2()
    End Sub

    '3053建築面積(敷地内)設定を変数へ
    Private Sub Layer3SetConstAreaArea2()

        Dim w As Double

        If Number3053.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3053.Value)
        End If

        ' Follows the same order as the 3052 setter: sum first, then ratio.
        ConstArea(1) = w
        Call DispConstAreaTotal()
        Call DispConstAreaRatio()

    End Sub
    '建築面積(敷地内)の表示
    Private Sub DispConstAreaTotal()
        Dim i As Integer

        '3054建築面積(敷地内)
        ConstArea(2) = 0
        ' Unlike the site totals, this sum is shown without any rounding.
        For i = 0 To 1
            ConstArea(2) = ConstArea(2) + ConstArea(i)
        Next

        Number3054.Value = ConstArea(2)

    End Sub


    '建築面積(敷地内)敷地面積(局所)に対する割合の表示
    Private Sub DispConstAreaRatio()

        ' The ratio is the site-internal building area as a percentage of the local site total;
        ' for example, 60 over 150 gives 40. A zero total yields 0 instead of dividing.
        If SiteAreaTotal1 = 0 Then
            ConstAreaRatio = 0
        Else
            ConstAreaRatio = (ConstArea(2) / SiteAreaTotal1) * 100 + 0.000000001
        End If

        ' This uses the same digits (NumberDigits(3)) and rule slot (NumericRound(1)) as
        ' DispSiteAreaRatio, so both ratios follow one setting.
        ConstAreaRatio = Math.Round(ConstAreaRatio, NumberDigits(3) + 1)

        Dim w3 As String

        w3 = NumericRound(1)
        If w3 = "切り上げ" Then
            ConstAreaRatio = Int((ConstAreaRatio + ROUNDKEISUM(1)) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
        ElseIf w3 = "切り捨て" Then
            ConstAreaRatio = Int(ConstAreaRatio * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
        ElseIf w3 = "四捨五入" Then
            ConstAreaRatio = Math.Round(ConstAreaRatio, NumberDigits(3), MidpointRounding.AwayFromZero)
        End If

        ' The result is kept in the shared ConstAreaRatio as well as shown in Number3055.
        Number3055.Value = ConstAreaRatio

    End Sub

    '3056総面積
    Private Sub Number3056_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3056.Leave
        Call Layer3SetTotalAreaAll1()
    End Sub

    '3056総面積設定を変数へ
    Private Sub Layer3SetTotalAreaAll1()

        Dim w As Double

        If Number3056.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3056.Value)
        End If

        ' TotalArea has rows 0-4, each with two inputs in columns 0 and 1 and their sum in column
        ' 2. Each setter refreshes its own row sum first, then calls DispTotalAreaTotal and
        ' DispTotalAreaCapacity.
        TotalArea(0, 0) = w
        Call DispTotalAreaTotal01()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub


    '3057総面積
    Private Sub Number3057_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3057.Leave
        Call Layer3SetTotalAreaAll2()
    End Sub

    '3057総面積設定を変数へ
    Private Sub Layer3SetTotalAreaAll2()

        Dim w As Double

        If Number3057.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3057.Value)
        End If

        TotalArea(0, 1) = w
        Call DispTotalAreaTotal01()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub


    '総面積合計の表示
    Private Sub DispTotalAreaTotal01()

        Dim i As Integer

        ' Column 2 is reset before summing, so repeated calls give the same result. The sum is
        ' shown unrounded in Number3058.
        TotalArea(0, 2) = 0
        For i = 0 To 1
            TotalArea(0, 2) = TotalArea(0, 2) + TotalArea(0, i)
        Next

        Number3058.Value = TotalArea(0, 2)

    End Sub

    '3059総面積
    Private Sub Number3059_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3059.Leave
        Call Layer3SetTotalAreaUnder1()
    End Sub

    '3059総面積設定を変数へ
    Private Sub Layer3SetTotalAreaUnder1()

        Dim w As Double

        If Number3059.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3059.Value)
        End If

        ' Row 1 of TotalArea, with columns 0 and 1 taken from Number3059 and Number3060.
        TotalArea(1, 0) = w
        Call DispTotalAreaTotal02()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub


    '3060総面積
    Private Sub Number3060_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3060.Leave
        Call Layer3SetTotalAreaUnder2()
    End Sub

    '3060総面積設定を変数へ
    Private Sub Layer3SetTotalAreaUnder2()

        Dim w As Double

        If Number3060.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3060.Value)
        End If

        TotalArea(1, 1) = w
        Call DispTotalAreaTotal02()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub


    '総面積合計の表示
    Private Sub DispTotalAreaTotal02()

        Dim i As Integer

        ' The row 1 sum is recomputed from zero and shown in Number3061.
        TotalArea(1, 2) = 0
        For i = 0 To 1
            TotalArea(1, 2) = TotalArea(1, 2) + TotalArea(1, i)
        Next

        Number3061.Value = TotalArea(1, 2)

    End Sub

    '3062総面積
    Private Sub Number3062_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3062.Leave
        Call Layer3SetTotalAreaCommon1()
    End Sub

    '3062総面積設定を変数へ
    Private Sub Layer3SetTotalAreaCommon1()

        Dim w As Double

        If Number3062.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3062.Value)
        End If

        ' Row 2 of TotalArea, taken from Number3062 and Number3063.
        TotalArea(2, 0) = w
        Call DispTotalAreaTotal03()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub


    '3063総面積
    Private Sub Number3063_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3063.Leave
        Call Layer3SetTotalAreaCommon2()
    End Sub

    '3063総面積設定を変数へ
    Private Sub Layer3SetTotalAreaCommon2()

        Dim w As Double

        If Number3063.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3063.Value)
        End If

        TotalArea(2, 1) = w
        Call DispTotalAreaTotal03()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub


    '総面積合計の表示
    Private Sub DispTotalAreaTotal03()

        Dim i As Integer

        TotalArea(2, 2) = 0
        For i = 0 To 1
            TotalArea(2, 2) = TotalArea(2, 2) + TotalArea(2, i)
        Next

        Number3064.Value = TotalArea(2, 2)

    End Sub

    '3065総面積
    Private Sub TextBox3065_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3065.Leave
        ' Despite its TextBox name, this handler serves Number3065.Leave and fills row 3 of
        ' TotalArea.
        Call Layer3SetTotalAreaGarage1()
    End Sub

    '3065総面積設定を変数へ
    Private Sub Layer3SetTotalAreaGarage1()

        Dim w As Double

        If Number3065.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3065.Value)
        End If

        TotalArea(3, 0) = w
        Call DispTotalAreaTotal04()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    '3066総面積
    Private Sub TextBox3066_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3066.Leave
        Call Layer3SetTotalAreaGarage2()
    End Sub

    '3066総面積設定を変数へ
    Private Sub Layer3SetTotalAreaGarage2()

        Dim w As Double

        If Number3066.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3066.Value)
        End If

        TotalArea(3, 1) = w
        Call DispTotalAreaTotal04()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub


    '総面積合計の表示
    Private Sub DispTotalAreaTotal04()

        Dim i As Integer

        TotalArea(3, 2) = 0
        For i = 0 To 1
            TotalArea(3, 2) = TotalArea(3, 2) + TotalArea(3, i)
        Next

        Number3067.Value = TotalArea(3, 2)

    End Sub

    '3068総面積
    Private Sub Number3068_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3068.Leave
        Call Layer3SetTotalAreaResidence1()
    End Sub

    '3068総面積設定を変数へ
    Private Sub Layer3SetTotalAreaResidence1()

        Dim w As Double

        If Number3068.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3068.Value)
        End If

        ' Row 4 of TotalArea, filled from Number3068 and Number3069.
        TotalArea(4, 0) = w
        Call DispTotalAreaTotal05()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    '3069総面積
    Private Sub Number3069_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number3069.Leave
        Call Layer3SetTotalAreaResidence2()
    End Sub

    '3069総面積設定を変数へ
    Private Sub Layer3SetTotalAreaResidence2()

        Dim w As Double

        If Number3069.TextLength = 0 Then
            w = 0
        Else
            w = CDbl(Number3069.Value)
        End If

        TotalArea(4, 1) = w
        Call DispTotalAreaTotal05()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub


    '総面積合計の表示
    Private Sub DispTotalAreaTotal05()

        Dim i As Integer

        TotalArea(4, 2) = 0
        For i = 0 To 1
            TotalArea(4, 2) = TotalArea(4, 2) + TotalArea(4, i)
        Next

        ' The row 4 sum, displayed unrounded in Number3070.
        Number3070.Value = TotalArea(4, 2)

    End Sub

End Class
