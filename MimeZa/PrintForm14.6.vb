' Prints one section of a form page and loads a record for it. PrintDataLayer73 draws fields from
' Layer73, Layer73_1 and the FloorArea25 grid onto the page passed in a PrintPageEventArgs, and
' places each one at a fixed offset from the shared posx/posy origin. All drawing goes through the
' DrawStr, DrawRightStr, DrawPositionStr and DrawCheckMark helpers, using the shared PrintFontSize
' and PrintFontBold settings. PushTable71 filters DataView71 to the rows whose HousingID equals
' SelectIndex. It then either copies the first such row into Layer71 or calls Layer71Clear.
' ReadDataView71 turns database nulls into empty strings, so each Layer71 field receives a string.
Partial Public Class PrintForm14
    Inherits System.Windows.Forms.Form

    Private Sub PrintDataLayer73(e As System.Drawing.Printing.PrintPageEventArgs)

        Dim t As Integer
        ' One entry per low bit of ConstClass, indices 0 to 7, each holding 0 or 1.
        Dim Flg(7) As Integer
        Dim i, j As Integer
        Dim Yobi As Integer
        Dim dd As String

        '番号
        If Layer73.Number <> Nothing Then
            ' Reached only when Number is neither Nothing nor an empty string, because VB string
            ' comparison treats the two alike.
            dd = Layer73.Number
            DrawStr(e, dd, posx + 35, posy + 11, PrintFontSize, PrintFontBold)
        End If

        '該当する項目のフラグをセット
        Yobi = Layer73.ConstClass
        For i = 0 To 7
            ' Shifting right by i moves bit i to the lowest place, and And 1 keeps only that bit.
            t = Yobi >> i
            Flg(i) = t And 1
        Next

        '該当する項目にレ点を印字する
        If Flg(7) = 1 Then
            ' Bits 7 to 4 fill the row at y+22.5 from left to right. Bits 3 to 0 share the row at
            ' y+26.5, but bit 3 is placed rightmost at x+101 while bits 2, 1 and 0 run from
            ' x+18.5.
            DrawCheckMark(e, posx + 18.5, posy + 22.5) '特殊建築物等
        End If
        If Flg(6) = 1 Then
            DrawCheckMark(e, posx + 39.5, posy + 22.5)   '事務所等
        End If
        If Flg(5) = 1 Then
            DrawCheckMark(e, posx + 60.5, posy + 22.5)   '木造
        End If
        If Flg(4) = 1 Then
            DrawCheckMark(e, posx + 81.5, posy + 22.5)   '木造以外
        End If
        If Flg(3) = 1 Then
            DrawCheckMark(e, posx + 101, posy + 26.5)   '木造ラーメン構造
        End If
        If Flg(2) = 1 Then
            DrawCheckMark(e, posx + 18.5, posy + 26.5)   '鉄骨
        End If
        If Flg(1) = 1 Then
            DrawCheckMark(e, posx + 52, posy + 26.5)   '鉄骨ラーメン構造
        End If
        If Flg(0) = 1 Then
            DrawCheckMark(e, posx + 88.5, posy + 26.5)   '鉄骨等ブレース構造
        End If


        '主要構造部
        Dim y As Single
        Dim str As String
        Dim xu As Single
        y = posy + 34
        ' Both structure entries share the row at y+34, the first at x+37.5 and the second at
        ' x+92.5, and neither is checked for empty.
        str = Layer73.Structure1
        xu = posx + 37.5
        DrawStr(e, str, xu, y, PrintFontSize, PrintFontBold)
        '主要構造部
        str = Layer73.Structure2
        xu = posx + 92.5

        DrawStr(e, str, xu, y, PrintFontSize, PrintFontBold)


        Dim x As Single

        '軒の高さ
        x = posx + 70
        ' Both heights are formatted with NumericFmt(0), suffixed with meter and passed to
        ' DrawRightStr at x = posx+70, the maximum height at y+45.5 and the eaves height 4 units
        ' lower. A value equal to Nothing is left blank: for a string that includes the empty
        ' string, and for a number it means zero.
        If (Layer73.HeightMax <> Nothing) Then
            '最高の高さ
            str = String.Format(NumericFmt(0), Layer73.HeightMax) + meter
            DrawRightStr(e, str, x, posy + 45.5, PrintFontSize, PrintFontBold)
        End If
        If (Layer73.HeightEavesMax <> Nothing) Then
            '軒の高さ
            str = String.Format(NumericFmt(0), Layer73.HeightEavesMax) + meter
            DrawRightStr(e, str, x, posy + 49.5, PrintFontSize, PrintFontBold)
        End If


        Dim StrText As String

        '１階
        y = posy + 69
        '世帯
        If Not (Layer73.FloorArea1101 = Nothing) Then
            ' The household figure is printed only on the first floor row of each household block,
            ' in a 3.5-wide slot at x+6.5, and only when it is not empty.
            DrawPositionStr(e, Layer73.FloorArea1101, posx + 6.5, y, 3.5, PrintFontSize, PrintFontBold)
        End If

        '建築物の規模・面積等 

        x = posx + 19
        ' Every floor row has two cells. The xx02 value goes in a 15.5-wide slot at x+19 through
        ' DrawPositionStr, and the xx03 value goes at x+40 through DrawStr, with no empty check on
        ' either.
        StrText = Layer73.FloorArea1102
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea1103
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '2階
        y = posy + 73
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea1202
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea1203
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '3階
        y = posy + 77
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea1302
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea1303
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '4階
        y = posy + 81
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea1402
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea1403
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '2
        '世帯２
        y = posy + 85
        '世帯
        If Not (Layer73.FloorArea2101 = Nothing) Then
            ' Households form blocks of four rows spaced 4 units apart, so household k starts at
            ' posy + 69 + 16(k−1), giving rows 69, 85, 101, 117 and 133. In each field name, the
            ' first digit is the household block and the second is the row within it.
            DrawPositionStr(e, Layer73.FloorArea2101, posx + 6.5, y, 3.5, PrintFontSize, PrintFontBold)
        End If

        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea2102
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea2103
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '2
        '2階
        y = posy + 89
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea2202
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea2203
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '2
        '3階
        y = posy + 93
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea2302
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea2303
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '2
        '4階
        y = posy + 97
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea2402
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea2403
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)


        '3
        '世帯３
        y = posy + 101

        '世帯
        If Not (Layer73.FloorArea3101 = Nothing) Then
            DrawPositionStr(e, Layer73.FloorArea3101, posx + 6.5, y, 3.5, PrintFontSize, PrintFontBold)
        End If

        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea3102
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea3103
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '3
        '2階
        y = posy + 105
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea3202
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea3203
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '3
        '3階
        y = posy + 109
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea3302
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea3303
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '3
        '4階
        y = posy + 113
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73.FloorArea3402
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73.FloorArea3403
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '4
        '世帯４
        y = posy + 117

        '世帯
        If Not (Layer73_1.FloorArea4101 = Nothing) Then
            ' Households 4 and 5 and the totals rows are read from Layer73_1 instead of Layer73,
            ' and the same layout pattern continues.
            DrawPositionStr(e, Layer73_1.FloorArea4101, posx + 6.5, y, 3.5, PrintFontSize, PrintFontBold)
        End If

        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea4102
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea4103
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '4
        '2階
        y = posy + 121
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea4202
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea4203
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '4
        '3階
        y = posy + 125
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea4302
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea4303
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '4
        '4階
        y = posy + 129
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea4402
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea4403
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)


        '5
        '世帯５
        y = posy + 133

        '世帯
        If Not (Layer73_1.FloorArea5101 = Nothing) Then
            DrawPositionStr(e, Layer73_1.FloorArea5101, posx + 6.5, y, 3.5, PrintFontSize, PrintFontBold)
        End If

        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea5102
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea5103
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '5
        '2階
        y = posy + 137
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea5202
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea5203
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '5
        '3階
        y = posy + 141
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea5302
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea5303
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '5
        '4階
        y = posy + 145
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea5402
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea5403
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '計
        y = posy + 157

        '建築物の規模・面積等 

        x = posx + 19
        ' The totals block starts at y+157, which leaves a gap of 8 after the last household row
        ' at y+145. It has five rows 4 apart (157 to 173), one more than a household block.
        StrText = Layer73_1.FloorArea6101
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea6102
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '計
        '2階
        y = posy + 161
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea6201
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea6202
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '計
        '3階
        y = posy + 165
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea6301
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea6302
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '計
        '4階
        y = posy + 169
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea6401
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea6402
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '計
        '5階
        y = posy + 173
        '建築物の規模・面積等 

        x = posx + 19
        StrText = Layer73_1.FloorArea6501
        DrawPositionStr(e, StrText, x, y, 15.5, PrintFontSize, PrintFontBold)

        x = posx + 40
        StrText = Layer73_1.FloorArea6502
        DrawStr(e, StrText, x, y, PrintFontSize, PrintFontBold)

        '1階〜20階
        For i = 0 To 19
            ' Rows 0 to 19 sit 4 units apart starting at y+69, so row 19 lands on y+145. This
            ' lines them up with the twenty household rows to the left.
            y = posy + i * 4 + 69   '開始位置＆間隔
            For j = 0 To 1
                ' Columns 0 and 1 are formatted with NumericFmt(1) and drawn through DrawRightStr
                ' at x+93.5 and x+118 (93.5 + 24.5). Cells equal to Nothing are skipped.
                If FloorArea25(i, j) <> Nothing Then
                    StrText = String.Format(NumericFmt(1), FloorArea25(i, j))
                    DrawRightStr(e, StrText, posx + j * 24.5 + 93.5, y, PrintFontSize, PrintFontBold)
                End If
            Next
            '右寄せ
            If (FloorArea25(i, 2) <> Nothing) Then
                StrText = String.Format(NumericFmt(1), FloorArea25(i, 2))
                DrawRightStr(e, StrText, posx + 143.5, y, PrintFontSize, PrintFontBold)
            End If
        Next

        '21階〜
        For i = 20 To 24
            ' Rows 20 to 24 add an extra 8 to jump the same gap as the totals block. Row 20 gives
            ' 20*4+77 = 157 and row 24 gives 173, matching the five totals rows.
            y = posy + i * 4 + 77   '開始位置＆間隔
            For j = 0 To 1
                If (FloorArea25(i, j) <> Nothing) Then
                    StrText = String.Format(NumericFmt(1), FloorArea25(i, j))
                    DrawRightStr(e, StrText, posx + j * 24.5 + 93.5, y, PrintFontSize, PrintFontBold)
                End If
            Next
            '右寄せ
            If (FloorArea25(i, 2) <> Nothing) Then
                StrText = String.Format(NumericFmt(1), FloorArea25(i, 2))
                DrawRightStr(e, StrText, posx + 143.5, y, PrintFontSize, PrintFontBold)
            End If
        Next

        'その他 備考
        x = posx + 45
        ' Other at (x+45, y+180.5) and Note at (x+20, y+192) close the section, and both are drawn
        ' without empty checks.
        StrText = Layer73_1.Other
        DrawStr(e, StrText, x, posy + 180.5, PrintFontSize, PrintFontBold)

        StrText = Layer73_1.Note
        DrawStr(e, StrText, posx + 20, posy + 192, PrintFontSize, PrintFontBold)

    End Sub

    ''' <summary>
    ''' Picks the record for SelectIndex by filtering DataView71, then copies its columns into
    ''' Layer71. The RowFilter stays set after return, so later reads of DataView71 see only the
    ''' matching rows.
    ''' </summary>
    Private Sub PushTable71()

        Dim selstr As String

        ' The filter text is built by concatenation, so SelectIndex must render as a value that
        ' the RowFilter expression syntax accepts for comparison with HousingID.
        selstr = "HousingID = " & SelectIndex
        DataView71.RowFilter = selstr
        Dim cnt As Integer = DataView71.Count

        ' Only row 0 is read, so if several rows share the HousingID the others are ignored. With
        ' no match, Layer71Clear runs instead and none of the assignments below happen.
        If cnt > 0 Then

            ' Each assignment reads one named column of the first filtered row. A name that is not
            ' a column of the view makes the DataRowView indexer throw.
            Layer71.Law10 = ReadDataView71(0, "Law10")
            Layer71.Law11 = ReadDataView71(0, "Law11")
            Layer71.Law20 = ReadDataView71(0, "Law20")
            Layer71.Law21 = ReadDataView71(0, "Law21")
            Layer71.Law30 = ReadDataView71(0, "Law30")

            Layer71.Director = ReadDataView71(0, "Director")

            Layer71.PassesYear = ReadDataView71(0, "PassesYear")
            Layer71.PassesMonth = ReadDataView71(0, "PassesMonth")
            Layer71.PassesDay = ReadDataView71(0, "PassesDay")

            Layer71.Applicant = ReadDataView71(0, "Applicant")
            Layer71.Applicant2 = ReadDataView71(0, "Applicant2")
            Layer71.ApplicantKana = ReadDataView71(0, "ApplicantKana")
            Layer71.ApplicantName = ReadDataView71(0, "ApplicantName")
            Layer71.ApplicantMail = ReadDataView71(0, "ApplicantMail")
            Layer71.ApplicantAddress1 = ReadDataView71(0, "ApplicantAddress1")
            Layer71.ApplicantAddress2 = ReadDataView71(0, "ApplicantAddress2")
            Layer71.ApplicantTel = ReadDataView71(0, "ApplicantTel")

            Layer71.DesignerQuolification = ReadDataView71(0, "DesignerQuolification")
            Layer71.DesignerRegist1 = ReadDataView71(0, "DesignerRegist1")
            Layer71.DesignerNum1 = ReadDataView71(0, "DesignerNum1")
            Layer71.DesignerName = ReadDataView71(0, "DesignerName")
            Layer71.DesignerOffice = ReadDataView71(0, "DesignerOffice")

            Layer71.DesignerRegist2 = ReadDataView71(0, "DesignerRegist2")
            Layer71.DesignerNum2 = ReadDataView71(0, "DesignerNum2")
            Layer71.DesignerOfficeName = ReadDataView71(0, "DesignerOfficeName")
            Layer71.DesignerMail = ReadDataView71(0, "DesignerMail")
            Layer71.DesignerAddress1 = ReadDataView71(0, "DesignerAddress1")
            Layer71.DesignerAddress2 = ReadDataView71(0, "DesignerAddress2")
            Layer71.DesignerTel = ReadDataView71(0, "DesignerTel")

        Else
            Layer71Clear()
        End If

    End Sub


    ''' <summary>
    ''' Returns column itm of row rn of the filtered DataView71 as a string, mapping DBNull to an
    ''' empty string so callers never receive DBNull. rn must be below DataView71.Count, which
    ''' PushTable71 ensures by checking cnt before any call.
    ''' </summary>
    Private Function ReadDataView71(ByVal rn As Integer, ByVal itm As String) As String

        If IsDBNull(DataView71.Item(rn).Item(itm)) Then
            ReadDataView71 = ""
        Else
            ' A non-null value is converted to String implicitly on assignment; for example, a
            ' numeric 12 becomes "12".
            ReadDataView71 = DataView71.Item(rn).Item(itm)
        End If

    End Function

End Class
