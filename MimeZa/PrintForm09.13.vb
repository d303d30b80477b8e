' Loads one housing entry's site record from DataView3 and one numbered building record from
' DataView4 into Layer3 and Layer4, then derives the totals and percentages the form prints.
' PushTable3 and PushTable4 each set their view's RowFilter from SelectIndex, then read row 0 of
' the filtered view through the ReadDataView3 and ReadDataView4 helpers, which turn DBNull into an
' empty string or zero. Area figures are copied into arrays declared outside these methods
' (SiteArea, ConstArea, TotalArea, FloorArea, RidgeN) and summed there. Rounding follows settings
' held outside these methods: NumberDigits gives digit counts, NumericRound picks a rounding mode
' per figure, and ROUNDKEISUM and ROUNDKEISUP feed the round-up and truncate formulas.
Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Layer3 from the entry's site row, then computes the site area totals, the stored
    ''' capacity and coverage values after rounding, the building-area ratio ConstAreaRatio and the
    ''' floor-area ratio TotalAreaCapacity. The later steps must run in this order: SiteAreaTotal1
    ''' has to be summed before either ratio divides by it, and TotalAreaTotal before
    ''' TotalAreaCapacity.
    ''' </summary>
    Private Sub PushTable3()

        Dim whereQuery As String
        Dim SiteAreaE(3) As Double
        Dim e As Integer
        Dim f0 As Integer
        Dim g As Integer
        ' Working copy of TotalArea's column-2 totals, so the caps applied below shrink the copy
        ' and leave the TotalArea totals unchanged.
        Dim TotalAreaR(4) As Double

        ' Erasing and re-dimensioning gives fresh zero-filled arrays on every call; the sums below
        ' start from these zeros.
        Erase SiteArea
        ReDim SiteArea(1, 3)
        Erase TotalArea
        ' Five rows by three columns: columns 0 and 1 take the two stored values per row, and
        ' column 2 is built by adding to itself, so without this reset a second call would add
        ' onto the previous entry's totals.
        ReDim TotalArea(4, 2)

        '敷地 => DataView3
        whereQuery = "HousingID = " & SelectIndex
        ' Setting RowFilter re-evaluates the view, so index 0 in every read below refers to the
        ' first matching row; any further matching rows are ignored.
        DataView3.RowFilter = whereQuery
        g = DataView3.Count

        If g > 0 Then
            Layer3.Address0101 = ReadDataView3(0, "Address0101")
            Layer3.Address0102 = ReadDataView3(0, "Address0102")
            Layer3.Address0201 = ReadDataView3(0, "Address0201")
            Layer3.Address0202 = ReadDataView3(0, "Address0202")
            Layer3.CityPlan = ReadDataView3int(0, "CityPlan")
            Layer3.Fire = ReadDataView3int(0, "Fire")
            Layer3.Fire4 = ReadDataView3int(0, "Fire4")
            Layer3.Fire4Name = ReadDataView3(0, "Fire4Name")
            Layer3.OtherAddress = ReadDataView3(0, "OtherAddress")
            Layer3.LoadWidth = ReadDataView3dbl(0, "LoadWidth")
            Layer3.LoadLength = ReadDataView3dbl(0, "LoadLength")
            Layer3.SiteArea0101 = ReadDataView3dbl(0, "SiteArea0101")
            ' Row 0 of SiteArea collects the four 01-numbered site areas and row 1 the four
            ' 02-numbered ones, in the same order, so each row can be summed by column index.
            SiteArea(0, 0) = Layer3.SiteArea0101
            Layer3.SiteArea0102 = ReadDataView3dbl(0, "SiteArea0102")
            SiteArea(0, 1) = Layer3.SiteArea0102
            Layer3.SiteArea0103 = ReadDataView3dbl(0, "SiteArea0103")
            SiteArea(0, 2) = Layer3.SiteArea0103
            Layer3.SiteArea0104 = ReadDataView3dbl(0, "SiteArea0104")
            SiteArea(0, 3) = Layer3.SiteArea0104
            Layer3.SiteArea0201 = ReadDataView3dbl(0, "SiteArea0201")
            SiteArea(1, 0) = Layer3.SiteArea0201
            Layer3.SiteArea0202 = ReadDataView3dbl(0, "SiteArea0202")
            SiteArea(1, 1) = Layer3.SiteArea0202
            Layer3.SiteArea0203 = ReadDataView3dbl(0, "SiteArea0203")
            SiteArea(1, 2) = Layer3.SiteArea0203
            Layer3.SiteArea0204 = ReadDataView3dbl(0, "SiteArea0204")
            SiteArea(1, 3) = Layer3.SiteArea0204
            Layer3.SiteAreaUse01 = ReadDataView3(0, "SiteAreaUse01")
            Layer3.SiteAreaUse02 = ReadDataView3(0, "SiteAreaUse02")
            Layer3.SiteAreaUse03 = ReadDataView3(0, "SiteAreaUse03")
            Layer3.SiteAreaUse04 = ReadDataView3(0, "SiteAreaUse04")
            Layer3.SiteAreaCapacity1 = ReadDataView3dbl(0, "SiteAreaCapacity1")
            SiteAreaCapacityArr(0) = Layer3.SiteAreaCapacity1
            Layer3.SiteAreaCapacity2 = ReadDataView3dbl(0, "SiteAreaCapacity2")
            SiteAreaCapacityArr(1) = Layer3.SiteAreaCapacity2
            Layer3.SiteAreaCapacity3 = ReadDataView3dbl(0, "SiteAreaCapacity3")
            SiteAreaCapacityArr(2) = Layer3.SiteAreaCapacity3
            Layer3.SiteAreaCapacity4 = ReadDataView3dbl(0, "SiteAreaCapacity4")
            SiteAreaCapacityArr(3) = Layer3.SiteAreaCapacity4
            Layer3.SiteAreaRatio1 = ReadDataView3dbl(0, "SiteAreaRatio1")
            SiteAreaRatioArr(0) = Layer3.SiteAreaRatio1
            Layer3.SiteAreaRatio2 = ReadDataView3dbl(0, "SiteAreaRatio2")
            SiteAreaRatioArr(1) = Layer3.SiteAreaRatio2
            Layer3.SiteAreaRatio3 = ReadDataView3dbl(0, "SiteAreaRatio3")
            SiteAreaRatioArr(2) = Layer3.SiteAreaRatio3
            Layer3.SiteAreaRatio4 = ReadDataView3dbl(0, "SiteAreaRatio4")
            SiteAreaRatioArr(3) = Layer3.SiteAreaRatio4
            Layer3.SiteAreaNote = ReadDataView3(0, "SiteAreaNote")
            Layer3.MainUseClass = ReadDataView3(0, "MainUseClass")
            Layer3.MainUseName = ReadDataView3(0, "MainUseName")
            Layer3.ConstClass = ReadDataView3int(0, "ConstClass")
            Layer3.ConstAreaArea1 = ReadDataView3dbl(0, "ConstAreaArea1")
            ' The two building areas go to ConstArea(0) and ConstArea(1); slot 2 is overwritten
            ' with their sum further down.
            ConstArea(0) = Layer3.ConstAreaArea1
            Layer3.ConstAreaArea2 = ReadDataView3dbl(0, "ConstAreaArea2")
            ConstArea(1) = Layer3.ConstAreaArea2
            Layer3.TotalAreaAll1 = ReadDataView3dbl(0, "TotalAreaAll1")
            ' Each TotalArea row pairs the field ending in 1 (column 0) with the one ending in 2
            ' (column 1); column 2 is left at zero for the sum further down.
            TotalArea(0, 0) = Layer3.TotalAreaAll1
            Layer3.TotalAreaAll2 = ReadDataView3dbl(0, "TotalAreaAll2")
            TotalArea(0, 1) = Layer3.TotalAreaAll2
            Layer3.TotalAreaUnder1 = ReadDataView3dbl(0, "TotalAreaUnder1")
            TotalArea(1, 0) = Layer3.TotalAreaUnder1
            Layer3.TotalAreaUnder2 = ReadDataView3dbl(0, "TotalAreaUnder2")
            TotalArea(1, 1) = Layer3.TotalAreaUnder2
            Layer3.TotalAreaCommon1 = ReadDataView3dbl(0, "TotalAreaCommon1")
            TotalArea(2, 0) = Layer3.TotalAreaCommon1
            Layer3.TotalAreaCommon2 = ReadDataView3dbl(0, "TotalAreaCommon2")
            TotalArea(2, 1) = Layer3.TotalAreaCommon2
            Layer3.TotalAreaGarage1 = ReadDataView3dbl(0, "TotalAreaGarage1")
            TotalArea(3, 0) = Layer3.TotalAreaGarage1
            Layer3.TotalAreaGarage2 = ReadDataView3dbl(0, "TotalAreaGarage2")
            TotalArea(3, 1) = Layer3.TotalAreaGarage2
            Layer3.TotalAreaResidence1 = ReadDataView3dbl(0, "TotalAreaResidence1")
            TotalArea(4, 0) = Layer3.TotalAreaResidence1
            Layer3.TotalAreaResidence2 = ReadDataView3dbl(0, "TotalAreaResidence2")
            TotalArea(4, 1) = Layer3.TotalAreaResidence2
            Layer3.BuildingNumb = ReadDataView3int(0, "BuildingNumb")
            Layer3.BuildingOther = ReadDataView3int(0, "BuildingOther")
            Layer3.BuildingHeight1 = ReadDataView3dbl(0, "BuildingHeight1")
            Layer3.BuildingHeight2 = ReadDataView3dbl(0, "BuildingHeight2")
            Layer3.BuildingLayer0101 = ReadDataView3int(0, "BuildingLayer0101")
            Layer3.BuildingLayer0102 = ReadDataView3int(0, "BuildingLayer0102")
            Layer3.BuildingLayer0201 = ReadDataView3int(0, "BuildingLayer0201")
            Layer3.BuildingLayer0202 = ReadDataView3int(0, "BuildingLayer0202")
            Layer3.BuildingStructure1 = ReadDataView3(0, "BuildingStructure1")
            Layer3.BuildingStructure2 = ReadDataView3(0, "BuildingStructure2")
            Layer3.SpecialCase = ReadDataView3int(0, "SpecialCase")
            Layer3.SpecialCaseClass = ReadDataView3int(0, "SpecialCaseClass")
            Layer3.Permission = ReadDataView3(0, "Permission")
            Layer3.Permission2 = ReadDataView3(0, "Permission2")
            Layer3.StartDateYear = ReadDataView3(0, "StartDateYear")
            Layer3.StartDateMonth = ReadDataView3(0, "StartDateMonth")
            Layer3.StartDateDay = ReadDataView3(0, "StartDateDay")
            Layer3.CompletDateYear = ReadDataView3(0, "CompletDateYear")
            Layer3.CompletDateMonth = ReadDataView3(0, "CompletDateMonth")
            Layer3.CompletDateDay = ReadDataView3(0, "CompletDateDay")
            Layer3.SpecDate01Num = ReadDataView3(0, "SpecDate01Num")
            Layer3.SpecDate01Year = ReadDataView3(0, "SpecDate01Year")
            Layer3.SpecDate01Month = ReadDataView3(0, "SpecDate01Month")
            Layer3.SpecDate01Day = ReadDataView3(0, "SpecDate01Day")
            Layer3.SpecDate01Name = ReadDataView3(0, "SpecDate01Name")
            Layer3.SpecDate02Num = ReadDataView3(0, "SpecDate02Num")
            Layer3.SpecDate02Year = ReadDataView3(0, "SpecDate02Year")
            Layer3.SpecDate02Month = ReadDataView3(0, "SpecDate02Month")
            Layer3.SpecDate02Day = ReadDataView3(0, "SpecDate02Day")
            Layer3.SpecDate02Name = ReadDataView3(0, "SpecDate02Name")
            Layer3.SpecDate03Num = ReadDataView3(0, "SpecDate03Num")
            Layer3.SpecDate03Year = ReadDataView3(0, "SpecDate03Year")
            Layer3.SpecDate03Month = ReadDataView3(0, "SpecDate03Month")
            Layer3.SpecDate03Day = ReadDataView3(0, "SpecDate03Day")
            Layer3.SpecDate03Name = ReadDataView3(0, "SpecDate03Name")
            Layer3.Other = ReadDataView3(0, "Other")
            Layer3.Note = ReadDataView3(0, "Note")
        Else
            ' With no matching row, SiteArea and TotalArea stay all zero from the reset above.
            Layer3Clear()
        End If

        '敷地面積計 => SiteArea 表示単位で四捨五入
        SiteAreaTotal1 = 0
        ' Sums the four row-0 site areas; for example 100.25 + 50.5 + 0 + 0 gives 150.75, which
        ' with NumberDigits(1) of 1 is kept at two decimals as 150.75.
        For e = 0 To 3
            SiteAreaTotal1 = SiteAreaTotal1 + SiteArea(0, e)
        Next
        ' The 1e-9 nudge lifts a sum such as 2.4999999999, which should be 2.5, back over the
        ' boundary. It also moves an exact .5 off the tie, so Math.Round, which by default rounds
        ' ties to even, rounds it up instead. Rounding keeps one digit more than NumberDigits(1).
        SiteAreaTotal1 = Math.Round(SiteAreaTotal1 + 1.0# / (10 ^ 9), NumberDigits(1) + 1)
        SiteAreaTotal2 = 0
        ' Row 1 is totalled the same way into SiteAreaTotal2; only SiteAreaTotal1 feeds the ratios
        ' computed below.
        For e = 0 To 3
            SiteAreaTotal2 = SiteAreaTotal2 + SiteArea(1, e)
        Next
        SiteAreaTotal2 = Math.Round(SiteAreaTotal2 + 1.0# / (10 ^ 9), NumberDigits(1) + 1)

        '敷地容積率 => SiteAreaTotalCapacity 四捨五入後の端数処理
        Layer3.SiteAreaCapacity = ReadDataView3dbl(0, "SiteAreaCapacity")
        ' Rounding one digit past NumberDigits(2) first strips binary noise. A stored 59.9999999 is
        ' then seen as 60, and the truncating cases below do not drop it a step.
        Layer3.SiteAreaCapacity = Math.Round(Layer3.SiteAreaCapacity, NumberDigits(2) + 1)
        ' The labels mean round up, truncate and round half up; with any other label
        ' SiteAreaTotalCapacity is not assigned here and keeps the value it already had.
        Select Case NumericRound(0)
            Case "切り上げ"
                ' Adds ROUNDKEISUM(0) before scaling by ROUNDKEISUP(0), flooring with Int and
                ' scaling back, so a value moves up to the next step of 1 / ROUNDKEISUP(0) only
                ' when the added amount carries it past that step.
                SiteAreaTotalCapacity = Int((Layer3.SiteAreaCapacity + ROUNDKEISUM(0)) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "切り捨て"
                ' Scales, floors and scales back; for example, if ROUNDKEISUP(0) were 10, 59.97
                ' becomes 599.7, Int gives 599, and the result is 59.9.
                SiteAreaTotalCapacity = Int(Layer3.SiteAreaCapacity * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "四捨五入"
                ' MidpointRounding.AwayFromZero makes an exact half go up, so with NumberDigits(2)
                ' of 0 a value of 2.5 becomes 3, where the default Math.Round would give 2.
                SiteAreaTotalCapacity = Math.Round(Layer3.SiteAreaCapacity, NumberDigits(2), MidpointRounding.AwayFromZero)
        End Select

        '敷地建ぺい率 => SiteAreaTotalRatio 四捨五入後の端数処理
        Layer3.SiteAreaRatio = ReadDataView3dbl(0, "SiteAreaRatio")
        Layer3.SiteAreaRatio = Math.Round(Layer3.SiteAreaRatio, NumberDigits(3) + 1)
        ' Coverage uses NumericRound(1) and NumberDigits(3), the same settings as ConstAreaRatio
        ' below, so both figures come out at matching precision.
        Select Case NumericRound(1)
            Case "切り上げ"
                SiteAreaTotalRatio = Int((Layer3.SiteAreaRatio + ROUNDKEISUM(1)) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "切り捨て"
                SiteAreaTotalRatio = Int(Layer3.SiteAreaRatio * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "四捨五入"
                SiteAreaTotalRatio = Math.Round(Layer3.SiteAreaRatio, NumberDigits(3), MidpointRounding.AwayFromZero)
        End Select

        '建ぺい率
        '建築面積計 => ConstArea(2)
        ConstArea(2) = 0
        ' ConstArea(2) is zeroed just before this loop, so it holds only this call's two building
        ' areas even though ConstArea itself is not reset at the top.
        For e = 0 To 1
            ConstArea(2) = ConstArea(2) + ConstArea(e)
        Next
        '建築面積割 => ConstAreaRatio 四捨五入後の端数処理
        If SiteAreaTotal1 = 0 Then
            ' The guard keeps a site with no recorded area from dividing by zero, which for Double
            ' would yield Infinity or NaN instead of a ratio.
            ConstAreaRatio = 0
        Else
            ' Building area as a percentage of the first site total, nudged by 1e-9 like the area
            ' sums; for example 60 over 150 gives 40, and after the rounding below it stays 40.
            ConstAreaRatio = (ConstArea(2) / SiteAreaTotal1) * 100 + 1.0# / (10 ^ 9)
        End If
        ConstAreaRatio = Math.Round(ConstAreaRatio, NumberDigits(3) + 1)
        ' With no matching label, the ratio is left at its value rounded to NumberDigits(3) + 1
        ' digits.
        Select Case NumericRound(1)
            Case "切り上げ"
                ConstAreaRatio = Int((ConstAreaRatio + ROUNDKEISUM(1)) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "切り捨て"
                ConstAreaRatio = Int(ConstAreaRatio * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "四捨五入"
                ConstAreaRatio = Math.Round(ConstAreaRatio, NumberDigits(3), MidpointRounding.AwayFromZero)
        End Select

        '延べ床面積計
        For e = 0 To 4
            For f0 = 0 To 1
                ' Column 2 of each TotalArea row becomes the sum of its two columns; this relies
                ' on the reset at the top having zeroed it.
                TotalArea(e, 2) = TotalArea(e, 2) + TotalArea(e, f0)
            Next
        Next
        TotalAreaR(0) = TotalArea(0, 2)
        TotalAreaR(1) = TotalArea(1, 2)
        TotalAreaR(2) = TotalArea(2, 2)
        TotalAreaR(3) = TotalArea(3, 2)
        TotalAreaR(4) = TotalArea(4, 2)
        ' Row 1 is capped at one third of row 4, and rows 2 and 3 at one fifth of row 0. For
        ' example, with totals 300, 120, 70, 10 and 240 in rows 0 to 4, row 1 becomes 80, row 2
        ' becomes 60 and row 3 stays 10.
        If TotalAreaR(1) > (TotalAreaR(4) / 3) Then TotalAreaR(1) = TotalAreaR(4) / 3
        If TotalAreaR(2) > (TotalAreaR(0) / 5) Then TotalAreaR(2) = TotalAreaR(0) / 5
        If TotalAreaR(3) > (TotalAreaR(0) / 5) Then TotalAreaR(3) = TotalAreaR(0) / 5
        ' Continuing that example, 300 - 80 - 60 - 10 leaves 150 as the floor area counted for the
        ' ratio.
        TotalAreaTotal = TotalAreaR(0) - TotalAreaR(1) - TotalAreaR(2) - TotalAreaR(3)
        TotalAreaTotal = Math.Round(TotalAreaTotal + 1.0# / (10 ^ 9), NumberDigits(1) + 1)

        '容積率
        If SiteAreaTotal1 = 0 Then
            TotalAreaCapacity = 0
        Else
            ' Floor area as a percentage of SiteAreaTotal1; the example's 150 over a 150 site
            ' total gives 100, and with zero site area the ratio is 0 rather than a division by
            ' zero.
            TotalAreaCapacity = (TotalAreaTotal / SiteAreaTotal1) * 100 + 1.0# / (10 ^ 9)
        End If
        TotalAreaCapacity = Math.Round(TotalAreaCapacity + 1.0# / (10 ^ 9), NumberDigits(2) + 1)
        ' With no matching label, TotalAreaCapacity keeps the value rounded to NumberDigits(2) + 1
        ' digits.
        Select Case NumericRound(0)
            Case "切り上げ"
                TotalAreaCapacity = Int((TotalAreaCapacity + ROUNDKEISUM(0)) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "切り捨て"
                TotalAreaCapacity = Int(TotalAreaCapacity * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "四捨五入"
                TotalAreaCapacity = Math.Round(TotalAreaCapacity, NumberDigits(2), MidpointRounding.AwayFromZero)
        End Select

    End Sub

    '********************************************************
    '機能  : null を考慮したDataView[rn][itm] -->文字列
    '引数  : rn = 行No
    '        itm = 列名称
    '戻り値: null=>""
    '********************************************************
    Private Function ReadDataView3(ByVal rn As Integer, _
                                   ByVal itm As String) As String

        ' rn indexes the currently filtered view, so the row read depends on the RowFilter last
        ' set by PushTable3; a row index past the view's count, or an unknown column name, makes
        ' the indexer throw.
        If IsDBNull(DataView3(rn)(itm)) Then
            ReadDataView3 = ""
        Else
            ' Assigns the Object to the String return through Visual Basic's implicit conversion,
            ' so numeric column values come back as their text form.
            ReadDataView3 = DataView3(rn)(itm)
        End If

    End Function

    '********************************************************
    '機能  : null を考慮したDataView[rn][itm] -->数値
    '引数  : rn = 行No
    '        itm = 列名称
    '戻り値: null=>0
    '********************************************************
    Private Function ReadDataView3int(ByVal rn As Integer, _
                                      ByVal itm As String) As Integer

        If IsDBNull(DataView3(rn)(itm)) Then
            ReadDataView3int = 0
        Else
            ' The value is converted to Integer by Visual Basic's conversion rules, which round a
            ' fractional number to the nearest integer (ties to even) instead of truncating, and
            ' throw when the value is text that does not parse as a number.
            ReadDataView3int = DataView3(rn)(itm)
        End If

    End Function

    '********************************************************
    '機能  : null を考慮したDataView[rn][itm] -->数値
    '引数  : rn = 行No
    '        itm = 列名称
    '戻り値: null=>0
    '********************************************************
    Private Function ReadDataView3dbl(ByVal rn As Integer, _
                                      ByVal itm As String) As Double

        If IsDBNull(DataView3(rn)(itm)) Then
            ReadDataView3dbl = 0
        Else
            ' Numeric column values convert straight to Double; only DBNull is replaced, so a
            ' stored zero and a missing value both read as 0.
            ReadDataView3dbl = DataView3(rn)(itm)
        End If

    End Function

    ''' <summary>
    ''' Fills Layer4 from the building row whose Number equals rnm within the current entry, then
    ''' totals its floor areas and counts how many of rows 6 to 9 hold any area. FloorArea and
    ''' RidgeCount start over on each call, so an earlier call's results are replaced.
    ''' </summary>
    Private Sub PushTable4(ByVal rnm As Integer)

        Dim whereQuery As String
        Dim d As Integer
        Dim e As Integer
        Dim f As Integer

        Erase FloorArea
        ' Rows 0 to 9 each hold two area values with their sum in column 2; row 10 holds the
        ' column totals across those ten rows.
        ReDim FloorArea(10, 2)

        '棟 => DataView4
        whereQuery = "HousingID = " & SelectIndex & " And Number = " & rnm
        ' Both conditions must hold, so the view narrows to building number rnm of the chosen
        ' entry; only row 0 is read if several match.
        DataView4.RowFilter = whereQuery
        d = DataView4.Count
        ' Reset before the count below so the value reflects only this building.
        RidgeCount = 0

        If d > 0 Then
            Layer4.Number = ReadDataView4int(0, "Number")
            Layer4.UseClass1 = ReadDataView4(0, "UseClass1")
            Layer4.UseName1 = ReadDataView4(0, "UseName1")
            Layer4.UseClass2 = ReadDataView4(0, "UseClass2")
            Layer4.UseName2 = ReadDataView4(0, "UseName2")
            Layer4.UseClass3 = ReadDataView4(0, "UseClass3")
            Layer4.UseName3 = ReadDataView4(0, "UseName3")
            Layer4.UseClass4 = ReadDataView4(0, "UseClass4")
            Layer4.UseName4 = ReadDataView4(0, "UseName4")
            Layer4.UseClass5 = ReadDataView4(0, "UseClass5")
            Layer4.UseName5 = ReadDataView4(0, "UseName5")
            Layer4.ConstClass = ReadDataView4int(0, "ConstClass")
            Layer4.Structure1 = ReadDataView4(0, "Structure1")
            Layer4.Structure2 = ReadDataView4(0, "Structure2")
            Layer4.FireResist = ReadDataView4(0, "FireResist")
            Layer4.LayerNumb1 = ReadDataView4int(0, "LayerNumb1")
            Layer4.LayerNumb2 = ReadDataView4int(0, "LayerNumb2")
            Layer4.LayerNumb3 = ReadDataView4int(0, "LayerNumb3")
            Layer4.LayerNumb4 = ReadDataView4int(0, "LayerNumb4")
            Layer4.HeightMax = ReadDataView4dbl(0, "HeightMax")
            Layer4.HeightEavesMax = ReadDataView4dbl(0, "HeightEavesMax")
            Layer4.EquipmentKind1 = ReadDataView4(0, "EquipmentKind1")
            Layer4.EquipmentKind2 = ReadDataView4(0, "EquipmentKind2")
            Layer4.CheckExistence = ReadDataView4int(0, "CheckExistence")
            Layer4.CheckExistenceClass = ReadDataView4(0, "CheckExistenceClass")
            Layer4.CheckExistenceNum1 = ReadDataView4(0, "CheckExistenceNum1")
            Layer4.CheckExistenceNum2 = ReadDataView4(0, "CheckExistenceNum2")
            Layer4.FloorArea0101 = ReadDataView4int(0, "FloorArea0101")
            ' The 01-numbered field of each line is read as an integer into RidgeN, while the 02
            ' and 03 fields become FloorArea columns 0 and 1.
            RidgeN(0) = Layer4.FloorArea0101
            Layer4.FloorArea0102 = ReadDataView4dbl(0, "FloorArea0102")
            FloorArea(0, 0) = Layer4.FloorArea0102
            Layer4.FloorArea0103 = ReadDataView4dbl(0, "FloorArea0103")
            FloorArea(0, 1) = Layer4.FloorArea0103
            Layer4.FloorArea0201 = ReadDataView4int(0, "FloorArea0201")
            RidgeN(1) = Layer4.FloorArea0201
            Layer4.FloorArea0202 = ReadDataView4dbl(0, "FloorArea0202")
            FloorArea(1, 0) = Layer4.FloorArea0202
            Layer4.FloorArea0203 = ReadDataView4dbl(0, "FloorArea0203")
            FloorArea(1, 1) = Layer4.FloorArea0203
            Layer4.FloorArea0301 = ReadDataView4int(0, "FloorArea0301")
            RidgeN(2) = Layer4.FloorArea0301
            Layer4.FloorArea0302 = ReadDataView4dbl(0, "FloorArea0302")
            FloorArea(2, 0) = Layer4.FloorArea0302
            Layer4.FloorArea0303 = ReadDataView4dbl(0, "FloorArea0303")
            FloorArea(2, 1) = Layer4.FloorArea0303
            Layer4.FloorArea0401 = ReadDataView4int(0, "FloorArea0401")
            RidgeN(3) = Layer4.FloorArea0401
            Layer4.FloorArea0402 = ReadDataView4dbl(0, "FloorArea0402")
            FloorArea(3, 0) = Layer4.FloorArea0402
            Layer4.FloorArea0403 = ReadDataView4dbl(0, "FloorArea0403")
            FloorArea(3, 1) = Layer4.FloorArea0403
            Layer4.FloorArea0501 = ReadDataView4int(0, "FloorArea0501")
            RidgeN(4) = Layer4.FloorArea0501
            Layer4.FloorArea0502 = ReadDataView4dbl(0, "FloorArea0502")
            FloorArea(4, 0) = Layer4.FloorArea0502
            Layer4.FloorArea0503 = ReadDataView4dbl(0, "FloorArea0503")
            FloorArea(4, 1) = Layer4.FloorArea0503
            Layer4.FloorArea0601 = ReadDataView4int(0, "FloorArea0601")
            RidgeN(5) = Layer4.FloorArea0601
            Layer4.FloorArea0602 = ReadDataView4dbl(0, "FloorArea0602")
            FloorArea(5, 0) = Layer4.FloorArea0602
            Layer4.FloorArea0603 = ReadDataView4dbl(0, "FloorArea0603")
            FloorArea(5, 1) = Layer4.FloorArea0603
            Layer4.FloorArea0701 = ReadDataView4int(0, "FloorArea0701")
            RidgeN(6) = Layer4.FloorArea0701
            Layer4.FloorArea0702 = ReadDataView4dbl(0, "FloorArea0702")
            FloorArea(6, 0) = Layer4.FloorArea0702
            Layer4.FloorArea0703 = ReadDataView4dbl(0, "FloorArea0703")
            FloorArea(6, 1) = Layer4.FloorArea0703
            Layer4.FloorArea0801 = ReadDataView4int(0, "FloorArea0801")
            RidgeN(7) = Layer4.FloorArea0801
            Layer4.FloorArea0802 = ReadDataView4dbl(0, "FloorArea0802")
            FloorArea(7, 0) = Layer4.FloorArea0802
            Layer4.FloorArea0803 = ReadDataView4dbl(0, "FloorArea0803")
            FloorArea(7, 1) = Layer4.FloorArea0803
            Layer4.FloorArea0901 = ReadDataView4int(0, "FloorArea0901")
            RidgeN(8) = Layer4.FloorArea0901
            Layer4.FloorArea0902 = ReadDataView4dbl(0, "FloorArea0902")
            FloorArea(8, 0) = Layer4.FloorArea0902
            Layer4.FloorArea0903 = ReadDataView4dbl(0, "FloorArea0903")
            FloorArea(8, 1) = Layer4.FloorArea0903
            Layer4.FloorArea1001 = ReadDataView4int(0, "FloorArea1001")
            RidgeN(9) = Layer4.FloorArea1001
            Layer4.FloorArea1002 = ReadDataView4dbl(0, "FloorArea1002")
            FloorArea(9, 0) = Layer4.FloorArea1002
            Layer4.FloorArea1003 = ReadDataView4dbl(0, "FloorArea1003")
            FloorArea(9, 1) = Layer4.FloorArea1003
            Layer4.Roof = ReadDataView4(0, "Roof")
            Layer4.Wall = ReadDataView4(0, "Wall")
            Layer4.Eaves = ReadDataView4(0, "Eaves")
            Layer4.FloorHeight = ReadDataView4dbl(0, "FloorHeight")
            Layer4.RestRoom = ReadDataView4(0, "RestRoom")
            Layer4.Other = ReadDataView4(0, "Other")
            Layer4.Note = ReadDataView4(0, "Note")
        Else
            ' With no matching row, FloorArea stays all zero from the reset, so every total and
            ' RidgeCount come out as 0.
            Layer4Clear()
        End If

        '面積計
        For e = 0 To 9
            For f = 0 To 1
                ' Column 2 gets each row's sum of columns 0 and 1, for rows 0 to 9.
                FloorArea(e, 2) = FloorArea(e, 2) + FloorArea(e, f)
            Next
        Next
        ' Row 10 takes each column's total over rows 0 to 9. This must run after the row sums,
        ' since FloorArea(10, 2) adds up column 2, which is zero until the loop above fills it;
        ' for example rows holding 10 + 5 and 20 + 0 give row 10 the values 30, 5 and 35.
        For e = 0 To 2
            For f = 0 To 9
                FloorArea(10, e) = FloorArea(10, e) + FloorArea(f, e)
            Next
        Next

        '棟数計
        For e = 6 To 9
            ' Counts rows 6 to 9 that have a nonzero value in column 0 or 1; for example areas
            ' only in rows 6 and 8 give a RidgeCount of 2, while rows 0 to 5 never count.
            If FloorArea(e, 0) <> 0 Or FloorArea(e, 1) <> 0 Then RidgeCount = RidgeCount + 1
        Next

    End Sub

    '********************************************************
    '機能  : null を考慮したDataView[rn][itm] -->文字列
    '引数  : rn = 行No
    '        itm = 列名称
    '戻り値: null=>""
    '********************************************************
    Private Function ReadDataView4(ByVal rn As Integer, _
                                   ByVal itm As String) As String

        ' Same lookup as ReadDataView3 but on DataView4, so rn refers to the row order left by the
        ' filter PushTable4 sets.
        If IsDBNull(DataView4(rn)(itm)) Then
            ReadDataView4 = ""
        Else
            ReadDataView4 = DataView4(rn)(itm)
        End If

    End Function

    '********************************************************
    '機能  : null を考慮したDataView[rn][itm] -->数値
    '引数  : rn = 行No
    '        itm = 列名称
    '戻り値: null=>0
    '********************************************************
    Private Function ReadDataView4int(ByVal rn As Integer, _
                                      ByVal itm As String) As Integer

        If IsDBNull(DataView4(rn)(itm)) Then
            ReadDataView4int = 0
        Else
            ' Converted by the same Visual Basic rules as ReadDataView3int, so a fractional value
            ' is rounded rather than truncated.
            ReadDataView4int = DataView4(rn)(itm)
        End If

    End Function

    '********************************************************
    '機能  : null を考慮したDataView[rn][itm] -->数値
    '引数  : rn = 行No
    '        itm = 列名称
    '戻り値: null=>0
    '********************************************************
    Private Function ReadDataView4dbl(ByVal rn As Integer, _
                                      ByVal itm As String) As Double

        If IsDBNull(DataView4(rn)(itm)) Then
            ReadDataView4dbl = 0
        Else
            ' As with ReadDataView3dbl, DBNull and a stored zero both come back as 0.
            ReadDataView4dbl = DataView4(rn)(itm)
        End If

    End Function

End Class
