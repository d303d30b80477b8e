Option Strict Off
Option Explicit On
Imports System.Drawing.Printing

Partial Public Class PrintForm04
  Inherits System.Windows.Forms.Form



    '罫線と項目名の出力
    Private Sub PrintLayer12_1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Each section is a box closed by these rules. Its heading sits 4.0 below its rule (5.5 to
        ' 9.5, 41.4 to 45.4, 128.5 to 132.5), and the rows inside a box step by 4.4.
        Call DrawKeisen(e, posx, posy + 5.5, 3, xmax)
        ' The 4.工事施工者 box runs from 5.5 to 41.4, which leaves room for its heading at 9.5 and six
        ' rows 4.4 apart, the last at 35.9.
        Call DrawKeisen(e, posx, posy + 41.4, 3, xmax)
        ' The rule at 59.7 closes 5.敷地の位置 and opens 6.工作物の概要, whose heading sits 4.0 lower: 59.7
        ' plus 4.0 gives 63.7.
        Call DrawKeisen(e, posx, posy + 59.7, 3, xmax)
        ' The rules at 91.2, 100.7 and 110.2 are 9.5 apart and frame the one-row sections 7 and 8.
        ' Their headings and date labels sit 4.0 below each rule, at 95.2 and 104.7.
        Call DrawKeisen(e, posx, posy + 91.2, 3, xmax)
        Call DrawKeisen(e, posx, posy + 100.7, 3, xmax)
        ' Section 9 gets a taller box, 110.2 to 128.5, for its heading at 114.2 and the two
        ' specified-process rows at 118.6 and 123.0.
        Call DrawKeisen(e, posx, posy + 110.2, 3, xmax)
        Call DrawKeisen(e, posx, posy + 128.5, 3, xmax)
        ' This last rule closes 10.備考. PrintDataLayer12 draws the note text at 136.9, between the
        ' heading at 132.5 and this rule.
        Call DrawKeisen(e, posx, posy + 142.4, 3, xmax)
        ' These four x positions must match the DrawCheckMark calls for page 2 in
        ' PrintDataLayer12, or the marks land outside the boxes.
        Call DrawCheckBox(e, posx + 38.5, posy + 81.3)
        ' The first three boxes are 13.0 apart and the fourth is 13.5 further on. Each text label
        ' below is drawn 3.5 right of its box: 38.5 to 42.0, 51.5 to 55.0, 64.5 to 68.0 and 78.0
        ' to 81.5.
        Call DrawCheckBox(e, posx + 51.5, posy + 81.3)
        Call DrawCheckBox(e, posx + 64.5, posy + 81.3)
        Call DrawCheckBox(e, posx + 78.0, posy + 81.3)

        ' 4.工事施工者
        Call DrawStr(e, "【4.工事施工者】", posx, posy + 9.5, 9, 1)
        ' PrintDataLayer12 prints the contractor name at 40.0 on this 13.9 row. When the name is
        ' 未定, it prints on the heading row 9.5 instead.
        Call DrawStr(e, "【ｲ.氏名】", posx + 7.0, posy + 13.9, 9, 1)
        Call DrawStr(e, "【ﾛ.営業所名】", posx + 7.0, posy + 18.3, 9, 1)
        ' These brackets and the 第 and 号 marks frame the registration and number that
        ' PrintDataLayer12 draws only when the contractor name is not 未定.
        Call DrawStr(e, "建築業の許可", posx + 34.5, posy + 18.3, 9, 1)
        Call DrawStr(e, "(", posx + 58.5, posy + 18.3, 9, 1)
        Call DrawStr(e, ")", posx + 81.5, posy + 18.3, 9, 1)
        Call DrawStr(e, "第", posx + 86.5, posy + 18.3, 9, 1)
        Call DrawStr(e, "号", posx + 119.0, posy + 18.3, 9, 1)
        ' No label is drawn on row 22.7, yet PrintDataLayer12 prints the office name there. The
        ' labels resume at 27.1, 31.5 and 35.9, the rows where it prints ConstMail, the joined
        ' address and ConstTel.
        Call DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0, posy + 27.1, 9, 1)
        Call DrawStr(e, "【ﾆ.所在地】", posx + 7.0, posy + 31.5, 9, 1)
        Call DrawStr(e, "【ﾎ.電話番号】", posx + 7.0, posy + 35.9, 9, 1)

        ' 5.敷地の位置
        Call DrawStr(e, "【5.敷地の位置】", posx, posy + 45.4, 9, 1)
        ' The two rows at 49.8 and 54.2 receive the two joined site addresses that
        ' PrintDataLayer12 draws at x 40.0.
        Call DrawStr(e, "【ｲ.地名地番】", posx + 7.0, posy + 49.8, 9, 1)
        Call DrawStr(e, "【ﾛ.住居表示】", posx + 7.0, posy + 54.2, 9, 1)

        ' 6.工作物の概要
        Call DrawStr(e, "【6.工作物の概要】", posx, posy + 63.7, 9, 1)
        ' The value between (番号 and ) is drawn from 41.0 with a fifth argument of 26.0, which ends
        ' at 67.0, 1.0 before the closing parenthesis at 68.0. The 区分 row below uses the same
        ' frame.
        Call DrawStr(e, "(番号", posx + 38.5, posy + 63.7, 9, 1)
        Call DrawStr(e, ")", posx + 68.0, posy + 63.7, 9, 1)
        Call DrawStr(e, "【ｲ.種類】", posx + 7.0, posy + 68.1, 9, 1)
        Call DrawStr(e, "(区分", posx + 38.5, posy + 68.1, 9, 1)
        Call DrawStr(e, ")", posx + 68.0, posy + 68.1, 9, 1)
        ' The height value is right-aligned to 55.0 on this 72.5 row, so longer numbers grow to
        ' the left.
        Call DrawStr(e, "【ﾛ.高さ】", posx + 7.0, posy + 72.5, 9, 1)
        Call DrawStr(e, "【ﾊ.構造】", posx + 7.0, posy + 76.9, 9, 1)
        Call DrawStr(e, "【ﾆ.工事種別】", posx + 7.0, posy + 81.3, 9, 1)
        Call DrawStr(e, "新築", posx + 42.0, posy + 81.3, 9, 1)
        Call DrawStr(e, "増築", posx + 55.0, posy + 81.3, 9, 1)
        Call DrawStr(e, "改築", posx + 68.0, posy + 81.3, 9, 1)
        Call DrawStr(e, "その他", posx + 81.5, posy + 81.3, 9, 1)
        Call DrawStr(e, "(", posx + 95.0, posy + 81.3, 9, 1)
        Call DrawStr(e, ")", posx + 125.0, posy + 81.3, 9, 1)
        ' The free text for this row is drawn from 55.0 on the same 85.7 row.
        Call DrawStr(e, "【ﾎ.その他必要な事項】", posx + 7.0, posy + 85.7, 9, 1)

        ' 7.工事着手予定年月日
        Call DrawStr(e, "【7.工事着手予定年月日】", posx, posy + 95.2, 9, 1)
        ' Each label starts 0.5 to 1.0 right of where PrintDataLayer12 right-aligns the year,
        ' month and day (year ends at 61.0, 年 at 61.5), so move both sides together.
        Call DrawStr(e, "平成", posx + 48.5, posy + 95.2, 9, 1)
        Call DrawStr(e, "年", posx + 61.5, posy + 95.2, 9, 1)
        Call DrawStr(e, "月", posx + 71.5, posy + 95.2, 9, 1)
        Call DrawStr(e, "日", posx + 81.5, posy + 95.2, 9, 1)

        ' 8.工事完了予定年月日
        Call DrawStr(e, "【8.工事完了予定年月日】", posx, posy + 104.7, 9, 1)
        ' Section 8 repeats section 7's x positions 9.5 lower, the same spacing as the rules at
        ' 91.2, 100.7 and 110.2.
        Call DrawStr(e, "平成", posx + 48.5, posy + 104.7, 9, 1)
        Call DrawStr(e, "年", posx + 61.5, posy + 104.7, 9, 1)
        Call DrawStr(e, "月", posx + 71.5, posy + 104.7, 9, 1)
        Call DrawStr(e, "日", posx + 81.5, posy + 104.7, 9, 1)

        ' 9.特定工程工事終了予定年月日
        Call DrawStr(e, "【9.特定工程工事終了予定年月日】", posx, posy + 114.2, 9, 1)
        ' (特定工程) sits on the heading row itself at 100.0. The process names go inside the
        ' parentheses on the two rows below.
        Call DrawStr(e, "(特定工程)", posx + 100.0, posy + 114.2, 9, 1)
        ' The two specified-process rows are laid out the same way. The count is right-aligned to
        ' 18.0, where 回) starts.
        Call DrawStr(e, "(第", posx + 9.5, posy + 118.6, 9, 1)
        Call DrawStr(e, "回)", posx + 18.0, posy + 118.6, 9, 1)
        ' Each date label here starts 1.0 right of where PrintDataLayer12 right-aligns its value:
        ' year at 39.5 before 年 at 40.5, month at 51.0 before 月 at 52.0, and day at 62.5 before 日
        ' at 63.5.
        Call DrawStr(e, "平成", posx + 25.5, posy + 118.6, 9, 1)
        Call DrawStr(e, "年", posx + 40.5, posy + 118.6, 9, 1)
        Call DrawStr(e, "月", posx + 52.0, posy + 118.6, 9, 1)
        Call DrawStr(e, "日", posx + 63.5, posy + 118.6, 9, 1)
        ' PrintDataLayer12 draws the process name from 77.0, inside these parentheses at 72.5 and
        ' 140.5.
        Call DrawStr(e, "(", posx + 72.5, posy + 118.6, 9, 1)
        Call DrawStr(e, ")", posx + 140.5, posy + 118.6, 9, 1)
        ' The second row is 4.4 below the first (118.6 plus 4.4 gives 123.0) and keeps every x
        ' position.
        Call DrawStr(e, "(第", posx + 9.5, posy + 123.0, 9, 1)
        Call DrawStr(e, "回)", posx + 18.0, posy + 123.0, 9, 1)
        Call DrawStr(e, "平成", posx + 25.5, posy + 123.0, 9, 1)
        Call DrawStr(e, "年", posx + 40.5, posy + 123.0, 9, 1)
        Call DrawStr(e, "月", posx + 52.0, posy + 123.0, 9, 1)
        Call DrawStr(e, "日", posx + 63.5, posy + 123.0, 9, 1)
        Call DrawStr(e, "(", posx + 72.5, posy + 123.0, 9, 1)
        Call DrawStr(e, ")", posx + 140.5, posy + 123.0, 9, 1)

        ' 10.備考
        Call DrawStr(e, "【10.備考】", posx, posy + 132.5, 9, 1)
    End Sub

    '罫線内の文字列出力（2ページ目：表面）  
    Private Sub PrintDataLayer11(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' All values drawn here come from Layer11. PushTable11 fills Layer11 from DataView11 or
        ' calls Layer11Clear, and this method draws whatever Layer11 holds at print time.
        Dim tmpstr As String
        Dim tmppos As Single

        ' 3.建築主
        Call DrawStr(e, Layer11.Director, posx + 62.0, posy + 75.0, PrintFontSize, PrintFontBold)
        ' Year, month and day are right-aligned 11.0 apart. An empty part leaves its slot blank
        ' instead of drawing an empty string.
        tmppos = posy + 85.0
        ' The right edges 113.5, 124.5 and 135.5 make a one-digit and a two-digit value end at the
        ' same point, so "3" and "12" line up on the right.
        If Layer11.PassesYear <> "" Then
            tmpstr = Layer11.PassesYear
            Call DrawRightStr(e, tmpstr, posx + 113.5, tmppos, PrintFontSize, PrintFontBold)
        End If
        If Layer11.PassesMonth <> "" Then
            tmpstr = Layer11.PassesMonth
            Call DrawRightStr(e, tmpstr, posx + 124.5, tmppos, PrintFontSize, PrintFontBold)
        End If
        If Layer11.PassesDay <> "" Then
            tmpstr = Layer11.PassesDay
            Call DrawRightStr(e, tmpstr, posx + 135.5, tmppos, PrintFontSize, PrintFontBold)
        End If

        ' 4.申請者
        Call DrawStr(e, Layer11.Applicant, posx + 33.0, posy + 100.0, PrintFontSize, PrintFontBold)
        ' Applicant2 goes 5.0 below Applicant at the same x, which gives a second line. Both lines
        ' are drawn even when empty, unlike the date parts above.
        Call DrawStr(e, Layer11.Applicant2, posx + 33.0, posy + 105.0, PrintFontSize, PrintFontBold)

    End Sub

    '罫線内の文字列出力（2ページ目：裏面）  
    Private Sub PrintDataLayer12(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal p As Integer)
        ' constkind holds StructureConst1 as a bit field, one bit for each of the four 工事種別 boxes.
        Dim constkind As Integer
        Dim tmpstr As String
        ' An upper bound of 3 gives four elements, indexes 0 to 3, one per check box.
        Dim chkflg(3) As Integer
        Dim i As Integer
        Dim flg As Integer

        ' p picks the part of the page. 1 prints the owner, agent and four designers. 2 prints the
        ' items framed by PrintLayer12_1. Any other value prints nothing.
        Select Case p
            ' In this part, rows within a block step by 4.4. The blocks start at 13.9 for the
            ' owner, 45.4 for the agent, and 90.1, 134.8, 175.1 and 215.4 for designers 1 to 4.
            Case 1

                ' 建築主
                Call DrawStr(e, Layer12.OwnerKana, posx + 40.0, posy + 13.9, PrintFontSize, PrintFontBold)
                ' The owner's rows continue 4.4 apart after the kana at 13.9: 18.3, 22.7, 27.1 and
                ' 31.5.
                Call DrawStr(e, Layer12.OwnerName, posx + 40.0, posy + 18.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.OwnerMail, posx + 40.0, posy + 22.7, PrintFontSize, PrintFontBold)
                ' The two address parts are joined with no separator, so any spacing must already
                ' be in the stored values.
                Call DrawStr(e, Layer12.OwnerAddress1 & Layer12.OwnerAddress2, posx + 40.0, posy + 27.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.OwnerTel, posx + 40.0, posy + 31.5, PrintFontSize, PrintFontBold)

                ' 代理者
                Call DrawPositionStr(e, Layer12.RepreQuolification, posx + 44.0, posy + 45.4, 11.0, PrintFontSize, PrintFontBold)
                ' The fifth argument of DrawPositionStr changes by slot. It is 11.0 for the
                ' qualification and office slots at 44.0, 21.5 for the first registration at 83.5
                ' and 15.0 for the second. Every designer block repeats the same values.
                Call DrawPositionStr(e, Layer12.RepreRegist1, posx + 83.5, posy + 45.4, 21.5, PrintFontSize, PrintFontBold)
                ' The first number starts at 120.5 and the second, two rows down, at 121.0, which
                ' is 0.5 further right. Each designer block copies this offset.
                Call DrawStr(e, Layer12.RepreNum1, posx + 120.5, posy + 45.4, PrintFontSize, PrintFontBold)

                ' Name, office, office name, mail, joined address and telephone follow in rows 4.4
                ' apart, from 49.8 down to 71.8.
                Call DrawStr(e, Layer12.RepreName, posx + 40.0, posy + 49.8, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer12.RepreOffice, posx + 44.0, posy + 54.2, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer12.RepreRegist2, posx + 83.5, posy + 54.2, 15.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.RepreNum2, posx + 121.0, posy + 54.2, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.RepreOfficeName, posx + 40.0, posy + 58.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.RepreMail, posx + 40.0, posy + 63.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.RepreAddress1 & Layer12.RepreAddress2, posx + 40.0, posy + 67.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.RepreTel, posx + 40.0, posy + 71.8, PrintFontSize, PrintFontBold)

                ' 設計者1
                Call DrawPositionStr(e, Layer12.Designer1Quolification, posx + 44.0, posy + 90.1, 11.0, PrintFontSize, PrintFontBold)
                ' Each designer block has nine rows 4.4 apart. The last one, Books, sits 30.8
                ' below the first (90.1 plus 30.8 gives 120.9) and starts further right, at 50.0.
                Call DrawPositionStr(e, Layer12.Designer1Regist1, posx + 83.5, posy + 90.1, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer1Num1, posx + 120.5, posy + 90.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer1Name, posx + 40.0, posy + 94.5, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer12.Designer1Office, posx + 44.0, posy + 98.9, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer12.Designer1Regist2, posx + 83.5, posy + 98.9, 15.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer1Num2, posx + 121.0, posy + 98.9, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer1OfficeName, posx + 40.0, posy + 103.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer1Mail, posx + 40.0, posy + 107.7, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer1Address1 & Layer12.Designer1Address2, posx + 40.0, posy + 112.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer1Tel, posx + 40.0, posy + 116.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer1Books, posx + 50.0, posy + 120.9, PrintFontSize, PrintFontBold)

                ' 設計者2
                Call DrawPositionStr(e, Layer12.Designer2Quolification, posx + 44.0, posy + 134.8, 11.0, PrintFontSize, PrintFontBold)
                ' Designer 2 starts 44.7 below designer 1 (90.1 to 134.8), while designers 3 and 4
                ' follow at steps of 40.3. Moving one block means checking the gap to the next
                ' block.
                Call DrawPositionStr(e, Layer12.Designer2Regist1, posx + 83.5, posy + 134.8, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer2Num1, posx + 120.5, posy + 134.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer2Name, posx + 40.0, posy + 139.2, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer12.Designer2Office, posx + 44.0, posy + 143.6, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer12.Designer2Regist2, posx + 83.5, posy + 143.6, 15.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer2Num2, posx + 121.0, posy + 143.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer2OfficeName, posx + 40.0, posy + 148.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer2Mail, posx + 40.0, posy + 152.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer2Address1 & Layer12.Designer2Address2, posx + 40.0, posy + 156.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer2Tel, posx + 40.0, posy + 161.2, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer2Books, posx + 50.0, posy + 165.6, PrintFontSize, PrintFontBold)

                ' 設計者3
                Call DrawPositionStr(e, Layer12.Designer3Quolification, posx + 44.0, posy + 175.1, 11.0, PrintFontSize, PrintFontBold)
                ' Designer 3 starts at 175.1, which is 9.5 below designer 2's last row at 165.6.
                Call DrawPositionStr(e, Layer12.Designer3Regist1, posx + 83.5, posy + 175.1, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer3Num1, posx + 120.5, posy + 175.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer3Name, posx + 40.0, posy + 179.5, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer12.Designer3Office, posx + 44.0, posy + 183.9, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer12.Designer3Regist2, posx + 83.5, posy + 183.9, 15.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer3Num2, posx + 121.0, posy + 183.9, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer3OfficeName, posx + 40.0, posy + 188.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer3Mail, posx + 40.0, posy + 192.7, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer3Address1 & Layer12.Designer3Address2, posx + 40.0, posy + 197.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer3Tel, posx + 40.0, posy + 201.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer3Books, posx + 50.0, posy + 205.9, PrintFontSize, PrintFontBold)

                ' 設計者4
                Call DrawPositionStr(e, Layer12.Designer4Quolification, posx + 44.0, posy + 215.4, 11.0, PrintFontSize, PrintFontBold)
                ' Designer 4 starts at 215.4, again 9.5 below the previous last row at 205.9. Its
                ' final row at 246.2 is the lowest y drawn by this method.
                Call DrawPositionStr(e, Layer12.Designer4Regist1, posx + 83.5, posy + 215.4, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer4Num1, posx + 120.5, posy + 215.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer4Name, posx + 40.0, posy + 219.8, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer12.Designer4Office, posx + 44.0, posy + 224.2, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer12.Designer4Regist2, posx + 83.5, posy + 224.2, 15.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer4Num2, posx + 121.0, posy + 224.2, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer4OfficeName, posx + 40.0, posy + 228.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer4Mail, posx + 40.0, posy + 233.0, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer4Address1 & Layer12.Designer4Address2, posx + 40.0, posy + 237.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer4Tel, posx + 40.0, posy + 241.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12.Designer4Books, posx + 50.0, posy + 246.2, PrintFontSize, PrintFontBold)

            ' Apart from 22.7 and the note at 136.9, each y here is a row that PrintLayer12_1
            ' labels, so a value moved here must move with its label there.
            Case 2

                ' 4.工事施工者
                If Layer12_1.ConstName = "未定" Then
                    ' This is an exact string match. When it matches, only 未定 is drawn, on the
                    ' heading row 9.5 instead of the name row 13.9, and every other contractor
                    ' field is left blank.
                    Call DrawStr(e, "未定", posx + 40.0, posy + 9.5, PrintFontSize, PrintFontBold)
                Else
                Call DrawStr(e, Layer12_1.ConstName, posx + 40.0, posy + 13.9, PrintFontSize, PrintFontBold)
                ' Drawn from 60.0 with a fifth argument of 21.5, the registration ends at 81.5,
                ' where PrintLayer12_1 draws the closing parenthesis. The number at 90.5 falls
                ' between 第 at 86.5 and 号 at 119.0.
                Call DrawPositionStr(e, Layer12_1.ConstRegist, posx + 60.0, posy + 18.3, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12_1.ConstNum, posx + 90.5, posy + 18.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12_1.ConstOfficeName, posx + 40.0, posy + 22.7, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12_1.ConstMail, posx + 40.0, posy + 27.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12_1.ConstAddress1 & Layer12_1.ConstAddress2, posx + 40.0, posy + 31.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer12_1.ConstTel, posx + 40.0, posy + 35.9, PrintFontSize, PrintFontBold)
                End If

                ' 5.敷地の位置
                Call DrawStr(e, Layer12_1.SiteAddress11 & Layer12_1.SiteAddress12, posx + 40.0, posy + 49.8, PrintFontSize, PrintFontBold)
                ' Both site rows join two fields with no separator, like the address rows above.
                Call DrawStr(e, Layer12_1.SiteAddress21 & Layer12_1.SiteAddress22, posx + 40.0, posy + 54.2, PrintFontSize, PrintFontBold)

                ' 6.工作物の概要
                If Layer12_1.StructureNumber <> "" Then
                    ' The number is drawn only when it is not an empty string. StructureKind below
                    ' is drawn even when empty.
                    Call DrawPositionStr(e, Layer12_1.StructureNumber, posx + 41.0, posy + 63.7, 26.0, PrintFontSize, PrintFontBold)
                End If

                tmpstr = Layer12_1.StructureKind
                Call DrawPositionStr(e, tmpstr, posx + 41.0, posy + 68.1, 26.0, PrintFontSize, PrintFontBold)
                ' The kind name goes at 74.0, right of the closing parenthesis at 68.0.
                Call DrawStr(e, Layer12_1.StructureKindName, posx + 74.0, posy + 68.1, PrintFontSize, PrintFontBold)


                ' A zero height counts as not entered. n3 gives three decimals with the current
                ' culture's group separator, e.g. 1234.5 prints as "1,234.500 ｍ", right-aligned to
                ' 55.0.
                If Layer12_1.StructureHeight <> 0 Then
                    tmpstr = String.Format("{0:n3}", Layer12_1.StructureHeight) & " ｍ"
                    Call DrawRightStr(e, tmpstr, posx + 55.0, posy + 72.5, PrintFontSize, PrintFontBold)
                End If

                ' The structure text starts at 38.5, left of the 41.0 used by the number and kind
                ' values above.
                Call DrawStr(e, Layer12_1.StructureStructure, posx + 38.5, posy + 76.9, PrintFontSize, PrintFontBold)

                ' 工事種別  
                constkind = CInt(Layer12_1.StructureConst1)
                ' Only bits 0 to 3 are read, and higher bits are ignored. chkflg(i) is bit i, so
                ' 10 (binary 1010) gives chkflg(3) = 1 and chkflg(1) = 1.
                For i = 0 To 3
                    ' CInt rounds a fractional StructureConst1 to the nearest integer and throws
                    ' if it cannot be converted to a number. The shift is arithmetic, so -1 sets
                    ' all four flags. For 10, the step i = 1 gives 10 >> 1 = 5 and 5 And 1 = 1.
                    flg = constkind >> i
                    chkflg(i) = flg And 1
                Next i

                ' Bit 3 is the leftmost box (新築) and bit 0 the rightmost (その他), so a value of 10
                ' checks 新築 and 改築.
                If chkflg(3) = 1 Then
                    Call DrawCheckMark(e, posx + 38.5, posy + 81.3)
                End If
                If chkflg(2) = 1 Then
                    Call DrawCheckMark(e, posx + 51.5, posy + 81.3)
                End If
                If chkflg(1) = 1 Then
                    Call DrawCheckMark(e, posx + 64.5, posy + 81.3)
                End If
                If chkflg(0) = 1 Then
                    Call DrawCheckMark(e, posx + 78.0, posy + 81.3)
                End If
                ' This falls between the parentheses drawn at 95.0 and 125.0 after その他.
                Call DrawStr(e, Layer12_1.StructureConst2, posx + 97.0, posy + 81.3, PrintFontSize, PrintFontBold)
                ' StructureOther is drawn from 55.0 on the 85.7 row of 【ﾎ.その他必要な事項】.
                Call DrawStr(e, Layer12_1.StructureOther, posx + 55.0, posy + 85.7, PrintFontSize, PrintFontBold)

                ' 7.工事着手予定年月日  
                If Layer12_1.StartDateYear <> "" Then
                    tmpstr = Layer12_1.StartDateYear
                    Call DrawRightStr(e, tmpstr, posx + 61.0, posy + 95.2, PrintFontSize, PrintFontBold)
                End If
                If Layer12_1.StartDateMonth <> "" Then
                    tmpstr = Layer12_1.StartDateMonth
                    Call DrawRightStr(e, tmpstr, posx + 70.5, posy + 95.2, PrintFontSize, PrintFontBold)
                End If
                If Layer12_1.StartDateDay <> "" Then
                    tmpstr = Layer12_1.StartDateDay
                    Call DrawRightStr(e, tmpstr, posx + 80.5, posy + 95.2, PrintFontSize, PrintFontBold)
                End If

                ' 8.工事完了予定年月日  
                If Layer12_1.CompletDateYear <> "" Then
                    ' The completion date reuses the start date's right edges 61.0, 70.5 and 80.5
                    ' on a row 9.5 lower, so both sections must change together.
                    tmpstr = Layer12_1.CompletDateYear
                    Call DrawRightStr(e, tmpstr, posx + 61.0, posy + 104.7, PrintFontSize, PrintFontBold)
                End If
                If Layer12_1.CompletDateMonth <> "" Then
                    tmpstr = Layer12_1.CompletDateMonth
                    Call DrawRightStr(e, tmpstr, posx + 70.5, posy + 104.7, PrintFontSize, PrintFontBold)
                End If
                If Layer12_1.CompletDateDay <> "" Then
                    tmpstr = Layer12_1.CompletDateDay
                    Call DrawRightStr(e, tmpstr, posx + 80.5, posy + 104.7, PrintFontSize, PrintFontBold)
                End If

                ' 9.特定工程工事終了予定年月日1
                If Layer12_1.SpecDate01Num <> "" Then
                    ' Each numeric part of this row is skipped when empty.
                    tmpstr = Layer12_1.SpecDate01Num
                    Call DrawRightStr(e, tmpstr, posx + 18.0, posy + 118.6, PrintFontSize, PrintFontBold)
                End If
                If Layer12_1.SpecDate01Year <> "" Then
                    tmpstr = Layer12_1.SpecDate01Year
                    Call DrawRightStr(e, tmpstr, posx + 39.5, posy + 118.6, PrintFontSize, PrintFontBold)
                End If
                If Layer12_1.SpecDate01Month <> "" Then
                    tmpstr = Layer12_1.SpecDate01Month
                    Call DrawRightStr(e, tmpstr, posx + 51.0, posy + 118.6, PrintFontSize, PrintFontBold)
                End If
                If Layer12_1.SpecDate01Day <> "" Then
                    tmpstr = Layer12_1.SpecDate01Day
                    Call DrawRightStr(e, tmpstr, posx + 62.5, posy + 118.6, PrintFontSize, PrintFontBold)
                End If
                ' The process name is drawn even when empty, from 77.0 inside the parentheses at
                ' 72.5 and 140.5.
                Call DrawStr(e, Layer12_1.SpecDate01Name, posx + 77.0, posy + 118.6, PrintFontSize, PrintFontBold)

                ' 9.特定工程工事終了予定年月日2
                If Layer12_1.SpecDate02Num <> "" Then
                    tmpstr = Layer12_1.SpecDate02Num
                    ' 123 is the same row as 123.0 in PrintLayer12_1, 4.4 below the first process
                    ' row.
                    Call DrawRightStr(e, tmpstr, posx + 18.0, posy + 123, PrintFontSize, PrintFontBold)
                End If
                If Layer12_1.SpecDate02Year <> "" Then
                    tmpstr = Layer12_1.SpecDate02Year
                    Call DrawRightStr(e, tmpstr, posx + 39.5, posy + 123, PrintFontSize, PrintFontBold)
                End If
                If Layer12_1.SpecDate02Month <> "" Then
                    tmpstr = Layer12_1.SpecDate02Month
                    Call DrawRightStr(e, tmpstr, posx + 51.0, posy + 123, PrintFontSize, PrintFontBold)
                End If
                If Layer12_1.SpecDate02Day <> "" Then
                    tmpstr = Layer12_1.SpecDate02Day
                    Call DrawRightStr(e, tmpstr, posx + 62.5, posy + 123, PrintFontSize, PrintFontBold)
                End If
                Call DrawStr(e, Layer12_1.SpecDate02Name, posx + 77.0, posy + 123, PrintFontSize, PrintFontBold)

                ' 10.備考
                Call DrawStr(e, Layer12_1.Note, posx + 20.0, posy + 136.9, PrintFontSize, PrintFontBold)

        End Select

    End Sub

    ''' <summary>
    ''' Copies one project's fields from DataView11 into Layer11 for PrintDataLayer11 to draw,
    ''' choosing the project by SelectIndex.
    ''' </summary>
    Private Sub PushTable11()
        ' i holds the number of rows that remain after filtering.
        Dim i As Integer

        Dim wherestr As String

        ' SelectIndex is placed into the filter expression as it is, so its text must be something
        ' HousingID can be compared with.
        wherestr = "HousingID = " & SelectIndex

        ' The filter stays on DataView11 after this returns, so later reads of the view see only
        ' this project's rows.
        DataView11.RowFilter = wherestr
        ' Count is read after RowFilter is set, so it counts only the rows whose HousingID
        ' matches.
        i = DataView11.Count
        ' Only the first matching row is used, and further rows with the same HousingID are
        ' ignored. With no match, Layer11Clear is called instead of reading a row.
        If i > 0 Then
            ' Each read goes through ReadDataView11, so a null column arrives as an empty string,
            ' and PrintDataLayer11 then skips those date parts.
            Layer11.Director = ReadDataView11(0, "Director")
            Layer11.PassesYear = ReadDataView11(0, "PassesYear")
            Layer11.PassesMonth = ReadDataView11(0, "PassesMonth")
            Layer11.PassesDay = ReadDataView11(0, "PassesDay")
            Layer11.Applicant = ReadDataView11(0, "Applicant")
            Layer11.Applicant2 = ReadDataView11(0, "Applicant2")
        Else
            Call Layer11Clear()
        End If
    End Sub


    'レコードセット読込(11)
    Private Function ReadDataView11(ByVal rn As Integer, ByVal itm As String) As String
        ' A database null becomes an empty string, which the print routines treat as not entered.
        ' rn must be below DataView11.Count.
        If IsDBNull(DataView11.Item(rn).Item(itm)) Then
            ' The empty string is the value that the <> "" checks in PrintDataLayer11 skip, so a
            ' null date part leaves its slot blank.
            ReadDataView11 = ""
        Else
            ' With Option Strict Off, a non-string column value is converted to String implicitly
            ' on this assignment.
            ReadDataView11 = DataView11.Item(rn).Item(itm)
        End If
    End Function

End Class
