' Lays out parts of this form's printed pages and loads the record that they print. PrintLayer67_1
' draws the fixed ruled lines and printed labels of one page. PrintDataLayer20 and
' PrintDataLayer67 draw record values from Layer20, Layer67 and Layer67_1 at offsets from the
' shared origin posx, posy, so each value lands beside the label drawn for it. PushTable20 filters
' DataView20 to the rows whose HousingID equals SelectIndex and copies the first match into
' Layer20 through ReadDataView20, which turns database nulls into empty strings. PushTable20 must
' therefore run before PrintDataLayer20 if that page is to show the selected record.
Imports System.Drawing.Printing
Imports GrapeCity.Win.Input

Partial Public Class PrintForm11
    Inherits System.Windows.Forms.Form

    '****************************************************************************************************
    '描画ルーチン
    '****************************************************************************************************
    '描画１
    Private Sub PrintLayer67_1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '罫線3
        DrawKeisen(e, posx, posy + 5.5, 3, xmax)
        ' Each rule sits 4.0 above the heading row of the section that follows it. For example,
        ' 5.5 + 4.0 = 9.5 for section 4, 41.4 + 4.0 = 45.4 for section 5, and 115.3 + 4.0 = 119.3
        ' for section 10, so move a rule and its heading together.
        DrawKeisen(e, posx, posy + 41.4, 3, xmax)
        DrawKeisen(e, posx, posy + 68.5, 3, xmax)
        DrawKeisen(e, posx, posy + 78.0, 3, xmax)
        DrawKeisen(e, posx, posy + 87.5, 3, xmax)
        DrawKeisen(e, posx, posy + 97.0, 3, xmax)
        DrawKeisen(e, posx, posy + 115.3, 3, xmax)
        DrawKeisen(e, posx, posy + 124.8, 3, xmax)
        '文字列
        DrawStr(e, "【4.工事施工者】", posx, posy + 9.5, 9, 1)
        ' Sub-item rows step 4.4 down from the heading: 9.5, 13.9, 18.3, then 27.1, 31.5 and 35.9.
        ' The 22.7 row gets no label here, yet PrintDataLayer67 page 2 writes ConstOfficeName on
        ' it.
        DrawStr(e, "【ｲ.氏名】", posx + 7.0, posy + 13.9, 9, 1)
        DrawStr(e, "【ﾛ.営業所名】", posx + 7.0, posy + 18.3, 9, 1)
        DrawStr(e, "建築業の許可", posx + 34.5, posy + 18.3, 9, 1)
        ' These brackets at 58.5 and 81.5 frame ConstRegist, which PrintDataLayer67 starts at 60.0
        ' with the extra argument 21.5, and 60.0 + 21.5 = 81.5 meets the closing bracket. ConstNum
        ' is drawn at 90.5, between 第 at 86.5 and 号 at 119.0.
        DrawStr(e, "(", posx + 58.5, posy + 18.3, 9, 1)
        DrawStr(e, ")", posx + 81.5, posy + 18.3, 9, 1)
        DrawStr(e, "第", posx + 86.5, posy + 18.3, 9, 1)
        DrawStr(e, "号", posx + 119.0, posy + 18.3, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0, posy + 27.1, 9, 1)
        DrawStr(e, "【ﾆ.所在地】", posx + 7.0, posy + 31.5, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7.0, posy + 35.9, 9, 1)
        DrawStr(e, "【5.設置する建築物】", posx, posy + 45.4, 9, 1)
        DrawStr(e, "【ｲ.所在地】", posx + 7.0, posy + 49.8, 9, 1)
        DrawStr(e, "【ﾛ.名称のフリガナ】", posx + 7.0, posy + 54.2, 9, 1)
        DrawStr(e, "【ﾊ.名称】", posx + 7.0, posy + 58.6, 9, 1)
        DrawStr(e, "【ﾆ.用途】", posx + 7.0, posy + 63.0, 9, 1)
        DrawStr(e, "【6.建築設備の概要】", posx, posy + 72.5, 9, 1)
        DrawStr(e, "【7.工事着手予定年月日】", posx, posy + 82.0, 9, 1)
        ' The date values in PrintDataLayer67 page 2 are keyed to these label offsets. The year
        ' goes to DrawRightStr at 61.0, just before 年 at 61.5; the month goes at 70.5, before 月 at
        ' 71.5; and the day goes at 80.5, before 日 at 81.5.
        DrawStr(e, "平成", posx + 48.5, posy + 82.0, 9, 1)
        DrawStr(e, "年", posx + 61.5, posy + 82.0, 9, 1)
        DrawStr(e, "月", posx + 71.5, posy + 82.0, 9, 1)
        DrawStr(e, "日", posx + 81.5, posy + 82.0, 9, 1)
        DrawStr(e, "【8.工事完了予定年月日】", posx, posy + 91.5, 9, 1)
        DrawStr(e, "平成", posx + 48.5, posy + 91.5, 9, 1)
        DrawStr(e, "年", posx + 61.5, posy + 91.5, 9, 1)
        DrawStr(e, "月", posx + 71.5, posy + 91.5, 9, 1)
        DrawStr(e, "日", posx + 81.5, posy + 91.5, 9, 1)
        DrawStr(e, "【9.特定工程工事終了予定年月日】", posx, posy + 101.0, 9, 1)
        DrawStr(e, "(特定工程)", posx + 100.0, posy + 101.0, 9, 1)
        ' Two fixed rows, 4.4 apart, take the SpecDate01 and SpecDate02 entries. Their count value
        ' ends at 18.0, where 回) starts, and their name is drawn at 77.0, inside the brackets at
        ' 72.5 and 140.5.
        DrawStr(e, "(第", posx + 9.5, posy + 105.4, 9, 1)
        DrawStr(e, "回)", posx + 18.0, posy + 105.4, 9, 1)
        DrawStr(e, "平成", posx + 25.5, posy + 105.4, 9, 1)
        DrawStr(e, "年", posx + 40.5, posy + 105.4, 9, 1)
        DrawStr(e, "月", posx + 52.0, posy + 105.4, 9, 1)
        DrawStr(e, "日", posx + 63.5, posy + 105.4, 9, 1)
        DrawStr(e, "(", posx + 72.5, posy + 105.4, 9, 1)
        DrawStr(e, ")", posx + 140.5, posy + 105.4, 9, 1)
        DrawStr(e, "(第", posx + 9.5, posy + 109.8, 9, 1)
        DrawStr(e, "回)", posx + 18.0, posy + 109.8, 9, 1)
        DrawStr(e, "平成", posx + 25.5, posy + 109.8, 9, 1)
        DrawStr(e, "年", posx + 40.5, posy + 109.8, 9, 1)
        DrawStr(e, "月", posx + 52.0, posy + 109.8, 9, 1)
        DrawStr(e, "日", posx + 63.5, posy + 109.8, 9, 1)
        DrawStr(e, "(", posx + 72.5, posy + 109.8, 9, 1)
        DrawStr(e, ")", posx + 140.5, posy + 109.8, 9, 1)
        DrawStr(e, "【10.備考】", posx, posy + 119.3, 9, 1)
    End Sub

    '描画
    Private Sub PrintDataLayer20(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' yyypos holds the shared y of a row of date parts, and firststr and nextstr carry the two
        ' printed lines of BondNote.
        Dim yyypos As Single, firststr As String
        Dim nextstr As String, nextpos As Single
        '文字列
        DrawStr(e, Layer20.Director, posx + 62.0, posy + 80.0, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer20.Numb, posx + 107.0, posy + 93.0, 25.0, PrintFontSize, PrintFontBold)
        yyypos = posy + 100.0
        ' Each date part is drawn only when it is non-empty. ReadDataView20 turns database nulls
        ' into "", so a null part is skipped here. The x offsets step 11.0: 113.5, 124.5, 135.5.
        If Layer20.PassesYear <> "" Then DrawRightStr(e, Layer20.PassesYear, posx + 113.5, yyypos, PrintFontSize, PrintFontBold)
        If Layer20.PassesMonth <> "" Then DrawRightStr(e, Layer20.PassesMonth, posx + 124.5, yyypos, PrintFontSize, PrintFontBold)
        If Layer20.PassesDay <> "" Then DrawRightStr(e, Layer20.PassesDay, posx + 135.5, yyypos, PrintFontSize, PrintFontBold)
        ' Applicant and Applicant2 are two lines at the same x, 5.0 apart.
        DrawStr(e, Layer20.Applicant, posx + 33.0, posy + 110.8, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer20.Applicant2, posx + 33.0, posy + 115.8, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer20.BondNumber, posx + 56.0, posy + 136.0, 32.0, PrintFontSize, PrintFontBold)
        yyypos = posy + 141.0
        ' The bond date parts use the same skip-empty rule as the date above, with x offsets 65.5,
        ' 77.0 and 88.0.
        If Layer20.BondDateYear <> "" Then DrawRightStr(e, Layer20.BondDateYear, posx + 65.5, yyypos, PrintFontSize, PrintFontBold)
        If Layer20.BondDateMonth <> "" Then DrawRightStr(e, Layer20.BondDateMonth, posx + 77.0, yyypos, PrintFontSize, PrintFontBold)
        If Layer20.BondDateDay <> "" Then DrawRightStr(e, Layer20.BondDateDay, posx + 88.0, yyypos, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer20.BonderName, posx + 50.0, posy + 146.0, PrintFontSize, PrintFontBold)
        nextpos = posx + 40.0
        firststr = Layer20.BondNote
        ' BondNote is split after 30 characters. A 45-character note prints 30 characters on the
        ' first line and the remaining 15 on the second, taken by Mid from 1-based position 31.
        ' The second line is not cut, so a 70-character note puts 40 characters there. A note of
        ' 30 characters or fewer, or Nothing (for which Len gives 0), leaves nextstr empty.
        If Len(firststr) > 30 Then
            nextstr = Mid(Layer20.BondNote, 31)
            firststr = Strings.Left(Layer20.BondNote, 30)
        Else
            nextstr = ""
        End If
        ' The second note line is only 3.0 below the first, tighter than the 5.0 spacing used
        ' between the other rows of this layer.
        DrawStr(e, firststr, nextpos, posy + 151.0, PrintFontSize, PrintFontBold)
        DrawStr(e, nextstr, nextpos, posy + 154.0, PrintFontSize, PrintFontBold)
    End Sub

    '描画
    Private Sub PrintDataLayer67(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal p As Integer)
        Dim xxxpos As Single, yyypos As Single
        ' p selects the page. A value of 1 draws the owner block, the representative block and
        ' four designer blocks, and 2 draws the Layer67_1 fields that match the PrintLayer67_1
        ' template. Any other value draws nothing.
        Select Case p
            Case 1
                xxxpos = posx + 40.0
                ' Owner rows step 4.4 from 13.9 to 31.5, all at x offset 40.0.
                DrawStr(e, Layer67.OwnerKana, xxxpos, posy + 13.9, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.OwnerName, xxxpos, posy + 18.3, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.OwnerMail, xxxpos, posy + 22.7, PrintFontSize, PrintFontBold)
                ' The two address parts are joined with no separator, so any spacing between them
                ' must already be in the data.
                DrawStr(e, Layer67.OwnerAddress1 & Layer67.OwnerAddress2, xxxpos, posy + 27.1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.OwnerTel, xxxpos, posy + 31.5, PrintFontSize, PrintFontBold)
                ' In the representative block, the first row holds the qualification at 44.0, the
                ' registration at 83.5 and the number at 120.5, and the name follows 4.4 lower.
                ' The next row repeats that pattern, but its registration span is 15.0 instead of
                ' 21.5 and its number sits at 121.0; office name, mail, address and tel then
                ' follow at 4.4 steps.
                yyypos = posy + 45.4
                DrawPositionStr(e, Layer67.RepreQuolification, posx + 44.0, yyypos, 11.0, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer67.RepreRegist1, posx + 83.5, yyypos, 21.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.RepreNum1, posx + 120.5, yyypos, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.RepreName, posx + 40.0, posy + 49.8, PrintFontSize, PrintFontBold)
                yyypos = posy + 54.2
                DrawPositionStr(e, Layer67.RepreOffice, posx + 44.0, yyypos, 11.0, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer67.RepreRegist2, posx + 83.5, yyypos, 15.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.RepreNum2, posx + 121.0, yyypos, PrintFontSize, PrintFontBold)
                xxxpos = posx + 40.0
                DrawStr(e, Layer67.RepreOfficeName, xxxpos, posy + 58.6, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.RepreMail, xxxpos, posy + 63.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.RepreAddress1 & Layer67.RepreAddress2, xxxpos, posy + 67.4, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.RepreTel, xxxpos, posy + 71.8, PrintFontSize, PrintFontBold)
                ' Each designer block repeats the representative layout and adds a Books row 30.8
                ' below the block's first row (90.1 + 30.8 = 120.9). The blocks start at 90.1,
                ' 134.8, 175.1 and 215.4, so the gap is 44.7 after the first designer and 40.3
                ' after each of the others; every y in a block must shift together.
                yyypos = posy + 90.1
                DrawPositionStr(e, Layer67.Designer1Quolification, posx + 44.0, yyypos, 11.0, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer67.Designer1Regist1, posx + 83.5, yyypos, 21.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer1Num1, posx + 120.5, yyypos, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer1Name, posx + 40.0, posy + 94.5, PrintFontSize, PrintFontBold)
                yyypos = posy + 98.9
                DrawPositionStr(e, Layer67.Designer1Office, posx + 44.0, yyypos, 11.0, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer67.Designer1Regist2, posx + 83.5, yyypos, 15.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer1Num2, posx + 121.0, yyypos, PrintFontSize, PrintFontBold)
                xxxpos = posx + 40.0
                DrawStr(e, Layer67.Designer1OfficeName, xxxpos, posy + 103.3, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer1Mail, xxxpos, posy + 107.7, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer1Address1 & Layer67.Designer1Address2, xxxpos, posy + 112.1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer1Tel, xxxpos, posy + 116.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer1Books, posx + 50.0, posy + 120.9, PrintFontSize, PrintFontBold)
                ' Every y in this block is Designer1's plus 44.7, e.g. 94.5 + 44.7 = 139.2 for the
                ' name.
                yyypos = posy + 134.8
                DrawPositionStr(e, Layer67.Designer2Quolification, posx + 44.0, yyypos, 11.0, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer67.Designer2Regist1, posx + 83.5, yyypos, 21.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer2Num1, posx + 120.5, yyypos, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer2Name, posx + 40.0, posy + 139.2, PrintFontSize, PrintFontBold)
                yyypos = posy + 143.6
                DrawPositionStr(e, Layer67.Designer2Office, posx + 44.0, yyypos, 11.0, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer67.Designer2Regist2, posx + 83.5, yyypos, 15.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer2Num2, posx + 121.0, yyypos, PrintFontSize, PrintFontBold)
                xxxpos = posx + 40.0
                DrawStr(e, Layer67.Designer2OfficeName, xxxpos, posy + 148.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer2Mail, xxxpos, posy + 152.4, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer2Address1 & Layer67.Designer2Address2, xxxpos, posy + 156.8, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer2Tel, xxxpos, posy + 161.2, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer2Books, posx + 50.0, posy + 165.6, PrintFontSize, PrintFontBold)
                ' Every y in this block is Designer2's plus 40.3, e.g. 165.6 + 40.3 = 205.9 for
                ' Books.
                yyypos = posy + 175.1
                DrawPositionStr(e, Layer67.Designer3Quolification, posx + 44.0, yyypos, 11.0, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer67.Designer3Regist1, posx + 83.5, yyypos, 21.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer3Num1, posx + 120.5, yyypos, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer3Name, posx + 40.0, posy + 179.5, PrintFontSize, PrintFontBold)
                yyypos = posy + 183.9
                DrawPositionStr(e, Layer67.Designer3Office, posx + 44.0, yyypos, 11.0, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer67.Designer3Regist2, posx + 83.5, yyypos, 15.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer3Num2, posx + 121.0, yyypos, PrintFontSize, PrintFontBold)
                xxxpos = posx + 40.0
                DrawStr(e, Layer67.Designer3OfficeName, xxxpos, posy + 188.3, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer3Mail, xxxpos, posy + 192.7, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer3Address1 & Layer67.Designer3Address2, xxxpos, posy + 197.1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer3Tel, xxxpos, posy + 201.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer3Books, posx + 50.0, posy + 205.9, PrintFontSize, PrintFontBold)
                ' Every y in this block is Designer3's plus 40.3, e.g. 179.5 + 40.3 = 219.8 for
                ' the name.
                yyypos = posy + 215.4
                DrawPositionStr(e, Layer67.Designer4Quolification, posx + 44.0, yyypos, 11.0, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer67.Designer4Regist1, posx + 83.5, yyypos, 21.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer4Num1, posx + 120.5, yyypos, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer4Name, posx + 40.0, posy + 219.8, PrintFontSize, PrintFontBold)
                yyypos = posy + 224.2
                DrawPositionStr(e, Layer67.Designer4Office, posx + 44.0, yyypos, 11.0, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer67.Designer4Regist2, posx + 83.5, yyypos, 15.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer4Num2, posx + 121.0, yyypos, PrintFontSize, PrintFontBold)
                xxxpos = posx + 40.0
                DrawStr(e, Layer67.Designer4OfficeName, xxxpos, posy + 228.6, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer4Mail, xxxpos, posy + 233.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer4Address1 & Layer67.Designer4Address2, xxxpos, posy + 237.4, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer4Tel, xxxpos, posy + 241.8, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67.Designer4Books, posx + 50.0, posy + 246.2, PrintFontSize, PrintFontBold)
            Case 2
                ' When ConstName equals the literal 未定 exactly, only that word is printed, on the
                ' section 4 heading row (9.5). Every contractor detail field is then skipped even
                ' if it holds text. The comparison is exact, so added spaces send the value to the
                ' Else branch.
                If Layer67_1.ConstName = "未定" Then
                    DrawStr(e, "未定", posx + 40.0, posy + 9.5, PrintFontSize, PrintFontBold)
                Else
                    ' Otherwise the name goes on the 13.9 row beside 【ｲ.氏名】, and the detail rows
                    ' follow 4.4 apart, as laid out in the template.
                    DrawStr(e, Layer67_1.ConstName, posx + 40.0, posy + 13.9, PrintFontSize, PrintFontBold)
                    yyypos = posy + 18.3
                    DrawPositionStr(e, Layer67_1.ConstRegist, posx + 60.0, yyypos, 21.5, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer67_1.ConstNum, posx + 90.5, yyypos, PrintFontSize, PrintFontBold)
                    xxxpos = posx + 40.0
                    DrawStr(e, Layer67_1.ConstOfficeName, xxxpos, posy + 22.7, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer67_1.ConstMail, xxxpos, posy + 27.1, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer67_1.ConstAddress1 & Layer67_1.ConstAddress2, xxxpos, posy + 31.5, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer67_1.ConstTel, xxxpos, posy + 35.9, PrintFontSize, PrintFontBold)
                End If
                ' The building and date fields from here on print whichever branch ran above.
                xxxpos = posx + 40.0
                DrawStr(e, Layer67_1.InstallationAddress1 & Layer67_1.InstallationAddress2, xxxpos, posy + 49.8, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67_1.InstallationKana, xxxpos, posy + 54.2, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67_1.InstallationName, xxxpos, posy + 58.6, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67_1.InstallationUse, xxxpos, posy + 63.0, PrintFontSize, PrintFontBold)
                ' EquipmentNote shares the section 6 heading row, starting at x 55.0 to the right
                ' of the heading.
                DrawStr(e, Layer67_1.EquipmentNote, posx + 55.0, posy + 72.5, PrintFontSize, PrintFontBold)
                yyypos = posy + 82.0
                If Layer67_1.StartDateYear <> "" Then DrawRightStr(e, Layer67_1.StartDateYear, posx + 61.0, yyypos, PrintFontSize, PrintFontBold)
                If Layer67_1.StartDateMonth <> "" Then DrawRightStr(e, Layer67_1.StartDateMonth, posx + 70.5, yyypos, PrintFontSize, PrintFontBold)
                If Layer67_1.StartDateDay <> "" Then DrawRightStr(e, Layer67_1.StartDateDay, posx + 80.5, yyypos, PrintFontSize, PrintFontBold)
                yyypos = posy + 91.5
                If Layer67_1.CompletDateYear <> "" Then DrawRightStr(e, Layer67_1.CompletDateYear, posx + 61.0, yyypos, PrintFontSize, PrintFontBold)
                If Layer67_1.CompletDateMonth <> "" Then DrawRightStr(e, Layer67_1.CompletDateMonth, posx + 70.5, yyypos, PrintFontSize, PrintFontBold)
                If Layer67_1.CompletDateDay <> "" Then DrawRightStr(e, Layer67_1.CompletDateDay, posx + 80.5, yyypos, PrintFontSize, PrintFontBold)
                yyypos = posy + 105.4
                ' The spec date rows use the same skip-empty rule. Their x offsets (18.0, 39.5,
                ' 51.0, 62.5) sit at or just left of the template's 回), 年, 月 and 日 labels at 18.0,
                ' 40.5, 52.0 and 63.5, while the name is drawn unconditionally.
                If Layer67_1.SpecDate01Num <> "" Then DrawRightStr(e, Layer67_1.SpecDate01Num, posx + 18.0, yyypos, PrintFontSize, PrintFontBold)
                If Layer67_1.SpecDate01Year <> "" Then DrawRightStr(e, Layer67_1.SpecDate01Year, posx + 39.5, yyypos, PrintFontSize, PrintFontBold)
                If Layer67_1.SpecDate01Month <> "" Then DrawRightStr(e, Layer67_1.SpecDate01Month, posx + 51.0, yyypos, PrintFontSize, PrintFontBold)
                If Layer67_1.SpecDate01Day <> "" Then DrawRightStr(e, Layer67_1.SpecDate01Day, posx + 62.5, yyypos, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67_1.SpecDate01Name, posx + 77.0, yyypos, PrintFontSize, PrintFontBold)
                yyypos = posy + 109.8
                If Layer67_1.SpecDate02Num <> "" Then DrawRightStr(e, Layer67_1.SpecDate02Num, posx + 18.0, yyypos, PrintFontSize, PrintFontBold)
                If Layer67_1.SpecDate02Year <> "" Then DrawRightStr(e, Layer67_1.SpecDate02Year, posx + 39.5, yyypos, PrintFontSize, PrintFontBold)
                If Layer67_1.SpecDate02Month <> "" Then DrawRightStr(e, Layer67_1.SpecDate02Month, posx + 51.0, yyypos, PrintFontSize, PrintFontBold)
                If Layer67_1.SpecDate02Day <> "" Then DrawRightStr(e, Layer67_1.SpecDate02Day, posx + 62.5, yyypos, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer67_1.SpecDate02Name, posx + 77.0, yyypos, PrintFontSize, PrintFontBold)
                ' Note shares the 119.3 row of the 【10.備考】 label, starting at x 20.0.
                DrawStr(e, Layer67_1.Note, posx + 20.0, posy + 119.3, PrintFontSize, PrintFontBold)
        End Select
    End Sub

    '****************************************************************************************************
    'データビュー読込　フォームデータへ
    '****************************************************************************************************
    Private Sub PushTable20()
        Dim SQLst As String, rcdcnt As Integer
        ' SelectIndex is concatenated unquoted, so HousingID is compared against it as a literal
        ' in the filter expression. The filter stays set on DataView20 after return, so later
        ' reads of the view see only matching rows.
        SQLst = "HousingID = " & SelectIndex
        DataView20.RowFilter = SQLst
        rcdcnt = DataView20.Count
        ' Only the first matching row, index 0, is copied, and any further matches are ignored.
        ' Index 0 exists only because rcdcnt > 0 was checked.
        If rcdcnt > 0 Then
            '代理者署名欄
            Layer20.Director = ReadDataView20(0, "Director")
            Layer20.Numb = ReadDataView20(0, "Numb")
            Layer20.PassesYear = ReadDataView20(0, "PassesYear")
            Layer20.PassesMonth = ReadDataView20(0, "PassesMonth")
            Layer20.PassesDay = ReadDataView20(0, "PassesDay")
            Layer20.Applicant = ReadDataView20(0, "Applicant")
            Layer20.Applicant2 = ReadDataView20(0, "Applicant2")
            '変更不可の欄
            Layer20.BondNumber = ReadDataView20(0, "BondNumber")
            Layer20.BondDateYear = ReadDataView20(0, "BondDateYear")
            Layer20.BondDateMonth = ReadDataView20(0, "BondDateMonth")
            Layer20.BondDateDay = ReadDataView20(0, "BondDateDay")
            Layer20.BonderName = ReadDataView20(0, "BonderName")
            Layer20.BondNote = ReadDataView20(0, "BondNote")
        Else
            ' With no matching row, reading index 0 would fail, so Layer20Clear is called instead
            ' of the copies.
            Layer20Clear()
        End If
    End Sub

    '****************************************************************************************************
    Private Function ReadDataView20(ByVal rn As Integer, ByVal itm As String) As String
        ' rn indexes the filtered view, so it must be below DataView20.Count under the current
        ' RowFilter. A DBNull value becomes "", which is what the <> "" checks in the drawing
        ' routines test for; any other value goes through CStr.
        If IsDBNull(DataView20(rn).Item(itm)) = True Then
            ReadDataView20 = ""
        Else
            ReadDataView20 = CStr(DataView20(rn).Item(itm))
        End If
    End Function

End Class
