Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

    '***************************
    'レイヤ２データの印刷
    '***************************
    Private Sub PrintDataLayer2(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal p As Integer)
        ' Every coordinate here is in millimetres, because PrintDocument1_PrintPage sets PageUnit
        ' to Millimeter before calling this. It also sets posx to 20 plus LeftMargin and posy to
        ' 15 plus TopMargin. X and Y place a value that sits alone on its row. Yd holds a baseline
        ' shared by several values drawn side by side.
        Dim X As Single
        Dim Y As Single
        Dim Yd As Single
        ' Used only when a Books value is longer than 30 characters: it holds first the leading 30
        ' characters, then the rest.
        Dim strTmp As String

        ' p picks the sheet to fill: 1, 2 or 3. Any other value matches no Case, so the sheet gets
        ' no data.
        Select Case p
            ' p comes from PageAttr(num, 1). The Load handler sets it to 1, 2 or 3 when DataView2,
            ' DataView2_1 or DataView2_2, in that order, has rows for the HousingID.
            ' PrintDocument1_PrintPage calls PushTable2 and then PrintLayer21, PrintLayer22 or
            ' PrintLayer23 just before this, so these values are drawn after that sheet's layer.
            Case 1  '1ページ目
                ' Most values start at posx+40. X is set again before later blocks, so each block
                ' keeps its own left edge.
                X = posx + 40

                ' Owner rows step 4.4 each: 18.4, 22.8, 27.2, 31.6, 36.0.
                Y = posy + 18.4!
                ' With posy at 15 plus TopMargin, this first row lands 33.4 mm plus TopMargin from
                ' the top edge. X at posx + 40 puts it 60 mm plus LeftMargin from the left edge.
                DrawStr(e, Layer2.OwnerKana, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 22.8!
                DrawStr(e, Layer2.OwnerName, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 27.2!
                DrawStr(e, Layer2.OwnerMail, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 31.6!
                ' The two address parts are joined with no separator, so any space between them
                ' must already be in one of the parts.
                DrawStr(e, Layer2.OwnerAddress1 & Layer2.OwnerAddress2, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 36.0!
                DrawStr(e, Layer2.OwnerTel, X, Y, PrintFontSize, PrintFontBold)

                ' Qualification, first registration and first number share this baseline. Office,
                ' second registration and second number share the Yd two rows down, with the name
                ' between them.
                Yd = posy + 49.9!
                ' DrawPositionStr takes one more number than DrawStr, placed between the position
                ' and the font size. It is 11.0 for the qualification and office fields, 21.5 for
                ' the first registration and 15.0 for the second. Every block on these sheets
                ' repeats the same values and columns, so changing one column means changing it in
                ' each block.
                DrawPositionStr(e, Layer2.RepreQuolification, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2.RepreRegist1, posx + 83.5!, Yd, 21.5!, PrintFontSize, PrintFontBold)
                ' The number column is at posx + 120.5 on the first Yd row but at posx + 121 on
                ' the second. This half-millimetre difference recurs in every block that has these
                ' two rows.
                DrawStr(e, Layer2.RepreNum1, posx + 120.5!, Yd, PrintFontSize, PrintFontBold)
                ' The name row is 4.4 below the first Yd row and 4.4 above the second: 49.9, 54.3,
                ' 58.7.
                DrawStr(e, Layer2.RepreName, posx + 40.0!, posy + 54.3!, PrintFontSize, PrintFontBold)
                Yd = posy + 58.7!
                DrawPositionStr(e, Layer2.RepreOffice, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2.RepreRegist2, posx + 83.5!, Yd, 15.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.RepreNum2, posx + 121, Yd, PrintFontSize, PrintFontBold)

                X = posx + 40
                ' The contact rows carry on the 4.4 step from the second Yd row: 58.7 + 4.4 =
                ' 63.1, then 67.5, 71.9 and 76.3.
                Y = posy + 63.1!
                DrawStr(e, Layer2.RepreOfficeName, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 67.5!
                DrawStr(e, Layer2.RepreMail, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 71.9!
                DrawStr(e, Layer2.RepreAddress1 & Layer2.RepreAddress2, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 76.3!
                DrawStr(e, Layer2.RepreTel, X, Y, PrintFontSize, PrintFontBold)

                ' The designer blocks repeat the agent layout at bases 94.6, 139.3, 179.6 and
                ' 219.9. The gaps are 44.7, then 40.3, so each block's offsets are written out and
                ' cannot come from one step.
                Yd = posy + 94.6!
                ' Each offset in Designer1's first three rows is the agent's plus 44.7: 49.9
                ' becomes 94.6, 54.3 becomes 99.0 and 58.7 becomes 103.4. The columns and extra
                ' values stay the same.
                DrawPositionStr(e, Layer2.Designer1Quolification, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2.Designer1Regist1, posx + 83.5!, Yd, 21.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer1Num1, posx + 120.5!, Yd, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer1Name, posx + 40.0!, posy + 99.0!, PrintFontSize, PrintFontBold)
                Yd = posy + 103.4!
                DrawPositionStr(e, Layer2.Designer1Office, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2.Designer1Regist2, posx + 83.5!, Yd, 15.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer1Num2, posx + 121, Yd, PrintFontSize, PrintFontBold)

                X = posx + 40
                ' 103.4 + 4.4 = 107.8 starts the four contact rows, which end at 121.0. Books then
                ' follows one step lower, at 125.4.
                Y = posy + 107.8!
                DrawStr(e, Layer2.Designer1OfficeName, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 112.2!
                DrawStr(e, Layer2.Designer1Mail, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 116.6!
                DrawStr(e, Layer2.Designer1Address1 & Layer2.Designer1Address2, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 121.0!
                DrawStr(e, Layer2.Designer1Tel, X, Y, PrintFontSize, PrintFontBold)
                ' The split counts characters, not printed width. Over 30 characters puts the
                ' first 30 on the row at 125.4 and the rest 4.0 lower, which is tighter than the
                ' usual 4.4 step. A 45-character value prints as 30 and 15. Exactly 30 stays on
                ' one line. There is no third line, so a 70-character value puts 40 on the second
                ' row. Len of Nothing is 0, so a missing value takes the single-line branch.
                If Len(Layer2.Designer1Books) > 30 Then
                    ' Strings.Left is written with its module name because, inside a class that
                    ' inherits Form, a bare Left would resolve to the form's Left property, not
                    ' the string function.
                    strTmp = Strings.Left(Layer2.Designer1Books, 30)
                    ' Books values start at posx + 60, 20 mm right of the other values, both when
                    ' split and on a single line.
                    DrawStr(e, strTmp, posx + 60.0!, posy + 125.4!, PrintFontSize, PrintFontBold)
                    ' Mid positions are 1-based, so starting at 31 returns everything after the
                    ' first 30 characters. For a 45-character value, that is characters 31 to 45.
                    strTmp = Mid(Layer2.Designer1Books, 31)
                    DrawStr(e, strTmp, posx + 60.0!, posy + 129.4!, PrintFontSize, PrintFontBold)
                Else
                    DrawStr(e, Layer2.Designer1Books, posx + 60.0!, posy + 125.4!, PrintFontSize, PrintFontBold)
                End If

                ' Designer2's block begins 9.9 below Designer1's second Books row (129.4 + 9.9 =
                ' 139.3). Its rows then repeat Designer1's pattern shifted down by 44.7.
                Yd = posy + 139.3!
                DrawPositionStr(e, Layer2.Designer2Quolification, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2.Designer2Regist1, posx + 83.5!, Yd, 21.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer2Num1, posx + 120.5!, Yd, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer2Name, posx + 40.0!, posy + 143.7!, PrintFontSize, PrintFontBold)
                Yd = posy + 148.1!
                DrawPositionStr(e, Layer2.Designer2Office, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2.Designer2Regist2, posx + 83.5!, Yd, 15.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer2Num2, posx + 121, Yd, PrintFontSize, PrintFontBold)

                X = posx + 40
                Y = posy + 152.5!
                DrawStr(e, Layer2.Designer2OfficeName, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 156.9!
                DrawStr(e, Layer2.Designer2Mail, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 161.3!
                DrawStr(e, Layer2.Designer2Address1 & Layer2.Designer2Address2, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 165.7!
                DrawStr(e, Layer2.Designer2Tel, X, Y, PrintFontSize, PrintFontBold)
                ' Same 30-character split as Designer1Books, on rows 170.1 and 174.1.
                If Len(Layer2.Designer2Books) > 30 Then
                    strTmp = Strings.Left(Layer2.Designer2Books, 30)
                    DrawStr(e, strTmp, posx + 60.0!, posy + 170.1!, PrintFontSize, PrintFontBold)
                    strTmp = Mid(Layer2.Designer2Books, 31)
                    DrawStr(e, strTmp, posx + 60.0!, posy + 174.1!, PrintFontSize, PrintFontBold)
                Else
                    DrawStr(e, Layer2.Designer2Books, posx + 60.0!, posy + 170.1!, PrintFontSize, PrintFontBold)
                End If

                ' Designer3 begins 5.5 below Designer2's second Books row (174.1 + 5.5 = 179.6), a
                ' smaller gap than the 9.9 left after Designer1. Every block is placed by literal
                ' offsets, so a block that needs more height means moving each later block by
                ' hand.
                Yd = posy + 179.6!
                DrawPositionStr(e, Layer2.Designer3Quolification, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2.Designer3Regist1, posx + 83.5!, Yd, 21.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer3Num1, posx + 120.5!, Yd, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer3Name, posx + 40.0!, posy + 184.0!, PrintFontSize, PrintFontBold)
                Yd = posy + 188.4!
                DrawPositionStr(e, Layer2.Designer3Office, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2.Designer3Regist2, posx + 83.5!, Yd, 15.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer3Num2, posx + 121, Yd, PrintFontSize, PrintFontBold)

                X = posx + 40
                Y = posy + 192.8!
                DrawStr(e, Layer2.Designer3OfficeName, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 197.2!
                DrawStr(e, Layer2.Designer3Mail, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 201.6!
                DrawStr(e, Layer2.Designer3Address1 & Layer2.Designer3Address2, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 206.0!
                DrawStr(e, Layer2.Designer3Tel, X, Y, PrintFontSize, PrintFontBold)
                ' Same 30-character split, on rows 210.4 and 214.4.
                If Len(Layer2.Designer3Books) > 30 Then
                    strTmp = Strings.Left(Layer2.Designer3Books, 30)
                    DrawStr(e, strTmp, posx + 60.0!, posy + 210.4!, PrintFontSize, PrintFontBold)
                    strTmp = Mid(Layer2.Designer3Books, 31)
                    DrawStr(e, strTmp, posx + 60.0!, posy + 214.4!, PrintFontSize, PrintFontBold)
                Else
                    DrawStr(e, Layer2.Designer3Books, posx + 60.0!, posy + 210.4!, PrintFontSize, PrintFontBold)
                End If

                ' Designer4 starts 5.5 below Designer3's second Books row at 214.4. Its last row,
                ' Books at 254.7, lies 269.7 mm plus TopMargin from the top edge, the lowest value
                ' on this sheet.
                Yd = posy + 219.9!
                DrawPositionStr(e, Layer2.Designer4Quolification, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2.Designer4Regist1, posx + 83.5!, Yd, 21.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer4Num1, posx + 120.5!, Yd, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer4Name, posx + 40.0!, posy + 224.3!, PrintFontSize, PrintFontBold)
                Yd = posy + 228.7!
                DrawPositionStr(e, Layer2.Designer4Office, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2.Designer4Regist2, posx + 83.5!, Yd, 15.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2.Designer4Num2, posx + 121, Yd, PrintFontSize, PrintFontBold)

                X = posx + 40
                Y = posy + 233.1!
                DrawStr(e, Layer2.Designer4OfficeName, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 237.5!
                DrawStr(e, Layer2.Designer4Mail, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 241.9!
                DrawStr(e, Layer2.Designer4Address1 & Layer2.Designer4Address2, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 246.3!
                DrawStr(e, Layer2.Designer4Tel, X, Y, PrintFontSize, PrintFontBold)
                ' Same 30-character split, on rows 250.7 and 254.7.
                If Len(Layer2.Designer4Books) > 30 Then
                    strTmp = Strings.Left(Layer2.Designer4Books, 30)
                    DrawStr(e, strTmp, posx + 60.0!, posy + 250.7!, PrintFontSize, PrintFontBold)
                    strTmp = Mid(Layer2.Designer4Books, 31)
                    DrawStr(e, strTmp, posx + 60.0!, posy + 254.7!, PrintFontSize, PrintFontBold)
                Else
                    DrawStr(e, Layer2.Designer4Books, posx + 60.0!, posy + 250.7!, PrintFontSize, PrintFontBold)
                End If

            ' This sheet reads Designer5 to Designer8 from Layer2 and its equipment blocks from
            ' Layer2_1, so one page draws on both.
            Case 2  '2ページ目
                ' Only the exact value 1 draws the mark, and any other value leaves it empty. The
                ' names and qualifications below print whatever these flags hold.
                If Layer2.Designer5sw = 1 Then
                    ' DrawCheckMark gets only a position. Every mark goes at posx + 5.5, a column
                    ' to the left of the names at posx + 40.
                    Call DrawCheckMark(e, posx + 5.5!, posy + 8.8!)
                End If
                ' Each flag is tested on its own, so any combination of the four marks can appear,
                ' including none.
                If Layer2.Designer6sw = 1 Then
                    Call DrawCheckMark(e, posx + 5.5!, posy + 22.0!)
                End If
                If Layer2.Designer7sw = 1 Then
                    Call DrawCheckMark(e, posx + 5.5!, posy + 35.2!)
                End If
                If Layer2.Designer8sw = 1 Then
                    ' Designer8's mark sits at 66.0, below Designer7's three name rows. Each mark
                    ' is 4.4 above its first name row: 8.8/13.2, 22.0/26.4, 35.2/39.6, 66.0/70.4.
                    Call DrawCheckMark(e, posx + 5.5!, posy + 66.0!)
                End If

                ' Names go at posx+40 and qualifications at posx+65 one row lower. X is set again
                ' before each one, so moving one column leaves the other alone.
                X = posx + 40
                ' Designer5 and Designer6 each take three rows: mark, name and qualification.
                ' Designer6 therefore starts three 4.4 steps after Designer5, at 22.0 against 8.8.
                DrawStr(e, Layer2.Designer5Name, X, posy + 13.2!, PrintFontSize, PrintFontBold)
                X = posx + 65
                DrawStr(e, Layer2.Designer5Quolification, X, posy + 17.6!, PrintFontSize, PrintFontBold)

                X = posx + 40
                DrawStr(e, Layer2.Designer6Name, X, posy + 26.4!, PrintFontSize, PrintFontBold)
                X = posx + 65
                DrawStr(e, Layer2.Designer6Quolification, X, posy + 30.8!, PrintFontSize, PrintFontBold)

                X = posx + 40
                ' Designer7 and Designer8 each have three name and qualification pairs, six rows
                ' 4.4 apart.
                DrawStr(e, Layer2.Designer7Name1, X, posy + 39.6!, PrintFontSize, PrintFontBold)
                X = posx + 65
                ' Designer7's three pairs run from 39.6 to 61.6 with no mark between them. Only
                ' the row at 35.2 above the first name has a check mark.
                DrawStr(e, Layer2.Designer7Quolification1, X, posy + 44.0!, PrintFontSize, PrintFontBold)
                X = posx + 40
                DrawStr(e, Layer2.Designer7Name2, X, posy + 48.4!, PrintFontSize, PrintFontBold)
                X = posx + 65
                DrawStr(e, Layer2.Designer7Quolification2, X, posy + 52.8!, PrintFontSize, PrintFontBold)
                X = posx + 40
                DrawStr(e, Layer2.Designer7Name3, X, posy + 57.2!, PrintFontSize, PrintFontBold)
                X = posx + 65
                DrawStr(e, Layer2.Designer7Quolification3, X, posy + 61.6!, PrintFontSize, PrintFontBold)

                X = posx + 40
                DrawStr(e, Layer2.Designer8Name1, X, posy + 70.4!, PrintFontSize, PrintFontBold)
                X = posx + 65
                DrawStr(e, Layer2.Designer8Quolification1, X, posy + 74.8!, PrintFontSize, PrintFontBold)
                X = posx + 40
                DrawStr(e, Layer2.Designer8Name2, X, posy + 79.2!, PrintFontSize, PrintFontBold)
                X = posx + 65
                DrawStr(e, Layer2.Designer8Quolification2, X, posy + 83.6!, PrintFontSize, PrintFontBold)
                X = posx + 40
                DrawStr(e, Layer2.Designer8Name3, X, posy + 88.0!, PrintFontSize, PrintFontBold)
                X = posx + 65
                DrawStr(e, Layer2.Designer8Quolification3, X, posy + 92.4!, PrintFontSize, PrintFontBold)

                ' X is set once here and used by all four equipment blocks, which read Layer2_1
                ' rather than Layer2. Books is indented by 12, landing at posx+52.
                X = posx + 40
                ' Each equipment block has seven rows 4.4 apart. The blocks start at 110.7, 152.0,
                ' 187.9 and 223.8.
                DrawStr(e, Layer2_1.Equip1Name, X, posy + 110.7!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip1OfficeName, X, posy + 115.1!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip1Mail, X, posy + 119.5!, PrintFontSize, PrintFontBold)
                ' Address1 and Address2 are joined with &, which treats a Nothing part as an empty
                ' string. An address with only one part filled still prints that part.
                DrawStr(e, Layer2_1.Equip1Address1 & Layer2_1.Equip1Address2, X, posy + 123.9!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip1Tel, X, posy + 128.3!, PrintFontSize, PrintFontBold)
                ' Unlike the designer blocks, the number here is drawn in the main column at X,
                ' not in a separate column at posx + 120.5.
                DrawStr(e, Layer2_1.Equip1Num, X, posy + 132.7!, PrintFontSize, PrintFontBold)
                ' Equipment Books is not split, so a long value is drawn on one line whatever its
                ' length.
                DrawStr(e, Layer2_1.Equip1Books, X + 12, posy + 137.1!, PrintFontSize, PrintFontBold)

                ' Block 2 starts 14.9 below block 1's Books row (137.1 + 14.9 = 152.0). Blocks 3
                ' and 4 start only 9.5 below the previous Books row: 178.4 + 9.5 = 187.9 and 214.3
                ' + 9.5 = 223.8.
                DrawStr(e, Layer2_1.Equip2Name, X, posy + 152.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip2OfficeName, X, posy + 156.4!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip2Mail, X, posy + 160.8!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip2Address1 & Layer2_1.Equip2Address2, X, posy + 165.2!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip2Tel, X, posy + 169.6!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip2Num, X, posy + 174.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip2Books, X + 12, posy + 178.4!, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer2_1.Equip3Name, X, posy + 187.9!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip3OfficeName, X, posy + 192.3!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip3Mail, X, posy + 196.7!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip3Address1 & Layer2_1.Equip3Address2, X, posy + 201.1!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip3Tel, X, posy + 205.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip3Num, X, posy + 209.9!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip3Books, X + 12, posy + 214.3!, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer2_1.Equip4Name, X, posy + 223.8!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip4OfficeName, X, posy + 228.2!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip4Mail, X, posy + 232.6!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip4Address1 & Layer2_1.Equip4Address2, X, posy + 237.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip4Tel, X, posy + 241.4!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Equip4Num, X, posy + 245.8!, PrintFontSize, PrintFontBold)
                ' Block 4's Books row at 250.2 is the lowest on this sheet, 265.2 mm plus
                ' TopMargin from the top edge.
                DrawStr(e, Layer2_1.Equip4Books, X + 12, posy + 250.2!, PrintFontSize, PrintFontBold)

            ' Supervisors 1 and 2 come from Layer2_1. Supervisors 3 and 4, the contractor and the
            ' note come from Layer2_2.
            Case 3
                ' Super1 uses the designer layout with its first baseline at 8.8. Qualification,
                ' first registration and first number sit on it, the name at 13.2 and the office
                ' row at 17.6. Four contact rows follow, from 22.0 to 35.2.
                Yd = posy + 8.8!
                ' The same extra values as on the first sheet (11.0, 21.5, 15.0) are used here, so
                ' supervisor and designer fields share their columns.
                DrawPositionStr(e, Layer2_1.Super1Quolification, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2_1.Super1Regist1, posx + 83.5!, Yd, 21.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Super1Num1, posx + 120.5!, Yd, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Super1Name, posx + 40.0!, posy + 13.2!, PrintFontSize, PrintFontBold)
                Yd = posy + 17.6!
                DrawPositionStr(e, Layer2_1.Super1Office, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2_1.Super1Regist2, posx + 83.5!, Yd, 15.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Super1Num2, posx + 121, Yd, PrintFontSize, PrintFontBold)

                X = posx + 40
                Y = posy + 22.0!
                ' Contact rows keep X at posx + 40 as in every other block. Only the Books row
                ' moves, to posx + 55, 5 mm left of where designer Books start.
                DrawStr(e, Layer2_1.Super1OfficeName, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 26.4!
                DrawStr(e, Layer2_1.Super1Mail, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 30.8!
                DrawStr(e, Layer2_1.Super1Address1 & Layer2_1.Super1Address2, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 35.2!
                DrawStr(e, Layer2_1.Super1Tel, X, Y, PrintFontSize, PrintFontBold)
                ' Supervisor Books goes at posx+55 on one line, without the 30-character split
                ' used for designers.
                DrawStr(e, Layer2_1.Super1Books, posx + 55, posy + 39.6!, PrintFontSize, PrintFontBold)

                ' Super2 begins at 53.5, 44.7 below Super1's 8.8, the same step as between the
                ' agent and Designer1 on the first sheet. Super3 and Super4 then follow in 40.3
                ' steps, at 93.8 and 134.1.
                Yd = posy + 53.5!
                DrawPositionStr(e, Layer2_1.Super2Quolification, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2_1.Super2Regist1, posx + 83.5!, Yd, 21.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Super2Num1, posx + 120.5!, Yd, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Super2Name, posx + 40.0!, posy + 57.9!, PrintFontSize, PrintFontBold)
                Yd = posy + 62.3!
                DrawPositionStr(e, Layer2_1.Super2Office, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2_1.Super2Regist2, posx + 83.5!, Yd, 15.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Super2Num2, posx + 121, Yd, PrintFontSize, PrintFontBold)

                X = posx + 40
                Y = posy + 66.7!
                DrawStr(e, Layer2_1.Super2OfficeName, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 71.1!
                DrawStr(e, Layer2_1.Super2Mail, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 75.5!
                DrawStr(e, Layer2_1.Super2Address1 & Layer2_1.Super2Address2, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 79.9!
                DrawStr(e, Layer2_1.Super2Tel, X, Y, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_1.Super2Books, posx + 55, posy + 84.3!, PrintFontSize, PrintFontBold)

                Yd = posy + 93.8!
                ' Each row here is 40.3 below the matching Super2 row. For example, the name goes
                ' from 57.9 to 98.2 and the office row from 62.3 to 102.6.
                DrawPositionStr(e, Layer2_2.Super3Quolification, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2_2.Super3Regist1, posx + 83.5!, Yd, 21.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_2.Super3Num1, posx + 120.5!, Yd, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_2.Super3Name, posx + 40.0!, posy + 98.2!, PrintFontSize, PrintFontBold)
                Yd = posy + 102.6!
                DrawPositionStr(e, Layer2_2.Super3Office, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2_2.Super3Regist2, posx + 83.5!, Yd, 15.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_2.Super3Num2, posx + 121, Yd, PrintFontSize, PrintFontBold)

                X = posx + 40
                Y = posy + 107.0!
                DrawStr(e, Layer2_2.Super3OfficeName, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 111.4!
                DrawStr(e, Layer2_2.Super3Mail, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 115.8!
                DrawStr(e, Layer2_2.Super3Address1 & Layer2_2.Super3Address2, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 120.2!
                DrawStr(e, Layer2_2.Super3Tel, X, Y, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_2.Super3Books, posx + 55, posy + 124.6!, PrintFontSize, PrintFontBold)

                Yd = posy + 134.1!
                ' Super4 repeats the 40.3 shift from Super3 (93.8 + 40.3 = 134.1) and ends with
                ' its Books row at 164.9.
                DrawPositionStr(e, Layer2_2.Super4Quolification, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2_2.Super4Regist1, posx + 83.5!, Yd, 21.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_2.Super4Num1, posx + 120.5!, Yd, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_2.Super4Name, posx + 40.0!, posy + 138.5!, PrintFontSize, PrintFontBold)
                Yd = posy + 142.9!
                DrawPositionStr(e, Layer2_2.Super4Office, posx + 44.0!, Yd, 11.0!, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer2_2.Super4Regist2, posx + 83.5!, Yd, 15.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_2.Super4Num2, posx + 121, Yd, PrintFontSize, PrintFontBold)

                X = posx + 40
                Y = posy + 147.3!
                DrawStr(e, Layer2_2.Super4OfficeName, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 151.7!
                DrawStr(e, Layer2_2.Super4Mail, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 156.1!
                DrawStr(e, Layer2_2.Super4Address1 & Layer2_2.Super4Address2, X, Y, PrintFontSize, PrintFontBold)
                Y = posy + 160.5!
                DrawStr(e, Layer2_2.Super4Tel, X, Y, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer2_2.Super4Books, posx + 55, posy + 164.9!, PrintFontSize, PrintFontBold)

                ' Only an exact match takes this branch. "未定" with added spaces or other text
                ' prints as a contractor name. The word goes one row higher (174.4) than the name
                ' row (178.8), and every other contractor field is left blank.
                If Layer2_2.ConstName = "未定" Then
                    ' If ConstName is Nothing, VB compares it as an empty string, so the test is
                    ' False. The Else branch then runs and draws the contractor rows with whatever
                    ' values they hold, not the word.
                    DrawStr(e, "未定", posx + 40.0!, posy + 174.4!, PrintFontSize, PrintFontBold)
                Else
                    ' The contractor block starts 13.9 below Super4's Books row (164.9 + 13.9 =
                    ' 178.8). Registration and number share the next baseline, 183.2, and the
                    ' contact rows step 4.4 down to 200.8.
                    DrawStr(e, Layer2_2.ConstName, posx + 40.0!, posy + 178.8!, PrintFontSize, PrintFontBold)
                    Yd = posy + 183.2!
                    ' The contractor's registration and number use their own columns, posx+60 and
                    ' posx+90, not the ones shared by the other blocks.
                    DrawPositionStr(e, Layer2_2.ConstRegist, posx + 60.0!, Yd, 21.5!, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer2_2.ConstNum, posx + 90.0!, Yd, PrintFontSize, PrintFontBold)
                    ' The note drawn after the If uses its own posx + 20, so it does not depend on
                    ' X being set in this branch.
                    X = posx + 40
                    Y = posy + 187.6!
                    DrawStr(e, Layer2_2.ConstOfficeName, X, Y, PrintFontSize, PrintFontBold)
                    Y = posy + 192.0!
                    DrawStr(e, Layer2_2.ConstMail, X, Y, PrintFontSize, PrintFontBold)
                    Y = posy + 196.4!
                    DrawStr(e, Layer2_2.ConstAddress1 & Layer2_2.ConstAddress2, X, Y, PrintFontSize, PrintFontBold)
                    Y = posy + 200.8!
                    ' Telephone at 200.8 is the last contractor row. The note is 13.9 further
                    ' down, at 214.7.
                    DrawStr(e, Layer2_2.ConstTel, X, Y, PrintFontSize, PrintFontBold)
                End If
                ' The note prints on every third sheet in either contractor branch, on one line
                ' without a split.
                DrawStr(e, Layer2_2.Note, posx + 20.0!, posy + 214.7!, PrintFontSize, PrintFontBold)


        End Select
    End Sub
End Class
