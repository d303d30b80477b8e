' Draws the entered text for three pages of a form onto a print page, one page for each value of
' p, by placing fields from Layer32, Layer32_1 and Layer32_2 at fixed offsets from the class-level
' origin posx, posy. Page 1 reads the owner contact lines, one Repre block and four Designer
' blocks from Layer32. Page 2 reads four Super blocks and the first Equip block from Layer32_1.
' Page 3 reads Equip blocks two to four, the Const block and the Note from Layer32_2. Every field
' goes through DrawStr or DrawPositionStr with the same PrintFontSize and PrintFontBold, and lines
' inside a block sit 4.4 units apart. The method only reads these members, so they must hold the
' current values before each page is drawn.
Imports System.Drawing.Printing

Partial Public Class PrintForm07
    Inherits System.Windows.Forms.Form

    ' 様式第１面（イ）
    Private Sub PrintDataLayer32(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal p As Integer)

        ' Any p other than 1, 2 or 3 matches no Case, so nothing is drawn for this layer and no
        ' error is raised.
        Select Case p
            Case 1
                ' posX1 is the left column for contact lines; page 1 sets it to posx + 40 before
                ' each block.
                Dim posX1 As Single   '*** 1列目X座標 ***

                ' The owner's five lines step down by 4.4 from 18.4: 18.4, 22.8, 27.2, 31.6 and
                ' 36.
                posX1 = posx + 40

                '*** (5)工事監理者 ***

                DrawStr(e, Layer32.OwnerKana, posX1, posy + 18.4F, PrintFontSize, PrintFontBold)     'カナ
                DrawStr(e, Layer32.OwnerName, posX1, posy + 22.8F, PrintFontSize, PrintFontBold)     '氏名
                DrawStr(e, Layer32.OwnerMail, posX1, posy + 27.2F, PrintFontSize, PrintFontBold)     'e-mail
                ' Address1 and Address2 are joined with + and no separator, so both halves are
                ' drawn as one string from a single starting point.
                DrawStr(e, Layer32.OwnerAddress1 + Layer32.OwnerAddress2, posX1, posy + 31.6F, PrintFontSize, PrintFontBold)     '住所
                DrawStr(e, Layer32.OwnerTel, posX1, posy + 36, PrintFontSize, PrintFontBold)        '電話

                '*** (6)工事監理者の資格 ***

                Dim rowY As Single

                '１行目
                rowY = posy + 49.9F
                ' Qualification and registry go through DrawPositionStr, which takes one more
                ' number after y than DrawStr does: 11 for the qualification, 21.5 for the
                ' first-row registry and 15 for the second-row registry. The number beside them is
                ' placed by x alone through DrawStr.
                DrawPositionStr(e, Layer32.RepreQuolification, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32.RepreRegist1, posx + 83.5F, rowY, 21.5F, PrintFontSize, PrintFontBold)          '登録
                ' First-row numbers sit at posx + 120.5 and second-row numbers at posx + 121;
                ' every person block on pages 1 and 2 keeps this half-unit difference.
                DrawStr(e, Layer32.RepreNum1, posx + 120.5F, rowY, PrintFontSize, PrintFontBold)        '第　号

                '氏名
                DrawStr(e, Layer32.RepreName, posx + 40, posy + 54.3F, PrintFontSize, PrintFontBold)

                '２行目
                rowY = posy + 58.7F
                ' The second row reuses the first row's x positions with the Office and Regist2
                ' fields; its y is 49.9 + 8.8 = 58.7, two line steps down, because the name line
                ' sits between the two rows.
                DrawPositionStr(e, Layer32.RepreOffice, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32.RepreRegist2, posx + 83.5F, rowY, 15, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32.RepreNum2, posx + 121, rowY, PrintFontSize, PrintFontBold)        '第　号

                'ｶﾅ
                posX1 = posx + 40
                ' Office name, mail, address and telephone continue the 4.4 pitch: 63.1, 67.5,
                ' 71.9 and 76.3.
                DrawStr(e, Layer32.RepreOfficeName, posX1, posy + 63.1F, PrintFontSize, PrintFontBold)          '事務所名
                DrawStr(e, Layer32.RepreMail, posX1, posy + 67.5F, PrintFontSize, PrintFontBold)          'e-mail
                DrawStr(e, Layer32.RepreAddress1 + Layer32.RepreAddress2, posX1, posy + 71.9F, PrintFontSize, PrintFontBold)          '住所
                DrawStr(e, Layer32.RepreTel, posX1, posy + 76.3F, PrintFontSize, PrintFontBold)          '電話

                '*** (8)建築士(設計者) ***

                '*** (9)建築物の設計又は工事監理を行った範囲 ***

                '１人目

                '１行目
                rowY = posy + 94.6F
                ' Each person block on this page has eight lines at 4.4 pitch: first row, name,
                ' second row, office name, mail, address, telephone and Books. Designer1 starts at
                ' 94.6 and ends with Books at 94.6 + 7 × 4.4 = 125.4.
                DrawPositionStr(e, Layer32.Designer1Quolification, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32.Designer1Regist1, posx + 83.5F, rowY, 21.5F, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32.Designer1Num1, posx + 120.5F, rowY, PrintFontSize, PrintFontBold)        '第　号

                '氏名
                DrawStr(e, Layer32.Designer1Name, posx + 40, posy + 99, PrintFontSize, PrintFontBold)

                '２行目
                rowY = posy + 103.4F
                DrawPositionStr(e, Layer32.Designer1Office, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32.Designer1Regist2, posx + 83.5F, rowY, 15, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32.Designer1Num2, posx + 121, rowY, PrintFontSize, PrintFontBold)        '第　号

                'ｶﾅ
                posX1 = posx + 40
                DrawStr(e, Layer32.Designer1OfficeName, posX1, posy + 107.8F, PrintFontSize, PrintFontBold)    '事務所名
                DrawStr(e, Layer32.Designer1Mail, posX1, posy + 112.2F, PrintFontSize, PrintFontBold)    'e-mail
                DrawStr(e, Layer32.Designer1Address1 + Layer32.Designer1Address2, posX1, posy + 116.6F, PrintFontSize, PrintFontBold)    '住所
                DrawStr(e, Layer32.Designer1Tel, posX1, posy + 121, PrintFontSize, PrintFontBold)    '電話
                ' Books is drawn at posx + 50, ten units right of the other lines in the block.
                DrawStr(e, Layer32.Designer1Books, posx + 50, posy + 125.4F, PrintFontSize, PrintFontBold)    '印

                '２人目
                '１行目
                rowY = posy + 139.3F
                ' Designer2 starts 44.7 below Designer1 (139.3 − 94.6), and Designer3 and
                ' Designer4 follow at steps of 40.3 (179.6, 219.9). Each y is an absolute offset
                ' from posy, so moving one block does not move the others.
                DrawPositionStr(e, Layer32.Designer2Quolification, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32.Designer2Regist1, posx + 83.5F, rowY, 21.5F, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32.Designer2Num1, posx + 120.5F, rowY, PrintFontSize, PrintFontBold)        '第　号

                '氏名
                DrawStr(e, Layer32.Designer2Name, posx + 40, posy + 143.7F, PrintFontSize, PrintFontBold)

                '２行目
                rowY = posy + 148.1F
                DrawPositionStr(e, Layer32.Designer2Office, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32.Designer2Regist2, posx + 83.5F, rowY, 15, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32.Designer2Num2, posx + 121, rowY, PrintFontSize, PrintFontBold)        '第　号

                'ｶﾅ
                posX1 = posx + 40
                DrawStr(e, Layer32.Designer2OfficeName, posX1, posy + 152.5F, PrintFontSize, PrintFontBold)        '事務所名
                DrawStr(e, Layer32.Designer2Mail, posX1, posy + 156.9F, PrintFontSize, PrintFontBold)       'e-mail
                DrawStr(e, Layer32.Designer2Address1 + Layer32.Designer2Address2, posX1, posy + 161.3F, PrintFontSize, PrintFontBold)        '住所
                DrawStr(e, Layer32.Designer2Tel, posX1, posy + 165.7F, PrintFontSize, PrintFontBold)        '電話
                DrawStr(e, Layer32.Designer2Books, posx + 50, posy + 170.1F, PrintFontSize, PrintFontBold)    '印

                '３人目

                '１行目
                rowY = posy + 179.6F
                DrawPositionStr(e, Layer32.Designer3Quolification, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32.Designer3Regist1, posx + 83.5F, rowY, 21.5F, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32.Designer3Num1, posx + 120.5F, rowY, PrintFontSize, PrintFontBold)        '第　号

                'ｶﾅ
                DrawStr(e, Layer32.Designer3Name, posx + 40, posy + 184, PrintFontSize, PrintFontBold)

                '２行目
                rowY = posy + 188.4F
                DrawPositionStr(e, Layer32.Designer3Office, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32.Designer3Regist2, posx + 83.5F, rowY, 15, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32.Designer3Num2, posx + 121, rowY, PrintFontSize, PrintFontBold)        '第　号

                ' posX1 is reassigned to the same posx + 40 before every office block, so changing
                ' one block's column does not carry into the next.
                posX1 = posx + 40
                DrawStr(e, Layer32.Designer3OfficeName, posX1, posy + 192.8F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32.Designer3Mail, posX1, posy + 197.2F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32.Designer3Address1 + Layer32.Designer3Address2, posX1, posy + 201.6F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32.Designer3Tel, posX1, posy + 206, PrintFontSize, PrintFontBold)
                ' Designer3's block ends with Books at 179.6 + 30.8 = 210.4.
                DrawStr(e, Layer32.Designer3Books, posx + 50, posy + 210.4F, PrintFontSize, PrintFontBold)

                '４人目

                '１行目
                rowY = posy + 219.9F
                ' Designer4 is the last block on page 1, and its Books line at 250.7 is the lowest
                ' y drawn on this page.
                DrawPositionStr(e, Layer32.Designer4Quolification, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32.Designer4Regist1, posx + 83.5F, rowY, 21.5F, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32.Designer4Num1, posx + 120.5F, rowY, PrintFontSize, PrintFontBold)        '第　号

                'ｶﾅ
                DrawStr(e, Layer32.Designer4Name, posx + 40, posy + 224.3F, PrintFontSize, PrintFontBold)

                '２行目
                rowY = posy + 228.7F
                DrawPositionStr(e, Layer32.Designer4Office, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32.Designer4Regist2, posx + 83.5F, rowY, 15, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32.Designer4Num2, posx + 121, rowY, PrintFontSize, PrintFontBold)        '第　号

                posX1 = posx + 40
                DrawStr(e, Layer32.Designer4OfficeName, posX1, posy + 233.1F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32.Designer4Mail, posX1, posy + 237.5F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32.Designer4Address1 + Layer32.Designer4Address2, posX1, posy + 241.9F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32.Designer4Tel, posX1, posy + 246.3F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32.Designer4Books, posx + 50, posy + 250.7F, PrintFontSize, PrintFontBold)

            ' Page 2 declares its own posX1 and rowY; each Case body is a separate block scope in
            ' VB, so these names do not clash with page 1's.
            Case 2
                Dim posX1 As Single   '*** 1列目X座標 ***
                Dim rowY As Single

                '構造設計一級建築士
                '１行目
                rowY = posy + 12.8F
                ' The four Super blocks use the Designer layout from page 1 but read Layer32_1 and
                ' start at 12.8, 57.5, 97.8 and 138.1, again 44.7 and then 40.3 apart.
                DrawPositionStr(e, Layer32_1.Super1Quolification, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32_1.Super1Regist1, posx + 83.5F, rowY, 21.5F, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32_1.Super1Num1, posx + 120.5F, rowY, PrintFontSize, PrintFontBold)        '第　号

                '氏名
                DrawStr(e, Layer32_1.Super1Name, posx + 40, posy + 17.2F, PrintFontSize, PrintFontBold)

                '２行目
                rowY = posy + 21.6F
                DrawPositionStr(e, Layer32_1.Super1Office, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32_1.Super1Regist2, posx + 83.5F, rowY, 15, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32_1.Super1Num2, posx + 121, rowY, PrintFontSize, PrintFontBold)        '第　号

                'ｶﾅ
                posX1 = posx + 40
                DrawStr(e, Layer32_1.Super1OfficeName, posX1, posy + 26, PrintFontSize, PrintFontBold)    '事務所名
                DrawStr(e, Layer32_1.Super1Mail, posX1, posy + 30.4F, PrintFontSize, PrintFontBold)    'e-mail
                DrawStr(e, Layer32_1.Super1Address1 + Layer32_1.Super1Address2, posX1, posy + 34.8F, PrintFontSize, PrintFontBold)    '住所
                DrawStr(e, Layer32_1.Super1Tel, posX1, posy + 39.2F, PrintFontSize, PrintFontBold)    '電話
                ' Super Books lines are drawn at posx + 55, five units further right than the
                ' Designer Books lines on page 1.
                DrawStr(e, Layer32_1.Super1Books, posx + 55, posy + 43.6F, PrintFontSize, PrintFontBold)    '印

                '２人目
                '１行目
                rowY = posy + 57.5F
                ' Super2 runs from 57.5 to Books at 88.3, the same eight-line span of 30.8 as
                ' Super1 (12.8 to 43.6).
                DrawPositionStr(e, Layer32_1.Super2Quolification, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32_1.Super2Regist1, posx + 83.5F, rowY, 21.5F, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32_1.Super2Num1, posx + 120.5F, rowY, PrintFontSize, PrintFontBold)        '第　号

                '氏名
                DrawStr(e, Layer32_1.Super2Name, posx + 40, posy + 61.9F, PrintFontSize, PrintFontBold)

                '２行目
                rowY = posy + 66.3F
                DrawPositionStr(e, Layer32_1.Super2Office, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32_1.Super2Regist2, posx + 83.5F, rowY, 15, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32_1.Super2Num2, posx + 121, rowY, PrintFontSize, PrintFontBold)        '第　号

                'ｶﾅ
                posX1 = posx + 40
                DrawStr(e, Layer32_1.Super2OfficeName, posX1, posy + 70.7F, PrintFontSize, PrintFontBold)        '事務所名
                DrawStr(e, Layer32_1.Super2Mail, posX1, posy + 75.1F, PrintFontSize, PrintFontBold)       'e-mail
                DrawStr(e, Layer32_1.Super2Address1 + Layer32_1.Super2Address2, posX1, posy + 79.5F, PrintFontSize, PrintFontBold)        '住所
                DrawStr(e, Layer32_1.Super2Tel, posX1, posy + 83.9F, PrintFontSize, PrintFontBold)        '電話
                DrawStr(e, Layer32_1.Super2Books, posx + 55, posy + 88.3F, PrintFontSize, PrintFontBold)    '印

                '３人目

                '１行目
                rowY = posy + 97.8F
                DrawPositionStr(e, Layer32_1.Super3Quolification, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32_1.Super3Regist1, posx + 83.5F, rowY, 21.5F, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32_1.Super3Num1, posx + 120.5F, rowY, PrintFontSize, PrintFontBold)        '第　号

                'ｶﾅ
                DrawStr(e, Layer32_1.Super3Name, posx + 40, posy + 102.2F, PrintFontSize, PrintFontBold)

                '２行目
                rowY = posy + 106.6F
                DrawPositionStr(e, Layer32_1.Super3Office, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32_1.Super3Regist2, posx + 83.5F, rowY, 15, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32_1.Super3Num2, posx + 121, rowY, PrintFontSize, PrintFontBold)        '第　号

                posX1 = posx + 40
                DrawStr(e, Layer32_1.Super3OfficeName, posX1, posy + 111, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Super3Mail, posX1, posy + 115.4F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Super3Address1 + Layer32_1.Super3Address2, posX1, posy + 119.8F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Super3Tel, posX1, posy + 124.2F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Super3Books, posx + 55, posy + 128.6F, PrintFontSize, PrintFontBold)

                '４人目

                '１行目
                rowY = posy + 138.1F
                ' From its name line on, Super4 is spaced from 143.5, which is 5.4 below its first
                ' row. It then continues at 4.4 down to Books at 169.9.
                DrawPositionStr(e, Layer32_1.Super4Quolification, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32_1.Super4Regist1, posx + 83.5F, rowY, 21.5F, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32_1.Super4Num1, posx + 120.5F, rowY, PrintFontSize, PrintFontBold)        '第　号

                'ｶﾅ
                DrawStr(e, Layer32_1.Super4Name, posx + 40, posy + 143.5F, PrintFontSize, PrintFontBold)

                '２行目
                rowY = posy + 147.9F
                DrawPositionStr(e, Layer32_1.Super4Office, posx + 44, rowY, 11, PrintFontSize, PrintFontBold)      '資格
                DrawPositionStr(e, Layer32_1.Super4Regist2, posx + 83.5F, rowY, 15, PrintFontSize, PrintFontBold)          '登録
                DrawStr(e, Layer32_1.Super4Num2, posx + 121, rowY, PrintFontSize, PrintFontBold)        '第　号

                posX1 = posx + 40
                DrawStr(e, Layer32_1.Super4OfficeName, posX1, posy + 152.3F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Super4Mail, posX1, posy + 156.7F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Super4Address1 + Layer32_1.Super4Address2, posX1, posy + 161.1F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Super4Tel, posX1, posy + 165.5F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Super4Books, posx + 55, posy + 169.9F, PrintFontSize, PrintFontBold)

                '１人目

                'ｶﾅ
                posX1 = posx + 40
                ' Equip blocks have no qualification or registry rows: seven lines at 4.4 pitch,
                ' here from 188.2 to 214.6, all at posX1, with Num drawn on its own line.
                DrawStr(e, Layer32_1.Equip1Name, posX1, posy + 188.2F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Equip1OfficeName, posX1, posy + 192.6F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Equip1Mail, posX1, posy + 197, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Equip1Address1 + Layer32_1.Equip1Address2, posX1, posy + 201.4F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Equip1Tel, posX1, posy + 205.8F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_1.Equip1Num, posX1, posy + 210.2F, PrintFontSize, PrintFontBold)
                ' Equip Books sits at posX1 + 12, which is posx + 52, on every Equip block on
                ' pages 2 and 3.
                DrawStr(e, Layer32_1.Equip1Books, posX1 + 12, posy + 214.6F, PrintFontSize, PrintFontBold)

            ' Page 3 carries on the Equip blocks from page 2 with the same seven-line layout, then
            ' draws the Const block and the note.
            Case 3    ' 備考
                Dim posX1 As Single

                '２人目

                'ｶﾅ
                posX1 = posx + 40
                ' Equip2 starts one line step below posy, at 4.4, and ends with Books at 4.4 + 6 ×
                ' 4.4 = 30.8.
                DrawStr(e, Layer32_2.Equip2Name, posX1, posy + 4.4F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip2OfficeName, posX1, posy + 8.8F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip2Mail, posX1, posy + 13.2F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip2Address1 + Layer32_2.Equip2Address2, posX1, posy + 17.6F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip2Tel, posX1, posy + 22, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip2Num, posX1, posy + 26.4F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip2Books, posX1 + 12, posy + 30.8F, PrintFontSize, PrintFontBold)

                '３人目

                'ｶﾅ
                DrawStr(e, Layer32_2.Equip3Name, posX1, posy + 40.3F, PrintFontSize, PrintFontBold)
                ' Equip3 and Equip4 reuse the posX1 set for Equip2 without assigning it again, so
                ' changing that one assignment moves all three blocks sideways together. Their
                ' vertical starts are 35.9 apart: 4.4, 40.3 and 76.2.
                DrawStr(e, Layer32_2.Equip3OfficeName, posX1, posy + 44.7F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip3Mail, posX1, posy + 49.1F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip3Address1 + Layer32_2.Equip3Address2, posX1, posy + 53.5F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip3Tel, posX1, posy + 57.9F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip3Num, posX1, posy + 62.3F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip3Books, posX1 + 12, posy + 66.7F, PrintFontSize, PrintFontBold)

                '４人目

                'ｶﾅ
                DrawStr(e, Layer32_2.Equip4Name, posX1, posy + 76.2F, PrintFontSize, PrintFontBold)
                ' Equip4 ends with Books at 76.2 + 26.4 = 102.6.
                DrawStr(e, Layer32_2.Equip4OfficeName, posX1, posy + 80.6F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip4Mail, posX1, posy + 85, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip4Address1 + Layer32_2.Equip4Address2, posX1, posy + 89.4F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip4Tel, posX1, posy + 93.8F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip4Num, posX1, posy + 98.2F, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer32_2.Equip4Books, posX1 + 12, posy + 102.6F, PrintFontSize, PrintFontBold)

                '設備設計１級建築士
                '*** (9)４－２－１ １．の設備設計を行った範囲 ***
                If Layer32_2.ConstName = "未定" Then    ' 旧データ対応
                    ' When ConstName matches the marker text exactly, only that word is drawn, at
                    ' 112.1, one step above where the name would go. The registry, office and
                    ' contact lines of the Const block are skipped.
                    DrawStr(e, "未定", posx + 40, posy + 112.1F, PrintFontSize, PrintFontBold)
                Else
                    '氏名
                    DrawStr(e, Layer32_2.ConstName, posx + 40, posy + 116.5F, PrintFontSize, PrintFontBold)

                    ' rowY is declared inside Else, so it exists only on this branch.
                    Dim rowY As Single

                    '２行目
                    rowY = posy + 120.9F
                    ' The Const block has one registry row and no qualification field. Registry is
                    ' at posx + 60 and the number at posx + 90, left of the 83.5 and 120.5/121
                    ' columns used by the person blocks.
                    DrawPositionStr(e, Layer32_2.ConstRegist, posx + 60, rowY, 21.5F, PrintFontSize, PrintFontBold)          '登録
                    DrawStr(e, Layer32_2.ConstNum, posx + 90, rowY, PrintFontSize, PrintFontBold)        '第　号

                    'ｶﾅ
                    posX1 = posx + 40
                    ' Office name, mail, address and telephone continue the 4.4 pitch from 125.3
                    ' to 138.5.
                    DrawStr(e, Layer32_2.ConstOfficeName, posX1, posy + 125.3F, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer32_2.ConstMail, posX1, posy + 129.7F, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer32_2.ConstAddress1 + Layer32_2.ConstAddress2, posX1, posy + 134.1F, PrintFontSize, PrintFontBold)
                    ' The Note after End If is drawn in both branches, at posx + 20 and posy +
                    ' 152.4. That is left of the posx + 40 column used by every other field on
                    ' this page.
                    DrawStr(e, Layer32_2.ConstTel, posX1, posy + 138.5F, PrintFontSize, PrintFontBold)
                End If

                '*** (10)備考 ***
                DrawStr(e, Layer32_2.Note, posx + 20, posy + 152.4F, PrintFontSize, PrintFontBold)

        End Select
    End Sub

End Class
