' Recomputes the form's area figures each time a numeric input box loses focus. Each Leave handler
' copies its box into a slot of a shared array (ConstArea, TotalArea or FloorArea25), storing 0
' for an empty box. It then calls the routines that rebuild the figures depending on that slot.
' For the TotalArea rows the chain is row subtotal, then the capped total in TotalAreaTotal, then
' its percentage of SiteAreaTotal1; each step reads what the one before wrote, so the order must
' stay. Percentages get a 1e-9 bias, are pre-rounded to one extra digit, then finished by the mode
' named in NumericRound, while the FloorArea25 handlers only refresh their own row subtotal.
Option Strict Off
Option Explicit On

Partial Public Class AppliForm14
	Inherits System.Windows.Forms.Form

    '*** 面積 サブルーチン関数定義 ***

    '--- 敷地面積 ---
    '敷地面積按分SUBルーチン
    Private Sub DispSiteAreaRatio()

        ' One apportioned area per input row, indexes 0 to 3. The sum goes in tatalarea and the
        ' percentage of the site total in tatalarea3.
        Dim tatalarea1(3) As Double ' 各行
        Dim tatalarea As Double ' 小計
        Dim i As Integer

        tatalarea = 0

        ' 行１～４
        For i = 0 To 3

            ' Each row's area is scaled by its ratio taken as a percent. For example, an area of
            ' 200 with a ratio of 50 gives 200 * 50 * 0.01 = 100.
            tatalarea1(i) = SiteArea(0, i) * SiteAreaRatioArr(i) * 0.01! '(敷地面積 * 按分率)

            ' 合計
            tatalarea = tatalarea + tatalarea1(i)

        Next i

        Dim tatalarea3 As Double ' 面積比

        ' 面積比
        If SiteAreaTotal1 = 0 Then
            ' A zero site total would make the division yield Infinity or NaN rather than an
            ' exception, so the ratio is forced to 0 and the display shows 0.
            tatalarea3 = 0
        Else
            ' Worked case: apportioned areas of 100 and 50 with SiteAreaTotal1 = 300 give 150 /
            ' 300 * 100 = 50, plus the bias. The 1e-9 nudges a quotient that lands a hair below a
            ' decimal boundary in binary, such as 12.3449999999 for 12.345, so the later rounding
            ' treats it by its decimal value.
            tatalarea3 = tatalarea / SiteAreaTotal1 * 100 + 0.000000001
        End If

        ' Pre-rounds to one digit more than the final precision, which strips floating-point noise
        ' before the mode step. Math.Round without a MidpointRounding argument rounds exact
        ' midpoints to even. If NumericRound(1) matches none of the three strings below, this
        ' pre-rounded value is what gets displayed.
        tatalarea3 = System.Math.Round(tatalarea3, NumberDigits(3) + 1)

        ' 数値処理(切り上げ)
        If NumericRound(1) = "切り上げ" Then
            ' Adds the ROUNDKEISUM(1) offset, scales by ROUNDKEISUP(1), and drops the fraction
            ' with Int, then scales back. Int rounds toward negative infinity, so the offset is
            ' what lifts a value with any remainder to the next step of the grid.
            tatalarea3 = Int((tatalarea3 + ROUNDKEISUM(1)) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            ' 数値処理(切り捨て・ゼロ)
        ElseIf NumericRound(1) = "切り捨て" Then
            ' Same scale-and-Int pattern without the offset, so digits beyond the grid are
            ' dropped. For positive ratios this cuts toward zero, and a value already on the grid
            ' is unchanged.
            tatalarea3 = Int((tatalarea3) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            ' 数値処理(四捨五入)
        ElseIf NumericRound(1) = "四捨五入" Then
            ' AwayFromZero rounds an exact midpoint up, away from zero.
            tatalarea3 = System.Math.Round(tatalarea3, NumberDigits(3), System.MidpointRounding.AwayFromZero)
        End If

        ' 敷地面積比表示
        Number232.Value = tatalarea3

    End Sub

    ''' <summary>
    ''' Recalculation happens only when focus leaves the box, not on each keystroke. A value typed
    ''' and never left is not yet in ConstArea.
    ''' </summary>
    Private Sub Number237_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number237.Leave
        Call Layer2SetConstAreaArea1()
    End Sub

    ' 敷地内の状態2-住宅用途-1階-延床面積
    Private Sub Layer2SetConstAreaArea1()

        ' An empty box is stored as 0 rather than read through Value, so clearing the field
        ' removes that floor from the total instead of leaving the old number in the array.
        If CType(Number237, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            ConstArea(0) = 0
        Else
            ConstArea(0) = CDbl(Number237.Value)
        End If

        ' 計算
        Call DispConstAreaTotal()
        ' The subtotal must run first because the ratio reads ConstArea(2), which
        ' DispConstAreaTotal has just rewritten.
        Call DispConstAreaRatio()

    End Sub

    Private Sub Number238_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number238.Leave
        Call Layer2SetConstAreaArea2()
    End Sub

    ' 敷地内の状態2-住宅用途-2階-延床面積
    Private Sub Layer2SetConstAreaArea2()

        If CType(Number238, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            ConstArea(1) = 0
        Else
            ConstArea(1) = CDbl(Number238.Value)
        End If

        ' 計算
        Call DispConstAreaTotal()
        Call DispConstAreaRatio()

    End Sub

    ' 敷地内の状態2-住宅用途-計-延床面積
    Private Sub DispConstAreaTotal()

        Dim i As Integer

        ' Index 2 holds the sum of indexes 0 and 1. It is reset before summing because the loop
        ' accumulates into it; without the reset each Leave would add the floors again on top of
        ' the old total.
        ConstArea(2) = 0

        ' 行１～２
        For i = 0 To 1

            ' 小計
            ConstArea(2) = ConstArea(2) + ConstArea(i)

        Next i

        ' 計算書(延べ床面積)
        Number239.Value = ConstArea(2)

    End Sub

    ' 敷地内の状態2-住宅用途-延床面積の敷地面積比
    Private Sub DispConstAreaRatio()

        ' 面積比
        If SiteAreaTotal1 = 0 Then
            ConstAreaRatio = 0
        Else
            ' Example: a total of 120 on a site of 200 gives 120 / 200 * 100 = 60, plus the 1e-9
            ' bias, before rounding. This shares NumericRound(1), ROUNDKEISUM(1), ROUNDKEISUP(1)
            ' and NumberDigits(3) with DispSiteAreaRatio, so both ratios always follow the same
            ' rounding settings.
            ConstAreaRatio = (ConstArea(2) / SiteAreaTotal1) * 100 + 0.000000001
        End If
        ConstAreaRatio = System.Math.Round(ConstAreaRatio, NumberDigits(3) + 1)

        ' 数値処理(切り上げ)
        If NumericRound(1) = "切り上げ" Then
            ConstAreaRatio = Int((ConstAreaRatio + ROUNDKEISUM(1)) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            ' 数値処理(切り捨て・ゼロ)
        ElseIf NumericRound(1) = "切り捨て" Then
            ConstAreaRatio = Int((ConstAreaRatio) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            ' 数値処理(四捨五入)
        ElseIf NumericRound(1) = "四捨五入" Then
            ConstAreaRatio = System.Math.Round(ConstAreaRatio, NumberDigits(3), System.MidpointRounding.AwayFromZero)
        End If

        ' 敷地面積比表示
        Number240.Value = ConstAreaRatio

    End Sub

    ''' <summary>
    ''' Each of the ten boxes from Number241 to Number254 maps to one TotalArea(row, column) slot.
    ''' Rows 0 to 4 are the use categories, column 0 or 1 is the floor, and column 2 holds the row
    ''' subtotal.
    ''' </summary>
    Private Sub Number241_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number241.Leave
        Call Layer2SetTotalAreaAll1()
    End Sub

    ' 各階合計1-非住宅用途-1階-床面積
    Private Sub Layer2SetTotalAreaAll1()

        ' Empty input is stored as 0, so an emptied field drops out of the row subtotal and the
        ' capped total on the same pass.
        If CType(Number241, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            TotalArea(0, 0) = 0
        Else
            TotalArea(0, 0) = CDbl(Number241.Value)
        End If

        ' 計算
        Call DispTotalAreaTotal01()
        ' Order matters. The row subtotal must be written before DispTotalAreaTotal reads
        ' TotalArea(0, 2), and that must finish before the capacity ratio reads TotalAreaTotal.
        Call DispTotalAreaTotal()
        ' Recomputed on every change even when the site total is 0; in that case the guard inside
        ' yields 0.
        Call DispTotalAreaCapacity()

    End Sub

    Private Sub Number242_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number242.Leave
        Call Layer2SetTotalAreaAll2()
    End Sub

    ' 各階合計1-非住宅用途-2階-床面積
    Private Sub Layer2SetTotalAreaAll2()

        If CType(Number242, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            TotalArea(0, 1) = 0
        Else
            TotalArea(0, 1) = CDbl(Number242.Value)
        End If

        ' 計算
        Call DispTotalAreaTotal01()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    ' 各階合計1-非住宅用途-計-床面積
    Private Sub DispTotalAreaTotal01()
        Dim i As Integer
        Dim j As Integer

        ' The subtotal column is cleared first because the loop adds into it. j is fixed at this
        ' routine's row, so the loop reads as TotalArea(0, 2) += TotalArea(0, i) for floors 0 and
        ' 1.
        TotalArea(0, 2) = 0
        j = 0

        ' 行１～２
        For i = 0 To 1 '複数用

            ' 計
            TotalArea(j, 2) = TotalArea(j, 2) + TotalArea(0, i) '複数用

        Next i
        ' Shown as-is, without rounding. Only the capped total and the ratios pass through Round.
        Number243.Value = TotalArea(0, 2)

    End Sub

    Private Sub Number244_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number244.Leave
        Call Layer2SetTotalAreaUnder1()
    End Sub

    ' 各階合計1-地下用途-1階-床面積
    Private Sub Layer2SetTotalAreaUnder1()

        If CType(Number244, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            TotalArea(1, 0) = 0
        Else
            ' Row 1 feeds the cap that DispTotalAreaTotal sets at one third of row 4. Entering a
            ' large value here may not move the capped total.
            TotalArea(1, 0) = CDbl(Number244.Value)
        End If

        ' 計算
        Call DispTotalAreaTotal02()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    Private Sub Number245_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number245.Leave
        Call Layer2SetTotalAreaUnder2()
    End Sub

    ' 各階合計1-地下用途-2階-床面積
    Private Sub Layer2SetTotalAreaUnder2()

        If CType(Number245, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            TotalArea(1, 1) = 0
        Else
            TotalArea(1, 1) = CDbl(Number245.Value)
        End If

        ' 計算
        Call DispTotalAreaTotal02()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    ' 各階合計1-地下用途-計-床面積
    Private Sub DispTotalAreaTotal02()
        Dim i As Integer
        Dim j As Integer

        ' Cleared before accumulation for the same reason as the other rows; j = 1 ties the sum to
        ' row 1.
        TotalArea(1, 2) = 0
        j = 1

        ' 行１～２
        For i = 0 To 1 '複数用

            ' 計
            TotalArea(j, 2) = TotalArea(j, 2) + TotalArea(1, i) '複数用

        Next i
        Number246.Value = TotalArea(1, 2)

    End Sub

    Private Sub Number247_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number247.Leave
        Call Layer2SetTotalAreaCommon1()
    End Sub

    ' 各階合計1-共用部分-1階-床面積
    Private Sub Layer2SetTotalAreaCommon1()

        If CType(Number247, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            TotalArea(2, 0) = 0
        Else
            ' Row 2 is capped at one fifth of row 0 inside DispTotalAreaTotal.
            TotalArea(2, 0) = CDbl(Number247.Value)
        End If

        ' 計算
        Call DispTotalAreaTotal03()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    Private Sub Number248_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number248.Leave
        Call Layer2SetTotalAreaCommon2()
    End Sub

    ' 各階合計1-共用部分-2階-床面積
    Private Sub Layer2SetTotalAreaCommon2()

        If CType(Number248, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            TotalArea(2, 1) = 0
        Else
            TotalArea(2, 1) = CDbl(Number248.Value)
        End If

        ' 計算
        Call DispTotalAreaTotal03()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    ' 各階合計1-共用部分-計-床面積
    Private Sub DispTotalAreaTotal03()
        Dim i As Integer
        Dim j As Integer

        TotalArea(2, 2) = 0
        j = 2

        ' 行１～２
        For i = 0 To 1 '複数用

            ' 計
            TotalArea(j, 2) = TotalArea(j, 2) + TotalArea(2, i) '複数用

        Next i
        Number249.Value = TotalArea(2, 2)

    End Sub

    Private Sub Number250_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number250.Leave
        Call Layer2SetTotalAreaGarage1()
    End Sub

    ' 各階合計1-駐車場-1階-床面積
    Private Sub Layer2SetTotalAreaGarage1()

        If CType(Number250, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            TotalArea(3, 0) = 0
        Else
            ' Row 3 is capped at one fifth of row 0, like row 2, but each is compared with row 0
            ' on its own.
            TotalArea(3, 0) = CDbl(Number250.Value)
        End If

        ' 計算
        Call DispTotalAreaTotal04()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    Private Sub Number251_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number251.Leave
        Call Layer2SetTotalAreaGarage2()
    End Sub

    ' 各階合計1-駐車場-2階-床面積
    Private Sub Layer2SetTotalAreaGarage2()

        If CType(Number251, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            TotalArea(3, 1) = 0
        Else
            TotalArea(3, 1) = CDbl(Number251.Value)
        End If

        ' 計算
        Call DispTotalAreaTotal04()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    ' 各階合計1-駐車場-計-床面積
    Private Sub DispTotalAreaTotal04()
        Dim i As Integer
        Dim j As Integer

        TotalArea(3, 2) = 0
        j = 3

        ' 行１～２
        For i = 0 To 1 '複数用

            ' 計
            TotalArea(j, 2) = TotalArea(j, 2) + TotalArea(3, i) '複数用

        Next i
        Number252.Value = TotalArea(3, 2)

    End Sub

    Private Sub Number253_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number253.Leave
        Call Layer2SetTotalAreaResidence1()
    End Sub

    ' 各階合計1-住宅用途-1階-床面積
    Private Sub Layer2SetTotalAreaResidence1()

        If CType(Number253, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            TotalArea(4, 0) = 0
        Else
            ' Row 4 is never added into TotalAreaTotal. It only serves as the basis for the
            ' one-third cap on row 1, so changing it can still change the total through that cap.
            TotalArea(4, 0) = CDbl(Number253.Value)
        End If

        ' 計算
        Call DispTotalAreaTotal05()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    Private Sub Number254_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number254.Leave
        Call Layer2SetTotalAreaResidence2()
    End Sub

    ' 各階合計1-住宅用途-2階-床面積
    Private Sub Layer2SetTotalAreaResidence2()

        If CType(Number254, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            TotalArea(4, 1) = 0
        Else
            TotalArea(4, 1) = CDbl(Number254.Value)
        End If

        ' 計算
        Call DispTotalAreaTotal05()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

    End Sub

    ' 各階合計1-住宅用途-計-床面積
    Private Sub DispTotalAreaTotal05()
        Dim i As Integer
        Dim j As Integer

        TotalArea(4, 2) = 0
        j = 4

        ' 行１～２
        For i = 0 To 1 '複数用

            ' 計
            TotalArea(j, 2) = TotalArea(j, 2) + TotalArea(4, i) '複数用

        Next i
        Number255.Value = TotalArea(4, 2)

    End Sub

    ''' <summary>
    ''' Works on a local copy of the five row subtotals so that the caps change only the copy. The
    ''' TotalArea subtotals and their displays keep the amounts as entered.
    ''' </summary>
    Private Sub DispTotalAreaTotal()

        Dim myArea(4) As Double

        myArea(0) = TotalArea(0, 2)
        myArea(1) = TotalArea(1, 2)
        myArea(2) = TotalArea(2, 2)
        myArea(3) = TotalArea(3, 2)
        myArea(4) = TotalArea(4, 2)

        '1.地下用途部分の床面積は、住宅用途部分の床面積（共用部分の床面積を除く）の１／３を超える場合においては，その超えた面積
        '2.共用部分の床面積は、その建築物の容積率算定の基礎となる延べ面積（当該共用部分の床面積を除く）の１／５を超える場合においては、その超えた面積
        '3.専用部分の中に床面積が非住宅用途部分の床面積の１／５を超える住宅の用途に供する部分がある場合においては、その超えた面積
        If myArea(1) > myArea(4) / 3 Then
            ' Example: row 4 = 90 and row 1 = 50. Since 50 > 90 / 3 = 30, row 1 counts as 30. At
            ' or below the limit the entered value is kept.
            myArea(1) = myArea(4) / 3
        End If
        ' Both this cap and the next use one fifth of row 0. With row 0 = 200 the limit is 40 for
        ' each, applied independently, so together they can take up to 80.
        If myArea(2) > myArea(0) / 5 Then
            myArea(2) = myArea(0) / 5
        End If
        If myArea(3) > myArea(0) / 5 Then
            myArea(3) = myArea(0) / 5
        End If

        ' Row 0 minus the capped rows 1 to 3. Example: row 0 = 200, row 1 capped to 30, row 2 =
        ' 30, row 3 = 10 gives 200 - 30 - 30 - 10 = 130. Large deductions can make the result zero
        ' or negative.
        TotalAreaTotal = myArea(0) - myArea(1) - myArea(2) - myArea(3)
        ' Rounded to one digit more than NumberDigits(1), after the same bias the ratios use.
        TotalAreaTotal = System.Math.Round(TotalAreaTotal + 0.000000001, NumberDigits(1) + 1)

        ' At zero or below, the display is cleared. TotalAreaTotal still
        ' holds the new value, and that is what the 10 m² check and DispTotalAreaCapacity read.
        If TotalAreaTotal > 0 Then
            Number256.Value = TotalAreaTotal
        Else
            Number256.Value = Nothing
        End If

        '住宅専用と住宅含むの延べ床面積は住宅含む延べ床面積が10m2を超える場合入力可能
        If TotalAreaTotal > 10 Then
            TextBox258.Enabled = True
            TextBox259.Enabled = True
        Else
            TextBox258.Enabled = False
            TextBox259.Enabled = False
        End If

    End Sub

    ' 建築面積の合計及び当該建築面積の敷地面積に対する割合(第一面)
    Private Sub DispTotalAreaCapacity()

        ' 面積比
        If SiteAreaTotal1 = 0 Then
            TotalAreaCapacity = 0
        Else
            ' Needs TotalAreaTotal from the most recent DispTotalAreaTotal call, which every
            ' caller here makes just before. Example: 130 on a site of 260 gives 50 before the
            ' bias.
            TotalAreaCapacity = (TotalAreaTotal / SiteAreaTotal1) * 100 + 0.000000001
        End If
        ' The capacity ratio uses rounding slot 0 and NumberDigits(2). The site and floor ratios
        ' share slot 1 and NumberDigits(3), so changing slot 1 affects both of them.
        TotalAreaCapacity = System.Math.Round(TotalAreaCapacity + 0.000000001, NumberDigits(2) + 1)
        ' 数値処理(切り上げ)
        If NumericRound(0) = "切り上げ" Then
            ' Same offset, scale and Int pattern as the other ratios, but driven by index 0 of
            ' NumericRound, ROUNDKEISUM and ROUNDKEISUP.
            TotalAreaCapacity = Int((TotalAreaCapacity + ROUNDKEISUM(0)) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            ' 数値処理(切り捨て・ゼロ)
        ElseIf NumericRound(0) = "切り捨て" Then
            TotalAreaCapacity = Int((TotalAreaCapacity) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            ' 数値処理(四捨五入)
        ElseIf NumericRound(0) = "四捨五入" Then
            ' Half-away-from-zero rounding to NumberDigits(2) places. Like the other modes, if the
            ' string matches nothing the value keeps the extra pre-rounded digit.
            TotalAreaCapacity = System.Math.Round(TotalAreaCapacity, NumberDigits(2), System.MidpointRounding.AwayFromZero)
        End If

        ' 面積比表示
        Number257.Value = TotalAreaCapacity

    End Sub

    ''' <summary>
    ''' The FloorArea25 handlers follow the same pattern as the TotalArea ones. Each pair of boxes
    ''' feeds floors 0 and 1 of one row, and the row subtotal goes to its own display box.
    ''' </summary>
    Private Sub Number310_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number310.Leave
        Call Layer3SetFloorArea0101()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第1段-1階
    Private Sub Layer3SetFloorArea0101()

        ' Empty means 0 here too. Only this row's subtotal is rebuilt afterwards; no percentage or
        ' capped total is recalculated from FloorArea25 in these routines.
        If CType(Number310, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(0, 0) = 0
        Else
            FloorArea25(0, 0) = CDbl(Number310.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal01()

    End Sub

    Private Sub Number311_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number311.Leave
        Call Layer3SetFloorArea0102()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第1段-2階
    Private Sub Layer3SetFloorArea0102()

        If CType(Number311, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(0, 1) = 0
        Else
            FloorArea25(0, 1) = CDbl(Number311.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal01()

    End Sub

    Private Sub DispFloorAreaHTotal01()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第1段-小計
        Dim i As Integer
        Dim j As Integer

        ' Column 2 of FloorArea25 is the row subtotal and is cleared before summing so repeated
        ' Leave events do not double count. With floors of 80 and 45 the subtotal becomes 125.
        FloorArea25(0, 2) = 0
        j = 0

        ' 行１～２
        For i = 0 To 1

            ' 計
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(0, i)

        Next i
        ' Displayed unrounded, as the sum of the two stored doubles.
        Number1321.Value = FloorArea25(0, 2)

    End Sub

    Private Sub Number314_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number314.Leave
        Call Layer3SetFloorArea0201()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第2段-1階
    Private Sub Layer3SetFloorArea0201()

        If CType(Number314, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(1, 0) = 0
        Else
            FloorArea25(1, 0) = CDbl(Number314.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal02()

    End Sub

    Private Sub Number315_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number315.Leave
        Call Layer3SetFloorArea0202()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第2段-2階
    Private Sub Layer3SetFloorArea0202()

        If CType(Number315, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(1, 1) = 0
        Else
            FloorArea25(1, 1) = CDbl(Number315.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal02()

    End Sub

    Private Sub DispFloorAreaHTotal02()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第2段-小計
        Dim i As Integer
        Dim j As Integer

        ' j equals the row index (1), so this is the second row's floors 0 and 1 summed into its
        ' column 2.
        FloorArea25(1, 2) = 0
        j = 1

        ' 行１～２
        For i = 0 To 1

            ' 計
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(1, i)

        Next i
        Number1322.Value = FloorArea25(1, 2)

    End Sub

    Private Sub Number318_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number318.Leave
        Call Layer3SetFloorArea0301()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第3段-1階
    Private Sub Layer3SetFloorArea0301()

        If CType(Number318, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(2, 0) = 0
        Else
            FloorArea25(2, 0) = CDbl(Number318.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal03()

    End Sub

    Private Sub Number319_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number319.Leave
        Call Layer3SetFloorArea0302()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第3段-2階
    Private Sub Layer3SetFloorArea0302()

        If CType(Number319, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(2, 1) = 0
        Else
            FloorArea25(2, 1) = CDbl(Number319.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal03()

    End Sub

    Private Sub DispFloorAreaHTotal03()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第3段-小計
        Dim i As Integer
        Dim j As Integer

        ' Third row follows the identical reset, accumulate and display sequence; its total goes
        ' to Number1323.
        FloorArea25(2, 2) = 0
        j = 2

        ' 行１～２
        For i = 0 To 1

            ' 計
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(2, i)

        Next i
        Number1323.Value = FloorArea25(2, 2)

    End Sub

    Private Sub Number322_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number322.Leave
        Call Layer3SetFloorArea0401()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第4段-1階
    Private Sub Layer3SetFloorArea0401()

        If CType(Number322, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(3, 0) = 0
        Else
            FloorArea25(3, 0) = CDbl(Number322.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal04()

    End Sub

    Private Sub Number323_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number323.Leave
        Call Layer3SetFloorArea0402()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第4段-2階
    Private Sub Layer3SetFloorArea0402()

        If CType(Number323, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(3, 1) = 0
        Else
            FloorArea25(3, 1) = CDbl(Number323.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal04()

    End Sub

    Private Sub DispFloorAreaHTotal04()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第4段-小計
        Dim i As Integer
        Dim j As Integer

        ' Reset before the loop. Without it the subtotal would keep growing with each Leave, since
        ' the loop only adds.
        FloorArea25(3, 2) = 0
        j = 3

        ' 行１～２
        For i = 0 To 1

            '-------------------------------
            ' 計
            '-------------------------------
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(3, i)

        Next i
        Number1324.Value = FloorArea25(3, 2)

    End Sub

    Private Sub Number327_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number327.Leave
        Call Layer3SetFloorArea0501()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第5段-1階
    Private Sub Layer3SetFloorArea0501()

        If CType(Number327, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(4, 0) = 0
        Else
            FloorArea25(4, 0) = CDbl(Number327.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal05()

    End Sub

    Private Sub Number328_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number328.Leave
        Call Layer3SetFloorArea0502()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第5段-2階
    Private Sub Layer3SetFloorArea0502()

        If CType(Number328, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(4, 1) = 0
        Else
            FloorArea25(4, 1) = CDbl(Number328.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal05()

    End Sub

    Private Sub DispFloorAreaHTotal05()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第5段-小計
        Dim i As Integer
        Dim j As Integer

        FloorArea25(4, 2) = 0
        ' Row 4 of FloorArea25, fed by Number327 and Number328 and shown in Number1325.
        j = 4

        ' 行１～２
        For i = 0 To 1

            '-------------------------------
            ' 計
            '-------------------------------
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(4, i)

        Next i
        Number1325.Value = FloorArea25(4, 2)

    End Sub

    Private Sub Number331_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number331.Leave
        Call Layer3SetFloorArea0601()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第6段-1階
    Private Sub Layer3SetFloorArea0601()

        If CType(Number331, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(5, 0) = 0
        Else
            FloorArea25(5, 0) = CDbl(Number331.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal06()

    End Sub

    Private Sub Number332_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number332.Leave
        Call Layer3SetFloorArea0602()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第6段-2階
    Private Sub Layer3SetFloorArea0602()

        If CType(Number332, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(5, 1) = 0
        Else
            FloorArea25(5, 1) = CDbl(Number332.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal06()

    End Sub

    Private Sub DispFloorAreaHTotal06()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第6段-小計
        Dim i As Integer
        Dim j As Integer

        FloorArea25(5, 2) = 0
        ' Row 5, fed by Number331 and Number332. The pattern is the same, only the indexes and
        ' boxes shift.
        j = 5

        ' 行１～２
        For i = 0 To 1

            '-------------------------------
            ' 計
            '-------------------------------
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(5, i)

        Next i
        Number1326.Value = FloorArea25(5, 2)

    End Sub

    Private Sub Number335_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number335.Leave
        Call Layer3SetFloorArea0701()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第7段-1階
    Private Sub Layer3SetFloorArea0701()

        If CType(Number335, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(6, 0) = 0
        Else
            FloorArea25(6, 0) = CDbl(Number335.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal07()

    End Sub

    Private Sub Number336_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number336.Leave
        Call Layer3SetFloorArea0702()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第7段-2階
    Private Sub Layer3SetFloorArea0702()

        If CType(Number336, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(6, 1) = 0
        Else
            FloorArea25(6, 1) = CDbl(Number336.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal07()

    End Sub

    Private Sub DispFloorAreaHTotal07()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第7段-小計
        Dim i As Integer
        Dim j As Integer

        FloorArea25(6, 2) = 0
        ' Row 6 uses j = 6 against source row 6, keeping the subtotal in the same row it sums.
        j = 6

        ' 行１～２
        For i = 0 To 1

            '-------------------------------
            ' 計
            '-------------------------------
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(6, i)

        Next i
        Number1327.Value = FloorArea25(6, 2)

    End Sub

    Private Sub Number339_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number339.Leave
        Call Layer3SetFloorArea0801()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第8段-1階
    Private Sub Layer3SetFloorArea0801()

        If CType(Number339, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(7, 0) = 0
        Else
            FloorArea25(7, 0) = CDbl(Number339.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal08()

    End Sub

    Private Sub Number340_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number340.Leave
        Call Layer3SetFloorArea0802()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第8段-2階
    Private Sub Layer3SetFloorArea0802()

        If CType(Number340, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(7, 1) = 0
        Else
            FloorArea25(7, 1) = CDbl(Number340.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal08()

    End Sub

    Private Sub DispFloorAreaHTotal08()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第8段-小計
        Dim i As Integer
        Dim j As Integer

        FloorArea25(7, 2) = 0
        ' Row 7 subtotal, from Number339 and Number340, written to Number1328.
        j = 7

        ' 行１～２
        For i = 0 To 1

            '-------------------------------
            ' 計
            '-------------------------------
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(7, i)

        Next i
        Number1328.Value = FloorArea25(7, 2)

    End Sub

    Private Sub Number344_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number344.Leave
        Call Layer3SetFloorArea0901()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第9段-1階
    Private Sub Layer3SetFloorArea0901()

        If CType(Number344, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(8, 0) = 0
        Else
            FloorArea25(8, 0) = CDbl(Number344.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal09()

    End Sub

    Private Sub Number345_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number345.Leave
        Call Layer3SetFloorArea0902()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第9段-2階
    Private Sub Layer3SetFloorArea0902()

        If CType(Number345, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(8, 1) = 0
        Else
            FloorArea25(8, 1) = CDbl(Number345.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal09()

    End Sub

    Private Sub DispFloorAreaHTotal09()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第9段-小計
        Dim i As Integer
        Dim j As Integer

        FloorArea25(8, 2) = 0
        ' Row 8 subtotal, cleared and rebuilt from floors 0 and 1 on every change to either box.
        j = 8

        ' 行１～２
        For i = 0 To 1

            '-------------------------------
            ' 計
            '-------------------------------
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(8, i)

        Next i
        Number1329.Value = FloorArea25(8, 2)

    End Sub

    Private Sub Number348_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number348.Leave
        Call Layer3SetFloorArea1001()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第10段-1階
    Private Sub Layer3SetFloorArea1001()

        If CType(Number348, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(9, 0) = 0
        Else
            FloorArea25(9, 0) = CDbl(Number348.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal10()

    End Sub

    Private Sub Number349_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number349.Leave
        Call Layer3SetFloorArea1002()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第10段-2階
    Private Sub Layer3SetFloorArea1002()

        If CType(Number349, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(9, 1) = 0
        Else
            FloorArea25(9, 1) = CDbl(Number349.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal10()

    End Sub

    Private Sub DispFloorAreaHTotal10()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第10段-小計
        Dim i As Integer
        Dim j As Integer

        FloorArea25(9, 2) = 0
        ' Row 9 subtotal. The index pair and display box must change together if rows are added or
        ' moved.
        j = 9

        ' 行１～２
        For i = 0 To 1

            '-------------------------------
            ' 計
            '-------------------------------
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(9, i)

        Next i
        Number1330.Value = FloorArea25(9, 2)

    End Sub

    Private Sub Number352_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number352.Leave
        Call Layer3SetFloorArea1101()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第11段-1階
    Private Sub Layer3SetFloorArea1101()

        If CType(Number352, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(10, 0) = 0
        Else
            FloorArea25(10, 0) = CDbl(Number352.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal11()

    End Sub

    Private Sub Number353_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number353.Leave
        Call Layer3SetFloorArea1102()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第11段-2階
    Private Sub Layer3SetFloorArea1102()

        If CType(Number353, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(10, 1) = 0
        Else
            FloorArea25(10, 1) = CDbl(Number353.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal11()

    End Sub

    Private Sub DispFloorAreaHTotal11()
        ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第11段-小計
        Dim i As Integer
        Dim j As Integer

        FloorArea25(10, 2) = 0
        ' Row 10, fed by Number352 and Number353. Its total goes to Number1331.
        j = 10

        ' 行１～２
        For i = 0 To 1

            '-------------------------------
            ' 計
            '-------------------------------
            FloorArea25(j, 2) = FloorArea25(j, 2) + FloorArea25(10, i)

        Next i
        Number1331.Value = FloorArea25(10, 2)

    End Sub

    Private Sub Number356_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number356.Leave
        Call Layer3SetFloorArea1201()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第12段-1階
    Private Sub Layer3SetFloorArea1201()

        If CType(Number356, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(11, 0) = 0
        Else
            ' Row 11, floor 0. After storing, control passes to that row's subtotal routine, as in
            ' every FloorArea25 handler.
            FloorArea25(11, 0) = CDbl(Number356.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal12()

    End Sub

    Private Sub Number357_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number357.Leave
        Call Layer3SetFloorArea1202()
    End Sub

    ' 建築面積等-第2面用-階ごとの床面積の合計-H-第1面-第12段-2階
    Private Sub Layer3SetFloorArea1202()

        ' An empty box clears row 11, floor 1 to 0 before the subtotal is recomputed.
        If CType(Number357, GrapeCity.Win.Input.EditBase).TextLength = 0 Then
            FloorArea25(11, 1) = 0
        Else
            ' CDbl converts the control's Value to the Double stored in the shared array.
            FloorArea25(11, 1) = CDbl(Number357.Value)
        End If

        ' 計算
        Call DispFloorAreaHTotal12()

    End Sub

End Class
