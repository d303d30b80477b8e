' Draws the stored field values of the 第2号の2 form onto a print page, each value placed at a fixed
' offset from the POSX/POSY origin. PrintDataLayer22 draws the text, numbers and check marks: p =
' 1 draws the left half and p = 2 the right half. PrintDataLayer23 stretches up to two image files
' into two stacked rectangles. Both methods only read state: the Layer22/Layer23 records, the
' SiteArea/ConstArea/TotalArea arrays, the five totals below and the NumericFmt/NumericFmtLen
' format tables. So all of it must be filled before the page event calls them. A numeric value of
' exactly 0 or an empty date part leaves its cell blank rather than printing it.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing

Partial Public Class PrintForm06
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Neither method here assigns these five totals, so they hold whatever was set before
    ''' printing; each is printed only when non-zero, and this one uses NumericFmt(2) with the psnt
    ''' suffix.
    ''' </summary>
    Private SiteAreaTotalCapacity As Double
    Private SiteAreaTotalRatio As Double
    ''' <summary>
    ''' Printed on page 1 at row 160 with NumericFmt(3) and psnt, padded like the site-area totals.
    ''' </summary>
    Private ConstAreaRatio As Double
    ''' <summary>
    ''' Right-drawn with the hebe suffix at x+70 and not padded, unlike the site-area totals;
    ''' TotalAreaCapacity below is handled the same way with NumericFmt(2) and psnt.
    ''' </summary>
    Private TotalAreaTotal As Double
    Private TotalAreaCapacity As Double

#Region " PrintDataLayer22 "
    '-----------------------------------------------------------------------
    '機能：第2号の2様式の物件情報を描画する
    '戻値：なし
    '備考：
    '-----------------------------------------------------------------------
    Private Sub PrintDataLayer22(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal p As Integer)

        '---------------------------------------------------------------------------
        '変数宣言
        '---------------------------------------------------------------------------

        Dim ConstBit(6) As Integer
        Dim wVal, i As Integer
        Dim wStr, wStr2 As String
        Dim rData As Integer
        ' wPosx and wPosy are reused scratch coordinates, reset before each row or column group.
        Dim wPosx, wPosy As Single

        ' p selects the half of the form; any value other than 1 or 2 draws nothing.
        Select Case p
            Case 1
                '---------------------------------------------------------------------------
                '第2号の2様式・備考（左側）
                '--------------------------------------------------------------------------
                wPosx = POSX + 31.8!
                ' Each address line joins its two parts directly with no separator between them.
                DrawStr(e, Layer22.Address0101 & Layer22.Address0102, wPosx, POSY + 16.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer22.Address0201 & Layer22.Address0202, wPosx, POSY + 24.0!, PrintFontSize, PrintFontBold)

                ' Values 1–4 all tick the first box at x+5.7 and then add a second mark on the
                ' same row, e.g. CityPlan = 3 ticks x+5.7 and x+65.8; 5 and 6 tick a single box on
                ' row 39.5, and values outside 1–6 leave the group blank.
                Select Case Layer22.CityPlan
                    Case 1
                        DrawCheckMark(e, POSX + 5.7!, POSY + 35.5!)
                    Case 2
                        DrawCheckMark(e, POSX + 5.7!, POSY + 35.5!)
                        DrawCheckMark(e, POSX + 39.7!, POSY + 35.5!)
                    Case 3
                        DrawCheckMark(e, POSX + 5.7!, POSY + 35.5!)
                        DrawCheckMark(e, POSX + 65.8!, POSY + 35.5!)
                    Case 4
                        DrawCheckMark(e, POSX + 5.7!, POSY + 35.5!)
                        DrawCheckMark(e, POSX + 99.5!, POSY + 35.5!)
                    Case 5
                        DrawCheckMark(e, POSX + 5.7!, POSY + 39.5!)
                    Case 6
                        DrawCheckMark(e, POSX + 53.5!, POSY + 39.5!)
                End Select

                ' Fire 1–3 each tick one box; Fire = 4 ticks only when Fire4 is also 1, so Fire =
                ' 4 with any other Fire4 leaves the row blank.
                Select Case Layer22.Fire
                    Case 1
                        DrawCheckMark(e, POSX + 28.2!, POSY + 47.0!)
                    Case 2
                        DrawCheckMark(e, POSX + 50.5!, POSY + 47.0!)
                    Case 3
                        DrawCheckMark(e, POSX + 76.7!, POSY + 47.0!)
                    Case 4
                        If Layer22.Fire4 = 1 Then DrawCheckMark(e, POSX + 99.0!, POSY + 47.0!)
                End Select

                DrawStr(e, Layer22.OtherAddress, POSX + 80.0!, POSY + 54.5!, PrintFontSize, PrintFontBold)

                wPosx = POSX + 85.0!
                ' A zero width or length is treated as absent and skipped, so a true zero cannot
                ' be printed; otherwise NumericFmt(0) is followed by the meter suffix.
                If Layer22.LoadWidth <> 0 Then
                    wStr = String.Format(NumericFmt(0), Layer22.LoadWidth) & meter
                    DrawRightStr(e, wStr, wPosx, POSY + 66.0!, PrintFontSize, PrintFontBold)
                End If
                If Layer22.LoadLength <> 0 Then
                    wStr = String.Format(NumericFmt(0), Layer22.LoadLength) & meter
                    DrawRightStr(e, wStr, wPosx, POSY + 70.0!, PrintFontSize, PrintFontBold)
                End If

                '敷地の面積
                wPosy = POSY + 81.5!

                ' SiteArea is indexed (row, column): row 0 goes on y+81.5 and row 1 on y+85.5, and
                ' the array needs at least four columns. Column i is passed to DrawRightStr at
                ' x+55.5+i*23.5, giving 55.5, 79.0, 102.5 and 126.0.
                For i = 0 To 3
                    If SiteArea(0, i) <> 0 Then
                        wStr = String.Format(NumericFmt(1), SiteArea(0, i))
                        DrawRightStr(e, wStr, POSX + i * 23.5! + 55.5!, wPosy, PrintFontSize, PrintFontBold)
                    End If
                Next

                wPosy = POSY + 85.5!

                For i = 0 To 3
                    If SiteArea(1, i) <> 0 Then
                        wStr = String.Format(NumericFmt(1), SiteArea(1, i))
                        DrawRightStr(e, wStr, POSX + i * 23.5! + 55.5!, wPosy, PrintFontSize, PrintFontBold)
                    End If
                Next

                wPosy = POSY + 89.5!
                ' The four use labels share the 23.5 column step, each starting 16 before its
                ' numeric column (55.5 − 16 = 39.5), with a width of 16.5 passed to
                ' DrawPositionStr.
                DrawPositionStr(e, Layer22.SiteAreaUse01, POSX + 39.5!, wPosy, 16.5!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer22.SiteAreaUse02, POSX + 63.0!, wPosy, 16.5!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer22.SiteAreaUse03, POSX + 86.5!, wPosy, 16.5!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer22.SiteAreaUse04, POSX + 110.0!, wPosy, 16.5!, PrintFontSize, PrintFontBold)

                wPosy = POSY + 97.5!
                For i = 0 To 3
                    ' Capacity (NumericFmt(2)) and ratio (NumericFmt(3)) per column reuse the same
                    ' four x positions as the area rows.
                    If SiteAreaCapacityArr(i) <> 0 Then
                        wStr = String.Format(NumericFmt(2), SiteAreaCapacityArr(i))
                        DrawRightStr(e, wStr, POSX + i * 23.5! + 55.5!, wPosy, PrintFontSize, PrintFontBold)
                    End If
                Next

                wPosy = POSY + 105.5!
                For i = 0 To 3
                    If SiteAreaRatioArr(i) <> 0 Then
                        wStr = String.Format(NumericFmt(3), SiteAreaRatioArr(i))
                        DrawRightStr(e, wStr, POSX + i * 23.5! + 55.5!, wPosy, PrintFontSize, PrintFontBold)
                    End If
                Next

                ' The totals are drawn from a fixed left x rather than right-drawn, so PadLeft
                ' with the pad character fills the width to the format length plus 2. For example,
                ' with NumericFmtLen(1) = 6, a 5-character result gets 3 pad characters in front;
                ' a longer string is left as is.
                wPosx = POSX + 55.0!
                If SiteAreaTotal1 <> 0 Then
                    wStr = String.Format(NumericFmt(1), SiteAreaTotal1) & hebe
                    ' Because Option Strict is off, CType(pad, Char) converts at run time; if pad
                    ' holds a string, VB takes its first character.
                    wStr2 = wStr.PadLeft(NumericFmtLen(1) + 2, CType(pad, Char))
                    DrawStr(e, wStr2, wPosx, POSY + 109.5!, PrintFontSize, PrintFontBold)
                End If
                If SiteAreaTotal2 <> 0 Then
                    wStr = String.Format(NumericFmt(1), SiteAreaTotal2) & hebe
                    wStr2 = wStr.PadLeft(NumericFmtLen(1) + 2, CType(pad, Char))
                    DrawStr(e, wStr2, wPosx, POSY + 113.5!, PrintFontSize, PrintFontBold)
                End If

                ' The capacity and ratio totals use the same padding scheme but start at x+100
                ' instead of x+55.
                wPosx = POSX + 100.0!
                If SiteAreaTotalCapacity <> 0 Then
                    wStr = String.Format(NumericFmt(2), SiteAreaTotalCapacity) & psnt
                    wStr2 = wStr.PadLeft(NumericFmtLen(2) + 2, CType(pad, Char))
                    DrawStr(e, wStr2, wPosx, POSY + 117.5!, PrintFontSize, PrintFontBold)
                End If
                If SiteAreaTotalRatio <> 0 Then
                    wStr = String.Format(NumericFmt(3), SiteAreaTotalRatio) & psnt
                    wStr2 = wStr.PadLeft(NumericFmtLen(3) + 2, CType(pad, Char))
                    DrawStr(e, wStr2, wPosx, POSY + 121.5!, PrintFontSize, PrintFontBold)
                End If

                ' The note, main use and structure strings are passed to the drawing helpers with
                ' no empty check, unlike the numeric cells.
                DrawStr(e, Layer22.SiteAreaNote, POSX + 30.0!, POSY + 125.5!, PrintFontSize, PrintFontBold)     'No113

                wPosy = POSY + 133.0!
                DrawPositionStr(e, Layer22.MainUseClass, POSX + 43.0!, wPosy, 16.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer22.MainUseName, POSX + 65.0!, wPosy, PrintFontSize, PrintFontBold)

                ' ConstClass is a bit set. Each pass shifts it right by i and keeps the low bit,
                ' so ConstBit(i) is bit i. For example, 5 (binary 101) sets ConstBit(0) and
                ' ConstBit(2), and bits above 6 are ignored.
                wVal = Layer22.ConstClass
                For i = 0 To 6
                    rData = wVal >> i
                    ConstBit(i) = rData And 1
                Next

                wPosy = POSY + 144.5!

                ' Bit 6 is the leftmost box and bit 0 the rightmost, so ConstClass = 5 ticks
                ' x+58.5 and x+107.5.
                If ConstBit(6) = 1 Then DrawCheckMark(e, POSX + 5.7!, wPosy)
                If ConstBit(5) = 1 Then DrawCheckMark(e, POSX + 18.8!, wPosy)
                If ConstBit(4) = 1 Then DrawCheckMark(e, POSX + 32.0!, wPosy)
                If ConstBit(3) = 1 Then DrawCheckMark(e, POSX + 45.2!, wPosy)
                If ConstBit(2) = 1 Then DrawCheckMark(e, POSX + 58.5!, wPosy)
                If ConstBit(1) = 1 Then DrawCheckMark(e, POSX + 79.2!, wPosy)
                If ConstBit(0) = 1 Then DrawCheckMark(e, POSX + 107.5!, wPosy)     'No093 ADD

                ' The three ConstArea values are right-drawn at x+65, 98.5 and 132 (step 33.5);
                ' ConstArea must have at least three entries.
                wPosy = POSY + 156.0!
                For i = 0 To 2
                    If ConstArea(i) <> 0 Then
                        wStr = String.Format(NumericFmt(1), ConstArea(i))
                        DrawRightStr(e, wStr, POSX + i * 33.5! + 65.0!, wPosy, PrintFontSize, PrintFontBold)
                    End If
                Next

                If ConstAreaRatio <> 0 Then
                    wStr = String.Format(NumericFmt(3), ConstAreaRatio) & psnt
                    wStr2 = wStr.PadLeft(NumericFmtLen(3) + 2, CType(pad, Char))
                    DrawStr(e, wStr2, POSX + 45.0!, POSY + 160.0!, PrintFontSize, PrintFontBold)
                End If

                ' The TotalArea rows 0–4 use y offsets 171.5, 175.5, 183.5, 187.5 and 191.5, with
                ' an 8-unit gap after row 1. Their columns are at x+73, 104 and 135 (step 31).
                wPosy = POSY + 171.5!
                For i = 0 To 2
                    If TotalArea(0, i) <> 0 Then
                        wStr = String.Format(NumericFmt(1), TotalArea(0, i))
                        DrawRightStr(e, wStr, POSX + i * 31.0! + 73.0!, wPosy, PrintFontSize, PrintFontBold)
                    End If
                Next

                wPosy = POSY + 175.5!
                For i = 0 To 2
                    If TotalArea(1, i) <> 0 Then
                        wStr = String.Format(NumericFmt(1), TotalArea(1, i))
                        DrawRightStr(e, wStr, POSX + i * 31.0! + 73.0!, wPosy, PrintFontSize, PrintFontBold)
                    End If
                Next

                wPosy = POSY + 183.5!
                For i = 0 To 2
                    If TotalArea(2, i) <> 0 Then
                        wStr = String.Format(NumericFmt(1), TotalArea(2, i))
                        DrawRightStr(e, wStr, POSX + i * 31.0! + 73.0!, wPosy, PrintFontSize, PrintFontBold)
                    End If
                Next

                wPosy = POSY + 187.5!
                For i = 0 To 2
                    If TotalArea(3, i) <> 0 Then
                        wStr = String.Format(NumericFmt(1), TotalArea(3, i))
                        DrawRightStr(e, wStr, POSX + i * 31.0! + 73.0!, wPosy, PrintFontSize, PrintFontBold)
                    End If
                Next

                wPosy = POSY + 191.5!
                For i = 0 To 2
                    If TotalArea(4, i) <> 0 Then
                        wStr = String.Format(NumericFmt(1), TotalArea(4, i))
                        DrawRightStr(e, wStr, POSX + i * 31.0! + 73.0!, wPosy, PrintFontSize, PrintFontBold)
                    End If
                Next

                If TotalAreaTotal <> 0 Then
                    wStr = String.Format(NumericFmt(1), TotalAreaTotal) & hebe
                    DrawRightStr(e, wStr, POSX + 70.0!, POSY + 195.5!, PrintFontSize, PrintFontBold)
                End If
                If TotalAreaCapacity <> 0 Then
                    wStr = String.Format(NumericFmt(2), TotalAreaCapacity) & psnt
                    DrawRightStr(e, wStr, POSX + 70.0!, POSY + 199.5!, PrintFontSize, PrintFontBold)
                End If

                ' "{0:n0}" yields a whole number with the current culture's group separators;
                ' PadLeft(2) only changes single digits, e.g. 7 becomes the pad character followed
                ' by "7".
                If Layer22.BuildingNumb <> 0 Then
                    wStr = String.Format("{0:n0}", Layer22.BuildingNumb)
                    wStr2 = wStr.PadLeft(2, CType(pad, Char))
                    DrawStr(e, wStr2, POSX + 70.0!, POSY + 211.0!, PrintFontSize, PrintFontBold)

                End If

                If Layer22.BuildingOther <> 0 Then
                    wStr = String.Format("{0:n0}", Layer22.BuildingOther)
                    wStr2 = wStr.PadLeft(2, CType(pad, Char))
                    DrawStr(e, wStr2, POSX + 70.0!, POSY + 215.0!, PrintFontSize, PrintFontBold)
                End If


                wPosy = POSY + 226.5!

                ' The two heights use NumericFmt(0) with no unit suffix, at x+75 and x+110 on the
                ' same row.
                If Layer22.BuildingHeight1 <> 0 Then
                    wStr = String.Format(NumericFmt(0), Layer22.BuildingHeight1)
                    DrawRightStr(e, wStr, POSX + 75.0!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.BuildingHeight2 <> 0 Then
                    wStr = String.Format(NumericFmt(0), Layer22.BuildingHeight2)
                    DrawRightStr(e, wStr, POSX + 110.0!, wPosy, PrintFontSize, PrintFontBold)
                End If

                wPosy = POSY + 230.5!
                ' The four layer counts form a 2×2 grid at rows 230.5 and 234.5 and x+52 and x+87,
                ' each padded to two characters and placed by DrawPositionStr in a width of 28.
                If Layer22.BuildingLayer0101 <> 0 Then
                    wStr = String.Format("{0:n0}", Layer22.BuildingLayer0101)
                    wStr2 = wStr.PadLeft(2, CType(pad, Char))
                    DrawPositionStr(e, wStr2, POSX + 52.0!, wPosy, 28.0!, PrintFontSize, PrintFontBold)
                End If
                If Layer22.BuildingLayer0102 <> 0 Then
                    wStr = String.Format("{0:n0}", Layer22.BuildingLayer0102)
                    wStr2 = wStr.PadLeft(2, CType(pad, Char))
                    DrawPositionStr(e, wStr2, POSX + 87.0!, wPosy, 28.0!, PrintFontSize, PrintFontBold)
                End If

                wPosy = POSY + 234.5!
                If Layer22.BuildingLayer0201 <> 0 Then
                    wStr = String.Format("{0:n0}", Layer22.BuildingLayer0201)
                    wStr2 = wStr.PadLeft(2, CType(pad, Char))
                    DrawPositionStr(e, wStr2, POSX + 52.0!, wPosy, 28.0!, PrintFontSize, PrintFontBold)
                End If
                If Layer22.BuildingLayer0202 <> 0 Then
                    wStr = String.Format("{0:n0}", Layer22.BuildingLayer0202)
                    wStr2 = wStr.PadLeft(2, CType(pad, Char))
                    DrawPositionStr(e, wStr2, POSX + 87.0!, wPosy, 28.0!, PrintFontSize, PrintFontBold)
                End If

                wPosy = POSY + 238.5!
                wStr = Layer22.BuildingStructure1
                DrawStr(e, wStr, POSX + 37.5!, wPosy, PrintFontSize, PrintFontBold)
                wStr = Layer22.BuildingStructure2
                DrawStr(e, wStr, POSX + 92.5!, wPosy, PrintFontSize, PrintFontBold)

            Case 2
                '---------------------------------------------------------------------------
                '第2号の2様式・備考（右側）
                '--------------------------------------------------------------------------
                wPosy = POSY
                ' The first right-side row sits at POSY itself; SpecialCase 1 or 2 ticks one of
                ' two boxes, and any other value ticks neither.
                Select Case Layer22.SpecialCase
                    Case 1
                        '特例の許可・認可等
                        DrawCheckMark(e, POSX + 123.0!, wPosy)
                    Case 2
                        '確認済証
                        DrawCheckMark(e, POSX + 134.0!, wPosy)
                End Select

                wPosy = POSY + 8.0!
                ' Only 1–3 draw a mark; any other SpecialCaseClass leaves the row blank.
                Select Case Layer22.SpecialCaseClass
                    Case 1
                        '仮設建築物等
                        DrawCheckMark(e, POSX + 14.5!, wPosy)
                    Case 2
                        'エレベーター
                        DrawCheckMark(e, POSX + 56.0!, wPosy)
                    Case 3
                        'エスカレーター
                        DrawCheckMark(e, POSX + 97.5!, wPosy)
                End Select

                DrawStr(e, Layer22.Permission, POSX + 20.0!, POSY + 19.5!, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer22.Permission2, POSX + 20.0!, POSY + 24.5!, PrintFontSize, PrintFontBold)

                wPosy = POSY + 32.0!
                ' Date parts are strings, and VB's string <> treats Nothing as equal to "", so
                ' both empty and Nothing parts are skipped. Year, month and day are passed to
                ' DrawRightStr at x+61, 70.5 and 80.5.
                If Layer22.StartDateYear <> "" Then
                    DrawRightStr(e, Layer22.StartDateYear, POSX + 61.0!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.StartDateMonth <> "" Then
                    DrawRightStr(e, Layer22.StartDateMonth, POSX + 70.5!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.StartDateDay <> "" Then
                    DrawRightStr(e, Layer22.StartDateDay, POSX + 80.5!, wPosy, PrintFontSize, PrintFontBold)
                End If

                wPosy = POSY + 39.5!
                If Layer22.CompletDateYear <> "" Then
                    DrawRightStr(e, Layer22.CompletDateYear, POSX + 61.0!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.CompletDateMonth <> "" Then
                    DrawRightStr(e, Layer22.CompletDateMonth, POSX + 70.5!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.CompletDateDay <> "" Then
                    DrawRightStr(e, Layer22.CompletDateDay, POSX + 80.5!, wPosy, PrintFontSize, PrintFontBold)
                End If

                wPosy = POSY + 51.0!
                ' The three SpecDate rows sit 4 apart (51, 55, 59) with the same columns: number
                ' 18, year 39.5, month 51 and day 62.5 (each skipped when empty), then the name at
                ' x+77, which is always drawn.
                If Layer22.SpecDate01Num <> "" Then
                    DrawRightStr(e, Layer22.SpecDate01Num, POSX + 18.0!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.SpecDate01Year <> "" Then
                    DrawRightStr(e, Layer22.SpecDate01Year, POSX + 39.5!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.SpecDate01Month <> "" Then
                    DrawRightStr(e, Layer22.SpecDate01Month, POSX + 51.0!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.SpecDate01Day <> "" Then
                    DrawRightStr(e, Layer22.SpecDate01Day, POSX + 62.5!, wPosy, PrintFontSize, PrintFontBold)
                End If
                DrawStr(e, Layer22.SpecDate01Name, POSX + 77.0!, wPosy, PrintFontSize, PrintFontBold)

                wPosy = POSY + 55.0!
                If Layer22.SpecDate02Num <> "" Then
                    DrawRightStr(e, Layer22.SpecDate02Num, POSX + 18.0!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.SpecDate02Year <> "" Then
                    DrawRightStr(e, Layer22.SpecDate02Year, POSX + 39.5!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.SpecDate02Month <> "" Then
                    DrawRightStr(e, Layer22.SpecDate02Month, POSX + 51.0!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.SpecDate02Day <> "" Then
                    DrawRightStr(e, Layer22.SpecDate02Day, POSX + 62.5!, wPosy, PrintFontSize, PrintFontBold)
                End If
                DrawStr(e, Layer22.SpecDate02Name, POSX + 77.0!, wPosy, PrintFontSize, PrintFontBold)

                wPosy = POSY + 59.0!
                If Layer22.SpecDate03Num <> "" Then
                    DrawRightStr(e, Layer22.SpecDate03Num, POSX + 18.0!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.SpecDate03Year <> "" Then
                    DrawRightStr(e, Layer22.SpecDate03Year, POSX + 39.5!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.SpecDate03Month <> "" Then
                    DrawRightStr(e, Layer22.SpecDate03Month, POSX + 51.0!, wPosy, PrintFontSize, PrintFontBold)
                End If
                If Layer22.SpecDate03Day <> "" Then
                    DrawRightStr(e, Layer22.SpecDate03Day, POSX + 62.5!, wPosy, PrintFontSize, PrintFontBold)
                End If
                DrawStr(e, Layer22.SpecDate03Name, POSX + 77.0!, wPosy, PrintFontSize, PrintFontBold)

                ' Last item of the right half, drawn unconditionally at y+70.5.
                DrawStr(e, Layer22.Other, POSX + 20.0!, POSY + 70.5!, PrintFontSize, PrintFontBold)

        End Select

    End Sub
#End Region

#Region " PrintDataLayer23 "
    '-----------------------------------------------------------------------
    '機能：第2号の2様式の画像情報を描画する
    '戻値：なし
    '備考：
    '-----------------------------------------------------------------------
    Private Sub PrintDataLayer23(ByVal e As System.Drawing.Printing.PrintPageEventArgs)      'No113

        ' Each image variable stays Nothing when its path is empty or its load fails.
        Dim pic1, pic2 As Image

        'No113 イメージを出力するエリアは用紙イメージで決まっていた、指定位置に移動
        Dim Lox1 As Point
        Dim Lox2 As Point
        Dim LoxLD As Point

        ' Any run-time error in the method jumps to the handler, which resumes at the statement
        ' after the failing one. So a bad first path skips that load and draw, but the second
        ' picture is still attempted.
        On Error GoTo ErrorHandler

        ' CInt rounds each corner to the nearest integer, with halves going to the even value. For
        ' example, with POSY = 20 the top becomes 33.5 → 34 and the bottom 136.5 → 136, so the
        ' rectangle height is computed from the rounded values.
        Lox1 = New Point(CInt(POSX) _
                       , CInt(POSY + 13.5!))
        Lox2 = New Point(CInt(POSX + xmax) _
                       , CInt(POSY + 13.5!))
        LoxLD = New Point(CInt(POSX) _
                         , CInt(POSY + 116.5!))

        ' Lox1, Lox2 and LoxLD are upper-left, upper-right, lower-left. The image is stretched to
        ' the rectangle they span, xmax wide and 103 high (116.5 - 13.5), whatever its own aspect
        ' ratio; it is drawn into that rectangle, as libgdiplus does not scale a picture drawn on
        ' three points in millimetres.

        If Layer23.Picture1 <> "" Then

            ' Image.FromFile reads the path in Layer23.Picture1 as given; a relative path is
            ' resolved against the process's current directory.
            pic1 = Image.FromFile(Layer23.Picture1)
            ' Width and height come from the differences between the rounded corners, so the
            ' picture fills that box whatever its own size.
            e.Graphics.DrawImage(pic1, New Rectangle(Lox1.X, Lox1.Y, Lox2.X - Lox1.X, LoxLD.Y - Lox1.Y))

        End If

        Dim Lox3 As Point
        Dim Lox4 As Point
        Dim LoxLD2 As Point

        ' The second box mirrors the first 114 lower down (127.5 vs 13.5), with the same xmax
        ' width and a 103-unit span before rounding.
        Lox3 = New Point(CInt(POSX) _
                       , CInt(POSY + 127.5!))
        Lox4 = New Point(CInt(POSX + xmax) _
                , CInt(POSY + 127.5!))
        LoxLD2 = New Point(CInt(POSX) _
                         , CInt(POSY + 230.5!))


        If Layer23.Picture2 <> "" Then

            pic2 = Image.FromFile(Layer23.Picture2)
            e.Graphics.DrawImage(pic2, New Rectangle(Lox3.X, Lox3.Y, Lox4.X - Lox3.X, LoxLD2.Y - Lox3.Y))

        End If

        ' Exit Sub keeps the normal path out of the handler; reaching Resume Next with no active
        ' error would itself raise an error.
        Exit Sub

ErrorHandler:
        ' Continues at the statement after the one that failed, so the failure is dropped and
        ' nothing is reported to the caller.
        Resume Next

    End Sub
#End Region

End Class
