' Prints one record's values onto a page of the application form in two blocks, selected by p.
' Block 1 holds the address, zoning and fire checkboxes, access route, site and floor area tables,
' construction type, building count, height and structure. Block 2 holds the special-provision
' checkboxes, permit dates, three rows of other-law entries, and the other and note text. Every
' position is an offset from the form-level Me.posx/Me.posy origin. Values come from Layer3 and
' from the area arrays and totals held on the form, and NumericFmt/NumericFmtLen pick each
' number's format. Numeric fields equal to zero and string fields equal to "" are skipped, so the
' matching boxes stay blank on paper.
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports GrapeCity.Win.Input         '↓ LANDSISコントロール Ver.3（2010/12/14）
Imports MimeZa.ComConst
Imports Microsoft.VisualBasic     '###200

Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

#Region "変数宣言"

    ' 土地利用状況用
    ' 建蔽率
    ' 延べ面積
    ' 容積率

    ' 印刷位置

    ' 単位・埋め文字

#End Region

#Region "印刷処理"

    ' ******************************************************************************
    ' SUB名      : PrintDataLayer3
    ' 機能概要   : 申請書データ３印刷処理(PictureBox4)
    ' 返り値     : なし
    '              なし
    ' *****************************************************************************
    Private Sub PrintDataLayer3(ByVal e As System.Drawing.Printing.PrintPageEventArgs, _
                                      ByVal p As Integer)

        ' Receives bits 0 to 6 of Layer3.ConstClass, one per element, so mem(i) is 0 or 1 and
        ' index 0 is the lowest bit.
        Dim mem(6) As Integer

        Dim i As Integer
        Dim str As String
        Dim str1 As String

        Dim x As Integer
        Dim tmp As Integer
        ' These locals share their names with the form's origin fields, so inside this method bare
        ' posx/posy mean the locals and only the Me. prefix reaches the origin. Removing a Me.
        ' would silently measure from the wrong point.
        Dim posy As Single
        Dim posx As Single

        ' Any p other than 1 or 2 falls through both cases and draws nothing on the page.
        Select Case p
            Case 1

                ' Both address lines start at the same x and differ only in y (10.5 and 16.5 below
                ' the origin), so they print as two left-aligned rows.
                posx = Me.posx + 31.8F
                DrawStr(e, Layer3.Address0101 & Layer3.Address0102, posx, _
                    Me.posy + 10.5F, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer3.Address0201 & Layer3.Address0202, posx, _
                    Me.posy + 16.5F, PrintFontSize, PrintFontBold)

                '都市計画区域
                Select Case Layer3.CityPlan
                    ' Values 1 to 4 all tick the box at x 5.7. Values 2 to 4 also tick a second
                    ' box on the same row. Values 5 and 6 use a row 5.0 lower (32.5). Any other
                    ' value, 0 included, leaves every box on both rows empty.
                    Case 1 '比例区域内
                        Call DrawCheckMark(e, Me.posx + 5.7F, Me.posy + 27.5F)
                    Case 2 '都計区域内
                        Call DrawCheckMark(e, Me.posx + 5.7F, Me.posy + 27.5F)
                        Call DrawCheckMark(e, Me.posx + 39.7F, Me.posy + 27.5F)
                    Case 3 '市街化調整区域
                        Call DrawCheckMark(e, Me.posx + 5.7F, Me.posy + 27.5F)
                        Call DrawCheckMark(e, Me.posx + 65.8F, Me.posy + 27.5F)
                    Case 4 '区域外
                        Call DrawCheckMark(e, Me.posx + 5.7F, Me.posy + 27.5F)
                        Call DrawCheckMark(e, Me.posx + 99.5F, Me.posy + 27.5F)
                    Case 5 '工業事業専用地域(指定なし)
                        Call DrawCheckMark(e, Me.posx + 5.7F, Me.posy + 32.5F)
                    Case 6 '工業事業専用地域(指定あり)
                        Call DrawCheckMark(e, Me.posx + 53.5F, Me.posy + 32.5F)
                End Select

                ' Only one fire box is ticked per value. For value 4 the box appears only when
                ' Fire4 is also 1, so Fire = 4 with any other Fire4 prints nothing.
                Select Case Layer3.Fire
                    Case 1 '不明 
                        DrawCheckMark(e, Me.posx + 28.2F, Me.posy + 38.8F)
                    Case 2 '準防火地域
                        DrawCheckMark(e, Me.posx + 50.5F, Me.posy + 38.8F)
                    Case 3 '防火地域
                        DrawCheckMark(e, Me.posx + 76.7F, Me.posy + 38.8F)
                    Case 4 'なし
                        If Layer3.Fire4 = 1 Then
                            DrawCheckMark(e, Me.posx + 99.0F, Me.posy + 38.8F)
                        End If
                End Select

                DrawStr(e, Layer3.OtherAddress, Me.posx + 80.0F, _
                    Me.posy + 44.8F, PrintFontSize, PrintFontBold)

                '搬入経路 幅員
                posx = Me.posx + 85.0F
                ' Width and length share the same right edge (Me.posx + 85.0), so their digits
                ' line up in a column. Each gets the meter suffix after formatting with
                ' NumericFmt(0).
                If Layer3.LoadWidth <> 0 Then
                    str = System.String.Format(NumericFmt(0), Layer3.LoadWidth) & meter
                    DrawRightStr(e, str, posx, Me.posy + 55.8F, PrintFontSize, PrintFontBold)
                End If
                If Layer3.LoadLength <> 0 Then
                    str = System.String.Format(NumericFmt(0), Layer3.LoadLength) & meter
                    DrawRightStr(e, str, posx, Me.posy + 60.8F, PrintFontSize, PrintFontBold)
                End If

                '土地利用状況
                ' 敷地面積(1,2)      
                posy = Me.posy + 72.1F
                ' Four columns spaced 23.5 apart. The right edge of column i is 55.5 + 23.5 * i,
                ' so i = 2 lands at 102.5. Row 0 of SiteArea prints at 72.1 and row 1 at 77.1.
                For i = 0 To 3
                    If SiteArea(0, i) <> 0 Then
                        str = System.String.Format(NumericFmt(1), SiteArea(0, i))
                        DrawRightStr(e, str, Me.posx + i * 23.5F + 55.5F, posy, PrintFontSize, PrintFontBold)
                    End If
                Next
                posy = Me.posy + 77.1F
                For i = 0 To 3
                    If SiteArea(1, i) <> 0 Then
                        str = System.String.Format(NumericFmt(1), SiteArea(1, i))
                        DrawRightStr(e, str, Me.posx + i * 23.5F + 55.5F, posy, PrintFontSize, PrintFontBold)
                    End If
                Next


                posy = Me.posy + 82.1F
                ' The four use texts start at 39.5, 63.0, 86.5 and 110.0, the same 23.5 step as
                ' the numeric columns above. Each is given a width of 16.5.
                DrawPositionStr(e, Layer3.SiteAreaUse01, Me.posx + 39.5F, posy, 16.5F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer3.SiteAreaUse02, Me.posx + 63.0F, posy, 16.5F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer3.SiteAreaUse03, Me.posx + 86.5F, posy, 16.5F, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer3.SiteAreaUse04, Me.posx + 110.0F, posy, 16.5F, PrintFontSize, PrintFontBold)

                '補正後建築面積 (1～4)
                posy = Me.posy + 92.1F
                For i = 0 To 3
                    ' This row and the next reuse the four-column geometry but format with
                    ' NumericFmt(2) and NumericFmt(3) instead of NumericFmt(1).
                    If SiteAreaCapacityArr(i) <> 0 Then
                        str = System.String.Format(NumericFmt(2), SiteAreaCapacityArr(i))
                        DrawRightStr(e, str, Me.posx + i * 23.5F + 55.5F, posy, PrintFontSize, PrintFontBold)
                    End If
                Next

                ' 法第53条による建築面積
                posy = Me.posy + 102.1F
                For i = 0 To 3
                    If SiteAreaRatioArr(i) <> 0 Then
                        str = System.String.Format(NumericFmt(3), SiteAreaRatioArr(i))
                        DrawRightStr(e, str, Me.posx + i * 23.5F + 55.5F, posy, PrintFontSize, PrintFontBold)
                    End If
                Next

                ' 敷地面積合計
                posx = Me.posx + 55.0F

                ' Totals are drawn left-aligned by DrawStr, so right alignment comes from padding
                ' instead. The formatted value plus suffix is left-padded with the first character
                ' of pad up to NumericFmtLen(1) + 2. For example, if that target were 12, a
                ' 9-character string would get 3 pad characters. PadLeft never truncates, so a
                ' longer string prints as is and shifts right.
                If SiteAreaTotal1 <> 0 Then
                    str = System.String.Format(NumericFmt(1), SiteAreaTotal1) & hebe
                    str1 = str.PadLeft(NumericFmtLen(1) + 2, CChar(pad))
                    DrawStr(e, str1, posx, Me.posy + 107.1F, PrintFontSize, PrintFontBold)
                End If
                If SiteAreaTotal2 <> 0 Then
                    str = System.String.Format(NumericFmt(1), SiteAreaTotal2) & hebe
                    str1 = str.PadLeft(NumericFmtLen(1) + 2, CChar(pad))
                    DrawStr(e, str1, posx, Me.posy + 112.1F, PrintFontSize, PrintFontBold)
                End If

                posx = Me.posx + 100.0F
                ' The capacity and ratio totals sit at x 100.0 and pad to NumericFmtLen(2) + 2 and
                ' NumericFmtLen(3) + 2. Their widths therefore follow their own format entries
                ' rather than the site-area one.
                If SiteAreaTotalCapacity <> 0 Then
                    str = System.String.Format(NumericFmt(2), SiteAreaTotalCapacity) & psnt
                    str1 = str.PadLeft(NumericFmtLen(2) + 2, CChar(pad))
                    DrawStr(e, str1, posx, Me.posy + 117.1F, PrintFontSize, PrintFontBold)
                End If
                If SiteAreaTotalRatio <> 0 Then
                    str = System.String.Format(NumericFmt(3), SiteAreaTotalRatio) & psnt
                    str1 = str.PadLeft(NumericFmtLen(3) + 2, CChar(pad))
                    DrawStr(e, str1, posx, Me.posy + 122.1F, PrintFontSize, PrintFontBold)
                End If

                '備考
                DrawStr(e, Layer3.SiteAreaNote, Me.posx + 30.0F, Me.posy + 127.1F, PrintFontSize, PrintFontBold)

                '主要用途
                posy = Me.posy + 133.4F
                ' The use class goes through DrawPositionStr with width 16. The use name is drawn
                ' directly from x 65.0 with no width given.
                DrawPositionStr(e, Layer3.MainUseClass, Me.posx + 43.0F, posy, 16, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer3.MainUseName, Me.posx + 65.0F, posy, PrintFontSize, PrintFontBold)

                '工事種別
                tmp = Layer3.ConstClass
                ' Shifts right by i and masks with 1 to read each bit. For example, ConstClass =
                ' 65 (binary 1000001) gives mem(6) = 1 and mem(0) = 1, which ticks the 新築 and その他
                ' boxes. Bits above 6 are ignored.
                For i = 0 To 6
                    x = tmp >> i
                    mem(i) = x And 1
                Next
                posy = Me.posy + 144.4F

                ' The highest bit (mem(6)) drives the leftmost box, so the bit order runs opposite
                ' to the left-to-right box order.
                If mem(6) = 1 Then
                    DrawCheckMark(e, Me.posx + 5.7F, posy) '1:新築
                End If
                If mem(5) = 1 Then
                    DrawCheckMark(e, Me.posx + 18.8F, posy) '2.増築
                End If
                If mem(4) = 1 Then
                    DrawCheckMark(e, Me.posx + 32.0F, posy) '3.改築
                End If
                If mem(3) = 1 Then
                    DrawCheckMark(e, Me.posx + 45.2F, posy) '4:移転
                End If
                If mem(2) = 1 Then
                    DrawCheckMark(e, Me.posx + 58.5F, posy) '5:大規模の修繕
                End If
                If mem(1) = 1 Then
                    DrawCheckMark(e, Me.posx + 79.2F, posy) '6:大規模の模様替
                End If
                If mem(0) = 1 Then
                    DrawCheckMark(e, Me.posx + 107.5F, posy) '7:その他
                End If

                '建築面積
                ' 建築 1～3
                posy = Me.posy + 155.7F
                ' Three columns spaced 33.5 apart, with right edges at 65.0, 98.5 and 132.0.
                For i = 0 To 2
                    If ConstArea(i) <> 0 Then
                        str = System.String.Format(NumericFmt(1), ConstArea(i))
                        DrawRightStr(e, str, Me.posx + i * 33.5F + 65.0F, posy, PrintFontSize, PrintFontBold)
                    End If
                Next

                ' Uses the same pad-to-NumericFmtLen(3) + 2 scheme as the site totals, starting at
                ' x 45.0.
                If ConstAreaRatio <> 0 Then
                    str = System.String.Format(NumericFmt(3), ConstAreaRatio) & psnt
                    str1 = str.PadLeft(NumericFmtLen(3) + 2, CChar(pad))
                    DrawStr(e, str1, Me.posx + 45.0F, Me.posy + 160.7F, PrintFontSize, PrintFontBold)
                End If

                ' 延べ面積 1～3
                posy = Me.posy + 172.0F
                ' Five rows of TotalArea share columns with right edges at 73.0, 104.0 and 135.0
                ' (31.0 apart). The rows sit at 172, 177, 187, 192 and 197, so the gap between
                ' rows 1 and 2 is 10 rather than 5.
                For i = 0 To 2
                    If TotalArea(0, i) <> 0 Then
                        str = System.String.Format(NumericFmt(1), TotalArea(0, i))
                        DrawRightStr(e, str, Me.posx + i * 31.0F + 73.0F, posy, PrintFontSize, PrintFontBold)
                    End If
                Next
                posy = Me.posy + 177.0F
                For i = 0 To 2
                    If TotalArea(1, i) <> 0 Then
                        str = System.String.Format(NumericFmt(1), TotalArea(1, i))
                        DrawRightStr(e, str, Me.posx + i * 31.0F + 73.0F, posy, PrintFontSize, PrintFontBold)
                    End If
                Next
                posy = Me.posy + 187.0F
                For i = 0 To 2
                    If TotalArea(2, i) <> 0 Then
                        str = System.String.Format(NumericFmt(1), TotalArea(2, i))
                        DrawRightStr(e, str, Me.posx + i * 31.0F + 73.0F, posy, PrintFontSize, PrintFontBold)
                    End If
                Next
                posy = Me.posy + 192.0F
                For i = 0 To 2
                    If TotalArea(3, i) <> 0 Then
                        str = System.String.Format(NumericFmt(1), TotalArea(3, i))
                        DrawRightStr(e, str, Me.posx + i * 31.0F + 73.0F, posy, PrintFontSize, PrintFontBold)
                    End If
                Next
                posy = Me.posy + 197.0F
                For i = 0 To 2
                    If TotalArea(4, i) <> 0 Then
                        str = System.String.Format(NumericFmt(1), TotalArea(4, i))
                        DrawRightStr(e, str, Me.posx + i * 31.0F + 73.0F, posy, PrintFontSize, PrintFontBold)
                    End If
                Next

                '延べ面積　(合計)
                If TotalAreaTotal <> 0 Then
                    str = System.String.Format(NumericFmt(1), TotalAreaTotal) & hebe
                    DrawRightStr(e, str, Me.posx + 70.0F, Me.posy + 202.0F, PrintFontSize, PrintFontBold)
                End If
                '延べ面積　(容積率)
                If TotalAreaCapacity <> 0 Then
                    str = System.String.Format(NumericFmt(2), TotalAreaCapacity) & psnt
                    DrawRightStr(e, str, Me.posx + 70.0F, Me.posy + 207.0F, PrintFontSize, PrintFontBold)
                End If

                ' 建築物の数
                If Layer3.BuildingNumb <> 0 Then
                    ' "{0:n0}" groups thousands with no decimals. PadLeft(2) then puts one pad
                    ' character before a single digit (5 becomes pad + "5"), which keeps one- and
                    ' two-digit counts aligned. Wider values are left unchanged.
                    str = System.String.Format("{0:n0}", Layer3.BuildingNumb)
                    str1 = str.PadLeft(2, CChar(pad))
                    DrawStr(e, str1, Me.posx + 70.0F, Me.posy + 218.3F, PrintFontSize, PrintFontBold)
                End If
                ' 建築物の数 (のうち工作物を兼ねるもの)
                If Layer3.BuildingOther <> 0 Then
                    str = System.String.Format("{0:n0}", Layer3.BuildingOther)
                    str1 = str.PadLeft(2, CChar(pad))
                    DrawStr(e, str1, Me.posx + 70.0F, Me.posy + 223.3F, PrintFontSize, PrintFontBold)
                End If

                ' 建築物の高さ 
                '(1)
                posy = Me.posy + 234.6F
                ' Both heights sit on the same row, with right edges at 75.0 and 110.0, and carry
                ' no unit suffix.
                If Layer3.BuildingHeight1 <> 0 Then
                    str = System.String.Format(NumericFmt(0), Layer3.BuildingHeight1)
                    DrawRightStr(e, str, Me.posx + 75.0F, posy, PrintFontSize, PrintFontBold)
                End If
                '(2)
                If Layer3.BuildingHeight2 <> 0 Then
                    str = System.String.Format(NumericFmt(0), Layer3.BuildingHeight2)
                    DrawRightStr(e, str, Me.posx + 110.0F, posy, PrintFontSize, PrintFontBold)
                End If

                ' 建築物の高さ (地上階数 戸数 地下階数)
                ' (イ)
                posy = Me.posy + 239.6F
                ' Each floor count is padded to two characters as above and placed by
                ' DrawPositionStr with width 28. The first value goes at x 52.0 and the second at
                ' 87.0.
                If Layer3.BuildingLayer0101 <> 0 Then
                    str = System.String.Format("{0:n0}", Layer3.BuildingLayer0101)
                    str1 = str.PadLeft(2, CChar(pad))
                    DrawPositionStr(e, str1, Me.posx + 52.0F, posy, 28, PrintFontSize, PrintFontBold)
                End If
                If Layer3.BuildingLayer0102 <> 0 Then
                    str = System.String.Format("{0:n0}", Layer3.BuildingLayer0102)
                    str1 = str.PadLeft(2, CChar(pad))
                    DrawPositionStr(e, str1, Me.posx + 87.0F, posy, 28, PrintFontSize, PrintFontBold)
                End If

                ' (ロ)
                posy = Me.posy + 244.6F
                If Layer3.BuildingLayer0201 <> 0 Then
                    str = System.String.Format("{0:n0}", Layer3.BuildingLayer0201)
                    str1 = str.PadLeft(2, CChar(pad))
                    DrawPositionStr(e, str1, Me.posx + 52.0F, posy, 28, PrintFontSize, PrintFontBold)
                End If
                If Layer3.BuildingLayer0202 <> 0 Then
                    str = System.String.Format("{0:n0}", Layer3.BuildingLayer0202)
                    str1 = str.PadLeft(2, CChar(pad))
                    DrawPositionStr(e, str1, Me.posx + 87.0F, posy, 28, PrintFontSize, PrintFontBold)
                End If

                ' 建築物の構造
                posy = Me.posy + 249.6F
                ' Both structure strings are drawn without an emptiness check, so whatever Layer3
                ' holds goes straight to DrawStr.
                str = Layer3.BuildingStructure1
                DrawStr(e, str, Me.posx + 37.5F, posy, PrintFontSize, PrintFontBold)
                str = Layer3.BuildingStructure2
                DrawStr(e, str, Me.posx + 92.5F, posy, PrintFontSize, PrintFontBold)

            ' Offsets in this block restart at 0 from Me.posy and share no coordinates with block
            ' 1. The special-provision boxes sit on the origin row itself.
            Case 2

                '特殊適用条文
                posy = Me.posy
                ' Only values 1 and 2 tick a box. Any other value leaves both empty.
                Select Case Layer3.SpecialCase
                    Case 1 '1.建築基準関連規定の緩和(建築例第85条第2項～第4項、第86条～第86条の6、第39条第1項ただし書、第40条ただし書、第48条第1項～第13項、第51条ただし書、第67条第1項ただし書又は第84条の2)
                        Call DrawCheckMark(e, Me.posx + 123.0F, posy)
                    Case 2 '2.仮設建築物(第85条第1項～第3項)
                        Call DrawCheckMark(e, Me.posx + 134.0F, posy)
                End Select

                '特殊適用条文(区分)
                posy = Me.posy + 10.0F
                ' Three mutually exclusive boxes sit 10.0 below the origin, at x 14.5, 56.0 and
                ' 97.5. Unmatched values tick none.
                Select Case Layer3.SpecialCaseClass
                    Case 1 '1.建築基準法第84条の2の認定
                        Call DrawCheckMark(e, Me.posx + 14.5F, posy)
                    Case 2 '2.建築基準法第86条第2項、第3項又は第4項の許可
                        Call DrawCheckMark(e, Me.posx + 56.0F, posy)
                    Case 3 '3.その他の法令
                        Call DrawCheckMark(e, Me.posx + 97.5F, posy)
                End Select

                ' The two permission lines share x 20.0 and are 5.0 apart. They are drawn
                ' unconditionally.
                DrawStr(e, Layer3.Permission, Me.posx + 20.0F, Me.posy + 21.3F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer3.Permission2, Me.posx + 20.0F, Me.posy + 26.3F, PrintFontSize, PrintFontBold)

                '認定書等番号　（年・月・日)
                posy = Me.posy + 32.6F
                ' String fields are tested against "" rather than zero. In VB string comparison,
                ' Nothing equals "", so a Nothing field is skipped as well. Year, month and day
                ' have right edges at 61.0, 70.5 and 80.5.
                If Layer3.StartDateYear <> "" Then
                    DrawRightStr(e, Layer3.StartDateYear, Me.posx + 61.0F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.StartDateMonth <> "" Then
                    DrawRightStr(e, Layer3.StartDateMonth, Me.posx + 70.5F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.StartDateDay <> "" Then
                    DrawRightStr(e, Layer3.StartDateDay, Me.posx + 80.5F, posy, PrintFontSize, PrintFontBold)
                End If

                ' The permit date row reuses the same three right edges as the row above, 6.0
                ' lower.
                posy = Me.posy + 38.6F
                '許可年月日
                If Layer3.CompletDateYear <> "" Then
                    DrawRightStr(e, Layer3.CompletDateYear, Me.posx + 61.0F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.CompletDateMonth <> "" Then
                    DrawRightStr(e, Layer3.CompletDateMonth, Me.posx + 70.5F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.CompletDateDay <> "" Then
                    DrawRightStr(e, Layer3.CompletDateDay, Me.posx + 80.5F, posy, PrintFontSize, PrintFontBold)
                End If

                '特殊適用条文 その他の法令 （日付・許可者等） (3行)
                '１
                posy = Me.posy + 51.1F
                ' Three rows of other-law entries sit 6.5 apart (51.1, 57.6, 64.1). Number, year,
                ' month and day are right-aligned at 17.5, 39.5, 51.0 and 62.5, and each is
                ' skipped when empty. The name is drawn left-aligned at 77.0 on every call.
                If Layer3.SpecDate01Num <> "" Then
                    DrawRightStr(e, Layer3.SpecDate01Num, Me.posx + 17.5F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.SpecDate01Year <> "" Then
                    DrawRightStr(e, Layer3.SpecDate01Year, Me.posx + 39.5F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.SpecDate01Month <> "" Then
                    DrawRightStr(e, Layer3.SpecDate01Month, Me.posx + 51.0F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.SpecDate01Day <> "" Then
                    DrawRightStr(e, Layer3.SpecDate01Day, Me.posx + 62.5F, posy, PrintFontSize, PrintFontBold)
                End If
                DrawStr(e, Layer3.SpecDate01Name, Me.posx + 77.0F, posy, PrintFontSize, PrintFontBold)

                ' 2
                posy = Me.posy + 57.6F
                ' Second row, with the same columns as the first.
                If Layer3.SpecDate02Num <> "" Then
                    DrawRightStr(e, Layer3.SpecDate02Num, Me.posx + 17.5F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.SpecDate02Year <> "" Then
                    DrawRightStr(e, Layer3.SpecDate02Year, Me.posx + 39.5F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.SpecDate02Month <> "" Then
                    DrawRightStr(e, Layer3.SpecDate02Month, Me.posx + 51.0F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.SpecDate02Day <> "" Then
                    DrawRightStr(e, Layer3.SpecDate02Day, Me.posx + 62.5F, posy, PrintFontSize, PrintFontBold)
                End If
                DrawStr(e, Layer3.SpecDate02Name, Me.posx + 77.0F, posy, PrintFontSize, PrintFontBold)

                ' 3
                posy = Me.posy + 64.1F
                ' Third row, with the same columns as the first.
                If Layer3.SpecDate03Num <> "" Then
                    DrawRightStr(e, Layer3.SpecDate03Num, Me.posx + 17.5F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.SpecDate03Year <> "" Then
                    DrawRightStr(e, Layer3.SpecDate03Year, Me.posx + 39.5F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.SpecDate03Month <> "" Then
                    DrawRightStr(e, Layer3.SpecDate03Month, Me.posx + 51.0F, posy, PrintFontSize, PrintFontBold)
                End If
                If Layer3.SpecDate03Day <> "" Then
                    DrawRightStr(e, Layer3.SpecDate03Day, Me.posx + 62.5F, posy, PrintFontSize, PrintFontBold)
                End If
                DrawStr(e, Layer3.SpecDate03Name, Me.posx + 77.0F, posy, PrintFontSize, PrintFontBold)

                'その他
                DrawStr(e, Layer3.Other, Me.posx + 20.0F, Me.posy + 75.4F, PrintFontSize, PrintFontBold)

                '備考
                DrawStr(e, Layer3.Note, Me.posx + 20.0F, Me.posy + 86.7F, PrintFontSize, PrintFontBold)

        End Select

    End Sub

#End Region

End Class
