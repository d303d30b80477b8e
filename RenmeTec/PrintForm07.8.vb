' Draws the inspection-agency and construction-supervision pages onto a print page, and loads the
' matching supervision record for the form. PrintDataLayer33 places the Layer33 fields, and
' PrintDataLayer34 lays the SuperSitu text out as a 9-by-6 grid. Every draw call is placed
' relative to the shared origin posx/posy and uses PrintFontSize and PrintFontBold, so moving the
' origin shifts the whole page. PushTable31 filters DataView31 by SelectIndex and BuildingItem and
' copies the first matching row into Layer31 through the two ReadDataView31 helpers. It clears
' Layer31 when nothing matches.
Option Strict Off
Option Explicit On
Imports C1.Win.C1FlexGrid
Partial Public Class PrintForm07
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Source for PushTable31. Its RowFilter is overwritten on each PushTable31 call, so any
    ''' earlier filter is lost.
    ''' </summary>
    Friend WithEvents DataView31 As System.Data.DataView

#Region "レイヤー9:指定確認検査機関・工事監理等の状況"
    ''' <summary>
    ''' Needs the PrintPageEventArgs of a PrintPage event. Fields are drawn in form order, and each
    ''' y value is a fixed offset below posy.
    ''' </summary>
    Private Sub PrintDataLayer33(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim i As Integer
        Dim CheckMark(6) As Integer
        Dim wBinary As Integer
        Dim w As String
        Dim bVal As Integer
        Dim iChk1 As Single

        '地名地番住居番号
        iChk1 = posx + 40
        ' Each address line is the concatenation of its two halves, drawn together at the same x
        ' offset (40).
        DrawStr(e, Layer33.Address0101 & Layer33.Address0102, iChk1, posy + 16.5, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer33.Address0201 & Layer33.Address0202, iChk1, posy + 21.5, PrintFontSize, PrintFontBold)

        '①確認検査機関　指定番号
        DrawPositionStr(e, Layer33.CheckExistenceNum1, posx + 119, posy + 34, 17.5, PrintFontSize, PrintFontBold)

        ' Splits the low seven bits of ConstClass into CheckMark(0..6), one 0/1 flag per bit;
        ' higher bits are ignored. For example, ConstClass = 5 (binary 101) sets CheckMark(0) and
        ' CheckMark(2) to 1 and the rest to 0.
        wBinary = Layer33.ConstClass
        For i = 0 To 6
            bVal = wBinary >> i
            CheckMark(i) = bVal And &H1
        Next

        '建築物の種類検査種別(コンボ)
        '１行目
        iChk1 = posy + 39
        ' Bits 6 to 3 fill the first row from left to right, so the highest bit is the leftmost
        ' box.
        If CheckMark(6) = 1 Then
            DrawCheckMark(e, posx + 38.5, iChk1)
        End If
        If CheckMark(5) = 1 Then
            DrawCheckMark(e, posx + 55.5, iChk1)
        End If
        If CheckMark(4) = 1 Then
            DrawCheckMark(e, posx + 72.5, iChk1)
        End If
        If CheckMark(3) = 1 Then
            DrawCheckMark(e, posx + 89.5, iChk1)
        End If
        '２行目
        iChk1 = posy + 44
        ' Bits 2 to 0 fill the second row. With ConstClass = 5, marks go at x offsets 38.5 and
        ' 98.5 on this row.
        If CheckMark(2) = 1 Then
            DrawCheckMark(e, posx + 38.5, iChk1)
        End If
        If CheckMark(1) = 1 Then
            DrawCheckMark(e, posx + 66.5, iChk1)
        End If
        If CheckMark(0) = 1 Then
            DrawCheckMark(e, posx + 98.5, iChk1)
        End If

        '②指定確認検査機関　番号
        DrawStr(e, Layer33.CheckExistenceNum2, posx + 47, posy + 54, PrintFontSize, PrintFontBold)
        '②依頼番号
        DrawPositionStr(e, Layer33.BondNumber, posx + 52.5, posy + 61.5, 24.5, PrintFontSize, PrintFontBold)

        '③建築工事着工予定年月日
        iChk1 = posy + 69
        ' Each date part is drawn only when it is non-empty, so a partly filled date prints just
        ' the parts that are present. Year, month and day sit 9.5 apart (59, 68.5, 78).
        If Layer33.BondDateYear <> "" Then
            DrawRightStr(e, Layer33.BondDateYear, posx + 59, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.BondDateMonth <> "" Then
            DrawRightStr(e, Layer33.BondDateMonth, posx + 68.5, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.BondDateDay <> "" Then
            DrawRightStr(e, Layer33.BondDateDay, posx + 78, iChk1, PrintFontSize, PrintFontBold)
        End If

        '③建築主
        DrawStr(e, Layer33.BonderName, posx + 47, posy + 76.5, PrintFontSize, PrintFontBold)

        '④建築工事着手予定年月日
        iChk1 = posy + 84
        If Layer33.StartDateYear <> "" Then
            DrawRightStr(e, Layer33.StartDateYear, posx + 59, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.StartDateMonth <> "" Then
            DrawRightStr(e, Layer33.StartDateMonth, posx + 68.5, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.StartDateDay <> "" Then
            DrawRightStr(e, Layer33.StartDateDay, posx + 78, iChk1, PrintFontSize, PrintFontBold)
        End If

        '④建築工事完了予定年月日
        iChk1 = posy + 91.5
        If Layer33.CompletDateYear <> "" Then
            DrawRightStr(e, Layer33.CompletDateYear, posx + 59, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.CompletDateMonth <> "" Then
            DrawRightStr(e, Layer33.CompletDateMonth, posx + 68.5, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.CompletDateDay <> "" Then
            DrawRightStr(e, Layer33.CompletDateDay, posx + 78, iChk1, PrintFontSize, PrintFontBold)
        End If

        '⑤特定工程ごとの工事完了予定年月日
        DrawStr(e, Layer33.SpecProcessName, posx + 47, posy + 104, PrintFontSize, PrintFontBold)
        ' This date row uses the same 9.5 spacing, shifted right to start at x offset 81.
        iChk1 = posy + 109
        If Layer33.SpecProcessYear <> "" Then
            DrawRightStr(e, Layer33.SpecProcessYear, posx + 81, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.SpecProcessMonth <> "" Then
            DrawRightStr(e, Layer33.SpecProcessMonth, posx + 90.5, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.SpecProcessDay <> "" Then
            DrawRightStr(e, Layer33.SpecProcessDay, posx + 100, iChk1, PrintFontSize, PrintFontBold)
        End If

        '⑥床面積の合計
        If Layer33.FloorArea <> 0 Then
            ' A floor area of exactly 0 prints nothing rather than "0 ㎡". Any other value is
            ' formatted with NumericFmt(1) and the unit is appended.
            w = String.Format(NumericFmt(1), Layer33.FloorArea) + " ㎡"
            DrawStr(e, w, posx + 50, posy + 114, PrintFontSize, PrintFontBold)
        End If

        '⑦検査対象工程（１）　指定番号
        iChk1 = posy + 121.5
        ' Two side-by-side columns (x offsets 67 and 109) hold the first and second entries for
        ' each inspection item. Empty numbers are skipped.
        If Layer33.Inspec01Num1 <> "" Then
            DrawPositionStr(e, Layer33.Inspec01Num1, posx + 67, iChk1, 28, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec01Num2 <> "" Then
            DrawPositionStr(e, Layer33.Inspec01Num2, posx + 109, iChk1, 28, PrintFontSize, PrintFontBold)
        End If

        '⑦名称
        iChk1 = posy + 126.5
        DrawStr(e, Layer33.Inspec01Name1, posx + 64, iChk1, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer33.Inspec01Name2, posx + 106, iChk1, PrintFontSize, PrintFontBold)

        '⑦依頼者
        iChk1 = posy + 131.5
        DrawStr(e, Layer33.Inspec01Bonder1, posx + 64, iChk1, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer33.Inspec01Bonder2, posx + 106, iChk1, PrintFontSize, PrintFontBold)

        '⑦依頼番号
        iChk1 = posy + 136.5
        DrawStr(e, Layer33.Inspec01BondNum1, posx + 64, iChk1, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer33.Inspec01BondNum2, posx + 106, iChk1, PrintFontSize, PrintFontBold)

        '終了年月日
        iChk1 = posy + 141.5
        ' The left column's date starts at x offset 74 and the right column's at 116. Both use the
        ' 9.5 step between year, month and day.
        If Layer33.Inspec01Year1 <> "" Then
            DrawRightStr(e, Layer33.Inspec01Year1, posx + 74, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec01Month1 <> "" Then
            DrawRightStr(e, Layer33.Inspec01Month1, posx + 83.5, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec01Day1 <> "" Then
            DrawRightStr(e, Layer33.Inspec01Day1, posx + 93, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec01Year2 <> "" Then
            DrawRightStr(e, Layer33.Inspec01Year2, posx + 116, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec01Month2 <> "" Then
            DrawRightStr(e, Layer33.Inspec01Month2, posx + 125.5, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec01Day2 <> "" Then
            DrawRightStr(e, Layer33.Inspec01Day2, posx + 135, iChk1, PrintFontSize, PrintFontBold)
        End If

        '⑦－２検査対象工程（２）　指定番号
        iChk1 = posy + 149
        If Layer33.Inspec02Num1 <> "" Then
            DrawPositionStr(e, Layer33.Inspec02Num1, posx + 67, iChk1, 28, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec02Num2 <> "" Then
            DrawPositionStr(e, Layer33.Inspec02Num2, posx + 109, iChk1, 28, PrintFontSize, PrintFontBold)
        End If
        '⑦－２名称
        iChk1 = posy + 154
        DrawStr(e, Layer33.Inspec02Name1, posx + 64, iChk1, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer33.Inspec02Name2, posx + 106, iChk1, PrintFontSize, PrintFontBold)

        '⑦－２終了年月日
        iChk1 = posy + 159
        If Layer33.Inspec02Year1 <> "" Then
            DrawRightStr(e, Layer33.Inspec02Year1, posx + 74, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec02Month1 <> "" Then
            DrawRightStr(e, Layer33.Inspec02Month1, posx + 83.5, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec02Day1 <> "" Then
            DrawRightStr(e, Layer33.Inspec02Day1, posx + 93, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec02Year2 <> "" Then
            DrawRightStr(e, Layer33.Inspec02Year2, posx + 116, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec02Month2 <> "" Then
            DrawRightStr(e, Layer33.Inspec02Month2, posx + 125.5, iChk1, PrintFontSize, PrintFontBold)
        End If
        If Layer33.Inspec02Day2 <> "" Then
            DrawRightStr(e, Layer33.Inspec02Day2, posx + 135, iChk1, PrintFontSize, PrintFontBold)
        End If

        '⑧変更の種類等
        DrawStr(e, Layer33.ChangeKind, posx + 70, posy + 172.1, PrintFontSize, PrintFontBold)
        ' The change outline and the note start at x offset 20, further left than the other
        ' fields, and nothing here splits or wraps them.
        DrawStr(e, Layer33.ChangeOutline, posx + 20, posy + 182.1, PrintFontSize, PrintFontBold)

        '備考
        DrawStr(e, Layer33.Note, posx + 20, posy + 194.6, PrintFontSize, PrintFontBold)

    End Sub
#End Region

#Region "レイヤー10:指定確認検査機関・工事監理等の状況"
    ''' <summary>
    ''' Draws SuperSitu as a fixed grid. The row y comes from the line table and the column x from
    ''' the wage table, both relative to posx/posy.
    ''' </summary>
    Private Sub PrintDataLayer34(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim col As Integer
        Dim row As Integer
        Dim wage(5) As Single
        Dim line(8) As Single
        Dim cellLen(5) As Integer
        Dim w As String
        Dim wPositionX As Single
        Dim wPositionY As Single

        ' Cumulative column x offsets. Most columns are 21 apart, but column 3 is 26.5 wide. This
        ' gives 28.5, 49.5, 70.5, 91.5, 118 and 139.
        wage(0) = 28.5
        wage(1) = wage(0) + 21.0
        wage(2) = wage(1) + 21.0
        wage(3) = wage(2) + 21.0
        wage(4) = wage(3) + 26.5
        wage(5) = wage(4) + 21.0

        ' Absolute row y offsets for the nine rows. The gaps are uneven (for example 19.1 between
        ' rows 0 and 1, 27.65 between rows 1 and 2), so they cannot be derived from a step.
        line(0) = 26.425
        line(1) = 45.525
        line(2) = 73.175
        line(3) = 100.825
        line(4) = 119.925
        line(5) = 139.025
        line(6) = 163.825
        line(7) = 188.625
        line(8) = 207.725

        ' Per-column length passed to DrawDivisionStr. Columns 3 and 5 get 6 and the others 5, so
        ' it must stay aligned index by index with wage.
        cellLen(0) = 5
        cellLen(1) = 5
        cellLen(2) = 5
        cellLen(3) = 6
        cellLen(4) = 5
        cellLen(5) = 6

        ' SuperSitu must hold at least 9 rows and 6 columns; a smaller array makes the loop fail
        ' part way through the page.
        For row = 0 To 8
            wPositionY = posy + line(row)
            For col = 0 To 5
                wPositionX = posx + wage(col)
                w = SuperSitu(row, col)
                ' Every cell is passed on, including empty ones. Whether a blank is skipped is up
                ' to DrawDivisionStr.
                DrawDivisionStr(e, w, wPositionX, wPositionY, cellLen(col), PrintFontSize, PrintFontBold)
            Next
        Next

        '備考
        DrawStr(e, Layer34_2.Note, posx + 28.5, posy + 236.8, PrintFontSize, PrintFontBold)
    End Sub
#End Region

#Region "レイヤー9:指定確認検査機関・工事監理等の状況"
    ''' <summary>
    ''' The filter is built by plain string concatenation, so SelectIndex and BuildingItem must form
    ''' valid DataView filter values; a non-numeric value would need quoting. When several rows
    ''' match, only row 0 is used.
    ''' </summary>
    Private Sub PushTable31()
        Dim sCriteria As String
        Dim cnt As Integer

        'フィルタを定義
        sCriteria = "HousingID = " & SelectIndex & " And Item = " & BuildingItem

        DataView31.RowFilter = sCriteria
        cnt = DataView31.Count
        ' With no match, Layer31Clear resets Layer31 so that values from a previous record are not
        ' carried over.
        If cnt > 0 Then
            Layer31.Director = ReadDataView31(0, "Director")
            Layer31.PassesYear = ReadDataView31(0, "PassesYear")
            Layer31.PassesMonth = ReadDataView31(0, "PassesMonth")
            Layer31.PassesDay = ReadDataView31(0, "PassesDay")
            Layer31.Applicant = ReadDataView31(0, "Applicant")
            Layer31.Applicant2 = ReadDataView31(0, "Applicant2")
            Layer31.SuperName = ReadDataView31(0, "SuperName")
            Layer31.SuperName2 = ReadDataView31(0, "SuperName2")
            ' Item goes through ReadDataView31int, so a DBNull becomes "0" and CInt yields 0
            ' instead of failing on an empty string.
            Layer31.Item = CInt(ReadDataView31int(0, "Item"))
        Else
            '既存データがない場合
            Layer31Clear()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Returns column itm of row rn as a string, mapping DBNull to "". rn must be below
    ''' DataView31.Count, which PushTable31 ensures by checking cnt first.
    ''' </summary>
    Private Function ReadDataView31(ByVal rn As Integer, ByVal itm As String) As String
        Dim w As String
        If IsDBNull(DataView31(rn).Item(itm)) = True Then
            w = ""
        Else
            w = CType(DataView31(rn).Item(itm), String)
        End If
        ReadDataView31 = w
    End Function
    ''' <summary>
    ''' Same lookup as ReadDataView31, but DBNull maps to "0" so callers can pass the result
    ''' straight to CInt. It still returns a String, which the caller must convert.
    ''' </summary>
    Private Function ReadDataView31int(ByVal rn As Integer, ByVal itm As String) As String
        Dim w As String
        If IsDBNull(DataView31(rn).Item(itm)) = True Then
            w = CType(0, String)
        Else
            w = CType(DataView31(rn).Item(itm), String)
        End If
        ReadDataView31int = w
    End Function
End Class
