' Lays out one record's data on a print page and loads the record that follows it. PrintDataLayer4
' and PrintDataLayer5 draw the fields of Layer4 and Layer5 at fixed offsets from the shared origin
' posx/posy, using DrawStr, DrawRightStr, DrawPositionStr and DrawCheckMark, and most numeric
' values are skipped when they are zero. They take the page event arguments from a print handler
' and assign only local variables. posx, posy, the font settings, the unit suffixes and the
' Layer4, Layer5, RidgeN and FloorArea data must therefore be set before they run. PushTable16
' fills Layer16 from the first DataView16 row whose HousingID equals SelectIndex, reading each
' column through ReadDataView16, and clears Layer16 when no row matches.
Imports GrapeCity.Win.Input
Imports System.Drawing.Printing

Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Most items sit at fixed offsets below posy. The floor-area table has a variable height, so
    ''' everything after it is placed relative to the running pos instead.
    ''' </summary>
    Private Sub PrintDataLayer4(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim dat(6) As Integer
        Dim i, offset, wrk, ck As Integer
        Dim s As String
        Dim p As String

        ' A zero Number leaves the field blank; otherwise the number is converted implicitly to a
        ' string.
        If Layer4.Number <> 0 Then
            s = Layer4.Number
            DrawStr(e, s, posx + 35, posy + 11.5, PrintFontSize, PrintFontBold)
        End If
        Dim xpos As Single
        Dim line As Integer
        Dim pos As Single

        ' 用途
        pos = posy + 17.5
        ' The five use rows are 4 units apart, from posy+17.5 to posy+33.5. Class and name are
        ' drawn even when they are empty.
        DrawPositionStr(e, Layer4.UseClass1, posx + 26 + 1, pos, 16, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer4.UseName1, posx + 47 + 1 + 1, pos, PrintFontSize, PrintFontBold)
        pos = posy + 21.5
        DrawPositionStr(e, Layer4.UseClass2, posx + 26 + 1, pos, 16, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer4.UseName2, posx + 47 + 1 + 1, pos, PrintFontSize, PrintFontBold)
        pos = posy + 25.5
        DrawPositionStr(e, Layer4.UseClass3, posx + 26 + 1, pos, 16, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer4.UseName3, posx + 47 + 1 + 1, pos, PrintFontSize, PrintFontBold)
        pos = posy + 29.5
        DrawPositionStr(e, Layer4.UseClass4, posx + 26 + 1, pos, 16, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer4.UseName4, posx + 47 + 1 + 1, pos, PrintFontSize, PrintFontBold)
        pos = posy + 33.5
        DrawPositionStr(e, Layer4.UseClass5, posx + 26 + 1, pos, 16, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer4.UseName5, posx + 47 + 1 + 1, pos, PrintFontSize, PrintFontBold)

        ' ConstClass is treated as a set of seven flag bits, and bits above bit 6 are ignored. For
        ' example, 65 (binary 1000001) gives dat(6)=1 and dat(0)=1, so marks appear at posx+5.7
        ' and posx+107.5.
        wrk = Layer4.ConstClass
        For i = 0 To 6
            ck = wrk >> i
            dat(i) = ck And 1
        Next

        pos = posy + 43.8
        ' Bit 6 maps to the leftmost box and bit 0 to the rightmost. The first five boxes are
        ' about 13 units apart, and the last two are farther out.
        If dat(6) = 1 Then DrawCheckMark(e, posx + 5.7, pos)
        If dat(5) = 1 Then DrawCheckMark(e, posx + 18.8, pos)
        If dat(4) = 1 Then DrawCheckMark(e, posx + 32.0, pos)
        If dat(3) = 1 Then DrawCheckMark(e, posx + 45.2, pos)
        If dat(2) = 1 Then DrawCheckMark(e, posx + 58.5, pos)
        If dat(1) = 1 Then DrawCheckMark(e, posx + 79.2, pos)
        If dat(0) = 1 Then DrawCheckMark(e, posx + 107.5, pos)

        pos = posy + 50.1
        s = Layer4.Structure1
        DrawStr(e, s, posx + 37.5, pos, PrintFontSize, PrintFontBold)
        s = Layer4.Structure2
        DrawStr(e, s, posx + 92.5, pos, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer4.FireResist, posx + 35, posy + 56.1, PrintFontSize, PrintFontBold)

        ' A count of 12 becomes "12" followed by kai and is then left-padded with pad to a total
        ' length of 4; longer strings are not shortened. A zero count leaves its row empty.
        xpos = posx + 60
        If Layer4.LayerNumb1 <> 0 Then
            s = String.Format("{0:n0}", Layer4.LayerNumb1) + kai
            p = s.PadLeft(4, pad)
            DrawStr(e, p, xpos, posy + 66.1, PrintFontSize, PrintFontBold)
        End If
        If Layer4.LayerNumb2 <> 0 Then
            s = String.Format("{0:n0}", Layer4.LayerNumb2) + kai
            p = s.PadLeft(4, pad)
            DrawStr(e, p, xpos, posy + 70.1, PrintFontSize, PrintFontBold)
        End If
        If Layer4.LayerNumb3 <> 0 Then
            s = String.Format("{0:n0}", Layer4.LayerNumb3) + kai
            p = s.PadLeft(4, pad)
            DrawStr(e, p, xpos, posy + 74.1, PrintFontSize, PrintFontBold)
        End If
        If Layer4.LayerNumb4 <> 0 Then
            s = String.Format("{0:n0}", Layer4.LayerNumb4) + kai
            p = s.PadLeft(4, pad)
            DrawStr(e, p, xpos, posy + 78.1, PrintFontSize, PrintFontBold)
        End If

        xpos = posx + 70
        ' Heights are right-aligned so that the meter suffixes end at posx+70.
        If Layer4.HeightMax <> 0 Then
            s = String.Format(NumericFmt(0), Layer4.HeightMax) + meter
            DrawRightStr(e, s, xpos, posy + 88.4, PrintFontSize, PrintFontBold)
        End If
        If Layer4.HeightEavesMax <> 0 Then
            s = String.Format(NumericFmt(0), Layer4.HeightEavesMax) + meter
            DrawRightStr(e, s, xpos, posy + 92.4, PrintFontSize, PrintFontBold)
        End If

        ' 設備の種類
        s = Layer4.EquipmentKind1 + Layer4.EquipmentKind2
        DrawStr(e, s, posx + 45, posy + 98.7, PrintFontSize, PrintFontBold)

        pos = posy + 112.7
        ' Only the values 1 and 2 draw a mark; any other value, including 0, leaves both boxes
        ' empty.
        Select Case Layer4.CheckExistence
            Case 1
                DrawCheckMark(e, posx + 109, pos)
            Case 2
                DrawCheckMark(e, posx + 126, pos)
        End Select

        pos = posy + 120.7
        DrawPositionStr(e, Layer4.CheckExistenceClass, posx + 67.5, pos, 16, PrintFontSize, PrintFontBold)
        pos = posy + 128.7
        DrawPositionStr(e, Layer4.CheckExistenceNum1, posx + 67.5, pos, 16, PrintFontSize, PrintFontBold)
        pos = posy + 136.7
        DrawStr(e, Layer4.CheckExistenceNum2, posx + 68.0, pos, PrintFontSize, PrintFontBold)

        ' Rows 0 to 5 are fixed: each one advances pos by 4 even when blank, so the table starts
        ' at posy+151 and row 5 lands at posy+171.
        pos = posy + 151
        For line = 0 To 5
            If RidgeN(line) <> 0 Then
                s = String.Format("{0:n0}", RidgeN(line))
                p = s.PadLeft(2, pad)
                ' The ridge number is left-padded with pad to a width of 2.
                DrawPositionStr(e, p, posx + 22.5 + 1 + 1, pos, 6, PrintFontSize, PrintFontBold)
            End If
            For offset = 0 To 2
                If FloorArea(line, offset) <> 0 Then
                    s = String.Format(NumericFmt(1), FloorArea(line, offset))
                    ' The three area columns are right-aligned at posx+63.5, posx+95.5 and
                    ' posx+127.5.
                    DrawRightStr(e, s, posx + offset * 32 + 62.5 + 1, pos, PrintFontSize, PrintFontBold)
                End If
            Next
            pos = pos + 4
        Next
        ' Rows 6 to 9 are printed only when RidgeCount is positive and their first or second area is
        ' non-zero. Unlike rows 0 to 5, a skipped row takes no space, so later rows move up.
        If RidgeCount > 0 Then
            For line = 6 To 9
                If FloorArea(line, 0) <> 0 Or FloorArea(line, 1) <> 0 Then
                    If RidgeN(line) <> 0 Then
                        s = String.Format("{0:n0}", RidgeN(line))
                        p = s.PadLeft(2, pad)
                        DrawPositionStr(e, p, posx + 22.5 + 1 + 1, pos, 6, PrintFontSize, PrintFontBold)
                    End If
                    For offset = 0 To 2
                        If FloorArea(line, offset) <> 0 Then
                            s = String.Format(NumericFmt(1), FloorArea(line, offset))
                            DrawRightStr(e, s, posx + offset * 32 + 62.5 + 1, pos, PrintFontSize, PrintFontBold)
                        End If
                    Next
                    pos = pos + 4
                End If
            Next
        End If
        ' Row 10 is drawn at whatever pos the variable rows left behind and has no ridge number.
        ' For example, if two of rows 6 to 9 printed, pos is posy+151+24+8 = posy+183.
        For offset = 0 To 2
            If FloorArea(10, offset) <> 0 Then
                s = String.Format(NumericFmt(1), FloorArea(10, offset))
                DrawRightStr(e, s, posx + offset * 32 + 62.5 + 1, pos, PrintFontSize, PrintFontBold)
            End If
        Next
        ' The items below the table are placed relative to pos, starting after a 6.3-unit gap and
        ' then 6 units apart, so they move up when rows 6 to 9 are skipped.
        pos = pos + 6.3
        xpos = posx + 45
        ' 屋根
        DrawStr(e, Layer4.Roof, xpos, pos, PrintFontSize, PrintFontBold)
        pos = pos + 6
        ' 壁
        DrawStr(e, Layer4.Wall, xpos, pos, PrintFontSize, PrintFontBold)
        pos = pos + 6
        ' 軒
        DrawStr(e, Layer4.Eaves, xpos, pos, PrintFontSize, PrintFontBold)
        pos = pos + 6
        ' CInt rounds halves to the even integer, so 450.5 prints as 450. The line's space is
        ' still consumed when the value is zero.
        If Layer4.FloorHeight <> 0 Then
            ' 床の高さ
            s = CInt(Layer4.FloorHeight) & mmeter
            DrawStr(e, s, xpos, pos, PrintFontSize, PrintFontBold)
        End If
        pos = pos + 6
        ' 便所
        DrawStr(e, Layer4.RestRoom, xpos, pos, PrintFontSize, PrintFontBold)
        pos = pos + 6
        ' その他
        DrawStr(e, Layer4.Other, xpos, pos, PrintFontSize, PrintFontBold)
        ' A wider gap of 10 units separates the note from the item above it.
        pos = pos + 10
        ' 備考
        DrawStr(e, Layer4.Note, posx + 20, pos, PrintFontSize, PrintFontBold)
    End Sub

    ''' <summary>
    ''' Draws the Layer5 page. Six numeric values are right-aligned at posx+60, 6 units apart
    ''' starting at posy+11.5, and each is omitted when zero.
    ''' </summary>
    Private Sub PrintDataLayer5(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim s, p As String
        Dim xpos As Single
        Dim pos As Single
        xpos = posx + 60
        If Layer5.Numb <> 0 Then
            ' Numb gets the tou suffix and is padded to length 4, the same way as the floor count
            ' below.
            s = String.Format("{0:n0}", Layer5.Numb) + tou
            p = s.PadLeft(4, pad)
            DrawRightStr(e, p, xpos, posy + 11.5, PrintFontSize, PrintFontBold)
        End If
        ' 階
        If Layer5.Floor <> 0 Then
            s = String.Format("{0:n0}", Layer5.Floor) + kai
            p = s.PadLeft(4, pad)
            DrawRightStr(e, p, xpos, posy + 17.5, PrintFontSize, PrintFontBold)
        End If
        If Layer5.Diameter <> 0 Then
            ' Millimetre values are rounded to whole numbers with CInt before the mmeter suffix is
            ' added.
            s = CInt(Layer5.Diameter) & mmeter
            DrawRightStr(e, s, xpos, posy + 23.5, PrintFontSize, PrintFontBold)
        End If
        If Layer5.Vdistance <> 0 Then
            s = CInt(Layer5.Vdistance) & mmeter
            DrawRightStr(e, s, xpos, posy + 29.5, PrintFontSize, PrintFontBold)
        End If
        If Layer5.FloorHeight <> 0 Then
            s = CInt(Layer5.FloorHeight) & mmeter
            DrawRightStr(e, s, xpos, posy + 35.5, PrintFontSize, PrintFontBold)
        End If
        If Layer5.CeilingHeight <> 0 Then
            s = CInt(Layer5.CeilingHeight) & mmeter
            DrawRightStr(e, s, xpos, posy + 41.5, PrintFontSize, PrintFontBold)
        End If

        ' The six use rows run from posy+57.5 to posy+82.4. The first gap is 5.7 units and the
        ' later gaps are 4.8.
        pos = posy + 57.5
        ' 用途
        DrawPositionStr(e, Layer5.UseClass1, posx + 25.5, pos, 24.5, PrintFontSize, PrintFontBold)
        ' Names longer than 10 characters are truncated to their first 10, so long names cannot
        ' run into the area column.
        s = Strings.Left(Layer5.UseName1, 10)
        DrawStr(e, s, posx + 57.5 + 0.5, pos, PrintFontSize, PrintFontBold)
        ' The area is right-aligned at posx+120 using NumericFmt(1), and a zero area leaves the
        ' cell blank.
        If Layer5.UseArea1 <> 0 Then
            s = String.Format(NumericFmt(1), Layer5.UseArea1)
            DrawRightStr(e, s, posx + 120, pos, PrintFontSize, PrintFontBold)
        End If
        pos = posy + 63.2
        DrawPositionStr(e, Layer5.UseClass2, posx + 25.5, pos, 24.5, PrintFontSize, PrintFontBold)
        s = Strings.Left(Layer5.UseName2, 10)
        DrawStr(e, s, posx + 57.5 + 0.5, pos, PrintFontSize, PrintFontBold)
        If Layer5.UseArea2 <> 0 Then
            s = String.Format(NumericFmt(1), Layer5.UseArea2)
            DrawRightStr(e, s, posx + 120, pos, PrintFontSize, PrintFontBold)
        End If
        pos = posy + 68
        DrawPositionStr(e, Layer5.UseClass3, posx + 25.5, pos, 24.5, PrintFontSize, PrintFontBold)
        s = Strings.Left(Layer5.UseName3, 10)
        DrawStr(e, s, posx + 57.5 + 0.5, pos, PrintFontSize, PrintFontBold)
        If Layer5.UseArea3 <> 0 Then
            s = String.Format(NumericFmt(1), Layer5.UseArea3)
            DrawRightStr(e, s, posx + 120, pos, PrintFontSize, PrintFontBold)
        End If
        pos = posy + 72.8
        DrawPositionStr(e, Layer5.UseClass4, posx + 25.5, pos, 24.5, PrintFontSize, PrintFontBold)
        s = Strings.Left(Layer5.UseName4, 10)
        DrawStr(e, s, posx + 57.5 + 0.5, pos, PrintFontSize, PrintFontBold)
        If Layer5.UseArea4 <> 0 Then
            s = String.Format(NumericFmt(1), Layer5.UseArea4)
            DrawRightStr(e, s, posx + 120, pos, PrintFontSize, PrintFontBold)
        End If
        pos = posy + 77.6
        DrawPositionStr(e, Layer5.UseClass5, posx + 25.5, pos, 24.5, PrintFontSize, PrintFontBold)
        s = Strings.Left(Layer5.UseName5, 10)
        DrawStr(e, s, posx + 57.5 + 0.5, pos, PrintFontSize, PrintFontBold)
        If Layer5.UseArea5 <> 0 Then
            s = String.Format(NumericFmt(1), Layer5.UseArea5)
            DrawRightStr(e, s, posx + 120, pos, PrintFontSize, PrintFontBold)
        End If
        pos = posy + 82.4
        DrawPositionStr(e, Layer5.UseClass6, posx + 25.5, pos, 24.5, PrintFontSize, PrintFontBold)
        s = Strings.Left(Layer5.UseName6, 10)
        DrawStr(e, s, posx + 57.5 + 0.5, pos, PrintFontSize, PrintFontBold)
        If Layer5.UseArea6 <> 0 Then
            s = String.Format(NumericFmt(1), Layer5.UseArea6)
            DrawRightStr(e, s, posx + 120, pos, PrintFontSize, PrintFontBold)
        End If
        ' その他
        xpos = posx + 20
        ' Other and Note are always drawn at posx+20, even when empty.
        DrawStr(e, Layer5.Other, xpos, posy + 93.8, PrintFontSize, PrintFontBold)
        ' 備考
        DrawStr(e, Layer5.Note, xpos, posy + 105.1, PrintFontSize, PrintFontBold)
    End Sub

    ''' <summary>
    ''' Copies the bond and approval fields of the selected housing into Layer16.
    ''' </summary>
    Private Sub PushTable16()
        Dim sql As String
        Dim rn As Integer

        ' The filter is built by string concatenation and stays applied to DataView16 after
        ' return. Later reads of DataView16 therefore see only this housing's rows.
        sql = "HousingID = " & SelectIndex
        DataView16.RowFilter = sql
        rn = DataView16.Count
        ' When several rows match, only row 0 is used.
        If rn > 0 Then
            Layer16.Director = ReadDataView16(0, "Director")
            Layer16.PassesYear = ReadDataView16(0, "PassesYear")
            Layer16.PassesMonth = ReadDataView16(0, "PassesMonth")
            Layer16.PassesDay = ReadDataView16(0, "PassesDay")

            Layer16.Applicant = ReadDataView16(0, "Applicant")
            Layer16.Applicant2 = ReadDataView16(0, "Applicant2")

            Layer16.Designer = ReadDataView16(0, "Designer")
            Layer16.Designer2 = ReadDataView16(0, "Designer2")

            Layer16.BondNumber = ReadDataView16(0, "BondNumber")
            Layer16.BondDateYear = ReadDataView16(0, "BondDateYear")
            Layer16.BondDateMonth = ReadDataView16(0, "BondDateMonth")
            Layer16.BondDateDay = ReadDataView16(0, "BondDateDay")
            Layer16.BonderName = ReadDataView16(0, "BonderName")
            Layer16.BondNote = ReadDataView16(0, "BondNote")
        Else
            ' With no match, Layer16 is cleared so that values from a previously selected housing
            ' are not kept.
            Layer16Clear()
        End If
    End Sub

    ''' <summary>
    ''' Returns column itm of row rn in the filtered view, with rn required to be below
    ''' DataView16.Count. DBNull becomes an empty string so callers never receive DBNull; any other
    ''' value is converted to String implicitly.
    ''' </summary>
    Private Function ReadDataView16(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView16(rn).Item(itm)) Then
            ReadDataView16 = ""
        Else
            ReadDataView16 = DataView16(rn).Item(itm)
        End If
    End Function

End Class
