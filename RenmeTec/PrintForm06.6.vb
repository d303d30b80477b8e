Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing

Partial Public Class PrintForm06
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Draws one page of the form, chosen by p. Page 1 holds the owner, the representative and
    ''' designers 1 to 4. Page 2 holds designers 5 to 8 and equipment 1 to 4. Page 3 holds
    ''' supervisors 1 to 4, the contractor and the note. Any other value of p draws nothing.
    ''' </summary>
    Private Sub PrintDataLayer21(ByVal e As PrintPageEventArgs, ByVal p As Integer)
        ' Holds the two halves of a designer books entry when that entry is longer than 30
        ' characters. It is read only inside those split branches, and each branch sets it before
        ' drawing, so no value carries from one designer block to the next.
        Dim s As String
        ' xp holds a column position and xp1 a shared row or column. Each is assigned before use
        ' in every case, so a value left over from an earlier call never reaches the page.
        Dim xp, xp1 As Single

        ' Every position below is an offset from posx and posy, so changing those two values moves
        ' the whole page as one. Every text call in all three cases passes PrintFontSize and
        ' PrintFontBold, so the form shares one font setting; only DrawCheckMark takes neither.
        Select Case p
            ' Page 1 reads only from Layer21. Its blocks run top to bottom: owner, representative,
            ' then designers 1 to 4, each placed by fixed offsets rather than by the height of the
            ' block before it.
            Case 1
                ' The +40 column is used for every single-value line on this page; registration
                ' rows and books lines use their own x offsets instead.
                xp = posx + 40
                ' The owner rows step down by 4.4 each, at 32.9, 37.3, 41.7 and 46.1. The same 4.4
                ' pitch is used for almost every stack of lines in this method.
                DrawStr(e, Layer21.OwnerKana, xp, posy + 32.9!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.OwnerName, xp, posy + 37.3!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.OwnerMail, xp, posy + 41.7!, PrintFontSize, PrintFontBold)
                ' The two address parts are joined with no separator, so any space between them
                ' must already be in the data.
                DrawStr(e, Layer21.OwnerAddress1 & Layer21.OwnerAddress2, xp, posy + 46.1!, PrintFontSize, PrintFontBold)

                ' From here xp1 holds the y position shared by the three fields on this row, which
                ' keeps them level. The name then takes its own row at +40 between the two rows.
                xp1 = posy + 60
                ' The qualification, registration body and number share one row. The first two go
                ' through DrawPositionStr, which takes an extra value after the y position, while
                ' the number goes through DrawStr, which takes none.
                DrawPositionStr(e, Layer21.RepreQuolification, posx + 44, xp1, 11, PrintFontSize, PrintFontBold) '資格
                DrawPositionStr(e, Layer21.RepreRegist1, posx + 83.5!, xp1, 21.5, PrintFontSize, PrintFontBold) '登録機関１
                DrawStr(e, Layer21.RepreNum1, posx + 120.5!, xp1, PrintFontSize, PrintFontBold) '登録券番号1
                DrawStr(e, Layer21.RepreName, posx + 40, posy + 64.4!, PrintFontSize, PrintFontBold)

                ' 68.8 is two rows of 4.4 below 60, with the name row at 64.4 between them.
                xp1 = posy + 68.8!
                ' The second row of each block passes 15 after the y position and puts the number
                ' at +121, where the first row passes 21.5 and uses +120.5. The same pairs repeat
                ' in every designer and supervisor block, so a change to one block must be made to
                ' all of them.
                DrawPositionStr(e, Layer21.RepreOffice, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21.RepreRegist2, posx + 83.5!, xp1, 15, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.RepreNum2, posx + 121, xp1, PrintFontSize, PrintFontBold)

                ' xp is set back to posx + 40 before each contact stack. Nothing between the
                ' resets changes it, so each reset gives the same value.
                xp = posx + 40
                ' The contact rows carry on the 4.4 step from the second registration row at 68.8,
                ' landing at 73.2, 77.6, 82 and 86.4.
                DrawStr(e, Layer21.RepreOfficeName, xp, posy + 73.2!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.RepreMail, xp, posy + 77.6!, PrintFontSize, PrintFontBold)
                ' The joined address prints as one string at 82 with no length check or wrap,
                ' unlike the designer books entries further down.
                DrawStr(e, Layer21.RepreAddress1 & Layer21.RepreAddress2, xp, posy + 82!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.RepreTel, xp, posy + 86.4!, PrintFontSize, PrintFontBold)

                xp1 = posy + 104.7!
                ' Designer 1 starts at 104.7, and each later row adds 4.4. The name is at 109.1
                ' and the second registration row at 113.5, then office name, mail, address and
                ' phone at 117.9 to 131.1, and books at 135.5.
                DrawPositionStr(e, Layer21.Designer1Quolification, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21.Designer1Regist1, posx + 83.5!, xp1, 21.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer1Num1, posx + 120.5!, xp1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer1Name, posx + 40, posy + 109.1!, PrintFontSize, PrintFontBold)

                xp1 = posy + 113.5!
                DrawPositionStr(e, Layer21.Designer1Office, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21.Designer1Regist2, posx + 83.5!, xp1, 15, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer1Num2, posx + 121, xp1, PrintFontSize, PrintFontBold)

                xp = posx + 40
                DrawStr(e, Layer21.Designer1OfficeName, xp, posy + 117.9!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer1Mail, xp, posy + 122.3!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer1Address1 & Layer21.Designer1Address2, xp, posy + 126.7!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer1Tel, xp, posy + 131.1!, PrintFontSize, PrintFontBold)

                ' Len counts characters, not bytes or printed width. A 45-character entry prints
                ' its first 30 characters at 135.5 and characters 31 to 45 at 139.5, while an
                ' entry of exactly 30 characters stays on one line.
                If Len(Layer21.Designer1Books) > 30 Then
                    s = VB.Left(Layer21.Designer1Books, 30)
                    DrawStr(e, s, posx + 60, posy + 135.5!, PrintFontSize, PrintFontBold)
                    ' Mid with only a start position returns everything from character 31 to the
                    ' end. A 70-character entry therefore puts 40 characters on the second line,
                    ' and there is never a third line.
                    s = Mid(Layer21.Designer1Books, 31)
                    ' The second books line sits 4.0 below the first, closer than the 4.4 step
                    ' used by the rows above. Both books lines start at +60, to the right of the
                    ' +40 contact column.
                    DrawStr(e, s, posx + 60, posy + 139.5!, PrintFontSize, PrintFontBold)
                Else
                    ' Entries of 30 characters or fewer take this branch and use only the first
                    ' books row, leaving the second row blank.
                    DrawStr(e, Layer21.Designer1Books, posx + 60, posy + 135.5!, PrintFontSize, PrintFontBold)
                End If

                ' Each designer block repeats the same offsets relative to its first row. The
                ' blocks start at 104.7, 149.4, 189.7 and 230, so a field added inside one block
                ' must still end above the start of the next.
                xp1 = posy + 149.4!
                ' Designer 2 follows the same offsets from 149.4. The name is at 153.8, the second
                ' registration row at 158.2, the contact rows at 162.6 to 175.8, and books at
                ' 180.2 and 184.2.
                DrawPositionStr(e, Layer21.Designer2Quolification, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21.Designer2Regist1, posx + 83.5!, xp1, 21.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer2Num1, posx + 120.5!, xp1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer2Name, posx + 40, posy + 153.8!, PrintFontSize, PrintFontBold)

                xp1 = posy + 158.2!
                DrawPositionStr(e, Layer21.Designer2Office, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21.Designer2Regist2, posx + 83.5!, xp1, 15, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer2Num2, posx + 121, xp1, PrintFontSize, PrintFontBold)


                xp = posx + 40
                DrawStr(e, Layer21.Designer2OfficeName, xp, posy + 162.6!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer2Mail, xp, posy + 167!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer2Address1 & Layer21.Designer2Address2, xp, posy + 171.4!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer2Tel, xp, posy + 175.8!, PrintFontSize, PrintFontBold)

                ' The split point is 30 characters in the same way as for designer 1, so all four
                ' designer books fields wrap alike.
                If Len(Layer21.Designer2Books) > 30 Then
                    ' A 31-character entry takes this branch and puts a single character on the
                    ' second line at 184.2.
                    s = VB.Left(Layer21.Designer2Books, 30)
                    DrawStr(e, s, posx + 60, posy + 180.2!, PrintFontSize, PrintFontBold)
                    s = Mid(Layer21.Designer2Books, 31)
                    DrawStr(e, s, posx + 60, posy + 184.2!, PrintFontSize, PrintFontBold)
                Else
                    DrawStr(e, Layer21.Designer2Books, posx + 60, posy + 180.2!, PrintFontSize, PrintFontBold)
                End If

                ' Designer 3 starts at 189.7, which is 5.5 below the second books line of designer
                ' 2 at 184.2. Its books lines land at 220.5 and 224.5.
                xp1 = posy + 189.7!
                DrawPositionStr(e, Layer21.Designer3Quolification, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21.Designer3Regist1, posx + 83.5!, xp1, 21.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer3Num1, posx + 120.5!, xp1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer3Name, posx + 40, posy + 194.1!, PrintFontSize, PrintFontBold)

                xp1 = posy + 198.5!
                DrawPositionStr(e, Layer21.Designer3Office, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21.Designer3Regist2, posx + 83.5!, xp1, 15, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer3Num2, posx + 121, xp1, PrintFontSize, PrintFontBold)


                xp = posx + 40
                DrawStr(e, Layer21.Designer3OfficeName, xp, posy + 202.9!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer3Mail, xp, posy + 207.3!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer3Address1 & Layer21.Designer3Address2, xp, posy + 211.7!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer3Tel, xp, posy + 216.1!, PrintFontSize, PrintFontBold)

                If Len(Layer21.Designer3Books) > 30 Then
                    s = VB.Left(Layer21.Designer3Books, 30)
                    DrawStr(e, s, posx + 60, posy + 220.5!, PrintFontSize, PrintFontBold)
                    s = Mid(Layer21.Designer3Books, 31)
                    DrawStr(e, s, posx + 60, posy + 224.5!, PrintFontSize, PrintFontBold)
                Else
                    DrawStr(e, Layer21.Designer3Books, posx + 60, posy + 220.5!, PrintFontSize, PrintFontBold)
                End If

                ' Designer 4 is the last block on page 1. Its books lines at 260.8 and 264.8 are
                ' the lowest positions this case draws.
                xp1 = posy + 230
                DrawPositionStr(e, Layer21.Designer4Quolification, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21.Designer4Regist1, posx + 83.5!, xp1, 21.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer4Num1, posx + 120.5!, xp1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer4Name, posx + 40, posy + 234.4!, PrintFontSize, PrintFontBold)

                xp1 = posy + 238.8!
                DrawPositionStr(e, Layer21.Designer4Office, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21.Designer4Regist2, posx + 83.5!, xp1, 15, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer4Num2, posx + 121, xp1, PrintFontSize, PrintFontBold)


                xp = posx + 40
                DrawStr(e, Layer21.Designer4OfficeName, xp, posy + 243.2!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer4Mail, xp, posy + 247.6!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer4Address1 & Layer21.Designer4Address2, xp, posy + 252!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer4Tel, xp, posy + 256.4!, PrintFontSize, PrintFontBold)

                If Len(Layer21.Designer4Books) > 30 Then
                    s = VB.Left(Layer21.Designer4Books, 30)
                    DrawStr(e, s, posx + 60, posy + 260.8!, PrintFontSize, PrintFontBold)
                    s = Mid(Layer21.Designer4Books, 31)
                    DrawStr(e, s, posx + 60, posy + 264.8!, PrintFontSize, PrintFontBold)
                Else
                    DrawStr(e, Layer21.Designer4Books, posx + 60, posy + 260.8!, PrintFontSize, PrintFontBold)
                End If
            ' Page 2 reads from two sources. The check marks, names and qualifications of
            ' designers 5 to 8 come from Layer21, and the four equipment blocks come from
            ' Layer21_1.
            Case 2
                ' Only the value 1 draws a check mark. Any other value leaves the box empty, but
                ' the names and qualifications below still print.
                If Layer21.Designer5sw = 1 Then
                    ' The check marks for designers 5, 6 and 7 step by 13.2, which is three rows
                    ' of 4.4. Each sits one row above that designer's name: 8.8 against 13.2, 22.0
                    ' against 26.4, and 35.2 against 39.6.
                    DrawCheckMark(e, posx + 5.5!, posy + 8.8!)
                End If
                If Layer21.Designer6sw = 1 Then
                    DrawCheckMark(e, posx + 5.5!, posy + 22.0!)
                End If
                If Layer21.Designer7sw = 1 Then
                    DrawCheckMark(e, posx + 5.5!, posy + 35.2!)
                End If
                If Layer21.Designer8sw = 1 Then
                    DrawCheckMark(e, posx + 5.5!, posy + 66.0!)
                End If
                ' Names print in the +40 column and qualifications 25 further right at +65, each
                ' one row below its name, so every name and qualification form a stepped pair.
                xp = posx + 40
                ' On this page xp1 is an x position, the second column, while on pages 1 and 3 it
                ' holds a y position.
                xp1 = posx + 65
                ' Designer 5's name at 13.2 and qualification at 17.6 are 4.4 apart. Designer 6
                ' repeats the pair 13.2 lower, at 26.4 and 30.8.
                DrawStr(e, Layer21.Designer5Name, xp, posy + 13.2!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer5Quolification, xp1, posy + 17.6!, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer21.Designer6Name, xp, posy + 26.4!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer6Quolification, xp1, posy + 30.8!, PrintFontSize, PrintFontBold)

                ' Designers 7 and 8 each take three name and qualification pairs. That is why the
                ' check mark for designer 8 sits at 66.0, one row above its first name at 70.4,
                ' and not in the 13.2 step used above it.
                DrawStr(e, Layer21.Designer7Name1, xp, posy + 39.6!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer7Quolification1, xp1, posy + 44!, PrintFontSize, PrintFontBold) '資格
                DrawStr(e, Layer21.Designer7Name2, xp, posy + 48.4!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer7Quolification2, xp1, posy + 52.8!, PrintFontSize, PrintFontBold) '資格
                DrawStr(e, Layer21.Designer7Name3, xp, posy + 57.2!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer7Quolification3, xp1, posy + 61.6!, PrintFontSize, PrintFontBold) '資格

                ' Designer 8's three pairs run from 70.4 to 92.4 in steps of 4.4. They end 18.3
                ' above the first equipment row at 110.7.
                DrawStr(e, Layer21.Designer8Name1, xp, posy + 70.4!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer8Quolification1, xp1, posy + 74.8!, PrintFontSize, PrintFontBold) '資格
                DrawStr(e, Layer21.Designer8Name2, xp, posy + 79.2!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer8Quolification2, xp1, posy + 83.6!, PrintFontSize, PrintFontBold) '資格
                DrawStr(e, Layer21.Designer8Name3, xp, posy + 88.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21.Designer8Quolification3, xp1, posy + 92.4!, PrintFontSize, PrintFontBold) '資格

                ' xp is given the same +40 again, so the equipment column lines up with the
                ' designer name column above it.
                xp = posx + 40
                ' Each equipment block steps by 4.4 through seven rows. The blocks start at 110.7,
                ' 152, 187.9 and 223.8.
                DrawStr(e, Layer21_1.Equip1Name, xp, posy + 110.7!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip1OfficeName, xp, posy + 115.1!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip1Mail, xp, posy + 119.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip1Address1 & Layer21_1.Equip1Address2, xp, posy + 123.9!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip1Tel, xp, posy + 128.3!, PrintFontSize, PrintFontBold)
                ' The number row at 132.7 is 22.0 below the block start. The books row follows at
                ' 137.1, which is 26.4 below the start.
                DrawStr(e, Layer21_1.Equip1Num, xp, posy + 132.7!, PrintFontSize, PrintFontBold)
                ' The books entry is indented 12 past the other equipment lines. It always prints
                ' on a single line, whatever its length.
                DrawStr(e, Layer21_1.Equip1Books, xp + 12, posy + 137.1!, PrintFontSize, PrintFontBold)

                ' Equipment 2 starts 14.9 below the books row of equipment 1, while equipment 3
                ' and 4 each start 9.5 below the books row before them. The gaps between blocks
                ' are therefore not all equal, and each block start has to be moved by hand.
                DrawStr(e, Layer21_1.Equip2Name, xp, posy + 152!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip2OfficeName, xp, posy + 156.4!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip2Mail, xp, posy + 160.8!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip2Address1 & Layer21_1.Equip2Address2, xp, posy + 165.2!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip2Tel, xp, posy + 169.6!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip2Num, xp, posy + 174!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip2Books, xp + 12, posy + 178.4!, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer21_1.Equip3Name, xp, posy + 187.9!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip3OfficeName, xp, posy + 192.3!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip3Mail, xp, posy + 196.7!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip3Address1 & Layer21_1.Equip3Address2, xp, posy + 201.1!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip3Tel, xp, posy + 205.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip3Num, xp, posy + 209.9!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip3Books, xp + 12, posy + 214.3!, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer21_1.Equip4Name, xp, posy + 223.8!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip4OfficeName, xp, posy + 228.2!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip4Mail, xp, posy + 232.6!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip4Address1 & Layer21_1.Equip4Address2, xp, posy + 237!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip4Tel, xp, posy + 241.4!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Equip4Num, xp, posy + 245.8!, PrintFontSize, PrintFontBold)
                ' Equipment 4's books row at 250.2 is the lowest position drawn on page 2.
                DrawStr(e, Layer21_1.Equip4Books, xp + 12, posy + 250.2!, PrintFontSize, PrintFontBold)

            ' Page 3 never reads Layer21. Its supervisors, contractor and note all come from
            ' Layer21_1 and Layer21_2.
            Case 3
                ' The first supervisor row is 8.8 below posy, the same top offset as the first
                ' check mark on page 2.
                xp1 = posy + 8.8!
                ' Supervisors 1 and 2 come from Layer21_1 and supervisors 3 and 4 from Layer21_2.
                ' Their row offsets match the designer blocks on page 1.
                DrawPositionStr(e, Layer21_1.Super1Quolification, posx + 44, xp1, 11, PrintFontSize, PrintFontBold) '資格
                DrawPositionStr(e, Layer21_1.Super1Regist1, posx + 83.5!, xp1, 21.5, PrintFontSize, PrintFontBold) '登録機関１
                DrawStr(e, Layer21_1.Super1Num1, posx + 120.5!, xp1, PrintFontSize, PrintFontBold) '登録券番号1
                ' After the name at 13.2, supervisor 1's second registration row is at 17.6 and
                ' its contact rows run from 22.0 to 35.2, all on the 4.4 step.
                DrawStr(e, Layer21_1.Super1Name, posx + 40, posy + 13.2!, PrintFontSize, PrintFontBold)

                xp1 = posy + 17.6!
                DrawPositionStr(e, Layer21_1.Super1Office, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21_1.Super1Regist2, posx + 83.5!, xp1, 15, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Super1Num2, posx + 121, xp1, PrintFontSize, PrintFontBold)

                xp = posx + 40
                ' The books row at 39.6 is 30.8 below the block start, the fifth row after the
                ' office name at 22.0.
                DrawStr(e, Layer21_1.Super1OfficeName, xp, posy + 22.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Super1Mail, xp, posy + 26.4!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Super1Address1 & Layer21_1.Super1Address2, xp, posy + 30.8!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Super1Tel, xp, posy + 35.2!, PrintFontSize, PrintFontBold)
                ' Unlike the designer books, this entry is never split over two lines, and it
                ' starts at +55 rather than +60.
                DrawStr(e, Layer21_1.Super1Books, posx + 55, posy + 39.6!, PrintFontSize, PrintFontBold)

                ' Supervisor 2 starts at 53.5, which is 13.9 below the books row of supervisor 1
                ' at 39.6. Its books row lands 30.8 below its start, at 84.3.
                xp1 = posy + 53.5!
                DrawPositionStr(e, Layer21_1.Super2Quolification, posx + 44, xp1, 11, PrintFontSize, PrintFontBold) '資格
                DrawPositionStr(e, Layer21_1.Super2Regist1, posx + 83.5!, xp1, 21.5, PrintFontSize, PrintFontBold) '登録機関１
                DrawStr(e, Layer21_1.Super2Num1, posx + 120.5!, xp1, PrintFontSize, PrintFontBold) '登録券番号1
                DrawStr(e, Layer21_1.Super2Name, posx + 40, posy + 57.9!, PrintFontSize, PrintFontBold)

                xp1 = posy + 62.3!
                DrawPositionStr(e, Layer21_1.Super2Office, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21_1.Super2Regist2, posx + 83.5!, xp1, 15, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Super2Num2, posx + 121, xp1, PrintFontSize, PrintFontBold)

                xp = posx + 40
                DrawStr(e, Layer21_1.Super2OfficeName, xp, posy + 66.7!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Super2Mail, xp, posy + 71.1!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Super2Address1 & Layer21_1.Super2Address2, xp, posy + 75.5!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Super2Tel, xp, posy + 79.9!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_1.Super2Books, posx + 55, posy + 84.3!, PrintFontSize, PrintFontBold)

                ' Supervisors 3 and 4 start at 93.8 and 134.1, each 9.5 below the books row before
                ' it. Their books rows land at 124.6 and 164.9.
                xp1 = posy + 93.8!
                DrawPositionStr(e, Layer21_2.Super3Quolification, posx + 44, xp1, 11, PrintFontSize, PrintFontBold) '資格
                DrawPositionStr(e, Layer21_2.Super3Regist1, posx + 83.5!, xp1, 21.5, PrintFontSize, PrintFontBold) '登録機関１
                DrawStr(e, Layer21_2.Super3Num1, posx + 120.5!, xp1, PrintFontSize, PrintFontBold) '登録券番号1
                DrawStr(e, Layer21_2.Super3Name, posx + 40, posy + 98.2!, PrintFontSize, PrintFontBold)

                xp1 = posy + 102.6!
                DrawPositionStr(e, Layer21_2.Super3Office, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21_2.Super3Regist2, posx + 83.5!, xp1, 15, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_2.Super3Num2, posx + 121, xp1, PrintFontSize, PrintFontBold)

                xp = posx + 40
                DrawStr(e, Layer21_2.Super3OfficeName, xp, posy + 107.0!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_2.Super3Mail, xp, posy + 111.4!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_2.Super3Address1 & Layer21_2.Super3Address2, xp, posy + 115.8!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_2.Super3Tel, xp, posy + 120.2!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_2.Super3Books, posx + 55, posy + 124.6!, PrintFontSize, PrintFontBold)

                xp1 = posy + 134.1!
                DrawPositionStr(e, Layer21_2.Super4Quolification, posx + 44, xp1, 11, PrintFontSize, PrintFontBold) '資格
                DrawPositionStr(e, Layer21_2.Super4Regist1, posx + 83.5!, xp1, 21.5, PrintFontSize, PrintFontBold) '登録機関１
                DrawStr(e, Layer21_2.Super4Num1, posx + 120.5!, xp1, PrintFontSize, PrintFontBold) '登録券番号1
                DrawStr(e, Layer21_2.Super4Name, posx + 40, posy + 138.5!, PrintFontSize, PrintFontBold)

                xp1 = posy + 142.9!
                DrawPositionStr(e, Layer21_2.Super4Office, posx + 44, xp1, 11, PrintFontSize, PrintFontBold)
                DrawPositionStr(e, Layer21_2.Super4Regist2, posx + 83.5!, xp1, 15, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_2.Super4Num2, posx + 121, xp1, PrintFontSize, PrintFontBold)

                xp = posx + 40
                DrawStr(e, Layer21_2.Super4OfficeName, xp, posy + 147.3!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_2.Super4Mail, xp, posy + 151.7!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_2.Super4Address1 & Layer21_2.Super4Address2, xp, posy + 156.1!, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer21_2.Super4Tel, xp, posy + 160.5!, PrintFontSize, PrintFontBold)
                ' Supervisor 4's books row at 164.9 is the last supervisor line. The contractor
                ' block below is placed from fixed offsets, not from this row.
                DrawStr(e, Layer21_2.Super4Books, posx + 55, posy + 164.9!, PrintFontSize, PrintFontBold)


                ' Only the exact text 未定 counts as undecided. In that case only that word prints,
                ' one row higher at 174.4, and every other contractor field is skipped even if it
                ' holds data. Any other value prints the full contractor block below.
                If Layer21_2.ConstName = "未定" Then
                    ' This branch draws the fixed text rather than ConstName. The two hold the
                    ' same text whenever this branch runs, so the output is the same.
                    DrawStr(e, "未定", posx + 40, posy + 174.4!, PrintFontSize, PrintFontBold)
                Else


                    ' The contractor name prints at 178.8, which is 13.9 below the supervisor 4
                    ' books row and 4.4 below the row the undecided text uses.
                    DrawStr(e, Layer21_2.ConstName, posx + 40, posy + 178.8!, PrintFontSize, PrintFontBold)


                    ' The contractor has a single registration row, with no qualification or
                    ' office cell before it and no second registration row. Its contact rows
                    ' therefore start only one row below, at 187.6.
                    xp1 = posy + 183.2!
                    ' The contractor row uses its own x offsets of +60 and +90, not the +83.5 and
                    ' +120.5 used for designers and supervisors.
                    DrawPositionStr(e, Layer21_2.ConstRegist, posx + 60, xp1, 21.5, PrintFontSize, PrintFontBold) '登録機関１
                    ' The number goes through DrawStr with no extra value, as the registration
                    ' numbers do in the other blocks.
                    DrawStr(e, Layer21_2.ConstNum, posx + 90, xp1, PrintFontSize, PrintFontBold) '登録券番号1

                    xp = posx + 40
                    ' The contact rows run 187.6, 192.0, 196.4 and 200.8. The last is 13.9 above
                    ' the note at 214.7, so the note never overlaps the full contractor block.
                    DrawStr(e, Layer21_2.ConstOfficeName, xp, posy + 187.6!, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer21_2.ConstMail, xp, posy + 192.0!, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer21_2.ConstAddress1 & Layer21_2.ConstAddress2, xp, posy + 196.4!, PrintFontSize, PrintFontBold)
                    ' The phone row is the last line of the full contractor layout. Nothing is
                    ' drawn between it and the note.
                    DrawStr(e, Layer21_2.ConstTel, xp, posy + 200.8!, PrintFontSize, PrintFontBold)

                End If
                ' The note prints at the same place whichever contractor branch ran, so it stays
                ' below both layouts.
                DrawStr(e, Layer21_2.Note, posx + 20, posy + 214.7!, PrintFontSize, PrintFontBold)


        End Select

    End Sub


End Class
