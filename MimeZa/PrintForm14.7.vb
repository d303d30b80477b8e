' Loads one housing record's building-summary data from three filtered data views into the
' Layer72, Layer73 and Layer73_1 structures and into parallel numeric arrays held in form fields.
' PushTable72 filters DataView72 by SelectIndex, copies the first matching row, then derives
' site-area totals and the coverage and floor-area ratios. Each ratio is rounded by the mode
' chosen in NumericRound, to digit counts taken from NumberDigits. PushTable73 filters DataView73
' and DataView73_1 by SelectIndex and a number, fills the 25-row FloorArea25 table, and sums its
' third column from the first two. Small reader functions turn DBNull into an empty string or
' zero, and every result is left in form-level fields rather than returned.
Imports GrapeCity.Win.Input
Imports System.Drawing.Printing

Partial Public Class PrintForm14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the DataView72 row for SelectIndex and derives the totals and ratios kept in form
    ''' fields. The Japanese Select Case labels mean round up, round down and round half up. Each
    ''' derived figure is first summed or divided, then pre-rounded one digit past its display
    ''' precision, then rounded by the mode in NumericRound.
    ''' </summary>
    Private Sub PushTable72()
        '建築物概要書(表72)
        'Reading of a slip(伝票)

        Dim Sql As String
        Dim i As Integer
        Dim j As Integer
        Dim cap As Integer
        ' Five elements, indices 0 to 4, one per row of TotalArea; it receives the row totals so
        ' they can be capped without changing TotalArea itself.
        Dim system_parts(4) As Double

        ' ReDim without Preserve reallocates both arrays filled with zeros on every call. Column 2
        ' of TotalArea is accumulated into further down, so without this reset a second call would
        ' add onto the previous totals.
        ReDim SiteArea(1, 3)
        ReDim TotalArea(4, 2)

        ' The expression compares HousingID with SelectIndex and replaces any earlier filter on
        ' the view; the reader functions index the filtered rows.
        Sql = "HousingID = " & SelectIndex
        DataView72.RowFilter = Sql
        cap = DataView72.Count
        If cap > 0 Then
            ' Only row 0 of the filtered view is read; when several rows share the HousingID, the
            ' others are ignored.
            Layer72.Address0101 = ReadDataView72(0, "Address0101")
            Layer72.Address0102 = ReadDataView72(0, "Address0102")
            Layer72.Address0201 = ReadDataView72(0, "Address0201")
            Layer72.Address0202 = ReadDataView72(0, "Address0202")
            Layer72.Fire = ReadDataView72int(0, "Fire")
            Layer72.OtherAddress = ReadDataView72(0, "OtherAddress")
            Layer72.LoadWidth = ReadDataView72dbl(0, "LoadWidth")
            Layer72.LoadLength = ReadDataView72dbl(0, "LoadLength")
            Layer72.SiteArea0101 = ReadDataView72dbl(0, "SiteArea0101")
            ' Each site-area value is stored twice: as a Layer72 property and in SiteArea, where
            ' the first index picks the 01 or 02 set and the second index picks columns 01 to 04.
            ' The totals below read only the array.
            SiteArea(0, 0) = Layer72.SiteArea0101
            Layer72.SiteArea0102 = ReadDataView72dbl(0, "SiteArea0102")
            SiteArea(0, 1) = Layer72.SiteArea0102
            Layer72.SiteArea0103 = ReadDataView72dbl(0, "SiteArea0103")
            SiteArea(0, 2) = Layer72.SiteArea0103
            Layer72.SiteArea0104 = ReadDataView72dbl(0, "SiteArea0104")
            SiteArea(0, 3) = Layer72.SiteArea0104
            Layer72.SiteArea0201 = ReadDataView72dbl(0, "SiteArea0201")
            SiteArea(1, 0) = Layer72.SiteArea0201
            Layer72.SiteArea0202 = ReadDataView72dbl(0, "SiteArea0202")
            SiteArea(1, 1) = Layer72.SiteArea0202
            Layer72.SiteArea0203 = ReadDataView72dbl(0, "SiteArea0203")
            SiteArea(1, 2) = Layer72.SiteArea0203
            Layer72.SiteArea0204 = ReadDataView72dbl(0, "SiteArea0204")
            SiteArea(1, 3) = Layer72.SiteArea0204

            Layer72.SiteAreaUse01 = ReadDataView72(0, "SiteAreaUse01")
            Layer72.SiteAreaUse02 = ReadDataView72(0, "SiteAreaUse02")
            Layer72.SiteAreaUse03 = ReadDataView72(0, "SiteAreaUse03")
            Layer72.SiteAreaUse04 = ReadDataView72(0, "SiteAreaUse04")
            Layer72.SiteAreaCapacity1 = ReadDataView72dbl(0, "SiteAreaCapacity1")
            ' Indices 0 to 3 of SiteAreaCapacityArr and SiteAreaRatioArr match suffixes 1 to 4.
            ' These arrays are not re-dimensioned in this method, so they must already have four
            ' elements.
            SiteAreaCapacityArr(0) = Layer72.SiteAreaCapacity1
            Layer72.SiteAreaCapacity2 = ReadDataView72dbl(0, "SiteAreaCapacity2")
            SiteAreaCapacityArr(1) = Layer72.SiteAreaCapacity2
            Layer72.SiteAreaCapacity3 = ReadDataView72dbl(0, "SiteAreaCapacity3")
            SiteAreaCapacityArr(2) = Layer72.SiteAreaCapacity3
            Layer72.SiteAreaCapacity4 = ReadDataView72dbl(0, "SiteAreaCapacity4")
            SiteAreaCapacityArr(3) = Layer72.SiteAreaCapacity4
            Layer72.SiteAreaRatio1 = ReadDataView72dbl(0, "SiteAreaRatio1")
            SiteAreaRatioArr(0) = Layer72.SiteAreaRatio1
            Layer72.SiteAreaRatio2 = ReadDataView72dbl(0, "SiteAreaRatio2")
            SiteAreaRatioArr(1) = Layer72.SiteAreaRatio2
            Layer72.SiteAreaRatio3 = ReadDataView72dbl(0, "SiteAreaRatio3")
            SiteAreaRatioArr(2) = Layer72.SiteAreaRatio3
            Layer72.SiteAreaRatio4 = ReadDataView72dbl(0, "SiteAreaRatio4")
            SiteAreaRatioArr(3) = Layer72.SiteAreaRatio4
            Layer72.SiteAreaNote = ReadDataView72(0, "SiteAreaNote")


            Layer72.MainUseClass = ReadDataView72(0, "MainUseClass")
            Layer72.MainUseName = ReadDataView72(0, "MainUseName")
            Layer72.ConstClass = ReadDataView72int(0, "ConstClass")
            Layer72.ConstAreaArea1 = ReadDataView72dbl(0, "ConstAreaArea1")
            ' Element 2 of ConstArea is filled with the sum of elements 0 and 1 further down, so
            ' the array needs at least three elements.
            ConstArea(0) = Layer72.ConstAreaArea1
            Layer72.ConstAreaArea2 = ReadDataView72dbl(0, "ConstAreaArea2")
            ConstArea(1) = Layer72.ConstAreaArea2

            Layer72.TotalAreaAll1 = ReadDataView72dbl(0, "TotalAreaAll1")
            ' Rows 0 to 4 of TotalArea follow the All, Under, Common, Garage and Residence
            ' columns. Columns 0 and 1 hold the two stored values, and column 2 is left for their
            ' sum.
            TotalArea(0, 0) = Layer72.TotalAreaAll1
            Layer72.TotalAreaAll2 = ReadDataView72dbl(0, "TotalAreaAll2")
            TotalArea(0, 1) = Layer72.TotalAreaAll2
            Layer72.TotalAreaUnder1 = ReadDataView72dbl(0, "TotalAreaUnder1")
            TotalArea(1, 0) = Layer72.TotalAreaUnder1
            Layer72.TotalAreaUnder2 = ReadDataView72dbl(0, "TotalAreaUnder2")
            TotalArea(1, 1) = Layer72.TotalAreaUnder2
            Layer72.TotalAreaCommon1 = ReadDataView72dbl(0, "TotalAreaCommon1")
            TotalArea(2, 0) = Layer72.TotalAreaCommon1
            Layer72.TotalAreaCommon2 = ReadDataView72dbl(0, "TotalAreaCommon2")
            TotalArea(2, 1) = Layer72.TotalAreaCommon2
            Layer72.TotalAreaGarage1 = ReadDataView72dbl(0, "TotalAreaGarage1")
            TotalArea(3, 0) = Layer72.TotalAreaGarage1
            Layer72.TotalAreaGarage2 = ReadDataView72dbl(0, "TotalAreaGarage2")
            TotalArea(3, 1) = Layer72.TotalAreaGarage2
            Layer72.TotalAreaResidence1 = ReadDataView72dbl(0, "TotalAreaResidence1")
            TotalArea(4, 0) = Layer72.TotalAreaResidence1
            Layer72.TotalAreaResidence2 = ReadDataView72dbl(0, "TotalAreaResidence2")
            TotalArea(4, 1) = Layer72.TotalAreaResidence2
            ' Integer fields go through ReadDataView72int, so a stored non-integral number is
            ' converted by Visual Basic's implicit conversion, which rounds halves to even (2.5
            ' becomes 2).
            Layer72.BuildingNumb = ReadDataView72int(0, "BuildingNumb")
            Layer72.BuildingOther = ReadDataView72int(0, "BuildingOther")
            ' Date parts stay as separate strings and are neither parsed nor validated here.
            Layer72.StartDateYear = ReadDataView72(0, "StartDateYear")
            Layer72.StartDateMonth = ReadDataView72(0, "StartDateMonth")
            Layer72.StartDateDay = ReadDataView72(0, "StartDateDay")
            Layer72.CompletDateYear = ReadDataView72(0, "CompletDateYear")
            Layer72.CompletDateMonth = ReadDataView72(0, "CompletDateMonth")
            Layer72.CompletDateDay = ReadDataView72(0, "CompletDateDay")
            Layer72.Other = ReadDataView72(0, "Other")
            Layer72.Note = ReadDataView72(0, "Note")
        Else
            'レコードが無い時
            Layer72Clear()
        End If

        '敷地面積１－計
        SiteAreaTotal1 = 0
        ' Sums the four site areas of set 0; for example, 120.5 + 80.25 + 0 + 0 gives 200.75
        ' before the nudge and rounding.
        For i = 0 To 3
            SiteAreaTotal1 = SiteAreaTotal1 + SiteArea(0, i)
        Next i
        ' The 1.0E-9 nudge lifts sums that binary floating point leaves just under a rounding
        ' boundary. Example: 1.005 is stored slightly below itself, so Round(1.005, 2) gives 1.00
        ' without the nudge and 1.01 with it. One digit more than NumberDigits(1) is kept.
        SiteAreaTotal1 = System.Math.Round(SiteAreaTotal1 + 1.0E-9, NumberDigits(1) + 1)

        '敷地面積２－計
        SiteAreaTotal2 = 0
        ' Same sum for SiteArea(1, 0 to 3), with the same nudge and rounding.
        For i = 0 To 3
            SiteAreaTotal2 = SiteAreaTotal2 + SiteArea(1, i)
        Next i
        SiteAreaTotal2 = System.Math.Round(SiteAreaTotal2 + 1.0E-9, NumberDigits(1) + 1)

        '敷地面積のa
        Layer72.SiteAreaCapacity = ReadDataView72dbl(0, "SiteAreaCapacity")
        ' Pre-rounding to one digit beyond NumberDigits(2) removes floating-point residue, so the
        ' truncation in round-up or round-down below acts on the intended digits.
        Layer72.SiteAreaCapacity = System.Math.Round(Layer72.SiteAreaCapacity, NumberDigits(2) + 1)
        ' NumericRound(0), NumberDigits(2) and index 0 of ROUNDKEISUM and ROUNDKEISUP govern the
        ' capacity figures. Index 1 with NumberDigits(3) governs the ratio figures. If the setting
        ' matches none of the three cases, SiteAreaTotalCapacity is not assigned and keeps its
        ' value from the previous call.
        Select Case NumericRound(0)
            ' The result is the largest multiple of 1/ROUNDKEISUP(0) not above the value plus
            ' ROUNDKEISUM(0). For instance, with ROUNDKEISUP(0) = 100 and ROUNDKEISUM(0) = 0.0099,
            ' 12.341 becomes Int(1235.09) / 100 = 12.35.
            Case "切り上げ"
                SiteAreaTotalCapacity = Int((Layer72.SiteAreaCapacity + ROUNDKEISUM(0)) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "切り捨て"
                ' Int floors the scaled value: with ROUNDKEISUP(0) = 100, 12.347 gives Int(1234.7)
                ' = 1234, so 12.34. Because Int floors rather than truncates, a negative value
                ' moves away from zero (-1.235 gives -1.24).
                SiteAreaTotalCapacity = Int(Layer72.SiteAreaCapacity * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "四捨五入"
                ' AwayFromZero rounds a midpoint up in magnitude (at zero digits 2.5 gives 3),
                ' whereas the pre-rounding call above uses the default mode, which would give 2.
                SiteAreaTotalCapacity = System.Math.Round(Layer72.SiteAreaCapacity, NumberDigits(2), System.MidpointRounding.AwayFromZero)
        End Select

        '敷地面積のAに対する比率
        Layer72.SiteAreaRatio = ReadDataView72dbl(0, "SiteAreaRatio")
        ' Same pre-rounding as for the capacity, here to one digit beyond NumberDigits(3).
        Layer72.SiteAreaRatio = System.Math.Round(Layer72.SiteAreaRatio, NumberDigits(3) + 1)
        ' If NumericRound(1) matches none of the three strings, SiteAreaTotalRatio keeps its value
        ' from the previous call.
        Select Case NumericRound(1)
            Case "切り上げ"
                SiteAreaTotalRatio = Int((Layer72.SiteAreaRatio + ROUNDKEISUM(1)) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "切り捨て"
                SiteAreaTotalRatio = Int(Layer72.SiteAreaRatio * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "四捨五入"
                SiteAreaTotalRatio = System.Math.Round(Layer72.SiteAreaRatio, NumberDigits(3), System.MidpointRounding.AwayFromZero)
        End Select

        '建築面積の計（両４－計）	
        ConstArea(2) = 0
        ' ConstArea(2) is reset just above, so the loop yields exactly element 0 plus element 1 on
        ' every call.
        For i = 0 To 1
            ConstArea(2) += ConstArea(i)
        Next
        '建ぺい率
        If SiteAreaTotal1 = 0 Then
            ConstAreaRatio = 0
        Else
            ' Example: building areas summing to 60 on a site total of 200 give 60 / 200 * 100 =
            ' 30, plus the nudge, before rounding.
            ConstAreaRatio = ConstArea(2) / SiteAreaTotal1 * 100 + 1.0E-9
        End If
        ConstAreaRatio = System.Math.Round(ConstAreaRatio, NumberDigits(3) + 1)
        ' If NumericRound(1) matches no case, ConstAreaRatio keeps the pre-rounded value from the
        ' line above, not an older value.
        Select Case NumericRound(1)
            Case "切り上げ"
                ConstAreaRatio = Int((ConstAreaRatio + ROUNDKEISUM(1)) * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "切り捨て"
                ConstAreaRatio = Int(ConstAreaRatio * ROUNDKEISUP(1)) / ROUNDKEISUP(1)
            Case "四捨五入"
                ConstAreaRatio = System.Math.Round(ConstAreaRatio, NumberDigits(3), System.MidpointRounding.AwayFromZero)
        End Select

        '延べ面積
        For i = 0 To 4
            ' Column 2 starts at zero from the ReDim, so each row total is column 0 plus column 1,
            ' for example 300 + 200 = 500.
            For j = 0 To 1
                TotalArea(i, 2) = TotalArea(i, 2) + TotalArea(i, j)
            Next
        Next

        ' The caps below change only these copies; TotalArea keeps the uncapped row totals.
        system_parts(0) = TotalArea(0, 2)
        system_parts(1) = TotalArea(1, 2)
        system_parts(2) = TotalArea(2, 2)
        system_parts(3) = TotalArea(3, 2)
        system_parts(4) = TotalArea(4, 2)


        ' Row 1 may remove at most one third of row 4. Example: totals 500, 90, 120, 30 and 240
        ' cap row 1 at 80 and row 2 at 100 and leave row 3 at 30, so TotalAreaTotal is 500 - 80 -
        ' 100 - 30 = 290.
        If system_parts(1) > system_parts(4) / 3 Then
            system_parts(1) = system_parts(4) / 3
        End If

        ' Rows 2 and 3 are each capped at one fifth of row 0 independently, so together they can
        ' remove up to two fifths of it.
        If system_parts(2) > system_parts(0) / 5 Then
            system_parts(2) = system_parts(0) / 5
        End If
        If system_parts(3) > system_parts(0) / 5 Then
            system_parts(3) = system_parts(0) / 5
        End If

        ' Rows 1 to 3 are subtracted from row 0. Row 4 only bounds row 1 and is not subtracted
        ' itself.
        TotalAreaTotal = system_parts(0) - system_parts(1) - system_parts(2) - system_parts(3)
        TotalAreaTotal = System.Math.Round(TotalAreaTotal + 1.0E-9, NumberDigits(1) + 1)
        '容積率
        If SiteAreaTotal1 = 0 Then
            TotalAreaCapacity = 0
        Else
            ' Example: 290 on a site total of 200 gives 145. With a nonzero site total, the value
            ' carries this nudge and the one on the next line, 2.0E-9 in all.
            TotalAreaCapacity = TotalAreaTotal / SiteAreaTotal1 * 100 + 1.0E-9
        End If
        TotalAreaCapacity = System.Math.Round(TotalAreaCapacity + 1.0E-9, NumberDigits(2) + 1)
        ' When NumericRound(0) matches no case, TotalAreaCapacity keeps the pre-rounded value from
        ' the line above.
        Select Case NumericRound(0)
            Case "切り上げ"
                TotalAreaCapacity = Int((TotalAreaCapacity + ROUNDKEISUM(0)) * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "切り捨て"
                TotalAreaCapacity = Int(TotalAreaCapacity * ROUNDKEISUP(0)) / ROUNDKEISUP(0)
            Case "四捨五入"
                TotalAreaCapacity = System.Math.Round(TotalAreaCapacity, NumberDigits(2), System.MidpointRounding.AwayFromZero)
        End Select
    End Sub

    ''' <summary>
    ''' Returns column itm of row rn of the currently filtered DataView72, with DBNull mapped to an
    ''' empty string. Any other value goes through Visual Basic's implicit conversion to String. An
    ''' rn beyond the filtered row count makes the view's indexer throw. Every caller passes 0.
    ''' </summary>
    Private Function ReadDataView72(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView72(rn)(itm)) Then
            ReadDataView72 = ""
        Else
            ReadDataView72 = DataView72(rn)(itm)
        End If
    End Function
    ''' <summary>
    ''' DBNull becomes 0, so callers cannot tell a missing value from a stored 0.
    ''' </summary>
    Private Function ReadDataView72int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView72(rn)(itm)) Then
            ReadDataView72int = 0
        Else
            ReadDataView72int = DataView72(rn)(itm)
        End If
    End Function
    ''' <summary>
    ''' DBNull becomes 0. Stored text that is not numeric makes the implicit conversion throw an
    ''' InvalidCastException.
    ''' </summary>
    Private Function ReadDataView72dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView72(rn)(itm)) Then
            ReadDataView72dbl = 0
        Else
            ReadDataView72dbl = DataView72(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Loads the entry whose Number column equals rnm for SelectIndex; rnm is matched against
    ''' Number, not used as a row position. DataView73 feeds Layer73 and FloorArea25 rows 0 to 11,
    ''' and DataView73_1 feeds Layer73_1 and rows 12 to 24.
    ''' </summary>
    Private Sub PushTable73(ByVal rnm As Integer)
        '建築物概要書(表73)
        'Reading of a slip(伝票)
        Dim Sql As String
        Dim cap As Integer

        ' Both views are filtered by this one expression, so both need HousingID and Number
        ' columns.
        Sql = "HousingID = " & SelectIndex & " And Number = " & rnm

        DataView73.RowFilter = Sql
        cap = DataView73.Count
        If cap > 0 Then
            ' Only row 0 is read; any further row with the same HousingID and Number is ignored.
            Layer73.Number = ReadDataView73int(0, "Number")
            Layer73.ConstClass = ReadDataView73int(0, "ConstClass")
            Layer73.Structure1 = ReadDataView73(0, "Structure1")
            Layer73.Structure2 = ReadDataView73(0, "Structure2")
            Layer73.HeightMax = ReadDataView73dbl(0, "HeightMax")
            Layer73.HeightEavesMax = ReadDataView73dbl(0, "HeightEavesMax")

            ' In each group, the lower-numbered columns go to Layer73 as strings. Columns ending
            ' 04 and 05 go as Doubles into columns 0 and 1 of the next FloorArea25 row.
            Layer73.FloorArea1101 = ReadDataView73(0, "FloorArea1101")
            Layer73.FloorArea1102 = ReadDataView73(0, "FloorArea1102")
            Layer73.FloorArea1103 = ReadDataView73(0, "FloorArea1103")
            ' FloorArea25 is not re-dimensioned here, so it must already have at least 25 rows and
            ' 3 columns.
            FloorArea25(0, 0) = ReadDataView73dbl(0, "FloorArea1104")
            FloorArea25(0, 1) = ReadDataView73dbl(0, "FloorArea1105")

            Layer73.FloorArea1202 = ReadDataView73(0, "FloorArea1202")
            Layer73.FloorArea1203 = ReadDataView73(0, "FloorArea1203")
            FloorArea25(1, 0) = ReadDataView73dbl(0, "FloorArea1204")
            FloorArea25(1, 1) = ReadDataView73dbl(0, "FloorArea1205")

            Layer73.FloorArea1302 = ReadDataView73(0, "FloorArea1302")
            Layer73.FloorArea1303 = ReadDataView73(0, "FloorArea1303")
            FloorArea25(2, 0) = ReadDataView73dbl(0, "FloorArea1304")
            FloorArea25(2, 1) = ReadDataView73dbl(0, "FloorArea1305")

            Layer73.FloorArea1402 = ReadDataView73(0, "FloorArea1402")
            Layer73.FloorArea1403 = ReadDataView73(0, "FloorArea1403")
            FloorArea25(3, 0) = ReadDataView73dbl(0, "FloorArea1404")
            FloorArea25(3, 1) = ReadDataView73dbl(0, "FloorArea1405")

            Layer73.FloorArea2101 = ReadDataView73(0, "FloorArea2101")
            Layer73.FloorArea2102 = ReadDataView73(0, "FloorArea2102")
            Layer73.FloorArea2103 = ReadDataView73(0, "FloorArea2103")
            FloorArea25(4, 0) = ReadDataView73dbl(0, "FloorArea2104")
            FloorArea25(4, 1) = ReadDataView73dbl(0, "FloorArea2105")

            Layer73.FloorArea2202 = ReadDataView73(0, "FloorArea2202")
            Layer73.FloorArea2203 = ReadDataView73(0, "FloorArea2203")
            FloorArea25(5, 0) = ReadDataView73dbl(0, "FloorArea2204")
            FloorArea25(5, 1) = ReadDataView73dbl(0, "FloorArea2205")

            Layer73.FloorArea2302 = ReadDataView73(0, "FloorArea2302")
            Layer73.FloorArea2303 = ReadDataView73(0, "FloorArea2303")
            FloorArea25(6, 0) = ReadDataView73dbl(0, "FloorArea2304")
            FloorArea25(6, 1) = ReadDataView73dbl(0, "FloorArea2305")

            Layer73.FloorArea2402 = ReadDataView73(0, "FloorArea2402")
            Layer73.FloorArea2403 = ReadDataView73(0, "FloorArea2403")
            FloorArea25(7, 0) = ReadDataView73dbl(0, "FloorArea2404")
            FloorArea25(7, 1) = ReadDataView73dbl(0, "FloorArea2405")

            Layer73.FloorArea3101 = ReadDataView73(0, "FloorArea3101")
            Layer73.FloorArea3102 = ReadDataView73(0, "FloorArea3102")
            Layer73.FloorArea3103 = ReadDataView73(0, "FloorArea3103")
            FloorArea25(8, 0) = ReadDataView73dbl(0, "FloorArea3104")
            FloorArea25(8, 1) = ReadDataView73dbl(0, "FloorArea3105")

            Layer73.FloorArea3202 = ReadDataView73(0, "FloorArea3202")
            Layer73.FloorArea3203 = ReadDataView73(0, "FloorArea3203")
            FloorArea25(9, 0) = ReadDataView73dbl(0, "FloorArea3204")
            FloorArea25(9, 1) = ReadDataView73dbl(0, "FloorArea3205")

            Layer73.FloorArea3302 = ReadDataView73(0, "FloorArea3302")
            Layer73.FloorArea3303 = ReadDataView73(0, "FloorArea3303")
            FloorArea25(10, 0) = ReadDataView73dbl(0, "FloorArea3304")
            FloorArea25(10, 1) = ReadDataView73dbl(0, "FloorArea3305")

            Layer73.FloorArea3402 = ReadDataView73(0, "FloorArea3402")
            Layer73.FloorArea3403 = ReadDataView73(0, "FloorArea3403")
            FloorArea25(11, 0) = ReadDataView73dbl(0, "FloorArea3404")
            FloorArea25(11, 1) = ReadDataView73dbl(0, "FloorArea3405")

        Else
            'レコードが無い時
            Layer73Clear()

        End If

        ' Reusing the same expression makes the second view select the same HousingID and Number
        ' as the first.
        DataView73_1.RowFilter = Sql
        cap = DataView73_1.Count
        If cap > 0 Then

            Layer73_1.FloorArea4101 = ReadDataView73_1(0, "FloorArea4101")
            Layer73_1.FloorArea4102 = ReadDataView73_1(0, "FloorArea4102")
            Layer73_1.FloorArea4103 = ReadDataView73_1(0, "FloorArea4103")
            FloorArea25(12, 0) = ReadDataView73_1dbl(0, "FloorArea4104")
            FloorArea25(12, 1) = ReadDataView73_1dbl(0, "FloorArea4105")

            Layer73_1.FloorArea4202 = ReadDataView73_1(0, "FloorArea4202")
            Layer73_1.FloorArea4203 = ReadDataView73_1(0, "FloorArea4203")
            FloorArea25(13, 0) = ReadDataView73_1dbl(0, "FloorArea4204")
            FloorArea25(13, 1) = ReadDataView73_1dbl(0, "FloorArea4205")

            Layer73_1.FloorArea4302 = ReadDataView73_1(0, "FloorArea4302")
            Layer73_1.FloorArea4303 = ReadDataView73_1(0, "FloorArea4303")
            FloorArea25(14, 0) = ReadDataView73_1dbl(0, "FloorArea4304")
            FloorArea25(14, 1) = ReadDataView73_1dbl(0, "FloorArea4305")

            Layer73_1.FloorArea4402 = ReadDataView73_1(0, "FloorArea4402")
            Layer73_1.FloorArea4403 = ReadDataView73_1(0, "FloorArea4403")
            FloorArea25(15, 0) = ReadDataView73_1dbl(0, "FloorArea4404")
            FloorArea25(15, 1) = ReadDataView73_1dbl(0, "FloorArea4405")

            Layer73_1.FloorArea5101 = ReadDataView73_1(0, "FloorArea5101")
            Layer73_1.FloorArea5102 = ReadDataView73_1(0, "FloorArea5102")
            Layer73_1.FloorArea5103 = ReadDataView73_1(0, "FloorArea5103")
            FloorArea25(16, 0) = ReadDataView73_1dbl(0, "FloorArea5104")
            FloorArea25(16, 1) = ReadDataView73_1dbl(0, "FloorArea5105")

            Layer73_1.FloorArea5202 = ReadDataView73_1(0, "FloorArea5202")
            Layer73_1.FloorArea5203 = ReadDataView73_1(0, "FloorArea5203")
            FloorArea25(17, 0) = ReadDataView73_1dbl(0, "FloorArea5204")
            FloorArea25(17, 1) = ReadDataView73_1dbl(0, "FloorArea5205")

            Layer73_1.FloorArea5302 = ReadDataView73_1(0, "FloorArea5302")
            Layer73_1.FloorArea5303 = ReadDataView73_1(0, "FloorArea5303")
            FloorArea25(18, 0) = ReadDataView73_1dbl(0, "FloorArea5304")
            FloorArea25(18, 1) = ReadDataView73_1dbl(0, "FloorArea5305")

            Layer73_1.FloorArea5402 = ReadDataView73_1(0, "FloorArea5402")
            Layer73_1.FloorArea5403 = ReadDataView73_1(0, "FloorArea5403")
            FloorArea25(19, 0) = ReadDataView73_1dbl(0, "FloorArea5404")
            FloorArea25(19, 1) = ReadDataView73_1dbl(0, "FloorArea5405")

            ' From this group on, only two string columns are read, and the Doubles come from the
            ' columns ending 03 and 04.
            Layer73_1.FloorArea6101 = ReadDataView73_1(0, "FloorArea6101")
            Layer73_1.FloorArea6102 = ReadDataView73_1(0, "FloorArea6102")
            FloorArea25(20, 0) = ReadDataView73_1dbl(0, "FloorArea6103")
            FloorArea25(20, 1) = ReadDataView73_1dbl(0, "FloorArea6104")

            Layer73_1.FloorArea6201 = ReadDataView73_1(0, "FloorArea6201")
            Layer73_1.FloorArea6202 = ReadDataView73_1(0, "FloorArea6202")
            FloorArea25(21, 0) = ReadDataView73_1dbl(0, "FloorArea6203")
            FloorArea25(21, 1) = ReadDataView73_1dbl(0, "FloorArea6204")

            Layer73_1.FloorArea6301 = ReadDataView73_1(0, "FloorArea6301")
            Layer73_1.FloorArea6302 = ReadDataView73_1(0, "FloorArea6302")
            FloorArea25(22, 0) = ReadDataView73_1dbl(0, "FloorArea6303")
            FloorArea25(22, 1) = ReadDataView73_1dbl(0, "FloorArea6304")

            Layer73_1.FloorArea6401 = ReadDataView73_1(0, "FloorArea6401")
            Layer73_1.FloorArea6402 = ReadDataView73_1(0, "FloorArea6402")
            FloorArea25(23, 0) = ReadDataView73_1dbl(0, "FloorArea6403")
            FloorArea25(23, 1) = ReadDataView73_1dbl(0, "FloorArea6404")

            Layer73_1.FloorArea6501 = ReadDataView73_1(0, "FloorArea6501")
            Layer73_1.FloorArea6502 = ReadDataView73_1(0, "FloorArea6502")
            FloorArea25(24, 0) = ReadDataView73_1dbl(0, "FloorArea6503")
            FloorArea25(24, 1) = ReadDataView73_1dbl(0, "FloorArea6504")

            Layer73_1.Other = ReadDataView73_1(0, "Other")
            Layer73_1.Note = ReadDataView73_1(0, "Note")

        Else
            'レコードが無い時
            Layer73_1Clear()
            ' Rows 12 to 24 are zeroed explicitly, so the sums below do not pick up values from an
            ' earlier call.
            For r As Integer = 12 To 24
                FloorArea25(r, 0) = 0
                FloorArea25(r, 1) = 0
            Next

        End If

        'スラブ面積合計
        Dim i As Integer
        ' Column 2 is overwritten rather than accumulated, so repeated calls give the same sums;
        ' for example, 45.5 and 4.5 give 50.
        For i = 0 To 24
            FloorArea25(i, 2) = FloorArea25(i, 0) + FloorArea25(i, 1)
        Next

    End Sub

    ''' <summary>
    ''' Same pattern as the DataView72 readers, applied to the filtered DataView73: DBNull becomes
    ''' an empty string.
    ''' </summary>
    Private Function ReadDataView73(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView73(rn)(itm)) Then
            ReadDataView73 = ""
        Else
            ReadDataView73 = DataView73(rn)(itm)
        End If
    End Function
    ''' <summary>
    ''' DBNull becomes 0, and other values go through Visual Basic's implicit Integer conversion.
    ''' </summary>
    Private Function ReadDataView73int(ByVal rn As Integer, ByVal itm As String) As Integer
        If IsDBNull(DataView73(rn)(itm)) Then
            ReadDataView73int = 0
        Else
            ReadDataView73int = DataView73(rn)(itm)
        End If
    End Function
    ''' <summary>
    ''' DBNull becomes 0, so an empty floor-area field adds nothing to the row sum.
    ''' </summary>
    Private Function ReadDataView73dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView73(rn)(itm)) Then
            ReadDataView73dbl = 0
        Else
            ReadDataView73dbl = DataView73(rn)(itm)
        End If
    End Function

    ''' <summary>
    ''' Reads from the filtered DataView73_1. This view has only string and Double readers, because
    ''' no integer column is read from it.
    ''' </summary>
    Private Function ReadDataView73_1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView73_1(rn)(itm)) Then
            ReadDataView73_1 = ""
        Else
            ReadDataView73_1 = DataView73_1(rn)(itm)
        End If
    End Function
    ''' <summary>
    ''' DBNull becomes 0, matching the explicit zeroing of rows 12 to 24 when no record exists.
    ''' </summary>
    Private Function ReadDataView73_1dbl(ByVal rn As Integer, ByVal itm As String) As Double
        If IsDBNull(DataView73_1(rn)(itm)) Then
            ReadDataView73_1dbl = 0
        Else
            ReadDataView73_1dbl = DataView73_1(rn)(itm)
        End If
    End Function

End Class
