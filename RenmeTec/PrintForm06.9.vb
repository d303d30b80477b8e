' Loads one housing record's figures from two filtered DataViews into Layer22, Layer23 and
' form-level arrays, then derives the site-area totals, the coverage ratio, the total floor area
' and the floor-area ratio. PushTable22 reads the raw columns first and only then computes,
' because every derived value reads arrays that this same call has just filled. Each ratio goes
' through the same two steps: a pre-round to one extra digit, then a final step chosen by the mode
' string in NumericRound, with ROUNDKEISUM, ROUNDKEISUP and NumberDigits supplying the amounts.
' The Clear routines blank the Layer21, Layer21_1 and Layer21_2 fields to empty strings and zero
' switches.
Option Strict Off
Option Explicit On
Partial Public Class PrintForm06
    Inherits System.Windows.Forms.Form

#Region " SQLコマンド"
#End Region

#Region "データをPrecision1（タイトル）から読み込む"
    ''' <summary>
    ''' Fills Layer22 from the first row whose HousingID equals SelectIndex, copies the area columns
    ''' into SiteArea, ConstArea, TotalArea and the capacity and ratio arrays, and writes the
    ''' results to SiteAreaTotal1/2, SiteAreaTotalCapacity, SiteAreaTotalRatio, ConstAreaRatio,
    ''' TotalAreaTotal and TotalAreaCapacity. NumberDigits and the rounding tables must already be
    ''' set when it runs.
    ''' </summary>
    Private Sub PushTable22()
        Dim selfil21_1 As String

        Dim SiteAreaAccept(3) As Double
        Dim DataN As Integer
        Dim I, K As Integer
        Dim ArrTotalArea(4) As Double

        ' Erase followed by ReDim gives zero-filled arrays on every call. Without this, the +=
        ' sums below would add to the totals of the previous record, and a record with no row
        ' would keep the old areas.
        Erase SiteArea
        ReDim SiteArea(1, 3)
        Erase TotalArea
        ReDim TotalArea(4, 2)

        ' The filter is built by plain concatenation, so SelectIndex must render as a number that
        ' the DataView expression syntax accepts. The filter stays on DataView22 after this method
        ' returns.
        selfil21_1 = "HousingID = " & SelectIndex
        DataView22.RowFilter = selfil21_1

        ' Only row 0 is read. If several rows share the HousingID, the rest are ignored, and which
        ' one comes first depends on the view's sort order.
        DataN = DataView22.Count
        If DataN > 0 Then
            Layer22.Address0101 = ReadDataView22(0, "Address0101")
            Layer22.Address0102 = ReadDataView22(0, "Address0102")
            Layer22.Address0201 = ReadDataView22(0, "Address0201")
            Layer22.Address0202 = ReadDataView22(0, "Address0202")
            Layer22.CityPlan = ReadDataView22int(0, "CityPlan")
            Layer22.Fire = ReadDataView22int(0, "Fire")
            Layer22.Fire4 = ReadDataView22int(0, "Fire4")
            Layer22.Fire4Name = ReadDataView22(0, "Fire4Name")
            Layer22.OtherAddress = ReadDataView22(0, "OtherAddress")
            Layer22.LoadWidth = ReadDataView22dbl(0, "LoadWidth")
            Layer22.LoadLength = ReadDataView22dbl(0, "LoadLength")
            Layer22.SiteArea0101 = ReadDataView22dbl(0, "SiteArea0101")
            ' SiteArea is a 2 x 4 grid: row 0 holds the four SiteArea01xx columns and row 1 the
            ' SiteArea02xx columns, each indexed by the last digit minus one.
            SiteArea(0, 0) = Layer22.SiteArea0101
            Layer22.SiteArea0102 = ReadDataView22dbl(0, "SiteArea0102")
            SiteArea(0, 1) = Layer22.SiteArea0102
            Layer22.SiteArea0103 = ReadDataView22dbl(0, "SiteArea0103")
            SiteArea(0, 2) = Layer22.SiteArea0103
            Layer22.SiteArea0104 = ReadDataView22dbl(0, "SiteArea0104")
            SiteArea(0, 3) = Layer22.SiteArea0104
            Layer22.SiteArea0201 = ReadDataView22dbl(0, "SiteArea0201")
            SiteArea(1, 0) = Layer22.SiteArea0201
            Layer22.SiteArea0202 = ReadDataView22dbl(0, "SiteArea0202")
            SiteArea(1, 1) = Layer22.SiteArea0202
            Layer22.SiteArea0203 = ReadDataView22dbl(0, "SiteArea0203")
            SiteArea(1, 2) = Layer22.SiteArea0203
            Layer22.SiteArea0204 = ReadDataView22dbl(0, "SiteArea0204")
            SiteArea(1, 3) = Layer22.SiteArea0204
            Layer22.SiteAreaUse01 = ReadDataView22(0, "SiteAreaUse01")
            Layer22.SiteAreaUse02 = ReadDataView22(0, "SiteAreaUse02")
            Layer22.SiteAreaUse03 = ReadDataView22(0, "SiteAreaUse03")
            Layer22.SiteAreaUse04 = ReadDataView22(0, "SiteAreaUse04")
            Layer22.SiteAreaCapacity1 = ReadDataView22dbl(0, "SiteAreaCapacity1")
            ' SiteAreaCapacityArr and SiteAreaRatioArr are not re-dimensioned here, so slots 0 to
            ' 3 must already exist.
            SiteAreaCapacityArr(0) = Layer22.SiteAreaCapacity1
            Layer22.SiteAreaCapacity2 = ReadDataView22dbl(0, "SiteAreaCapacity2")
            SiteAreaCapacityArr(1) = Layer22.SiteAreaCapacity2
            Layer22.SiteAreaCapacity3 = ReadDataView22dbl(0, "SiteAreaCapacity3")
            SiteAreaCapacityArr(2) = Layer22.SiteAreaCapacity3
            Layer22.SiteAreaCapacity4 = ReadDataView22dbl(0, "SiteAreaCapacity4")
            SiteAreaCapacityArr(3) = Layer22.SiteAreaCapacity4

            Layer22.SiteAreaRatio1 = ReadDataView22dbl(0, "SiteAreaRatio1")
            SiteAreaRatioArr(0) = Layer22.SiteAreaRatio1
            Layer22.SiteAreaRatio2 = ReadDataView22dbl(0, "SiteAreaRatio2")
            SiteAreaRatioArr(1) = Layer22.SiteAreaRatio2
            Layer22.SiteAreaRatio3 = ReadDataView22dbl(0, "SiteAreaRatio3")
            SiteAreaRatioArr(2) = Layer22.SiteAreaRatio3
            Layer22.SiteAreaRatio4 = ReadDataView22dbl(0, "SiteAreaRatio4")
            SiteAreaRatioArr(3) = Layer22.SiteAreaRatio4
            Layer22.SiteAreaNote = ReadDataView22(0, "SiteAreaNote")
            Layer22.MainUseClass = ReadDataView22(0, "MainUseClass")
            Layer22.MainUseName = ReadDataView22(0, "MainUseName")
            Layer22.ConstClass = ReadDataView22int(0, "ConstClass")
            Layer22.ConstAreaArea1 = ReadDataView22dbl(0, "ConstAreaArea1")
            ' ConstArea slots 0 and 1 hold the two building areas. Slot 2 is overwritten with
            ' their sum further down.
            ConstArea(0) = Layer22.ConstAreaArea1
            Layer22.ConstAreaArea2 = ReadDataView22dbl(0, "ConstAreaArea2")
            ConstArea(1) = Layer22.ConstAreaArea2

            Layer22.TotalAreaAll1 = ReadDataView22dbl(0, "TotalAreaAll1")
            TotalArea(0, 0) = Layer22.TotalAreaAll1
            Layer22.TotalAreaAll2 = ReadDataView22dbl(0, "TotalAreaAll2")
            TotalArea(0, 1) = Layer22.TotalAreaAll2
            Layer22.TotalAreaUnder1 = ReadDataView22dbl(0, "TotalAreaUnder1")
            TotalArea(1, 0) = Layer22.TotalAreaUnder1
            Layer22.TotalAreaUnder2 = ReadDataView22dbl(0, "TotalAreaUnder2")
            TotalArea(1, 1) = Layer22.TotalAreaUnder2
            Layer22.TotalAreaCommon1 = ReadDataView22dbl(0, "TotalAreaCommon1")
            TotalArea(2, 0) = Layer22.TotalAreaCommon1
            Layer22.TotalAreaCommon2 = ReadDataView22dbl(0, "TotalAreaCommon2")
            TotalArea(2, 1) = Layer22.TotalAreaCommon2
            Layer22.TotalAreaGarage1 = ReadDataView22dbl(0, "TotalAreaGarage1")
            TotalArea(3, 0) = Layer22.TotalAreaGarage1
            Layer22.TotalAreaGarage2 = ReadDataView22dbl(0, "TotalAreaGarage2")
            TotalArea(3, 1) = Layer22.TotalAreaGarage2
            Layer22.TotalAreaResidence1 = ReadDataView22dbl(0, "TotalAreaResidence1")
            TotalArea(4, 0) = Layer22.TotalAreaResidence1
            Layer22.TotalAreaResidence2 = ReadDataView22dbl(0, "TotalAreaResidence2")
            TotalArea(4, 1) = Layer22.TotalAreaResidence2

            Layer22.BuildingNumb = ReadDataView22int(0, "BuildingNumb")
            Layer22.BuildingOther = ReadDataView22int(0, "BuildingOther")
            Layer22.BuildingHeight1 = ReadDataView22dbl(0, "BuildingHeight1")
            Layer22.BuildingHeight2 = ReadDataView22dbl(0, "BuildingHeight2")
            Layer22.BuildingLayer0101 = ReadDataView22int(0, "BuildingLayer0101")
            Layer22.BuildingLayer0102 = ReadDataView22int(0, "BuildingLayer0102")
            Layer22.BuildingLayer0201 = ReadDataView22int(0, "BuildingLayer0201")
            Layer22.BuildingLayer0202 = ReadDataView22int(0, "BuildingLayer0202")
            Layer22.BuildingStructure1 = ReadDataView22(0, "BuildingStructure1")
            Layer22.BuildingStructure2 = ReadDataView22(0, "BuildingStructure2")
            Layer22.SpecialCase = ReadDataView22int(0, "SpecialCase")
            Layer22.SpecialCaseClass = ReadDataView22int(0, "SpecialCaseClass")
            Layer22.Permission = ReadDataView22(0, "Permission")
            Layer22.Permission2 = ReadDataView22(0, "Permission2")
            Layer22.StartDateYear = ReadDataView22(0, "StartDateYear")
            Layer22.StartDateMonth = ReadDataView22(0, "StartDateMonth")
            Layer22.StartDateDay = ReadDataView22(0, "StartDateDay")
            Layer22.CompletDateYear = ReadDataView22(0, "CompletDateYear")
            Layer22.CompletDateMonth = ReadDataView22(0, "CompletDateMonth")
            Layer22.CompletDateDay = ReadDataView22(0, "CompletDateDay")
            Layer22.SpecDate01Num = ReadDataView22(0, "SpecDate01Num")
            Layer22.SpecDate01Year = ReadDataView22(0, "SpecDate01Year")
            Layer22.SpecDate01Month = ReadDataView22(0, "SpecDate01Month")
            Layer22.SpecDate01Day = ReadDataView22(0, "SpecDate01Day")
            Layer22.SpecDate01Name = ReadDataView22(0, "SpecDate01Name")
            Layer22.SpecDate02Num = ReadDataView22(0, "SpecDate02Num")
            Layer22.SpecDate02Year = ReadDataView22(0, "SpecDate02Year")
            Layer22.SpecDate02Month = ReadDataView22(0, "SpecDate02Month")
            Layer22.SpecDate02Day = ReadDataView22(0, "SpecDate02Day")
            Layer22.SpecDate02Name = ReadDataView22(0, "SpecDate02Name")
            Layer22.SpecDate03Num = ReadDataView22(0, "SpecDate03Num")
            Layer22.SpecDate03Year = ReadDataView22(0, "SpecDate03Year")
            Layer22.SpecDate03Month = ReadDataView22(0, "SpecDate03Month")
            Layer22.SpecDate03Day = ReadDataView22(0, "SpecDate03Day")
            Layer22.SpecDate03Name = ReadDataView22(0, "SpecDate03Name")
            Layer22.Other = ReadDataView22(0, "Other")

        Else                                                    'データがないのでクリア

            ' In this branch SiteArea and TotalArea stay at the zeros set by ReDim, so every sum
            ' below comes out 0.
            Layer22Clear()

        End If

        ' The site total adds only row 0 of SiteArea. Row 1 gets its own total, SiteAreaTotal2,
        ' and only SiteAreaTotal1 feeds the ratios below.
        SiteAreaTotal1 = 0
        For I = 0 To 3
            SiteAreaTotal1 += SiteArea(0, I)
        Next
        ' The tiny offset lifts sums stored just below a decimal boundary, such as 0.3 held as
        ' 0.29999…, before rounding to one digit more than NumberDigits(1). Math.Round accepts at
        ' most 15 digits, so NumberDigits(1) must stay at or below 14.
        SiteAreaTotal1 = System.Math.Round(SiteAreaTotal1 + 0.000000001, NumberDigits(1) + 1)
        SiteAreaTotal2 = 0
        For I = 0 To 3
            SiteAreaTotal2 += SiteArea(1, I)
        Next
        SiteAreaTotal2 = System.Math.Round(SiteAreaTotal2 + 0.000000001, NumberDigits(1) + 1)



        '敷地面積
        Layer22.SiteAreaCapacity = ReadDataView22dbl(0, "SiteAreaCapacity")
        ' This column is read outside the row check, so it assumes the filtered view has a row 0.
        Layer22.SiteAreaCapacity = System.Math.Round(Layer22.SiteAreaCapacity, NumberDigits(2) + 1)
        Select Case NumericRound(0)
            Case "切り上げ"
                ' Round-up mode: add ROUNDKEISUM, scale by ROUNDKEISUP, floor with Int, scale
                ' back. With a scale of 1 and an added 0.9, 12.5 becomes Int(13.4) = 13, while
                ' 12.0 becomes Int(12.9) = 12 and stays. How close a value may sit above a step
                ' and still be left alone therefore depends on ROUNDKEISUM.
                SiteAreaTotalCapacity = (Int((Layer22.SiteAreaCapacity + ROUNDKEISUM(0)) * ROUNDKEISUP(0))) / ROUNDKEISUP(0)
            Case "切り捨て"
                ' Truncate mode: scale, floor, scale back. With a scale of 1, 12.9 gives 12. Int
                ' floors toward negative infinity, so a negative value moves away from zero.
                SiteAreaTotalCapacity = (Int(Layer22.SiteAreaCapacity * ROUNDKEISUP(0))) / ROUNDKEISUP(0)
            Case "四捨五入"
                ' Math.Round is told to round ties away from zero. A value of exactly
                ' 12.25 rounded to 1 digit becomes 12.3, not 12.2. The pre-round to one extra
                ' digit also strips the small added offset before this step.
                SiteAreaTotalCapacity = System.Math.Round(Layer22.SiteAreaCapacity, NumberDigits(2), MidpointRounding.AwayFromZero)
        End Select
        Layer22.SiteAreaRatio = ReadDataView22dbl(0, "SiteAreaRatio")
        ' Same pre-round as the capacity value, but to NumberDigits(3) + 1 digits, since ratios
        ' use their own digit setting.
        Layer22.SiteAreaRatio = System.Math.Round(Layer22.SiteAreaRatio, NumberDigits(3) + 1)
        ' Both ratio-type values, SiteAreaTotalRatio and ConstAreaRatio, use slot 1 of
        ' NumericRound, ROUNDKEISUM, ROUNDKEISUP and NumberDigits(3). Keep the two blocks matching.
        Select Case NumericRound(1)
            Case "切り上げ"
                SiteAreaTotalRatio = (Int((Layer22.SiteAreaRatio + ROUNDKEISUM(1)) * ROUNDKEISUP(1))) / ROUNDKEISUP(1)
            Case "切り捨て"
                SiteAreaTotalRatio = (Int(Layer22.SiteAreaRatio * ROUNDKEISUP(1))) / ROUNDKEISUP(1)
            Case "四捨五入"
                SiteAreaTotalRatio = System.Math.Round(Layer22.SiteAreaRatio, NumberDigits(3), MidpointRounding.AwayFromZero)
        End Select

        '建築面積
        ConstArea(2) = 0
        ' Adds only slots 0 and 1 into slot 2. Slot 2 is cleared first because ConstArea is not
        ' re-dimensioned, and it would otherwise still hold the previous record's sum.
        For I = 0 To 1
            ConstArea(2) += ConstArea(I)
        Next
        ' The zero check keeps the ratio at 0 when there is no site area, instead of Infinity or
        ' NaN from Double division.
        If SiteAreaTotal1 = 0 Then
            ConstAreaRatio = 0
        Else
            ' The coverage ratio is a percentage of the summed row-0 site area. Building areas 30
            ' and 20 on a site total of 125 give 50 / 125 * 100 = 40.
            ConstAreaRatio = ConstArea(2) / SiteAreaTotal1 * 100 + 0.000000001
        End If

        ' Pre-round before the mode step. The offset added above is removed here, because it falls
        ' below the extra digit.
        ConstAreaRatio = System.Math.Round(ConstAreaRatio, NumberDigits(3) + 1)
        Select Case NumericRound(1)
            Case "切り上げ"
                ConstAreaRatio = (Int((ConstAreaRatio + ROUNDKEISUM(1)) * ROUNDKEISUP(1))) / ROUNDKEISUP(1)
            Case "切り捨て"
                ConstAreaRatio = (Int(ConstAreaRatio * ROUNDKEISUP(1))) / ROUNDKEISUP(1)
            Case "四捨五入"
                ConstAreaRatio = System.Math.Round(ConstAreaRatio, NumberDigits(3), MidpointRounding.AwayFromZero)
        End Select

        '延べ面積
        For I = 0 To 4
            ' Fills column 2 of each category with the sum of columns 0 and 1. This relies on
            ' ReDim having zeroed column 2 at the start of the call.
            For K = 0 To 1
                TotalArea(I, 2) += TotalArea(I, K)
            Next
        Next
        ' The caps below are applied to this local copy, so TotalArea(I, 2) keeps the uncapped
        ' sums for other readers.
        ArrTotalArea(0) = TotalArea(0, 2)
        ArrTotalArea(1) = TotalArea(1, 2)
        ArrTotalArea(2) = TotalArea(2, 2)
        ArrTotalArea(3) = TotalArea(3, 2)
        ArrTotalArea(4) = TotalArea(4, 2)

        ' Category 1 can reduce the total by at most one third of category 4, and categories 2 and
        ' 3 by at most one fifth of category 0. Example: totals 200, 50, 15, 50, 120 give caps 40,
        ' 40, 40, so 200 - 40 - 15 - 40 = 105.
        If ArrTotalArea(1) > (ArrTotalArea(4) / 3) Then
            ArrTotalArea(1) = ArrTotalArea(4) / 3
        End If
        ' Both the Common and Garage caps are measured against the same category-0 total, not
        ' against each other.
        If ArrTotalArea(2) > (ArrTotalArea(0) / 5) Then
            ArrTotalArea(2) = ArrTotalArea(0) / 5
        End If
        If ArrTotalArea(3) > (ArrTotalArea(0) / 5) Then
            ArrTotalArea(3) = ArrTotalArea(0) / 5
        End If
        ' The result can be negative if the capped deductions together exceed category 0. Nothing
        ' here clamps it.
        TotalAreaTotal = ArrTotalArea(0) - ArrTotalArea(1) - ArrTotalArea(2) - ArrTotalArea(3)

        ' Same offset-and-extra-digit pre-round as the site totals, using NumberDigits(1).
        TotalAreaTotal = System.Math.Round(TotalAreaTotal + 0.000000001, NumberDigits(1) + 1)

        '容積
        '容積
        If SiteAreaTotal1 = 0 Then
            TotalAreaCapacity = 0
        Else
            ' The floor-area ratio is a percentage of SiteAreaTotal1, like the coverage ratio. A
            ' total of 105 on a site of 125 gives 84.
            TotalAreaCapacity = TotalAreaTotal / SiteAreaTotal1 * 100 + 0.000000001
        End If

        ' The offset is added a second time here. At 1e-9 per step, it still falls below
        ' NumberDigits(2) + 1 digits and is dropped by this round.
        TotalAreaCapacity = System.Math.Round(TotalAreaCapacity + 0.000000001, NumberDigits(2) + 1)
        ' The capacity-type values use slot 0 and NumberDigits(2), the same settings as
        ' SiteAreaTotalCapacity. If the mode string matches no case, the pre-rounded value stays.
        Select Case NumericRound(0)
            Case "切り上げ"
                TotalAreaCapacity = (Int((TotalAreaCapacity + ROUNDKEISUM(0)) * ROUNDKEISUP(0))) / ROUNDKEISUP(0)
            Case "切り捨て"
                TotalAreaCapacity = (Int(TotalAreaCapacity * ROUNDKEISUP(0))) / ROUNDKEISUP(0)
            Case "四捨五入"
                TotalAreaCapacity = System.Math.Round(TotalAreaCapacity, NumberDigits(2), MidpointRounding.AwayFromZero)
        End Select
    End Sub

    ''' <summary>
    ''' Returns the column as a string, or "" when the cell is DBNull. rn must be a valid row index
    ''' in the currently filtered view, or the indexer throws.
    ''' </summary>
    Private Function ReadDataView22(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView22(rn)(itm)) Then
            ReadDataView22 = ""
        Else
            ReadDataView22 = CStr(DataView22(rn)(itm))
        End If
    End Function

    ''' <summary>
    ''' DBNull gives 0. Otherwise CInt converts the value: fractional numbers round to the nearest
    ''' even integer (2.5 gives 2), and text that is not numeric throws InvalidCastException.
    ''' </summary>
    Private Function ReadDataView22int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView22(rn)(itm)) Then
            ReadDataView22int = 0
        Else
            ReadDataView22int = CInt(DataView22(rn)(itm))
        End If
    End Function

    ''' <summary>
    ''' DBNull gives 0. Otherwise CDbl converts the value, and text that is not numeric throws
    ''' InvalidCastException.
    ''' </summary>
    Private Function ReadDataView22dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView22(rn)(itm)) Then
            ReadDataView22dbl = 0
        Else
            ReadDataView22dbl = CDbl(DataView22(rn)(itm))
        End If
    End Function

    ''' <summary>
    ''' Applies the same HousingID filter to DataView23 and copies the two picture columns from row
    ''' 0, or clears Layer23 when nothing matches.
    ''' </summary>
    Private Sub PushTable23()
        Dim selfil21_2 As String
        Dim DataN As Integer

        selfil21_2 = "HousingID = " & SelectIndex
        DataView23.RowFilter = selfil21_2

        DataN = DataView23.Count
        ' Only the first matching row is used, as in PushTable22.
        If DataN > 0 Then
            Layer23.Picture1 = ReadDataView23(0, "Picture1")
            Layer23.Picture2 = ReadDataView23(0, "Picture2")
        Else                                                    'データがないのでクリア
            Layer23Clear()
        End If
    End Sub

    ''' <summary>
    ''' The DataView23 twin of ReadDataView22: a DBNull cell becomes "". It shares the row-index
    ''' precondition.
    ''' </summary>
    Private Function ReadDataView23(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView23(rn)(itm)) Then
            ReadDataView23 = ""
        Else
            ReadDataView23 = CStr(DataView23(rn)(itm))
        End If
    End Function

    ''' <summary>
    ''' Resets every Layer21 owner, representative and designer field to an empty string. The
    ''' Designer5 to Designer8 groups also reset their sw fields to 0.
    ''' </summary>
    Private Sub Layer21Clear()
        Layer21.OwnerKana = ""
        Layer21.OwnerName = ""
        Layer21.OwnerMail = ""
        Layer21.OwnerAddress1 = ""
        Layer21.OwnerAddress2 = ""

        Layer21.RepreQuolification = ""
        Layer21.RepreRegist1 = ""
        Layer21.RepreNum1 = ""
        Layer21.RepreName = ""
        Layer21.RepreOffice = ""

        Layer21.RepreRegist2 = ""
        Layer21.RepreNum2 = ""
        Layer21.RepreOfficeName = ""
        Layer21.RepreMail = ""
        Layer21.RepreAddress1 = ""
        Layer21.RepreAddress2 = ""
        Layer21.RepreTel = ""

        Layer21.Designer1Quolification = ""
        Layer21.Designer1Regist1 = ""
        Layer21.Designer1Num1 = ""
        Layer21.Designer1Name = ""
        Layer21.Designer1Office = ""

        Layer21.Designer1Regist2 = ""
        Layer21.Designer1Num2 = ""
        Layer21.Designer1OfficeName = ""
        Layer21.Designer1Mail = ""
        Layer21.Designer1Address1 = ""
        Layer21.Designer1Address2 = ""
        Layer21.Designer1Tel = ""
        Layer21.Designer1Books = ""

        Layer21.Designer2Quolification = ""
        Layer21.Designer2Regist1 = ""
        Layer21.Designer2Num1 = ""
        Layer21.Designer2Name = ""
        Layer21.Designer2Office = ""

        Layer21.Designer2Regist2 = ""
        Layer21.Designer2Num2 = ""
        Layer21.Designer2OfficeName = ""
        Layer21.Designer2Mail = ""
        Layer21.Designer2Address1 = ""
        Layer21.Designer2Address2 = ""
        Layer21.Designer2Tel = ""
        Layer21.Designer2Books = ""

        Layer21.Designer3Quolification = ""
        Layer21.Designer3Regist1 = ""
        Layer21.Designer3Num1 = ""
        Layer21.Designer3Name = ""
        Layer21.Designer3Office = ""

        Layer21.Designer3Regist2 = ""
        Layer21.Designer3Num2 = ""
        Layer21.Designer3OfficeName = ""
        Layer21.Designer3Mail = ""
        Layer21.Designer3Address1 = ""
        Layer21.Designer3Address2 = ""
        Layer21.Designer3Tel = ""
        Layer21.Designer3Books = ""

        Layer21.Designer4Quolification = ""
        Layer21.Designer4Regist1 = ""
        Layer21.Designer4Num1 = ""
        Layer21.Designer4Name = ""
        Layer21.Designer4Office = ""

        Layer21.Designer4Regist2 = ""
        Layer21.Designer4Num2 = ""
        Layer21.Designer4OfficeName = ""
        Layer21.Designer4Mail = ""
        Layer21.Designer4Address1 = ""
        Layer21.Designer4Address2 = ""
        Layer21.Designer4Tel = ""
        Layer21.Designer4Books = ""

        ' Designer5 to Designer8 each carry an integer sw field that is reset to 0 with their
        ' names. Designer7 and Designer8 hold three name and qualification pairs each.
        Layer21.Designer5sw = 0
        Layer21.Designer5Name = ""
        Layer21.Designer5Quolification = ""

        Layer21.Designer6sw = 0
        Layer21.Designer6Name = ""
        Layer21.Designer6Quolification = ""

        Layer21.Designer7sw = 0
        Layer21.Designer7Name1 = ""
        Layer21.Designer7Quolification1 = ""
        Layer21.Designer7Name2 = ""
        Layer21.Designer7Quolification2 = ""
        Layer21.Designer7Name3 = ""
        Layer21.Designer7Quolification3 = ""

        Layer21.Designer8sw = 0
        Layer21.Designer8Name1 = ""
        Layer21.Designer8Quolification1 = ""
        Layer21.Designer8Name2 = ""
        Layer21.Designer8Quolification2 = ""
        Layer21.Designer8Name3 = ""
        Layer21.Designer8Quolification3 = ""

    End Sub

    ''' <summary>
    ''' Blanks the four Equip groups and the Super1 and Super2 groups in Layer21_1. Each group's
    ''' fields match the field names used in the Layer21 designer groups.
    ''' </summary>
    Private Sub Layer21_1Clear()
        Layer21_1.Equip1Name = ""
        Layer21_1.Equip1OfficeName = ""
        Layer21_1.Equip1Mail = ""
        Layer21_1.Equip1Address1 = ""
        Layer21_1.Equip1Address2 = ""
        Layer21_1.Equip1Tel = ""
        Layer21_1.Equip1Num = ""
        Layer21_1.Equip1Books = ""

        Layer21_1.Equip2Name = ""
        Layer21_1.Equip2OfficeName = ""
        Layer21_1.Equip2Mail = ""
        Layer21_1.Equip2Address1 = ""
        Layer21_1.Equip2Address2 = ""
        Layer21_1.Equip2Tel = ""
        Layer21_1.Equip2Num = ""
        Layer21_1.Equip2Books = ""

        Layer21_1.Equip3Name = ""
        Layer21_1.Equip3OfficeName = ""
        Layer21_1.Equip3Mail = ""
        Layer21_1.Equip3Address1 = ""
        Layer21_1.Equip3Address2 = ""
        Layer21_1.Equip3Tel = ""
        Layer21_1.Equip3Num = ""
        Layer21_1.Equip3Books = ""

        Layer21_1.Equip4Name = ""
        Layer21_1.Equip4OfficeName = ""
        Layer21_1.Equip4Mail = ""
        Layer21_1.Equip4Address1 = ""
        Layer21_1.Equip4Address2 = ""
        Layer21_1.Equip4Tel = ""
        Layer21_1.Equip4Num = ""
        Layer21_1.Equip4Books = ""

        Layer21_1.Super1Quolification = ""
        Layer21_1.Super1Regist1 = ""
        Layer21_1.Super1Num1 = ""
        Layer21_1.Super1Name = ""
        Layer21_1.Super1Office = ""

        Layer21_1.Super1Regist2 = ""
        Layer21_1.Super1Num2 = ""
        Layer21_1.Super1OfficeName = ""
        Layer21_1.Super1Mail = ""
        Layer21_1.Super1Address1 = ""
        Layer21_1.Super1Address2 = ""
        Layer21_1.Super1Tel = ""
        Layer21_1.Super1Books = ""

        Layer21_1.Super2Quolification = ""
        Layer21_1.Super2Regist1 = ""
        Layer21_1.Super2Num1 = ""
        Layer21_1.Super2Name = ""
        Layer21_1.Super2Office = ""

        Layer21_1.Super2Regist2 = ""
        Layer21_1.Super2Num2 = ""
        Layer21_1.Super2OfficeName = ""
        Layer21_1.Super2Mail = ""
        Layer21_1.Super2Address1 = ""
        Layer21_1.Super2Address2 = ""
        Layer21_1.Super2Tel = ""
        Layer21_1.Super2Books = ""

    End Sub

    ''' <summary>
    ''' Blanks Super3, Super4 and the Const fields in Layer21_2, including its Note field.
    ''' </summary>
    Private Sub Layer21_2Clear()
        Layer21_2.Super3Quolification = ""
        Layer21_2.Super3Regist1 = ""
        Layer21_2.Super3Num1 = ""
        Layer21_2.Super3Name = ""
        Layer21_2.Super3Office = ""

        Layer21_2.Super3Regist2 = ""
        Layer21_2.Super3Num2 = ""
        Layer21_2.Super3OfficeName = ""
        Layer21_2.Super3Mail = ""
        Layer21_2.Super3Address1 = ""
        Layer21_2.Super3Address2 = ""
        Layer21_2.Super3Tel = ""
        Layer21_2.Super3Books = ""

        Layer21_2.Super4Quolification = ""
        Layer21_2.Super4Regist1 = ""
        Layer21_2.Super4Num1 = ""
        Layer21_2.Super4Name = ""
        Layer21_2.Super4Office = ""

        Layer21_2.Super4Regist2 = ""
        Layer21_2.Super4Num2 = ""
        Layer21_2.Super4OfficeName = ""
        Layer21_2.Super4Mail = ""
        Layer21_2.Super4Address1 = ""
        Layer21_2.Super4Address2 = ""
        Layer21_2.Super4Tel = ""
        Layer21_2.Super4Books = ""

        Layer21_2.ConstName = ""
        Layer21_2.ConstRegist = ""
        Layer21_2.ConstNum = ""
        Layer21_2.ConstOfficeName = ""
        Layer21_2.ConstMail = ""
        Layer21_2.ConstAddress1 = ""
        Layer21_2.ConstAddress2 = ""
        Layer21_2.ConstTel = ""
        Layer21_2.Note = ""

    End Sub

#End Region
End Class
