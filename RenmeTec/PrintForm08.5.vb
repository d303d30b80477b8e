Option Strict Off
Option Explicit On

Imports System.Drawing.Printing

Partial Public Class PrintForm08
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------------------------------
    ' Name : PrintDataLayer41
    ' Function : 印刷データレイヤー41
    ' Create : 2017/06/22
    '---------------------------------------------------------------------------
    Private Sub PrintDataLayer41(ByVal e As PrintPageEventArgs)

        ' Fills the applicant and supervisor block. The Director line at posy + 80.5 sits above
        ' the date row at posy + 91.
        Call DrawStr(e, Layer41.Director, posx + 61.7, posy + 80.5, PrintFontSize, PrintFontBold)

        ' posYear is worked out once and passed to all three date calls, so moving the date row
        ' needs one edit and the year, month and day cannot drift apart vertically.
        Dim posYear As Single
        ' Year, month and day share one baseline. Each is right-aligned at its own x (113.5,
        ' 124.5, 135.5, which are 11 apart), so values of different length end at the same edge.
        posYear = posy + 91
        ' An empty part is skipped. In VB, Nothing compares equal to "", so an unset part is
        ' skipped as well.
        If Layer41.PassesYear <> "" Then
            ' 和暦が入力された場合は右詰で表示 2022/05/24 ↓
            Call DrawRightStr(e, Layer41.PassesYear, posx + 113.5, posYear, PrintFontSize, PrintFontBold)
        End If
        ' The three checks are independent: a month or day is still printed when the year is
        ' empty, and it keeps its own column rather than shifting left.
        If Layer41.PassesMonth <> "" Then
            ' The month column ends at x + 124.5, 11 right of the year column, so a one-digit and
            ' a two-digit month end at the same edge.
            Call DrawRightStr(e, Layer41.PassesMonth, posx + 124.5, posYear, PrintFontSize, PrintFontBold)
        End If
        ' The day follows the same rule as the month: it is drawn only when PassesDay is not
        ' empty, whatever the year and month hold.
        If Layer41.PassesDay <> "" Then
            ' The day ends at x + 135.5, the last of the three right-aligned columns on the date
            ' baseline.
            Call DrawRightStr(e, Layer41.PassesDay, posx + 135.5, posYear, PrintFontSize, PrintFontBold)
        End If

        ' Applicant and SuperName each take two lines, 5 apart. The second line is drawn with no
        ' emptiness check.
        Call DrawStr(e, Layer41.Applicant, posx + 35, posy + 106, PrintFontSize, PrintFontBold)
        ' Applicant2 is drawn at 111, 5 below Applicant at 106 and in the same x + 35 column, so
        ' the two read as one wrapped entry.
        Call DrawStr(e, Layer41.Applicant2, posx + 35, posy + 111, PrintFontSize, PrintFontBold)

        ' The supervisor name block starts 30 below the applicant block (136 against 106) but uses
        ' the same x + 35 column and 5 step.
        Call DrawStr(e, Layer41.SuperName, posx + 35, posy + 136, PrintFontSize, PrintFontBold)
        ' SuperName2 is drawn like Applicant2, with no emptiness check, at 141 = 136 + 5.
        Call DrawStr(e, Layer41.SuperName2, posx + 35, posy + 141, PrintFontSize, PrintFontBold)

        ' Item picks one of five check boxes set in two columns (x + 10 and x + 70) and three rows
        ' 5 apart. Any value outside 1 to 5 draws no mark.
        Select Case Layer41.Item
            ' Odd items go in the left column at x + 10 and even items in the right column at x +
            ' 70. Rows run 155.5, 160.5 and 165.5.
            Case 1 : Call DrawCheckMark(e, posx + 10, posy + 155.5)
            ' Item 2 shares the 155.5 row with item 1 and sits 60 to its right.
            Case 2 : Call DrawCheckMark(e, posx + 70, posy + 155.5)
            Case 3 : Call DrawCheckMark(e, posx + 10, posy + 160.5)
            Case 4 : Call DrawCheckMark(e, posx + 70, posy + 160.5)
            ' Item 5 is the only mark on the third row. No right-hand box exists there, so a value
            ' of 6 falls outside the cases and draws nothing.
            Case 5 : Call DrawCheckMark(e, posx + 10, posy + 165.5)
        End Select

    End Sub

    ''' <summary>
    ''' p selects the printed page. Page 1 has the owner, representative and designers 1 to 4. Page
    ''' 2 has supervisors 1 to 4 and equipment designer 1. Page 3 has equipment designers 2 to 4,
    ''' the contractor and the note. Any other p prints nothing.
    ''' </summary>
    Private Sub PrintDataLayer42(ByVal e As PrintPageEventArgs, ByVal p As Integer)
        ' work is set again before every row that reads it, in each page, so no value carries over
        ' from an earlier row or an earlier call.
        Dim work As Single
        ' Every assignment to posYoko stores posx + 40. The repeated resets below keep that value,
        ' and only the equipment Books lines add an offset to it.
        Dim posYoko As Single

        ' Each page reads its own record: page 1 uses Layer42, page 2 uses Layer42_1 and page 3
        ' uses Layer42_2. The pages share only posx, posy and the font settings.
        Select Case p
            Case 1
                ' x + 40 is the left edge of the main data column. It is used for owner, name and
                ' contact lines on all three pages.
                posYoko = posx + 40

                ' Rows inside a block step by 4.4, for example 18.4, 22.8, 27.2, 31.6, 36.
                Call DrawStr(e, Layer42.OwnerKana, posYoko, posy + 18.4, PrintFontSize, PrintFontBold)
                ' OwnerName is one 4.4 step below OwnerKana: 18.4 + 4.4 = 22.8.
                Call DrawStr(e, Layer42.OwnerName, posYoko, posy + 22.8, PrintFontSize, PrintFontBold)
                ' The mail row is at 27.2, two steps below the kana row.
                Call DrawStr(e, Layer42.OwnerMail, posYoko, posy + 27.2, PrintFontSize, PrintFontBold)
                ' The two address parts are joined with no separator and printed on one line.
                Call DrawStr(e, Layer42.OwnerAddress1 & Layer42.OwnerAddress2, posYoko, posy + 31.6, PrintFontSize, PrintFontBold)
                ' The telephone row at 36 ends the owner block. The representative's first row
                ' follows at 49.9, a gap of 13.9 rather than 4.4.
                Call DrawStr(e, Layer42.OwnerTel, posYoko, posy + 36, PrintFontSize, PrintFontBold)

                ' work holds a y shared by three fields on one row. The fourth DrawPositionStr
                ' argument is 11 for the qualification or office column, 21.5 for the first
                ' registration and 15 for the second. The matching number columns start at 120.5
                ' and 121.
                work = posy + 49.9
                ' 代表者
                Call DrawPositionStr(e, Layer42.RepreQuolification, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                ' The first registration column starts at x + 83.5, 39.5 right of the
                ' qualification column at x + 44, and gets the wider 21.5 argument.
                Call DrawPositionStr(e, Layer42.RepreRegist1, posx + 83.5, work, 21.5, PrintFontSize, PrintFontBold)
                ' The first registration number is drawn with plain DrawStr at x + 120.5, with no
                ' width argument.
                Call DrawStr(e, Layer42.RepreNum1, posx + 120.5, work, PrintFontSize, PrintFontBold)

                ' The representative name has no row partner. It is drawn at x + 40 with DrawStr
                ' at 54.3 = 49.9 + 4.4.
                Call DrawStr(e, Layer42.RepreName, posx + 40, posy + 54.3, PrintFontSize, PrintFontBold)

                ' The office row is at 58.7 = 54.3 + 4.4, so qualification, name and office keep
                ' the 4.4 step.
                work = posy + 58.7
                Call DrawPositionStr(e, Layer42.RepreOffice, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                ' The second registration uses 15 where the first row used 21.5, although both
                ' start at x + 83.5.
                Call DrawPositionStr(e, Layer42.RepreRegist2, posx + 83.5, work, 15, PrintFontSize, PrintFontBold)
                ' The second number starts at x + 121, half a unit right of the first number at x
                ' + 120.5.
                Call DrawStr(e, Layer42.RepreNum2, posx + 121, work, PrintFontSize, PrintFontBold)

                ' posYoko is reset to posx + 40 again. Nothing between changed it, so the value
                ' drawn below is the same as for the owner block.
                posYoko = posx + 40

                ' The four contact rows continue the 4.4 step from the office row: 63.1, 67.5,
                ' 71.9 and 76.3.
                Call DrawStr(e, Layer42.RepreOfficeName, posYoko, posy + 63.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.RepreMail, posYoko, posy + 67.5, PrintFontSize, PrintFontBold)
                ' Like the owner address, the representative's two address parts are joined
                ' directly, so any space between them must already be part of the data.
                Call DrawStr(e, Layer42.RepreAddress1 & Layer42.RepreAddress2, posYoko, posy + 71.9, PrintFontSize, PrintFontBold)
                ' The representative block ends with the telephone row. It has no Books row,
                ' unlike each designer and supervisor block.
                Call DrawStr(e, Layer42.RepreTel, posYoko, posy + 76.3, PrintFontSize, PrintFontBold)

                ' 設計者1
                work = posy + 94.6
                ' Designer blocks start at 94.6, 139.3, 179.6 and 219.9. The first gap is 44.7 and
                ' the later ones are 40.3, so each block uses absolute offsets rather than a fixed
                ' stride. A block has a qualification row, the name, an office row, then five rows
                ' 4.4 apart. For example, Books is at 94.6 + 7 × 4.4 = 125.4.
                Call DrawPositionStr(e, Layer42.Designer1Quolification, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                ' The designer's registration columns and width arguments are the same as the
                ' representative's: x + 83.5 with 21.5 here, and with 15 on the office row.
                Call DrawPositionStr(e, Layer42.Designer1Regist1, posx + 83.5, work, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer1Num1, posx + 120.5, work, PrintFontSize, PrintFontBold)

                ' The name is at 99 = 94.6 + 4.4, the same relative position as in the
                ' representative block.
                Call DrawStr(e, Layer42.Designer1Name, posx + 40, posy + 99, PrintFontSize, PrintFontBold)

                ' The office row is at 103.4 = 94.6 + 2 × 4.4.
                work = posy + 103.4
                Call DrawPositionStr(e, Layer42.Designer1Office, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42.Designer1Regist2, posx + 83.5, work, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer1Num2, posx + 121, work, PrintFontSize, PrintFontBold)

                posYoko = posx + 40

                ' The contact rows run 107.8, 112.2, 116.6 and 121, each 4.4 below the one before.
                Call DrawStr(e, Layer42.Designer1OfficeName, posYoko, posy + 107.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer1Mail, posYoko, posy + 112.2, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer1Address1 & Layer42.Designer1Address2, posYoko, posy + 116.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer1Tel, posYoko, posy + 121, PrintFontSize, PrintFontBold)
                ' Books is indented to x + 50, right of the x + 40 column used by the other
                ' contact lines.
                Call DrawStr(e, Layer42.Designer1Books, posx + 50, posy + 125.4, PrintFontSize, PrintFontBold)

                ' 設計者2
                work = posy + 139.3
                ' Designer 2 repeats designer 1 shifted down by 44.7: 94.6 + 44.7 = 139.3. Its
                ' name (143.7) and office (148.1) keep the same 4.4 steps.
                Call DrawPositionStr(e, Layer42.Designer2Quolification, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42.Designer2Regist1, posx + 83.5, work, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer2Num1, posx + 120.5, work, PrintFontSize, PrintFontBold)

                Call DrawStr(e, Layer42.Designer2Name, posx + 40, posy + 143.7, PrintFontSize, PrintFontBold)

                work = posy + 148.1
                Call DrawPositionStr(e, Layer42.Designer2Office, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42.Designer2Regist2, posx + 83.5, work, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer2Num2, posx + 121, work, PrintFontSize, PrintFontBold)

                posYoko = posx + 40

                ' The contact rows are at 152.5 to 165.7, each 44.7 below the matching designer 1
                ' row.
                Call DrawStr(e, Layer42.Designer2OfficeName, posYoko, posy + 152.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer2Mail, posYoko, posy + 156.9, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer2Address1 & Layer42.Designer2Address2, posYoko, posy + 161.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer2Tel, posYoko, posy + 165.7, PrintFontSize, PrintFontBold)
                ' Books is at 170.1 = 139.3 + 30.8, seven steps of 4.4 below the block's first
                ' row.
                Call DrawStr(e, Layer42.Designer2Books, posx + 50, posy + 170.1, PrintFontSize, PrintFontBold)

                ' 設計者3
                work = posy + 179.6
                ' Designer 3 starts at 179.6 = 139.3 + 40.3. From here the block stride is 40.3.
                Call DrawPositionStr(e, Layer42.Designer3Quolification, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42.Designer3Regist1, posx + 83.5, work, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer3Num1, posx + 120.5, work, PrintFontSize, PrintFontBold)

                Call DrawStr(e, Layer42.Designer3Name, posx + 40, posy + 184, PrintFontSize, PrintFontBold)

                work = posy + 188.4
                Call DrawPositionStr(e, Layer42.Designer3Office, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42.Designer3Regist2, posx + 83.5, work, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer3Num2, posx + 121, work, PrintFontSize, PrintFontBold)

                posYoko = posx + 40

                ' The contact rows are at 192.8 to 206, and Books follows at 210.4 = 179.6 + 30.8.
                Call DrawStr(e, Layer42.Designer3OfficeName, posYoko, posy + 192.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer3Mail, posYoko, posy + 197.2, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer3Address1 & Layer42.Designer3Address2, posYoko, posy + 201.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer3Tel, posYoko, posy + 206, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer3Books, posx + 50, posy + 210.4, PrintFontSize, PrintFontBold)

                ' 設計者4
                work = posy + 219.9
                ' Designer 4 starts at 219.9 = 179.6 + 40.3, with the same columns and width
                ' arguments as the earlier designers.
                Call DrawPositionStr(e, Layer42.Designer4Quolification, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42.Designer4Regist1, posx + 83.5, work, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer4Num1, posx + 120.5, work, PrintFontSize, PrintFontBold)

                Call DrawStr(e, Layer42.Designer4Name, posx + 40, posy + 224.3, PrintFontSize, PrintFontBold)

                work = posy + 228.7
                Call DrawPositionStr(e, Layer42.Designer4Office, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42.Designer4Regist2, posx + 83.5, work, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer4Num2, posx + 121, work, PrintFontSize, PrintFontBold)

                posYoko = posx + 40

                ' The contact rows are at 233.1 to 246.3, each 40.3 below designer 3's matching
                ' row.
                Call DrawStr(e, Layer42.Designer4OfficeName, posYoko, posy + 233.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer4Mail, posYoko, posy + 237.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer4Address1 & Layer42.Designer4Address2, posYoko, posy + 241.9, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42.Designer4Tel, posYoko, posy + 246.3, PrintFontSize, PrintFontBold)
                ' Designer 4 Books at 250.7 = 219.9 + 30.8 is the lowest line drawn on page 1.
                Call DrawStr(e, Layer42.Designer4Books, posx + 50, posy + 250.7, PrintFontSize, PrintFontBold)
            Case 2
                ' 監理者1
                work = posy + 12.8
                ' Supervisors repeat the designer row pattern, with blocks starting at 12.8, 57.5,
                ' 97.8 and 138.1 (gaps 44.7, 40.3, 40.3). Books sits at x + 55 here, not x + 50.
                Call DrawPositionStr(e, Layer42_1.Super1Quolification, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                ' The supervisor registration rows use the same columns and widths as the
                ' designers: 83.5 with 21.5, then 83.5 with 15 on the office row.
                Call DrawPositionStr(e, Layer42_1.Super1Regist1, posx + 83.5, work, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super1Num1, posx + 120.5, work, PrintFontSize, PrintFontBold)

                ' The name at 17.2 = 12.8 + 4.4 keeps the designer-block step.
                Call DrawStr(e, Layer42_1.Super1Name, posx + 40, posy + 17.2, PrintFontSize, PrintFontBold)

                work = posy + 21.6
                Call DrawPositionStr(e, Layer42_1.Super1Office, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42_1.Super1Regist2, posx + 83.5, work, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super1Num2, posx + 121, work, PrintFontSize, PrintFontBold)

                posYoko = posx + 40

                ' The contact rows are at 26, 30.4, 34.8 and 39.2, and Books follows at 43.6 =
                ' 12.8 + 30.8.
                Call DrawStr(e, Layer42_1.Super1OfficeName, posYoko, posy + 26, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super1Mail, posYoko, posy + 30.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super1Address1 & Layer42_1.Super1Address2, posYoko, posy + 34.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super1Tel, posYoko, posy + 39.2, PrintFontSize, PrintFontBold)
                ' Books is at x + 55 on this page, 5 further right than the designer Books lines
                ' on page 1.
                Call DrawStr(e, Layer42_1.Super1Books, posx + 55, posy + 43.6, PrintFontSize, PrintFontBold)

                ' 監理者2
                work = posy + 57.5
                ' Supervisor 2 starts at 57.5 = 12.8 + 44.7. Its name is at 61.9 and its office at
                ' 66.3.
                Call DrawPositionStr(e, Layer42_1.Super2Quolification, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42_1.Super2Regist1, posx + 83.5, work, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super2Num1, posx + 120.5, work, PrintFontSize, PrintFontBold)

                Call DrawStr(e, Layer42_1.Super2Name, posx + 40, posy + 61.9, PrintFontSize, PrintFontBold)

                work = posy + 66.3
                Call DrawPositionStr(e, Layer42_1.Super2Office, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42_1.Super2Regist2, posx + 83.5, work, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super2Num2, posx + 121, work, PrintFontSize, PrintFontBold)

                posYoko = posx + 40

                ' The contact rows are at 70.7 to 83.9, and Books is at 88.3 = 57.5 + 30.8.
                Call DrawStr(e, Layer42_1.Super2OfficeName, posYoko, posy + 70.7, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super2Mail, posYoko, posy + 75.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super2Address1 & Layer42_1.Super2Address2, posYoko, posy + 79.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super2Tel, posYoko, posy + 83.9, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super2Books, posx + 55, posy + 88.3, PrintFontSize, PrintFontBold)

                ' 監理者3
                work = posy + 97.8
                ' Supervisor 3 starts at 97.8 = 57.5 + 40.3, with the name at 102.2 and the office
                ' at 106.6.
                Call DrawPositionStr(e, Layer42_1.Super3Quolification, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42_1.Super3Regist1, posx + 83.5, work, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super3Num1, posx + 120.5, work, PrintFontSize, PrintFontBold)

                Call DrawStr(e, Layer42_1.Super3Name, posx + 40, posy + 102.2, PrintFontSize, PrintFontBold)

                work = posy + 106.6
                Call DrawPositionStr(e, Layer42_1.Super3Office, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42_1.Super3Regist2, posx + 83.5, work, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super3Num2, posx + 121, work, PrintFontSize, PrintFontBold)

                posYoko = posx + 40

                ' The contact rows are at 111 to 124.2, and Books is at 128.6 = 97.8 + 30.8.
                Call DrawStr(e, Layer42_1.Super3OfficeName, posYoko, posy + 111, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super3Mail, posYoko, posy + 115.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super3Address1 & Layer42_1.Super3Address2, posYoko, posy + 119.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super3Tel, posYoko, posy + 124.2, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super3Books, posx + 55, posy + 128.6, PrintFontSize, PrintFontBold)

                ' 監理者4
                work = posy + 138.1
                ' Supervisor 4 starts at 138.1 = 97.8 + 40.3, the same stride as before.
                Call DrawPositionStr(e, Layer42_1.Super4Quolification, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42_1.Super4Regist1, posx + 83.5, work, 21.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super4Num1, posx + 120.5, work, PrintFontSize, PrintFontBold)

                ' Here the name is 5.4 below the qualification row (143.5 − 138.1), not 4.4. Every
                ' row after it in this block sits 1 lower than the 4.4 pattern would place it.
                Call DrawStr(e, Layer42_1.Super4Name, posx + 40, posy + 143.5, PrintFontSize, PrintFontBold)

                work = posy + 147.9
                Call DrawPositionStr(e, Layer42_1.Super4Office, posx + 44, work, 11, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer42_1.Super4Regist2, posx + 83.5, work, 15, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super4Num2, posx + 121, work, PrintFontSize, PrintFontBold)

                posYoko = posx + 40

                ' The contact rows are at 152.3 to 165.5, and Books is at 169.9 = 138.1 + 31.8
                ' because of the larger name gap above.
                Call DrawStr(e, Layer42_1.Super4OfficeName, posYoko, posy + 152.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super4Mail, posYoko, posy + 156.7, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super4Address1 & Layer42_1.Super4Address2, posYoko, posy + 161.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super4Tel, posYoko, posy + 165.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Super4Books, posx + 55, posy + 169.9, PrintFontSize, PrintFontBold)

                ' The equipment designer block has no qualification or registration row, so every
                ' line uses the x + 40 column except Books.
                posYoko = posx + 40
                ' 設備1
                Call DrawStr(e, Layer42_1.Equip1Name, posYoko, posy + 188.2, PrintFontSize, PrintFontBold)
                ' Equipment 1 rows run 4.4 apart from 188.2: office name 192.6, mail 197, address
                ' 201.4, telephone 205.8.
                Call DrawStr(e, Layer42_1.Equip1OfficeName, posYoko, posy + 192.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Equip1Mail, posYoko, posy + 197, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Equip1Address1 & Layer42_1.Equip1Address2, posYoko, posy + 201.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_1.Equip1Tel, posYoko, posy + 205.8, PrintFontSize, PrintFontBold)
                ' Equip1Num is drawn in the main column with DrawStr, not in the x + 120.5 number
                ' column used for designers and supervisors.
                Call DrawStr(e, Layer42_1.Equip1Num, posYoko, posy + 210.2, PrintFontSize, PrintFontBold)
                ' Books is drawn at posYoko + 12, which is x + 52. It is the block's seventh row,
                ' at 214.6 = 188.2 + 6 × 4.4.
                Call DrawStr(e, Layer42_1.Equip1Books, posYoko + 12, posy + 214.6, PrintFontSize, PrintFontBold)

            Case 3
                ' posYoko is set once for all of page 3. The contractor branch resets it to the
                ' same value.
                posYoko = posx + 40
                ' 設備2
                Call DrawStr(e, Layer42_2.Equip2Name, posYoko, posy + 4.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip2OfficeName, posYoko, posy + 8.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip2Mail, posYoko, posy + 13.2, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip2Address1 & Layer42_2.Equip2Address2, posYoko, posy + 17.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip2Tel, posYoko, posy + 22, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip2Num, posYoko, posy + 26.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip2Books, posYoko + 12, posy + 30.8, PrintFontSize, PrintFontBold)

                ' 設備3
                Call DrawStr(e, Layer42_2.Equip3Name, posYoko, posy + 40.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip3OfficeName, posYoko, posy + 44.7, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip3Mail, posYoko, posy + 49.1, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip3Address1 & Layer42_2.Equip3Address2, posYoko, posy + 53.5, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip3Tel, posYoko, posy + 57.9, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip3Num, posYoko, posy + 62.3, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip3Books, posYoko + 12, posy + 66.7, PrintFontSize, PrintFontBold)

                ' 設備4
                Call DrawStr(e, Layer42_2.Equip4Name, posYoko, posy + 76.2, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip4OfficeName, posYoko, posy + 80.6, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip4Mail, posYoko, posy + 85, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip4Address1 & Layer42_2.Equip4Address2, posYoko, posy + 89.4, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip4Tel, posYoko, posy + 93.8, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip4Num, posYoko, posy + 98.2, PrintFontSize, PrintFontBold)
                Call DrawStr(e, Layer42_2.Equip4Books, posYoko + 12, posy + 102.6, PrintFontSize, PrintFontBold)

                ' 施工者
                If Layer42_2.ConstName = "未定" Then
                    ' When the name equals the literal exactly, only that word is drawn, at 112.1.
                    ' All other contractor fields are skipped even if they hold data. The match is
                    ' exact, so a name with extra spaces takes the Else branch.
                    Call DrawStr(e, "未定", posx + 40, posy + 112.1, PrintFontSize, PrintFontBold)
                Else
                    ' A named contractor starts at 116.5, one 4.4 step below the 112.1 row used by
                    ' the literal case.
                    Call DrawStr(e, Layer42_2.ConstName, posx + 40, posy + 116.5, PrintFontSize, PrintFontBold)
                    ' The registration row is at 120.9 = 116.5 + 4.4.
                    work = posy + 120.9
                    ' The contractor registration uses its own columns: x + 60 with 21.5, and the
                    ' number at x + 90. These differ from the x + 83.5 and x + 120.5 columns used
                    ' for designers and supervisors.
                    Call DrawPositionStr(e, Layer42_2.ConstRegist, posx + 60, work, 21.5, PrintFontSize, PrintFontBold)
                    ' The contractor number shares the registration row at x + 90.
                    Call DrawStr(e, Layer42_2.ConstNum, posx + 90, work, PrintFontSize, PrintFontBold)

                    ' This reset stores the same posx + 40 that was set at the start of page 3.
                    posYoko = posx + 40

                    ' The contact rows are at 125.3, 129.7, 134.1 and 138.5. The contractor has no
                    ' Books row.
                    Call DrawStr(e, Layer42_2.ConstOfficeName, posYoko, posy + 125.3, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, Layer42_2.ConstMail, posYoko, posy + 129.7, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, Layer42_2.ConstAddress1 & Layer42_2.ConstAddress2, posYoko, posy + 134.1, PrintFontSize, PrintFontBold)
                    Call DrawStr(e, Layer42_2.ConstTel, posYoko, posy + 138.5, PrintFontSize, PrintFontBold)
                End If

                ' The note prints in both branches, at x + 20, left of the x + 40 data column.
                Call DrawStr(e, Layer42_2.Note, posx + 20, posy + 152.4, PrintFontSize, PrintFontBold)

        End Select

    End Sub

End Class
