' Copies the form's area inputs into shared arrays and recomputes the totals and percentages shown
' beside them. Each Leave handler calls a Layer3Set method that stores its control's Value, or 0
' when the box is empty, into SiteArea, SiteAreaCapacityArr, SiteAreaRatioArr, ConstArea or
' TotalArea. Most of these setters then call Disp methods that add up a row, store the total in
' the row's last slot and write it to a Number control. The ratio methods divide by the shared
' SiteAreaTotal1, return 0 when it is zero, and round in two stages: first to one extra decimal,
' then by the mode named in NumericRound, using NumberDigits, ROUNDKEISUM and ROUNDKEISUP. For the
' floor-area limit the order matters: row totals are refreshed first, then DispTotalAreaTotal
' reads them, then DispTotalAreaCapacity reads the TotalAreaTotal it produced.
Partial Public Class AppliForm06
    Inherits System.Windows.Forms.Form

#Region "敷地面積の算定　数値チェック処理"
    '--------------------------------------------------------------------------------
    'メソッド名　：Layer3SetSiteArea0202
    '機能　　　　：（２）及び準（２） Module1.SiteArea(1, 1) にコントロールの値をセットする
    '
    '　　　　　　　（２）及び準（２）実行へは、現場適用面積の数値が入る
    '--------------------------------------------------------------------------------
    Private Sub Layer3SetSiteArea0202()
        ' TextLength is tested before Value is read, so a cleared box stores 0 and drops out of
        ' the total instead of keeping whatever Value last held.
        If Number3023.TextLength = 0 Then
            SiteArea(1, 1) = 0
        Else
            SiteArea(1, 1) = Number3023.Value
        End If
        ' The row total is recomputed on every call, so Number3039 changes as soon as this one
        ' entry changes.
        DispSiteAreaTotal02()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3024_Leave
    '機能　　　　：（２）及び準（２） Module1.SiteArea(1, 2) にコントロールの値をセットする
    '
    '　　　　　　　（２）及び準（２）実行へは、現場適用面積の数値が入る
    '--------------------------------------------------------------------------------
    Private Sub Number3024_Leave(sender As Object, e As EventArgs) Handles Number3024.Leave
        Layer3SetSiteArea0203()
    End Sub
    Private Sub Layer3SetSiteArea0203()
        ' Same pattern as the setter above, for the third slot of row 1.
        If Number3024.TextLength = 0 Then
            SiteArea(1, 2) = 0
        Else
            SiteArea(1, 2) = Number3024.Value
        End If
        ' The sum covers the whole row, so changing any one slot needs a full recomputation rather
        ' than an increment.
        DispSiteAreaTotal02()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3025_Leave
    '機能　　　　：（２）及び準（２） Module1.SiteArea(1, 3) にコントロールの値をセットする
    '
    '　　　　　　　（２）及び準（２）実行へは、現場適用面積の数値が入る
    '--------------------------------------------------------------------------------
    Private Sub Number3025_Leave(sender As Object, e As EventArgs) Handles Number3025.Leave
        Layer3SetSiteArea0204()
    End Sub
    Private Sub Layer3SetSiteArea0204()
        ' Fourth slot of row 1. An empty box again stores 0 so that a cleared field adds nothing.
        If Number3025.TextLength = 0 Then
            SiteArea(1, 3) = 0
        Else
            SiteArea(1, 3) = Number3025.Value
        End If
        DispSiteAreaTotal02()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispSiteAreaTotal02
    '機能　　　　：（２）（２）及び準（２） の合計を表示する
    '--------------------------------------------------------------------------------
    Private Sub DispSiteAreaTotal02()
        ' SiteAreaTotal2 is shared state and the loop adds into it, so without this reset each
        ' call would add the previous total on top of the new sum.
        SiteAreaTotal2 = 0
        ' Sums all four slots SiteArea(1, 0) to SiteArea(1, 3). For example, 0, 120.5, 30 and 0
        ' give 150.5 before rounding.
        For i0 As Integer = 0 To 3
            SiteAreaTotal2 = SiteAreaTotal2 + SiteArea(1, i0)
        Next   '枚数分繰り返し(i用)
        ' The 1E-9 pushes an exact midpoint upward before Math.Round, which would otherwise round
        ' it to even. The total keeps NumberDigits(1) + 1 decimals.
        SiteAreaTotal2 = System.Math.Round(SiteAreaTotal2 + 0.000000001, Module1.NumberDigits(1) + 1)

        ' The control receives the rounded total. SiteAreaTotal2 keeps that same rounded value for
        ' any other reader.
        Number3039.Value = SiteAreaTotal2
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3030_Leave
    '機能　　　　：（１～４）と号の表示フラグ
    '　　　　　　　Module1.SiteAreaCapacityArr(0) にコントロールの値をセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3030_Leave(sender As Object, e As EventArgs) Handles Number3030.Leave
        Layer3SetSiteAreaCapacity1()
    End Sub
    Private Sub Layer3SetSiteAreaCapacity1()
        ' This setter and the other three for SiteAreaCapacityArr only store the percentage.
        ' Nothing here redisplays Number3040, which changes only when DispSiteAreaCapacity runs.
        If Number3030.TextLength = 0 Then
            SiteAreaCapacityArr(0) = 0
        Else
            SiteAreaCapacityArr(0) = Number3030.Value
        End If
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3031_Leave
    '機能　　　　：（２～３）と号の表示フラグ
    '　　　　　　　Module1.SiteAreaCapacityArr(1) にコントロールの値をセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3031_Leave(sender As Object, e As EventArgs) Handles Number3031.Leave
        Layer3SetSiteAreaCapacity2()
    End Sub
    Private Sub Layer3SetSiteAreaCapacity2()
        ' Second percentage slot. An empty box stores 0, so that category contributes nothing to
        ' the weighted sum.
        If Number3031.TextLength = 0 Then
            SiteAreaCapacityArr(1) = 0
        Else
            SiteAreaCapacityArr(1) = Number3031.Value
        End If
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3032_Leave
    '機能　　　　：（２～４）と号の表示フラグ
    '　　　　　　　Module1.SiteAreaCapacityArr(2) にコントロールの値をセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3032_Leave(sender As Object, e As EventArgs) Handles Number3032.Leave
        Layer3SetSiteAreaCapacity3()
    End Sub
    Private Sub Layer3SetSiteAreaCapacity3()
        ' Third percentage slot, with the same empty-means-zero rule.
        If Number3032.TextLength = 0 Then
            SiteAreaCapacityArr(2) = 0
        Else
            SiteAreaCapacityArr(2) = Number3032.Value
        End If
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3033_Leave
    '機能　　　　：（２・５及び準・３２～３５及び準）と号の表示フラグ
    '　　　　　　　Module1.SiteAreaCapacityArr(3) にコントロールの値をセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3033_Leave(sender As Object, e As EventArgs) Handles Number3033.Leave
        Layer3SetSiteAreaCapacity4()
    End Sub
    Private Sub Layer3SetSiteAreaCapacity4()
        ' Fourth percentage slot. The four slots pair index for index with SiteArea(0, 0..3) in
        ' DispSiteAreaCapacity.
        If Number3033.TextLength = 0 Then
            SiteAreaCapacityArr(3) = 0
        Else
            SiteAreaCapacityArr(3) = Number3033.Value
        End If
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispSiteAreaCapacity
    '機能　　　　：敷地面積占有率（＝敷地面積（１）と号×敷地面積割合（１）と号の合計÷敷地面積の合計）
    '　　　　　　　を表示する
    '
    '　　　　　　　但し、算定する努力義務値により、敷地面積（１）と号の数値が異なる
    '　　　　　　　（２）（２）及び準（２）はそれぞれ算定する努力義務値が異なる
    '　　　　　　　それに伴い努力義務値別で敷地面積（１）と号の数値が異なる
    '　　　　　　　それに伴い敷地面積割合を計算する数値が異なる
    '--------------------------------------------------------------------------------
    Private Sub DispSiteAreaCapacity()
        ' SiteAreaCapacity holds one weighted area per category. Only its sum is used after the
        ' loop.
        Dim SiteAreaCapacity(3) As Double
        Dim SiteAreaCapacityTotal As Double
        Dim SiteAreaCapacityTotal70ALL As Double

        ' The local total is reset here, so a call never carries anything over from an earlier
        ' call.
        SiteAreaCapacityTotal = 0
        For i0 As Integer = 0 To 3
            ' Each percentage becomes a fraction through * 0.01 and weights its area in row 0. For
            ' example, an area of 200 at 50 gives 100.
            SiteAreaCapacity(i0) = SiteArea(0, i0) * SiteAreaCapacityArr(i0) * 0.01
            SiteAreaCapacityTotal = SiteAreaCapacityTotal + SiteAreaCapacity(i0)
        Next   '枚数分繰り返し(i用)

        ' A zero site total would make the division below give Infinity or NaN in floating point,
        ' so the ratio is forced to 0 instead.
        If SiteAreaTotal1 = 0 Then
            SiteAreaCapacityTotal70ALL = 0
        Else
            ' The * 100 makes the ratio a percentage. Continuing the example, 100 / 400 * 100 =
            ' 25. The 1E-9 is added before rounding, so an exact midpoint cannot drop to the lower
            ' digit.
            SiteAreaCapacityTotal70ALL = SiteAreaCapacityTotal / SiteAreaTotal1 * 100 + 0.000000001
        End If
        ' The ratio is first rounded to one more decimal than the display setting NumberDigits(2).
        ' This clears binary noise before the chosen mode runs. For example, 29.99999999 becomes
        ' 30.00 first, so a later truncation to one decimal gives 30.0 and not 29.9.
        SiteAreaCapacityTotal70ALL = System.Math.Round(SiteAreaCapacityTotal70ALL, Module1.NumberDigits(2) + 1)

        ' NumericRound(0) picks the mode for this value, and NumberDigits(2) sets its decimals.
        ' Those two indexes must stay paired, as they are in DispTotalAreaCapacity. If the string
        ' matches no Case, the value keeps the extra-decimal result from the line above.
        Select Case NumericRound(0)
            Case "切り上げ"
                ' Ceiling mode: the value is offset by ROUNDKEISUM(0), scaled by ROUNDKEISUP(0),
                ' cut to a whole number with Int, then scaled back. Any value the offset lifts
                ' past the next step boundary therefore ends one step higher.
                SiteAreaCapacityTotal70ALL = Int((SiteAreaCapacityTotal70ALL + ROUNDKEISUM(0)) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "切り捨て"
                ' Truncation mode: the value is scaled by ROUNDKEISUP(0), floored with Int and
                ' scaled back, so digits beyond that scale are dropped.
                SiteAreaCapacityTotal70ALL = Int(SiteAreaCapacityTotal70ALL * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "四捨五入"
                ' Math.Round is told to round a midpoint away from zero, so an exact half goes up.
                SiteAreaCapacityTotal70ALL = System.Math.Round(SiteAreaCapacityTotal70ALL, NumberDigits(2), MidpointRounding.AwayFromZero)
        End Select

        ' The value shown is whatever the rounding stage left, including the zero from the guard
        ' when SiteAreaTotal1 is 0.
        Number3040.Value = SiteAreaCapacityTotal70ALL
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3034_Leave
    '機能　　　　：（１～４）と号の表示フラグ
    '　　　　　　　Module1.SiteAreaRatioArr(0) にコントロールの値をセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3034_Leave(sender As Object, e As EventArgs) Handles Number3034.Leave
        Layer3SetSiteAreaRatio1()
    End Sub
    Private Sub Layer3SetSiteAreaRatio1()
        ' This setter and the next three for SiteAreaRatioArr only store the percentage.
        ' Number3041 is refreshed only by DispSiteAreaRatio.
        If Number3034.TextLength = 0 Then
            SiteAreaRatioArr(0) = 0
        Else
            SiteAreaRatioArr(0) = Number3034.Value
        End If
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3035_Leave
    '機能　　　　：（２～３）と号の表示フラグ
    '　　　　　　　Module1.SiteAreaRatioArr(1) にコントロールの値をセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3035_Leave(sender As Object, e As EventArgs) Handles Number3035.Leave
        Layer3SetSiteAreaRatio2()
    End Sub
    Private Sub Layer3SetSiteAreaRatio2()
        ' Second ratio slot. An empty box stores 0.
        If Number3035.TextLength = 0 Then
            SiteAreaRatioArr(1) = 0
        Else
            SiteAreaRatioArr(1) = Number3035.Value
        End If
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3036_Leave
    '機能　　　　：（２～４）と号の表示フラグ
    '　　　　　　　Module1.SiteAreaRatioArr(2) にコントロールの値をセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3036_Leave(sender As Object, e As EventArgs) Handles Number3036.Leave
        Layer3SetSiteAreaRatio3()
    End Sub
    Private Sub Layer3SetSiteAreaRatio3()
        ' Third ratio slot. An empty box stores 0.
        If Number3036.TextLength = 0 Then
            SiteAreaRatioArr(2) = 0
        Else
            SiteAreaRatioArr(2) = Number3036.Value
        End If
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3037_Leave
    '機能　　　　：（２・５及び準・３２～３５及び準）と号の表示フラグ
    '　　　　　　　Module1.SiteAreaRatioArr(3) にコントロールの値をセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3037_Leave(sender As Object, e As EventArgs) Handles Number3037.Leave
        Layer3SetSiteAreaRatio4()
    End Sub
    Private Sub Layer3SetSiteAreaRatio4()
        ' Fourth ratio slot. It pairs with SiteArea(0, 3) in DispSiteAreaRatio.
        If Number3037.TextLength = 0 Then
            SiteAreaRatioArr(3) = 0
        Else
            SiteAreaRatioArr(3) = Number3037.Value
        End If
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispSiteAreaRatio
    '機能　　　　：敷地面積割合（＝敷地面積（１）と号×敷地面積割合（１）と号の合計÷敷地面積の合計）
    '　　　　　　　を表示する
    '
    '　　　　　　　但し、算定する努力義務値により、敷地面積（１）と号の数値が異なる
    '　　　　　　　（２）（２）及び準（２）はそれぞれ算定する努力義務値が異なる
    '　　　　　　　それに伴い努力義務値別で敷地面積（１）と号の数値が異なる
    '　　　　　　　それに伴い敷地面積割合を計算する数値が異なる
    '--------------------------------------------------------------------------------
    Private Sub DispSiteAreaRatio()
        Dim clsSiteAreaRatio(3) As Double
        Dim SiteAreaRatioTotal As Double
        Dim SiteAreaRatioTotal70ALL As Double

        ' Same weighted-sum method as DispSiteAreaCapacity, but it reads SiteAreaRatioArr and uses
        ' the second set of rounding settings.
        SiteAreaRatioTotal = 0
        For i0 As Integer = 0 To 3
            ' For example, SiteArea(0, 1) = 300 with SiteAreaRatioArr(1) = 40 adds 120 to the
            ' total.
            clsSiteAreaRatio(i0) = SiteArea(0, i0) * SiteAreaRatioArr(i0) * 0.01
            SiteAreaRatioTotal = SiteAreaRatioTotal + clsSiteAreaRatio(i0)
        Next   '枚数分繰り返し(i用)

        ' A zero site total gives a ratio of 0 rather than dividing by zero.
        If SiteAreaTotal1 = 0 Then
            SiteAreaRatioTotal70ALL = 0
        Else
            ' Continuing the example, if 120 is the only weighted term and SiteAreaTotal1 is 400,
            ' this gives 30 plus the 1E-9 nudge.
            SiteAreaRatioTotal70ALL = SiteAreaRatioTotal / SiteAreaTotal1 * 100 + 0.000000001
        End If
        ' This value uses NumberDigits(3) together with NumericRound(1), ROUNDKEISUM(1) and
        ' ROUNDKEISUP(1). DispConstAreaRatio uses the same set, so both ratios are shown with the
        ' same rounding.
        SiteAreaRatioTotal70ALL = System.Math.Round(SiteAreaRatioTotal70ALL, Module1.NumberDigits(3) + 1)

        ' If the string matches none of the three cases, the value keeps NumberDigits(3) + 1
        ' decimals.
        Select Case NumericRound(1)
            Case "切り上げ"
                ' Ceiling with the second set of factors: offset by ROUNDKEISUM(1), scale by
                ' ROUNDKEISUP(1), floor with Int, then scale back.
                SiteAreaRatioTotal70ALL = Int((SiteAreaRatioTotal70ALL + ROUNDKEISUM(1)) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "切り捨て"
                SiteAreaRatioTotal70ALL = Int(SiteAreaRatioTotal70ALL * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "四捨五入"
                ' The midpoint goes away from zero, so an exact half in the last kept digit goes
                ' up.
                SiteAreaRatioTotal70ALL = System.Math.Round(SiteAreaRatioTotal70ALL, NumberDigits(3), MidpointRounding.AwayFromZero)
        End Select

        ' The final percentage goes to Number3041.
        Number3041.Value = SiteAreaRatioTotal70ALL
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3052_Leave
    '機能　　　　：敷地に関連する建築面積（１）に入力されたコントロールの値をセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3052_Leave(sender As Object, e As EventArgs) Handles Number3052.Leave
        Layer3SetConstAreaArea1()
    End Sub
    Private Sub Layer3SetConstAreaArea1()
        ' An empty box stores 0 in ConstArea(0) so that it drops out of the building-area sum.
        If Number3052.TextLength = 0 Then
            ConstArea(0) = 0
        Else
            ConstArea(0) = Number3052.Value
        End If
        ' The total must be rebuilt before the ratio, because DispConstAreaRatio reads
        ' ConstArea(2), which this call writes.
        DispConstAreaTotal()
        DispConstAreaRatio()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3053_Leave
    '機能　　　　：敷地に関連する建築面積（２）に入力されたコントロールの値をセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3053_Leave(sender As Object, e As EventArgs) Handles Number3053.Leave
        Layer3SetConstAreaArea2()
    End Sub
    Private Sub Layer3SetConstAreaArea2()
        ' Second building-area input. An empty box stores 0.
        If Number3053.TextLength = 0 Then
            ConstArea(1) = 0
        Else
            ConstArea(1) = Number3053.Value
        End If
        ' The same total-then-ratio order is needed here as in the first setter.
        DispConstAreaTotal()
        DispConstAreaRatio()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispConstAreaTotal
    '機能　　　　：敷地に関連する建築面積の合計（＝建築面積（１）＋建築面積（２））を表示する
    '--------------------------------------------------------------------------------
    Private Sub DispConstAreaTotal()
        ' ConstArea(2) holds the total of slots 0 and 1. It is cleared first and the loop stops at
        ' 1, so the old total is never added into itself.
        ConstArea(2) = 0
        For i0 As Integer = 0 To 1
            ConstArea(2) = ConstArea(2) + ConstArea(i0)
        Next   '枚数分繰り返し(i用)
        ' For example, 80 and 40 give ConstArea(2) = 120, which is shown here.
        Number3054.Value = ConstArea(2)
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispConstAreaRatio
    '機能　　　　：敷地内の建築面積の割合（＝敷地に関連する建築面積の合計÷敷地面積の合計)
    '--------------------------------------------------------------------------------
    Private Sub DispConstAreaRatio()
        ' A zero site total yields a ratio of 0 rather than a division by zero.
        If SiteAreaTotal1 = 0 Then
            ConstAreaRatio = 0
        Else
            ' For example, ConstArea(2) = 120 and SiteAreaTotal1 = 400 give 30 plus 1E-9, before
            ' the two rounding stages.
            ConstAreaRatio = ConstArea(2) / SiteAreaTotal1 * 100 + 0.000000001
        End If
        ConstAreaRatio = System.Math.Round(ConstAreaRatio, Module1.NumberDigits(3) + 1)

        ' Uses the same settings index 1 as DispSiteAreaRatio, so both percentages follow one
        ' rounding mode.
        Select Case NumericRound(1)
            Case "切り上げ"
                ConstAreaRatio = Int((ConstAreaRatio + ROUNDKEISUM(1)) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "切り捨て"
                ConstAreaRatio = Int(ConstAreaRatio * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "四捨五入"
                ConstAreaRatio = System.Math.Round(ConstAreaRatio, NumberDigits(3), MidpointRounding.AwayFromZero)
        End Select

        ' The rounded building-area percentage goes to Number3055.
        Number3055.Value = ConstAreaRatio
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3056_Leave
    '機能　　　　：建築可能な延べ面積の上限（２）と号の入力テキストボックスの値を
    '　　　　　　　Module1.TotalArea(0, 0) にセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3056_Leave(sender As Object, e As EventArgs) Handles Number3056.Leave
        Layer3SetTotalAreaAll1()
    End Sub
    Private Sub Layer3SetTotalAreaAll1()
        ' An empty box stores 0 in TotalArea(0, 0).
        If Number3056.TextLength = 0 Then
            TotalArea(0, 0) = 0
        Else
            TotalArea(0, 0) = Number3056.Value
        End If
        ' Order matters: the row total is refreshed first, DispTotalAreaTotal then reads every
        ' row's column 2, and DispTotalAreaCapacity then reads the TotalAreaTotal just computed.
        DispTotalAreaTotal01()
        DispTotalAreaTotal()
        DispTotalAreaCapacity()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3057_Leave
    '機能　　　　：建築可能な延べ面積の上限（３）と号の入力テキストボックスの値を
    '　　　　　　　Module1.TotalArea(0, 1) にセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3057_Leave(sender As Object, e As EventArgs) Handles Number3057.Leave
        Layer3SetTotalAreaAll2()
    End Sub
    Private Sub Layer3SetTotalAreaAll2()
        ' Second input of row 0. An empty box stores 0.
        If Number3057.TextLength = 0 Then
            TotalArea(0, 1) = 0
        Else
            TotalArea(0, 1) = Number3057.Value
        End If
        ' The same three-step refresh runs for every TotalArea input, so all displays stay in step
        ' after any edit.
        DispTotalAreaTotal01()
        DispTotalAreaTotal()
        DispTotalAreaCapacity()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispTotalAreaTotal01
    '機能　　　　：建築可能な延べ面積の上限表示域（１）の合計（＝延べ面積の上限（２）と号＋（３）と号）を表示する
    '--------------------------------------------------------------------------------
    Private Sub DispTotalAreaTotal01()
        ' Column 2 of each TotalArea row holds that row's total. It is cleared first and the loop
        ' sums only columns 0 and 1.
        TotalArea(0, 2) = 0
        For i0 As Integer = 0 To 1
            TotalArea(0, 2) = TotalArea(0, 2) + TotalArea(0, i0)
        Next   '枚数分繰り返し(i用)
        ' For example, 500 and 100 in row 0 give TotalArea(0, 2) = 600.
        Number3058.Value = TotalArea(0, 2)
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3059_Leave
    '機能　　　　：建築可能な延べ面積の上限（４～５）と号の入力テキストボックスの値を
    '　　　　　　　Module1.TotalArea(1, 0) にセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3059_Leave(sender As Object, e As EventArgs) Handles Number3059.Leave
        Layer3SetTotalAreaUnder1()
    End Sub
    Private Sub Layer3SetTotalAreaUnder1()
        ' Row 1 input. An empty box stores 0.
        If Number3059.TextLength = 0 Then
            TotalArea(1, 0) = 0
        Else
            TotalArea(1, 0) = Number3059.Value
        End If
        ' Refreshes row 1's total, then the overall limit, then the percentage, in that order.
        DispTotalAreaTotal02()
        DispTotalAreaTotal()
        DispTotalAreaCapacity()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3060_Leave
    '機能　　　　：建築可能な延べ面積の上限（５）と号の入力テキストボックスの値を
    '　　　　　　　Module1.TotalArea(1, 1) にセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3060_Leave(sender As Object, e As EventArgs) Handles Number3060.Leave
        Layer3SetTotalAreaUnder2()
    End Sub
    Private Sub Layer3SetTotalAreaUnder2()
        ' Second input of row 1. An empty box stores 0.
        If Number3060.TextLength = 0 Then
            TotalArea(1, 1) = 0
        Else
            TotalArea(1, 1) = Number3060.Value
        End If
        DispTotalAreaTotal02()
        DispTotalAreaTotal()
        DispTotalAreaCapacity()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispTotalAreaTotal02
    '機能　　　　：建築可能な延べ面積の上限表示域（２）の合計（＝（４～５と号＋（５及準（５）と号）を表示する
    '--------------------------------------------------------------------------------
    Private Sub DispTotalAreaTotal02()
        ' Row 1 total, built the same way as row 0.
        TotalArea(1, 2) = 0
        For i0 As Integer = 0 To 1
            TotalArea(1, 2) = TotalArea(1, 2) + TotalArea(1, i0)
        Next   '枚数分繰り返し(i用)
        Number3061.Value = TotalArea(1, 2)
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3062_Leave
    '機能　　　　：建築可能な延べ面積の上限（６～１０）と号の入力テキストボックスの値を
    '　　　　　　　Module1.TotalArea(2, 0) にセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3062_Leave(sender As Object, e As EventArgs) Handles Number3062.Leave
        Layer3SetTotalAreaCommon1()
    End Sub
    Private Sub Layer3SetTotalAreaCommon1()
        ' Row 2 input. An empty box stores 0.
        If Number3062.TextLength = 0 Then
            TotalArea(2, 0) = 0
        Else
            TotalArea(2, 0) = Number3062.Value
        End If
        ' Refreshes row 2's total, then the overall limit, then the percentage.
        DispTotalAreaTotal03()
        DispTotalAreaTotal()
        DispTotalAreaCapacity()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3063_Leave
    '機能　　　　：建築可能な延べ面積の上限（１０）と号の入力テキストボックスの値を
    '　　　　　　　Module1.TotalArea(2, 1) にセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3063_Leave(sender As Object, e As EventArgs) Handles Number3063.Leave
        Layer3SetTotalAreaCommon2()
    End Sub
    Private Sub Layer3SetTotalAreaCommon2()
        ' Second input of row 2. An empty box stores 0.
        If Number3063.TextLength = 0 Then
            TotalArea(2, 1) = 0
        Else
            TotalArea(2, 1) = Number3063.Value
        End If
        DispTotalAreaTotal03()
        DispTotalAreaTotal()
        DispTotalAreaCapacity()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispTotalAreaTotal03
    '機能　　　　：建築可能な延べ面積の上限表示域（３）の合計（＝（６～１０）及び準（１０）と号）を表示する
    '--------------------------------------------------------------------------------
    Private Sub DispTotalAreaTotal03()
        ' Row 2 total, built the same way as row 0.
        TotalArea(2, 2) = 0
        For i0 As Integer = 0 To 1
            TotalArea(2, 2) = TotalArea(2, 2) + TotalArea(2, i0)
        Next   '枚数分繰り返し(i用)
        Number3064.Value = TotalArea(2, 2)
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：TextBox3065_Leave
    '機能　　　　：建築可能な延べ面積の上限（１１～１３と号）の入力されたテキストボックスの値を
    '　　　　　　　Module1.TotalArea(3, 0) にセットする
    '--------------------------------------------------------------------------------
    Private Sub TextBox3065_Leave(sender As Object, e As EventArgs) Handles Number3065.Leave
        Layer3SetTotalAreaGarage1()
    End Sub
    Private Sub Layer3SetTotalAreaGarage1()
        ' Row 3 input. An empty box stores 0.
        If Number3065.TextLength = 0 Then
            TotalArea(3, 0) = 0
        Else
            TotalArea(3, 0) = Number3065.Value
        End If
        ' Refreshes row 3's total, then the overall limit, then the percentage.
        DispTotalAreaTotal04()
        DispTotalAreaTotal()
        DispTotalAreaCapacity()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：TextBox3066_Leave
    '機能　　　　：建築可能な延べ面積の上限（１４及び準１４～１５及び準１５と号）の入力されたテキストボックスの値を
    '　　　　　　　Module1.TotalArea(3, 1) にセットする
    '--------------------------------------------------------------------------------
    Private Sub TextBox3066_Leave(sender As Object, e As EventArgs) Handles Number3066.Leave
        Layer3SetTotalAreaGarage2()
    End Sub
    Private Sub Layer3SetTotalAreaGarage2()
        ' Second input of row 3. An empty box stores 0.
        If Number3066.TextLength = 0 Then
            TotalArea(3, 1) = 0
        Else
            TotalArea(3, 1) = Number3066.Value
        End If
        DispTotalAreaTotal04()
        DispTotalAreaTotal()
        DispTotalAreaCapacity()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispTotalAreaTotal04
    '機能　　　　：建築可能な延べ面積の上限表示域（３）の合計（＝（１４及び準（１５及び準１５）と号）を表示する
    '--------------------------------------------------------------------------------
    Private Sub DispTotalAreaTotal04()
        ' Row 3 total, shown in Number3067.
        TotalArea(3, 2) = 0
        For i0 As Integer = 0 To 1
            TotalArea(3, 2) = TotalArea(3, 2) + TotalArea(3, i0)
        Next   '枚数分繰り返し(i用)
        Number3067.Value = TotalArea(3, 2)
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3068_Leave
    '機能　　　　：建築可能な延べ面積の上限（１６～１９及び準１９）の入力されたテキストボックスの値を
    '　　　　　　　Module1.TotalArea(4, 0) にセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3068_Leave(sender As Object, e As EventArgs) Handles Number3068.Leave
        Layer3SetTotalAreaResidence1()
    End Sub
    Private Sub Layer3SetTotalAreaResidence1()
        ' Row 4 input. An empty box stores 0.
        If Number3068.TextLength = 0 Then
            TotalArea(4, 0) = 0
        Else
            TotalArea(4, 0) = Number3068.Value
        End If
        ' Refreshes row 4's total, then the overall limit, then the percentage.
        DispTotalAreaTotal05()
        DispTotalAreaTotal()
        DispTotalAreaCapacity()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：Number3069_Leave
    '機能　　　　：建築可能な延べ面積の上限（２０及び準２０～２２と号）の入力されたテキストボックスの値を
    '　　　　　　　Module1.TotalArea(4, 1) にセットする
    '--------------------------------------------------------------------------------
    Private Sub Number3069_Leave(sender As Object, e As EventArgs) Handles Number3069.Leave
        Layer3SetTotalAreaResidence2()
    End Sub
    Private Sub Layer3SetTotalAreaResidence2()
        ' Second input of row 4. An empty box stores 0.
        If Number3069.TextLength = 0 Then
            TotalArea(4, 1) = 0
        Else
            TotalArea(4, 1) = Number3069.Value
        End If
        DispTotalAreaTotal05()
        DispTotalAreaTotal()
        DispTotalAreaCapacity()
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispTotalAreaTotal05
    '機能　　　　：建築可能な延べ面積の上限表示域（３）の合計（＝（２０及び準（２０～２２と号）を表示する
    '--------------------------------------------------------------------------------
    Private Sub DispTotalAreaTotal05()
        ' Row 4 total, shown in Number3070. In DispTotalAreaTotal it only sets the cap on row 1
        ' and is never subtracted.
        TotalArea(4, 2) = 0
        For i0 As Integer = 0 To 1
            TotalArea(4, 2) = TotalArea(4, 2) + TotalArea(4, i0)
        Next   '枚数分繰り返し(i用)
        Number3070.Value = TotalArea(4, 2)
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispTotalAreaTotal
    '機能　　　　：建築可能な延べ面積の上限（７０ＡＬＬ）を表示する
    '　　　　　　　【計算式】
    '　　　　　　　（２）（３）と号
    '　　　　　　　－（４～５）と号（但し（２）（３）と号 × 1/3を超えない）
    '　　　　　　　－（６～１０・１０及び準）と号 （但し（６・７・９・９及び準のいずれか）と号×1/5を超えない）
    '　　　　　　　－（１１～１３）及び準１３と号 （但し（６・７・９・９及び準のいずれか）と号×1/5を超えない）
    '　　　　　　　となる為
    '　　　　　　　Module1.TotalArea(4, 1) Module1.TotalArea(4, 1) が超えないよう制御する
    '
    '　　　　　　　但し、算定する努力義務値により、敷地面積（１）と号の数値が異なる
    '　　　　　　　（２）（２）及び準（２）はそれぞれ算定する努力義務値が異なる
    '　　　　　　　それに伴い努力義務値別で敷地面積（１）と号の数値が異なる
    '　　　　　　　それに伴い敷地面積割合を計算する数値が異なる
    '--------------------------------------------------------------------------------
    Private Sub DispTotalAreaTotal()
        ' This local one-dimensional TotalArea hides the module's two-dimensional array inside
        ' this method, which is why the module array must be written as Module1.TotalArea below.
        Dim TotalArea(4) As Double

        TotalArea(0) = Module1.TotalArea(0, 2)   'ＴｏｔａｌＡｒｅａ(0)：（２）（２）及び準（２）と号
        TotalArea(1) = Module1.TotalArea(1, 2)   'ＴｏｔａｌＡｒｅａ(1)：（４～５）及び準（５）と号
        TotalArea(2) = Module1.TotalArea(2, 2)   'ＴｏｔａｌＡｒｅａ(2)：（６～１０）及び準（１０）と号
        TotalArea(3) = Module1.TotalArea(3, 2)   'ＴｏｔａｌＡｒｅａ(3)：（１１～１３）及び準（１３）と号
        TotalArea(4) = Module1.TotalArea(4, 2)   'ＴｏｔａｌＡｒｅａ(4)：（１６～１９）及び準（１９）と号

        ' Row 1's deduction is capped at one third of row 4's total. For example, with row 4 = 60,
        ' a row 1 value of 50 is cut to 20.
        If TotalArea(1) > TotalArea(4) / 3 Then
            TotalArea(1) = TotalArea(4) / 3
        End If

        ' Row 2's deduction is capped at one fifth of row 0's total. With row 0 = 100, a value of
        ' 30 becomes 20.
        If TotalArea(2) > TotalArea(0) / 5 Then
            TotalArea(2) = TotalArea(0) / 5
        End If

        ' Row 3 uses the same one-fifth cap on row 0. With row 0 = 100, a value of 10 stays 10.
        If TotalArea(3) > TotalArea(0) / 5 Then
            TotalArea(3) = TotalArea(0) / 5
        End If
        ' Continuing the example, 100 - 20 - 20 - 10 = 50. The caps change only the local copies,
        ' so the row totals in Module1 keep the entered sums.
        Module1.TotalAreaTotal = TotalArea(0) - TotalArea(1) - TotalArea(2) - TotalArea(3)
        ' Math.Round rounds an exact midpoint to the even digit, so 2.5 rounds to 2. Adding 1E-9
        ' first moves a true midpoint just above it, so it rounds up. Areas keep NumberDigits(1) +
        ' 1 decimals here.
        Module1.TotalAreaTotal = System.Math.Round(Module1.TotalAreaTotal + 0.000000001, NumberDigits(1) + 1)

        ' A zero or negative result is shown as 0 in Number3071.
        If Module1.TotalAreaTotal > 0 Then
            ' Only the display is clamped at 0. Module1.TotalAreaTotal keeps a negative result,
            ' and DispTotalAreaCapacity divides that stored value.
            Number3071.Value = Module1.TotalAreaTotal
        Else
            Number3071.Value = 0
        End If

        ' Number3073 and Number3074 accept input only while the limit is strictly above 10.
        ' Exactly 10 disables them.
        If Module1.TotalAreaTotal > 10 Then
            Number3073.Enabled = True
            Number3074.Enabled = True
        Else
            Number3073.Enabled = False
            Number3074.Enabled = False
        End If
    End Sub

    '--------------------------------------------------------------------------------
    'メソッド名　：DispTotalAreaCapacity
    '機能　　　　：建築可能な延べ面積の上限　新築等を行う建築物の延べ面積割合(7)（＝建築物の延べ面積÷敷地面積）を表示する
    '
    '　　　　　　　但し、算定する努力義務値により、敷地面積（１）と号の数値が異なる
    '　　　　　　　（２）（２）及び準（２）はそれぞれ算定する努力義務値が異なる
    '　　　　　　　それに伴い努力義務値別で敷地面積（１）と号の数値が異なる
    '　　　　　　　それに伴い敷地面積割合を計算する数値が異なる
    '--------------------------------------------------------------------------------
    Private Sub DispTotalAreaCapacity()
        ' A zero site total gives a percentage of 0 rather than dividing by zero.
        If SiteAreaTotal1 = 0 Then
            TotalAreaCapacity = 0
        Else
            ' For example, TotalAreaTotal = 50 and SiteAreaTotal1 = 400 give 12.5. The 1E-9 is
            ' added here and again inside the rounding call below, so the value carries 2E-9
            ' before rounding.
            TotalAreaCapacity = TotalAreaTotal / SiteAreaTotal1 * 100 + 0.000000001
        End If
        ' This value uses the same rounding set as DispSiteAreaCapacity: NumberDigits(2) and
        ' NumericRound(0).
        TotalAreaCapacity = System.Math.Round(TotalAreaCapacity + 0.000000001, NumberDigits(2) + 1)

        ' If the NumericRound(0) string matches no Case, the value rounded to NumberDigits(2) + 1
        ' decimals is shown.
        Select Case NumericRound(0)
            ' Ceiling: offset by ROUNDKEISUM(0), scale by ROUNDKEISUP(0), floor with Int, then
            ' scale back.
            Case "切り上げ"
                TotalAreaCapacity = Int((TotalAreaCapacity + ROUNDKEISUM(0)) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "切り捨て"
                ' Truncation: the value is scaled by ROUNDKEISUP(0) and floored with Int, so
                ' digits past that scale are dropped.
                TotalAreaCapacity = Int(TotalAreaCapacity * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "四捨五入"
                ' Half-up rounding to NumberDigits(2) decimals. With an exact midpoint such as
                ' 12.5 at zero decimals, the result is 13.
                TotalAreaCapacity = System.Math.Round(TotalAreaCapacity, NumberDigits(2), MidpointRounding.AwayFromZero)
        End Select

        ' Number3072 shows the percentage even when it is negative, because only Number3071 is
        ' clamped at 0.
        Number3072.Value = TotalAreaCapacity
    End Sub
#End Region

End Class
