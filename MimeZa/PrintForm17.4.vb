' Fills in the data fields of a form while a page is printed, using the PrintPageEventArgs passed
' in from the printing event. Each of the three routines reads one record held by the form
' (Layer27, Layer28 or Layer29) and places its values at fixed offsets from the shared origin posx
' and posy, with the shared PrintFontSize and PrintFontBold settings. A coded choice selects one
' position for DrawEn, and a code outside the listed values draws nothing. Numeric fields are
' skipped when zero and text fields when empty, so blank cells stay blank.
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Drawing.Printing
Imports GrapeCity.Win.Input
Partial Public Class PrintForm17
    Inherits System.Windows.Forms.Form

    '**********************************************************************************
    '*　関数名　：PrintDataLayer27（レイヤ2.7）
    '*　機能　　：印刷パターン27の帳票（不動産証明）にレイヤ2のデータを印刷する
    '*　参照　　：なし
    '*　備考　　：なし
    '**********************************************************************************
    Private Sub PrintDataLayer27(ByVal e As PrintPageEventArgs)

        ' Reads Layer27 and draws each field at posx and posy plus an offset. Rows on this form
        ' are 4.5 apart, so a cell one row lower adds 4.5 to the y offset (13.5, then 18.0, then
        ' 22.5).
        Dim Buf As String
        Dim Index As Integer
        Dim Buf2 As String
        Dim tmpStr As String
        Dim Buf3 As String
        Dim Pos1 As Single
        Dim Pos2 As Single

        ' Unit suffixes are appended after formatting: Buf for the floor and site areas and Buf2
        ' for the construction costs. Each begins with a space that separates the number from the
        ' unit.
        Buf = " ㎡"
        Buf2 = " 万円"

        '所有者区分
        If Layer27.OwnerClass = 1 Then
            ' Owner class codes 1 to 3 share the row at y 13.5 and codes 4 to 6 the row at y 18.0.
            ' Any other value, including 0, leaves the section unmarked.
            DrawEn(e, posx + 23.0, posy + 13.5)
        ElseIf Layer27.OwnerClass = 2 Then
            DrawEn(e, posx + 36.0, posy + 13.5)
        ElseIf Layer27.OwnerClass = 3 Then
            DrawEn(e, posx + 60.0, posy + 13.5)
        ElseIf Layer27.OwnerClass = 4 Then
            DrawEn(e, posx + 23.0, posy + 18.0)
        ElseIf Layer27.OwnerClass = 5 Then
            DrawEn(e, posx + 50.0, posy + 18.0)
        ElseIf Layer27.OwnerClass = 6 Then
            DrawEn(e, posx + 74.0, posy + 18.0)
        End If
        '所有者種別
        If Layer27.OwnerType = 1 Then
            ' Owner type codes fill seven rows, 4.5 apart, from y 22.5 to 49.5: three codes on
            ' each of the first three rows, two on the fourth, one on the fifth, two on the sixth
            ' and code 15 alone on the last. Each row's first code sits at x 23.0, so code 11, the
            ' second entry on the fourth row, lands at (72.0, 36.0).
            DrawEn(e, posx + 23.0, posy + 22.5)
        ElseIf Layer27.OwnerType = 2 Then
            DrawEn(e, posx + 50.5, posy + 22.5)
        ElseIf Layer27.OwnerType = 3 Then
            DrawEn(e, posx + 114.0, posy + 22.5)
        ElseIf Layer27.OwnerType = 4 Then
            DrawEn(e, posx + 23.0, posy + 27.0)
        ElseIf Layer27.OwnerType = 5 Then
            DrawEn(e, posx + 76.5, posy + 27.0)
        ElseIf Layer27.OwnerType = 6 Then
            DrawEn(e, posx + 102.5, posy + 27.0)
        ElseIf Layer27.OwnerType = 7 Then
            DrawEn(e, posx + 23.0, posy + 31.5)
        ElseIf Layer27.OwnerType = 8 Then
            DrawEn(e, posx + 57.0, posy + 31.5)
        ElseIf Layer27.OwnerType = 9 Then
            DrawEn(e, posx + 86.0, posy + 31.5)
        ElseIf Layer27.OwnerType = 10 Then
            DrawEn(e, posx + 23.0, posy + 36.0)
        ElseIf Layer27.OwnerType = 11 Then
            DrawEn(e, posx + 72.0, posy + 36.0)
        ElseIf Layer27.OwnerType = 12 Then
            DrawEn(e, posx + 23.0, posy + 40.5)
        ElseIf Layer27.OwnerType = 13 Then
            DrawEn(e, posx + 23.0, posy + 45.0)
        ElseIf Layer27.OwnerType = 14 Then
            DrawEn(e, posx + 66.0, posy + 45.0)
        ElseIf Layer27.OwnerType = 15 Then
            DrawEn(e, posx + 23.0, posy + 49.5)
        End If
        '資本金
        If Layer27.OwnerCapital <> 0 Then
            ' The & operator turns the capital into text with no digit grouping or padding, so 50
            ' prints as "50 百万円". A zero capital prints nothing rather than "0".
            tmpStr = Layer27.OwnerCapital & " 百万円"
            DrawStr(e, tmpStr, posx + 75.0, posy + 54.0, PrintFontSize, PrintFontBold)
        End If
        '所在地
        DrawStr(e, Layer27.Address0101 & Layer27.Address0102, posx + 32.0, posy + 66.5, PrintFontSize, PrintFontBold)
        '都市計画区域
        If Layer27.CityPlan = 1 Then
            ' The address above is drawn even when both parts are empty, and its two parts are
            ' joined with no separator. City plan codes 1 and 2 share the row at y 71.0, codes 3
            ' and 4 the row at y 75.5, and code 5 stands alone at y 80.0. Codes 1, 3 and 5 all
            ' start at x 32.0.
            DrawEn(e, posx + 32.0, posy + 71.0)
        ElseIf Layer27.CityPlan = 2 Then
            DrawEn(e, posx + 59.5, posy + 71.0)
        ElseIf Layer27.CityPlan = 3 Then
            DrawEn(e, posx + 32.0, posy + 75.5)
        ElseIf Layer27.CityPlan = 4 Then
            DrawEn(e, posx + 88.0, posy + 75.5)
        ElseIf Layer27.CityPlan = 5 Then
            DrawEn(e, posx + 32.0, posy + 80.0)
        End If

        '着工年月日
        Pos2 = posy + 92.5
        ' Each date part is compared with an empty string and drawn only when filled, so a partly
        ' entered date prints just the parts given. Year, month and day go to x 45.5, 56.0 and
        ' 67.0 on the start row (y 92.5), and the completion row below reuses the same x
        ' positions.
        If Layer27.StartDateYear <> "" Then
            DrawRightStr(e, Layer27.StartDateYear, posx + 45.5, Pos2, PrintFontSize, PrintFontBold)
        End If
        If Layer27.StartDateMonth <> "" Then
            DrawRightStr(e, Layer27.StartDateMonth, posx + 56.0, Pos2, PrintFontSize, PrintFontBold)
        End If
        If Layer27.StartDateDay <> "" Then
            DrawRightStr(e, Layer27.StartDateDay, posx + 67.0, Pos2, PrintFontSize, PrintFontBold)
        End If
        '完成年月日
        Pos2 = posy + 97.0
        If Layer27.CompletDateYear <> "" Then
            DrawRightStr(e, Layer27.CompletDateYear, posx + 45.5, Pos2, PrintFontSize, PrintFontBold)
        End If
        If Layer27.CompletDateMonth <> "" Then
            DrawRightStr(e, Layer27.CompletDateMonth, posx + 56.0, Pos2, PrintFontSize, PrintFontBold)
        End If
        If Layer27.CompletDateDay <> "" Then
            DrawRightStr(e, Layer27.CompletDateDay, posx + 67.0, Pos2, PrintFontSize, PrintFontBold)
        End If
        '工期
        Pos2 = posy + 101.5
        ' {0:n0} rounds the period to a whole number and adds culture group separators. PadLeft(3,
        ' pad) then widens short results to three characters, so 2 becomes two pad characters
        ' followed by "2". A result already three or more characters long, such as "1,000", is
        ' left unchanged. Years and months reuse the x positions of the date year and month.
        If Layer27.PeriodYear <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer27.PeriodYear)
            Buf3 = tmpStr.PadLeft(3, pad)
            DrawRightStr(e, Buf3, posx + 45.5, Pos2, PrintFontSize, PrintFontBold)
        End If
        If Layer27.PeriodMonth <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer27.PeriodMonth)
            Buf3 = tmpStr.PadLeft(3, pad)
            DrawRightStr(e, Buf3, posx + 56.0, Pos2, PrintFontSize, PrintFontBold)
        End If
        '工事区分
        Pos2 = posy + 109.5
        ' Construction class codes 1 to 4 sit on one row at y 109.5, roughly 16.5 to 17 apart in x
        ' (32.0, 48.5, 65.5, 82.0).
        If Layer27.ConstClass = 1 Then
            DrawEn(e, posx + 32.0, Pos2)
        ElseIf Layer27.ConstClass = 2 Then
            DrawEn(e, posx + 48.5, Pos2)
        ElseIf Layer27.ConstClass = 3 Then
            DrawEn(e, posx + 65.5, Pos2)
        ElseIf Layer27.ConstClass = 4 Then
            DrawEn(e, posx + 82.0, Pos2)
        End If
        '主たる用途
        If Layer27.MainUseNum = 1 Then
            ' MainUseNum chooses which of three rows (y 117.5, 122.0, 126.5) receives the DrawEn
            ' call, and only the matching MainUseClass field is read. The class is a 1-based code,
            ' so code 1 is looked up as row 0. A code of 0 or less skips the text, and a code must
            ' not exceed the number of rows in the lookup.
            DrawEn(e, posx + 32.0, posy + 117.5)
            If Layer27.MainUseClass1 > 0 Then
                ' Row 1 reads YotoKubun02 columns 1 and 0, while rows 2 and 3 read YotoKubun03
                ' columns 2 and 1. The first value goes to DrawPositionStr at x 75.0 with the
                ' extra argument 11.5. The second value is cut by Left to at most 16 characters
                ' and drawn at x 93.0; shorter text passes through unchanged.
                tmpStr = YotoKubun02(Layer27.MainUseClass1 - 1, 1)
                DrawPositionStr(e, tmpStr, posx + 75.0, posy + 117.5, 11.5, PrintFontSize, PrintFontBold)
                tmpStr = YotoKubun02(Layer27.MainUseClass1 - 1, 0)
                tmpStr = Microsoft.VisualBasic.Left(tmpStr, 16)
                DrawStr(e, tmpStr, posx + 93.0, posy + 117.5, PrintFontSize, PrintFontBold)
            End If
        ElseIf Layer27.MainUseNum = 2 Then
            DrawEn(e, posx + 32.0, posy + 122.0)
            If Layer27.MainUseClass2 > 0 Then
                ' Index holds the same zero-based row as MainUseClass2 - 1 and is used for the
                ' second lookup.
                Index = Layer27.MainUseClass2 - 1
                tmpStr = YotoKubun03(Layer27.MainUseClass2 - 1, 2)
                DrawPositionStr(e, tmpStr, posx + 75.0, posy + 122.0, 11.5, PrintFontSize, PrintFontBold)
                tmpStr = YotoKubun03(Index, 1)
                tmpStr = Microsoft.VisualBasic.Left(tmpStr, 16)
                DrawStr(e, tmpStr, posx + 93.0, posy + 122.0, PrintFontSize, PrintFontBold)
            End If
        ElseIf Layer27.MainUseNum = 3 Then
            DrawEn(e, posx + 32.0, posy + 126.5)
            If Layer27.MainUseClass3 > 0 Then
                Index = Layer27.MainUseClass3 - 1
                tmpStr = YotoKubun03(Layer27.MainUseClass3 - 1, 2)
                DrawPositionStr(e, tmpStr, posx + 75.0, posy + 126.5, 11.5, PrintFontSize, PrintFontBold)
                tmpStr = YotoKubun03(Index, 1)
                tmpStr = Microsoft.VisualBasic.Left(tmpStr, 16)
                DrawStr(e, tmpStr, posx + 93.0, posy + 126.5, PrintFontSize, PrintFontBold)
            End If
        End If

        '【家屋番号】レイヤに値がある時のみ
        Pos2 = posy + 139.0
        ' The three buildings' number and use-class text start at x 56.0, 90.5 and 124.5. Numbers
        ' are drawn only when non-empty, through DrawPositionStr with the argument 6.
        If Layer27.BuildingNum1 <> "" Then
            DrawPositionStr(e, Layer27.BuildingNum1, posx + 56.0, Pos2, 6, PrintFontSize, PrintFontBold)
        End If
        If Layer27.BuildingNum2 <> "" Then
            DrawPositionStr(e, Layer27.BuildingNum2, posx + 90.5, Pos2, 6, PrintFontSize, PrintFontBold)
        End If
        If Layer27.BuildingNum3 <> "" Then
            DrawPositionStr(e, Layer27.BuildingNum3, posx + 124.5, Pos2, 6, PrintFontSize, PrintFontBold)
        End If
        Pos2 = posy + 143.5
        ' Use-class text is drawn without an emptiness check, unlike the building numbers above.
        DrawStr(e, Layer27.BuildingUseClass1, posx + 56.0, Pos2, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer27.BuildingUseClass2, posx + 90.5, Pos2, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer27.BuildingUseClass3, posx + 124.5, Pos2, PrintFontSize, PrintFontBold)
        '用途コード1コマ目
        Pos1 = posx + 43.0
        ' Use codes 1 to 7 pick a row in the column at x 43.0 for building 1; buildings 2 and 3
        ' use x 77.5 and 111.5. Rows are 4.5 apart except between codes 2 and 3, where the gap is
        ' 9.0 (152.5 to 161.5), so the y 157.0 position is never used.
        If Layer27.BuildingUse1 = 1 Then
            DrawEn(e, Pos1, posy + 148.0)
        ElseIf Layer27.BuildingUse1 = 2 Then
            DrawEn(e, Pos1, posy + 152.5)
        ElseIf Layer27.BuildingUse1 = 3 Then
            DrawEn(e, Pos1, posy + 161.5)
        ElseIf Layer27.BuildingUse1 = 4 Then
            DrawEn(e, Pos1, posy + 166.0)
        ElseIf Layer27.BuildingUse1 = 5 Then
            DrawEn(e, Pos1, posy + 170.5)
        ElseIf Layer27.BuildingUse1 = 6 Then
            DrawEn(e, Pos1, posy + 175.0)
        ElseIf Layer27.BuildingUse1 = 7 Then
            DrawEn(e, Pos1, posy + 179.5)
        End If
        '用途コード2コマ目
        Pos1 = posx + 77.5
        ' Building 2 uses the same seven y positions as building 1, in the second column.
        If Layer27.BuildingUse2 = 1 Then
            DrawEn(e, Pos1, posy + 148.0)
        ElseIf Layer27.BuildingUse2 = 2 Then
            DrawEn(e, Pos1, posy + 152.5)
        ElseIf Layer27.BuildingUse2 = 3 Then
            DrawEn(e, Pos1, posy + 161.5)
        ElseIf Layer27.BuildingUse2 = 4 Then
            DrawEn(e, Pos1, posy + 166.0)
        ElseIf Layer27.BuildingUse2 = 5 Then
            DrawEn(e, Pos1, posy + 170.5)
        ElseIf Layer27.BuildingUse2 = 6 Then
            DrawEn(e, Pos1, posy + 175.0)
        ElseIf Layer27.BuildingUse2 = 7 Then
            DrawEn(e, Pos1, posy + 179.5)
        End If
        '用途コード3コマ目
        Pos1 = posx + 111.5
        If Layer27.BuildingUse3 = 1 Then
            DrawEn(e, Pos1, posy + 148.0)
        ElseIf Layer27.BuildingUse3 = 2 Then
            DrawEn(e, Pos1, posy + 152.5)
        ElseIf Layer27.BuildingUse3 = 3 Then
            DrawEn(e, Pos1, posy + 161.5)
        ElseIf Layer27.BuildingUse3 = 4 Then
            DrawEn(e, Pos1, posy + 166.0)
        ElseIf Layer27.BuildingUse3 = 5 Then
            DrawEn(e, Pos1, posy + 170.5)
        ElseIf Layer27.BuildingUse3 = 6 Then
            DrawEn(e, Pos1, posy + 175.0)
        ElseIf Layer27.BuildingUse3 = 7 Then
            DrawEn(e, Pos1, posy + 179.5)
        End If
        '構造コード1コマ目
        Pos1 = posx + 43.0
        ' Structure codes 1 to 6 map to evenly spaced rows where y = 184.0 + 4.5 × (code − 1), so
        ' code 4 lands at 197.5. The column x positions match the use codes above.
        If Layer27.BuildingStructure1 = 1 Then
            DrawEn(e, Pos1, posy + 184.0)
        ElseIf Layer27.BuildingStructure1 = 2 Then
            DrawEn(e, Pos1, posy + 188.5)
        ElseIf Layer27.BuildingStructure1 = 3 Then
            DrawEn(e, Pos1, posy + 193.0)
        ElseIf Layer27.BuildingStructure1 = 4 Then
            DrawEn(e, Pos1, posy + 197.5)
        ElseIf Layer27.BuildingStructure1 = 5 Then
            DrawEn(e, Pos1, posy + 202.0)
        ElseIf Layer27.BuildingStructure1 = 6 Then
            DrawEn(e, Pos1, posy + 206.5)
        End If
        '構造コード2コマ目
        Pos1 = posx + 77.5
        If Layer27.BuildingStructure2 = 1 Then
            DrawEn(e, Pos1, posy + 184.0)
        ElseIf Layer27.BuildingStructure2 = 2 Then
            DrawEn(e, Pos1, posy + 188.5)
        ElseIf Layer27.BuildingStructure2 = 3 Then
            DrawEn(e, Pos1, posy + 193.0)
        ElseIf Layer27.BuildingStructure2 = 4 Then
            DrawEn(e, Pos1, posy + 197.5)
        ElseIf Layer27.BuildingStructure2 = 5 Then
            DrawEn(e, Pos1, posy + 202.0)
        ElseIf Layer27.BuildingStructure2 = 6 Then
            DrawEn(e, Pos1, posy + 206.5)
        End If
        '構造コード3コマ目
        Pos1 = posx + 111.5
        If Layer27.BuildingStructure3 = 1 Then
            DrawEn(e, Pos1, posy + 184.0)
        ElseIf Layer27.BuildingStructure3 = 2 Then
            DrawEn(e, Pos1, posy + 188.5)
        ElseIf Layer27.BuildingStructure3 = 3 Then
            DrawEn(e, Pos1, posy + 193.0)
        ElseIf Layer27.BuildingStructure3 = 4 Then
            DrawEn(e, Pos1, posy + 197.5)
        ElseIf Layer27.BuildingStructure3 = 5 Then
            DrawEn(e, Pos1, posy + 202.0)
        ElseIf Layer27.BuildingStructure3 = 6 Then
            DrawEn(e, Pos1, posy + 206.5)
        End If
        '延床面積1
        Pos2 = posy + 215.5
        ' Floor area is formatted with NumericFmt(1), whose format string decides the digits and
        ' decimals, and Buf then adds the unit. The three buildings' amounts go to DrawRightStr at
        ' x 70.0, 103.5 and 137.0, and a zero area leaves the cell blank.
        If Layer27.BuildingFloorArea1 <> 0 Then
            tmpStr = String.Format(NumericFmt(1), Layer27.BuildingFloorArea1) + Buf
            DrawRightStr(e, tmpStr, posx + 70.0, Pos2, PrintFontSize, PrintFontBold)
        End If
        '延床面積2
        If Layer27.BuildingFloorArea2 <> 0 Then
            tmpStr = String.Format(NumericFmt(1), Layer27.BuildingFloorArea2) + Buf
            DrawRightStr(e, tmpStr, posx + 103.5, Pos2, PrintFontSize, PrintFontBold)
        End If
        '延床面積3
        If Layer27.BuildingFloorArea3 <> 0 Then
            tmpStr = String.Format(NumericFmt(1), Layer27.BuildingFloorArea3) + Buf
            DrawRightStr(e, tmpStr, posx + 137.0, Pos2, PrintFontSize, PrintFontBold)
        End If

        '建築費用1
        Pos2 = posy + 220.0
        If Layer27.BuildingConstExpense1 <> 0 Then
            ' Construction cost is joined with & instead of a format string, so it carries no
            ' grouping and 1500 prints as "1500 万円".
            tmpStr = Layer27.BuildingConstExpense1 & Buf2
            DrawRightStr(e, tmpStr, posx + 70.0, Pos2, PrintFontSize, PrintFontBold)
        End If
        '建築費用2
        If Layer27.BuildingConstExpense2 <> 0 Then
            tmpStr = Layer27.BuildingConstExpense2 & Buf2
            DrawRightStr(e, tmpStr, posx + 103.5, Pos2, PrintFontSize, PrintFontBold)
        End If
        '建築費用3
        If Layer27.BuildingConstExpense3 <> 0 Then
            tmpStr = Layer27.BuildingConstExpense3 & Buf2
            DrawRightStr(e, tmpStr, posx + 137.0, Pos2, PrintFontSize, PrintFontBold)
        End If
        '地上階数
        '地上階数1
        Pos2 = posy + 224.5
        ' Above-ground floor counts get the same {0:n0} and PadLeft(3, pad) treatment as the
        ' construction period. They go to DrawPositionStr with the argument 6 at x 56.0, 89.5 and
        ' 123.0. The second and third columns sit 1.0 and 1.5 left of the building-number columns.
        If Layer27.BuildingLayer1 <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer27.BuildingLayer1)
            Buf3 = tmpStr.PadLeft(3, pad)
            DrawPositionStr(e, Buf3, posx + 56.0, Pos2, 6, PrintFontSize, PrintFontBold)
        End If
        '地上階数2
        If Layer27.BuildingLayer2 <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer27.BuildingLayer2)
            Buf3 = tmpStr.PadLeft(3, pad)
            DrawPositionStr(e, Buf3, posx + 89.5, Pos2, 6, PrintFontSize, PrintFontBold)
        End If
        '地上階数3
        If Layer27.BuildingLayer3 <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer27.BuildingLayer3)
            Buf3 = tmpStr.PadLeft(3, pad)
            DrawPositionStr(e, Buf3, posx + 123.0, Pos2, 6, PrintFontSize, PrintFontBold)
        End If
        '地下階数
        '地下階数1
        Pos2 = posy + 229.0
        ' Underground floor counts repeat that layout one row lower, at y 229.0.
        If Layer27.BuildingLayerUnder1 <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer27.BuildingLayerUnder1)
            Buf3 = tmpStr.PadLeft(3, pad)
            DrawPositionStr(e, Buf3, posx + 56.0, Pos2, 6, PrintFontSize, PrintFontBold)
        End If
        '地下階数2
        If Layer27.BuildingLayerUnder2 <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer27.BuildingLayerUnder2)
            Buf3 = tmpStr.PadLeft(3, pad)
            DrawPositionStr(e, Buf3, posx + 89.5, Pos2, 6, PrintFontSize, PrintFontBold)
        End If
        '地下階数3
        If Layer27.BuildingLayerUnder3 <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer27.BuildingLayerUnder3)
            Buf3 = tmpStr.PadLeft(3, pad)
            DrawPositionStr(e, Buf3, posx + 123.0, Pos2, 6, PrintFontSize, PrintFontBold)
        End If

        '敷地面積
        If Layer27.BuildingSiteArea <> 0 Then
            ' Site area is a single value for the whole form, drawn with DrawStr at x 80.0 rather
            ' than through DrawRightStr per building.
            tmpStr = String.Format(NumericFmt(1), Layer27.BuildingSiteArea) + Buf
            DrawStr(e, tmpStr, posx + 80.0, posy + 237.0, PrintFontSize, PrintFontBold)
        End If

    End Sub

    '**********************************************************************************
    '*　関数名　：PrintDataLayer28（レイヤ2.8）
    '*　機能　　：印刷パターン27の帳票（不動産証明）にレイヤ2のデータを印刷する
    '*　参照　　：なし
    '*　備考　　：なし
    '**********************************************************************************
    Private Sub PrintDataLayer28(ByVal e As PrintPageEventArgs)

        ' Reads Layer28 and draws its fields from y 13.5 down to y 63.0 with the same 4.5 row
        ' step. Kai and Kai2 are the unit suffixes for dwelling counts and floor areas.
        Dim tmpStr As String
        Dim Pos1 As Single
        Dim Kai As String
        Kai = " 戸"
        Dim Kai2 As String
        Kai2 = " ㎡"

        'レイヤに値がある時のみ

        '棟数
        If Layer28.Number <> 0 Then
            ' CStr gives the count as plain text with no unit or grouping, and a count of 0 is not
            ' printed.
            DrawStr(e, CStr(Layer28.Number), posx + 50.0, posy + 13.5, PrintFontSize, PrintFontBold)
        End If
        '設置区分
        If Layer28.EstablishClass = 1 Then
            ' Establishment codes 1 to 3 share the row at y 18.0 (x 63.5, 80.0, 97.0). Codes 4 and
            ' 5 sit on the next row directly under codes 2 and 3, reusing x 80.0 and 97.0.
            DrawEn(e, posx + 63.5, posy + 18.0)
        ElseIf Layer28.EstablishClass = 2 Then
            DrawEn(e, posx + 80.0, posy + 18.0)
        ElseIf Layer28.EstablishClass = 3 Then
            DrawEn(e, posx + 97.0, posy + 18.0)
        ElseIf Layer28.EstablishClass = 4 Then
            DrawEn(e, posx + 80.0, posy + 22.5)
        ElseIf Layer28.EstablishClass = 5 Then
            DrawEn(e, posx + 97.0, posy + 22.5)
        End If
        '基金種別
        If Layer28.FundKind = 1 Then
            ' Fund kind codes 1 to 3 sit on the row at y 27.0 and codes 4 and 5 on the row at y
            ' 31.5. Codes 1 and 4 are both at x 27.0.
            DrawEn(e, posx + 27.0, posy + 27.0)
        ElseIf Layer28.FundKind = 2 Then
            DrawEn(e, posx + 49.0, posy + 27.0)
        ElseIf Layer28.FundKind = 3 Then
            DrawEn(e, posx + 64.0, posy + 27.0)
        ElseIf Layer28.FundKind = 4 Then
            DrawEn(e, posx + 27.0, posy + 31.5)
        ElseIf Layer28.FundKind = 5 Then
            DrawEn(e, posx + 85.5, posy + 31.5)
        End If
        '新築住宅建設方法
        Pos1 = posy + 36.0
        If Layer28.ConstMethod = 1 Then
            ' In this routine Pos1 holds a y coordinate shared by the positions on one row,
            ' whereas in PrintDataLayer27 Pos1 holds an x coordinate.
            DrawEn(e, posx + 31.0, Pos1)
        ElseIf Layer28.ConstMethod = 2 Then
            DrawEn(e, posx + 55.0, Pos1)
        ElseIf Layer28.ConstMethod = 3 Then
            DrawEn(e, posx + 85.5, Pos1)
        End If

        '住宅種項目
        If Layer28.ResidenceKind = 1 Then
            ' Residence kind codes form a 3 × 3 grid. Code n goes to column (n − 1) Mod 3, at x
            ' 58.0, 85.0 or 112.0, and to row (n − 1) \ 3, at y 40.5, 45.0 or 49.5. Code 5
            ' therefore lands at (85.0, 45.0).
            DrawEn(e, posx + 58.0, posy + 40.5)
        ElseIf Layer28.ResidenceKind = 2 Then
            DrawEn(e, posx + 85.0, posy + 40.5)
        ElseIf Layer28.ResidenceKind = 3 Then
            DrawEn(e, posx + 112.0, posy + 40.5)

        ElseIf Layer28.ResidenceKind = 4 Then
            DrawEn(e, posx + 58.0, posy + 45.0)
        ElseIf Layer28.ResidenceKind = 5 Then
            DrawEn(e, posx + 85.0, posy + 45.0)
        ElseIf Layer28.ResidenceKind = 6 Then
            DrawEn(e, posx + 112.0, posy + 45.0)

        ElseIf Layer28.ResidenceKind = 7 Then
            DrawEn(e, posx + 58.0, posy + 49.5)
        ElseIf Layer28.ResidenceKind = 8 Then
            DrawEn(e, posx + 85.0, posy + 49.5)
        ElseIf Layer28.ResidenceKind = 9 Then
            DrawEn(e, posx + 112.0, posy + 49.5)
        End If

        '利用状況 
        Pos1 = posy + 54.0
        If Layer28.UseKind = 1 Then
            ' Usage codes 1 to 4 sit on one row at y 54.0, 24.0 apart in x starting from 42.0.
            DrawEn(e, posx + 42.0, Pos1)
        ElseIf Layer28.UseKind = 2 Then
            DrawEn(e, posx + 66.0, Pos1)
        ElseIf Layer28.UseKind = 3 Then
            DrawEn(e, posx + 90.0, Pos1)
        ElseIf Layer28.UseKind = 4 Then
            DrawEn(e, posx + 114.0, Pos1)
        End If

        '戸数
        Pos1 = posy + 58.5
        ' The four dwelling counts and the four floor areas below use columns at x 61.0, 85.0,
        ' 109.0 and 133.0, 24.0 apart. {0:n0} groups digits, so 1200 prints as "1,200 戸" in a
        ' culture that uses comma separators.
        If Layer28.HouseNum1 <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer28.HouseNum1) + Kai
            DrawRightStr(e, tmpStr, posx + 61.0, Pos1, PrintFontSize, PrintFontBold)
        End If
        If Layer28.HouseNum2 <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer28.HouseNum2) + Kai
            DrawRightStr(e, tmpStr, posx + 85.0, Pos1, PrintFontSize, PrintFontBold)
        End If
        If Layer28.HouseNum3 <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer28.HouseNum3) + Kai
            DrawRightStr(e, tmpStr, posx + 109.0, Pos1, PrintFontSize, PrintFontBold)
        End If
        If Layer28.HouseNum4 <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer28.HouseNum4) + Kai
            DrawRightStr(e, tmpStr, posx + 133.0, Pos1, PrintFontSize, PrintFontBold)
        End If
        '床面積　
        Pos1 = posy + 63.0
        If Layer28.FloorArea1 <> 0 Then
            ' Areas use the NumericFmt(1) format, like the floor areas in PrintDataLayer27, with
            ' the same unit suffix held here in Kai2.
            tmpStr = String.Format(NumericFmt(1), Layer28.FloorArea1) + Kai2
            DrawRightStr(e, tmpStr, posx + 61.0, Pos1, PrintFontSize, PrintFontBold)
        End If
        If Layer28.FloorArea2 <> 0 Then
            tmpStr = String.Format(NumericFmt(1), Layer28.FloorArea2) + Kai2
            DrawRightStr(e, tmpStr, posx + 85.0, Pos1, PrintFontSize, PrintFontBold)
        End If
        If Layer28.FloorArea3 <> 0 Then
            tmpStr = String.Format(NumericFmt(1), Layer28.FloorArea3) + Kai2
            DrawRightStr(e, tmpStr, posx + 109.0, Pos1, PrintFontSize, PrintFontBold)
        End If
        If Layer28.FloorArea4 <> 0 Then
            tmpStr = String.Format(NumericFmt(1), Layer28.FloorArea4) + Kai2
            DrawRightStr(e, tmpStr, posx + 133.0, Pos1, PrintFontSize, PrintFontBold)
        End If


    End Sub

    '**********************************************************************************
    '*　関数名　：PrintDataLayer29（レイヤ2.9）
    '*　機能　　：印刷パターン27の帳票（不動産証明）にレイヤ2のデータを印刷する
    '*　参照　　：なし
    '*　備考　　：なし
    '**********************************************************************************
    Private Sub PrintDataLayer29(ByVal e As PrintPageEventArgs)

        ' Reads Layer29 and draws from y 9.0 down to y 50.0. The first block follows the main-use
        ' block of PrintDataLayer27, with rows at y 9.0, 13.5 and 18.0 and the same 1-based lookup
        ' rules.
        Dim tmpStr As String
        Dim Index As Integer
        Dim Pos1 As Single

        '　不動産証明（1段目）
        '主たる居住の家屋
        If Layer29.MainUseNum = 1 Then
            DrawEn(e, posx + 32.0, posy + 9.0)
            If Layer29.MainUseClass1 > 0 Then
                tmpStr = YotoKubun02(Layer29.MainUseClass1 - 1, 1)
                ' Compared with PrintDataLayer27, the first value is placed at x 76.0 with the
                ' argument 6 instead of 11.5, and the truncated second value starts at x 87.0.
                DrawPositionStr(e, tmpStr, posx + 76.0, posy + 9.0, 6, PrintFontSize, PrintFontBold)
                tmpStr = YotoKubun02(Layer29.MainUseClass1 - 1, 0)
                tmpStr = Microsoft.VisualBasic.Left(tmpStr, 16)
                DrawStr(e, tmpStr, posx + 87.0, posy + 9.0, PrintFontSize, PrintFontBold)
            End If
        ElseIf Layer29.MainUseNum = 2 Then
            DrawEn(e, posx + 32.0, posy + 13.5)
            If Layer29.MainUseClass2 > 0 Then
                Index = Layer29.MainUseClass2 - 1
                tmpStr = YotoKubun03(Layer29.MainUseClass2 - 1, 2)
                DrawPositionStr(e, tmpStr, posx + 76.0, posy + 13.5, 6, PrintFontSize, PrintFontBold)
                tmpStr = YotoKubun03(Index, 1)
                tmpStr = Microsoft.VisualBasic.Left(tmpStr, 16)
                DrawStr(e, tmpStr, posx + 87.0, posy + 13.5, PrintFontSize, PrintFontBold)
            End If
        ElseIf Layer29.MainUseNum = 3 Then
            DrawEn(e, posx + 32.0, posy + 18.0)
            If Layer29.MainUseClass3 > 0 Then
                Index = Layer29.MainUseClass3 - 1
                tmpStr = YotoKubun03(Layer29.MainUseClass3 - 1, 2)
                DrawPositionStr(e, tmpStr, posx + 76.0, posy + 18.0, 6, PrintFontSize, PrintFontBold)
                tmpStr = YotoKubun03(Index, 1)
                tmpStr = Microsoft.VisualBasic.Left(tmpStr, 16)
                DrawStr(e, tmpStr, posx + 87.0, posy + 18.0, PrintFontSize, PrintFontBold)
            End If
        End If

        '除却原因区分
        Pos1 = posy + 22.5
        ' Removal cause and structure class each offer two positions on their own row, at x 32.0
        ' and 81.0. Any other code draws nothing.
        If Layer29.RemovalCause = 1 Then
            DrawEn(e, posx + 32.0, Pos1)
        ElseIf Layer29.RemovalCause = 2 Then
            DrawEn(e, posx + 81.0, Pos1)
        End If
        '構造区分
        Pos1 = posy + 27.0
        If Layer29.StructureClass = 1 Then
            DrawEn(e, posx + 32.0, Pos1)
        ElseIf Layer29.StructureClass = 2 Then
            DrawEn(e, posx + 81.0, Pos1)
        End If
        '棟数
        If Layer29.BuildingNumber <> 0 Then
            ' Building and dwelling counts are grouped with {0:n0}, given their unit, and passed
            ' to DrawRightStr at x 70.0 on rows 32.0 and 36.5. These two rows are 4.5 apart but
            ' sit 5.0 below the row at 27.0.
            tmpStr = String.Format("{0:n0}", Layer29.BuildingNumber) + " 棟"
            DrawRightStr(e, tmpStr, posx + 70.0, posy + 32.0, PrintFontSize, PrintFontBold)
        End If
        '戸数
        If Layer29.ResidenceNumber <> 0 Then
            tmpStr = String.Format("{0:n0}", Layer29.ResidenceNumber) + " 戸"
            DrawRightStr(e, tmpStr, posx + 70.0, posy + 36.5, PrintFontSize, PrintFontBold)
        End If
        '　利用状況
        Pos1 = posy + 41.0
        If Layer29.UseKind = 1 Then
            ' Usage codes 1 to 3 sit at x 39.0, 56.0 and 73.0, 17.0 apart, on the row at y 41.0.
            DrawEn(e, posx + 39.0, Pos1)
        ElseIf Layer29.UseKind = 2 Then
            DrawEn(e, posx + 56.0, Pos1)
        ElseIf Layer29.UseKind = 3 Then
            DrawEn(e, posx + 73.0, Pos1)
        End If
        '床面積
        If Layer29.UseArea <> 0 Then
            ' This suffix ends with a full-width space, so the string handed to DrawRightStr is
            ' one character longer than the number and unit alone.
            tmpStr = String.Format(NumericFmt(1), Layer29.UseArea) + " ㎡　"
            DrawRightStr(e, tmpStr, posx + 70.0, posy + 45.5, PrintFontSize, PrintFontBold)
        End If
        If Layer29.BuildingPrise <> 0 Then
            ' The price is joined with & and " 千円" and carries no grouping. Like the other
            ' amounts, it is skipped when zero.
            tmpStr = Layer29.BuildingPrise & " 千円"
            DrawRightStr(e, tmpStr, posx + 70.0, posy + 50.0, PrintFontSize, PrintFontBold)
        End If

    End Sub


End Class
