' Lays out and fills pages of a printed application form on the graphics of a PrintPageEventArgs,
' placing every caption, rule and value as an offset from the shared posx/posy origin.
' PrintLayer65_1 draws the fixed captions and rules for one page, and the second page of
' PrintDataLayer65 writes Layer65_1 values onto that same grid, so the y offsets in the two
' methods must change together. PrintDataLayer65 takes a page number: 1 prints from Layer65 and 2
' from Layer65_1. PrintDataLayer19 fills values from Layer19. All three methods only read the
' shared layer objects, origin and font settings.
Imports System.Drawing.Printing
Partial Public Class PrintForm10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws only the fixed part of the page: captions at font size 9 with flag 1, where the data
    ''' methods use PrintFontSize and PrintFontBold instead. Within a section, caption rows sit 4.4
    ''' apart, for example 13.9, 18.3 and so on down to 35.9.
    ''' </summary>
    Private Sub PrintLayer65_1(e As PrintPageEventArgs)
        ' DrawKeisen is called at eight vertical offsets, each 4.0 above the heading that follows
        ' it, so 5.5 goes with item 4 at 9.5 and 141.7 goes with item 10 at 145.7. The last call
        ' at 151.2 closes the remarks section.
        DrawKeisen(e, posx, posy + 5.5, 3, xmax)
        DrawKeisen(e, posx, posy + 41.4, 3, xmax)
        DrawKeisen(e, posx, posy + 68.5, 3, xmax)
        DrawKeisen(e, posx, posy + 104.4, 3, xmax)
        DrawKeisen(e, posx, posy + 113.9, 3, xmax)
        DrawKeisen(e, posx, posy + 123.4, 3, xmax)
        DrawKeisen(e, posx, posy + 141.7, 3, xmax)
        DrawKeisen(e, posx, posy + 151.2, 3, xmax)

        ' Headings start at posx and their lettered sub-items are indented to posx + 7. The data
        ' for these rows is drawn from posx + 40 in the second page of PrintDataLayer65.
        DrawStr(e, "【4.工事施工者】", posx, posy + 9.5, 9, 1)
        DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 13.9, 9, 1)
        DrawStr(e, "【ﾛ.営業所名】", posx + 7, posy + 18.3, 9, 1)
        DrawStr(e, "建築業の許可", posx + 34.5, posy + 18.3, 9, 1)
        ' These brackets at 58.5 and 81.5 frame the permit field that page 2 fills with
        ' DrawPositionStr from posx + 60 with 21.5, which ends exactly at 81.5. The number goes at
        ' 90.5, between 第 at 86.5 and 号 at 119.0.
        DrawStr(e, "(", posx + 58.5, posy + 18.3, 9, 1)
        DrawStr(e, ")", posx + 81.5, posy + 18.3, 9, 1)
        DrawStr(e, "第", posx + 86.5, posy + 18.3, 9, 1)
        DrawStr(e, "号", posx + 119.0, posy + 18.3, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 27.1, 9, 1)
        DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 31.5, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 35.9, 9, 1)

        ' These four rows at 49.8, 54.2, 58.6 and 63.0 receive InstallationAddress, Kana, Name and
        ' Use on page 2.
        DrawStr(e, "【5.設置する建築物又は工作物】", posx, posy + 45.4, 9, 1)
        DrawStr(e, "【ｲ.所在地】", posx + 7, posy + 49.8, 9, 1)
        DrawStr(e, "【ﾛ.名称のフリガナ】", posx + 7, posy + 54.2, 9, 1)
        DrawStr(e, "【ﾊ.名称】", posx + 7, posy + 58.6, 9, 1)
        DrawStr(e, "【ﾆ.用途】", posx + 7, posy + 63.0, 9, 1)

        DrawStr(e, "【6.昇降機の概要】", posx, posy + 72.5, 9, 1)
        ' "(番号" and ")" at posx + 38.5 and posx + 68 bracket ElevatorNumber, which page 2 places
        ' from posx + 41 with 26.0, so it ends at 67.
        DrawStr(e, "(番号", posx + 38.5, posy + 72.5, 9, 1)
        DrawStr(e, ")", posx + 68, posy + 72.5, 9, 1)
        DrawStr(e, "【ｲ.種別】", posx + 7, posy + 76.9, 9, 1)
        DrawStr(e, "【ﾛ.用途】", posx + 7, posy + 81.3, 9, 1)
        DrawStr(e, "【ﾊ.積載荷重】", posx + 7, posy + 85.7, 9, 1)
        DrawStr(e, "【ﾆ.最大定員】", posx + 7, posy + 90.1, 9, 1)
        DrawStr(e, "【ﾎ.定格速度】", posx + 7, posy + 94.5, 9, 1)
        DrawStr(e, "【ﾍ.その他必要な事項】", posx + 7, posy + 98.9, 9, 1)

        ' Each unit character (年 at 61.5, 月 at 71.5, 日 at 81.5) sits just right of the x that page
        ' 2 passes to DrawRightStr (61, 70.5, 80.5). Moving a caption therefore means moving the
        ' matching data x too.
        DrawStr(e, "【7.工事着手予定年月日】", posx, posy + 108.4, 9, 1)
        DrawStr(e, "平成", posx + 48.5, posy + 108.4, 9, 1)
        DrawStr(e, "年", posx + 61.5, posy + 108.4, 9, 1)
        DrawStr(e, "月", posx + 71.5, posy + 108.4, 9, 1)
        DrawStr(e, "日", posx + 81.5, posy + 108.4, 9, 1)

        DrawStr(e, "【8.工事完了予定年月日】", posx, posy + 117.9, 9, 1)
        DrawStr(e, "平成", posx + 48.5, posy + 117.9, 9, 1)
        DrawStr(e, "年", posx + 61.5, posy + 117.9, 9, 1)
        DrawStr(e, "月", posx + 71.5, posy + 117.9, 9, 1)
        DrawStr(e, "日", posx + 81.5, posy + 117.9, 9, 1)

        ' Item 9 has two identical entry rows, at 131.8 and 136.2, matching SpecDate01 and
        ' SpecDate02 on page 2. There is no third row, so only two entries can appear.
        DrawStr(e, "【9.特定工程工事終了予定年月日】", posx, posy + 127.4, 9, 1)
        DrawStr(e, "(特定工程)", posx + 100, posy + 127.4, 9, 1)
        ' The count goes between "(第" at 9.5 and "回)" at 18, with its right-aligned data x also at
        ' 18. The process name goes inside the brackets at 72.5 and 140.5, starting at 77.0.
        DrawStr(e, "(第", posx + 9.5, posy + 131.8, 9, 1)
        DrawStr(e, "回)", posx + 18, posy + 131.8, 9, 1)
        DrawStr(e, "平成", posx + 25.5, posy + 131.8, 9, 1)
        DrawStr(e, "年", posx + 40.5, posy + 131.8, 9, 1)
        DrawStr(e, "月", posx + 52, posy + 131.8, 9, 1)
        DrawStr(e, "日", posx + 63.5, posy + 131.8, 9, 1)
        DrawStr(e, "(", posx + 72.5, posy + 131.8, 9, 1)
        DrawStr(e, ")", posx + 140.5, posy + 131.8, 9, 1)
        ' This second row repeats the first row's x positions exactly, 4.4 lower.
        DrawStr(e, "(第", posx + 9.5, posy + 136.2, 9, 1)
        DrawStr(e, "回)", posx + 18, posy + 136.2, 9, 1)
        DrawStr(e, "平成", posx + 25.5, posy + 136.2, 9, 1)
        DrawStr(e, "年", posx + 40.5, posy + 136.2, 9, 1)
        DrawStr(e, "月", posx + 52, posy + 136.2, 9, 1)
        DrawStr(e, "日", posx + 63.5, posy + 136.2, 9, 1)
        DrawStr(e, "(", posx + 72.5, posy + 136.2, 9, 1)
        DrawStr(e, ")", posx + 140.5, posy + 136.2, 9, 1)

        ' Remarks caption; page 2 writes Note on the same row at posx + 20.
        DrawStr(e, "【10.備考】", posx, posy + 145.7, 9, 1)

    End Sub

    ''' <summary>
    ''' Fills Layer19 values onto their form positions. Date parts are skipped when they are empty
    ''' strings, and the free-text note is wrapped by hand onto two lines.
    ''' </summary>
    Private Sub PrintDataLayer19(e As PrintPageEventArgs)
        Dim strD As String
        Dim strU As String
        Dim x As Single
        Dim y As Single

        DrawStr(e, Layer19.Director, posx + 62, posy + 80, PrintFontSize, PrintFontBold) '代表職名
        ' DrawPositionStr gets a fourth numeric argument that DrawStr does not take: 25.0 here and
        ' 32.0 for BondNumber.
        DrawPositionStr(e, Layer19.Numb, posx + 107, posy + 93, 25.0, PrintFontSize, PrintFontBold) '代表弁理士登録番号

        ' The three date parts share one baseline. The x values passed to DrawRightStr step by 11
        ' (113.5, 124.5, 135.5).
        y = posy + 100
        If Layer19.PassesYear <> "" Then
            DrawRightStr(e, Layer19.PassesYear, posx + 113.5, y, PrintFontSize, PrintFontBold) '交付年月日-年
        End If
        If Layer19.PassesMonth <> "" Then
            DrawRightStr(e, Layer19.PassesMonth, posx + 124.5, y, PrintFontSize, PrintFontBold) '交付年月日-月
        End If
        If Layer19.PassesDay <> "" Then
            DrawRightStr(e, Layer19.PassesDay, posx + 135.5, y, PrintFontSize, PrintFontBold) '交付年月日-日
        End If

        ' Applicant2 goes 5.0 below Applicant, giving the name a second line.
        DrawStr(e, Layer19.Applicant, posx + 33, posy + 110.8, PrintFontSize, PrintFontBold) '氏名
        DrawStr(e, Layer19.Applicant2, posx + 33, posy + 115.8, PrintFontSize, PrintFontBold) '氏名2段目
        DrawPositionStr(e, Layer19.BondNumber, posx + 56, posy + 136.0, 32.0, PrintFontSize, PrintFontBold) '代理人登録番号

        ' Same pattern as the earlier date, on baseline posy + 141, with x values 65, 77 and 88.
        y = posy + 141
        If Layer19.BondDateYear <> "" Then
            DrawRightStr(e, Layer19.BondDateYear, posx + 65, y, PrintFontSize, PrintFontBold) '契約締結年月日-年
        End If
        If Layer19.BondDateMonth <> "" Then
            DrawRightStr(e, Layer19.BondDateMonth, posx + 77, y, PrintFontSize, PrintFontBold) '契約締結年月日-月
        End If
        If Layer19.BondDateDay <> "" Then
            DrawRightStr(e, Layer19.BondDateDay, posx + 88, y, PrintFontSize, PrintFontBold) '契約締結年月日-日
        End If
        DrawStr(e, Layer19.BonderName, posx + 50, posy + 146, PrintFontSize, PrintFontBold) '委譲者名

        ' The note is split at a fixed 30 characters. A 45-character note prints 30 characters at
        ' posy + 151 and the remaining 15 at posy + 154.
        x = posx + 40.0
        strU = Layer19.BondNote
        ' The remainder is not split again, so a 70-character note puts 40 characters on the
        ' second line. For 30 characters or fewer, strD is empty and the second DrawStr receives
        ' "".
        If Len(strU) > 30 Then
            strD = Mid(Layer19.BondNote, 31)
            strU = Strings.Left(Layer19.BondNote, 30)
        Else
            strD = ""
        End If
        ' Both lines start at the same x, posx + 40, and are 3.0 apart vertically.
        DrawStr(e, strU, x, posy + 151, PrintFontSize, PrintFontBold)
        DrawStr(e, strD, x, posy + 154, PrintFontSize, PrintFontBold)

    End Sub

    ''' <summary>
    ''' p chooses which page's values to draw. Any value other than 1 or 2 falls through the Select
    ''' and draws nothing.
    ''' </summary>
    Private Sub PrintDataLayer65(e As PrintPageEventArgs, p As Integer)
        Dim str As String
        Dim x As Single
        Dim y As Single

        Select Case (p)
            Case 1
                '1/1ページ目
                x = posx + 40
                ' Owner rows step down 4.4 from 13.9 to 31.5, all starting at posx + 40.
                DrawStr(e, Layer65.OwnerKana, x, posy + 13.9, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.OwnerName, x, posy + 18.3, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.OwnerMail, x, posy + 22.7, PrintFontSize, PrintFontBold)
                ' The two address fields are joined with no separator and printed as one string.
                DrawStr(e, Layer65.OwnerAddress1 + Layer65.OwnerAddress2, x, posy + 27.1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.OwnerTel, x, posy + 31.5, PrintFontSize, PrintFontBold) '建築主の連絡先
                ' The representative block uses the same column x positions as each designer block
                ' below: 44, 83.5 and 120.5 or 121. This keeps the fields vertically aligned from
                ' block to block.
                y = posy + 45.4
                DrawPositionStr(e, Layer65.RepreQuolification, posx + 44, y, 11.0, PrintFontSize, PrintFontBold) '代表資格
                DrawPositionStr(e, Layer65.RepreRegist1, posx + 83.5, y, 21.5, PrintFontSize, PrintFontBold) '登録番号（知事登録）
                DrawStr(e, Layer65.RepreNum1, posx + 120.5, y, PrintFontSize, PrintFontBold) '第
                DrawStr(e, Layer65.RepreName, posx + 40, posy + 49.8, PrintFontSize, PrintFontBold)
                y = posy + 54.2
                DrawPositionStr(e, Layer65.RepreOffice, posx + 44, y, 11.0, PrintFontSize, PrintFontBold) '登録欄（事務所）
                DrawPositionStr(e, Layer65.RepreRegist2, posx + 83.5, y, 15.0, PrintFontSize, PrintFontBold) '登録番号（事務所）
                DrawStr(e, Layer65.RepreNum2, posx + 121, y, PrintFontSize, PrintFontBold) '号
                x = posx + 40
                DrawStr(e, Layer65.RepreOfficeName, x, posy + 58.6, PrintFontSize, PrintFontBold) '建築事務所名
                DrawStr(e, Layer65.RepreMail, x, posy + 63.0, PrintFontSize, PrintFontBold) '建築事務所の郵便番号
                DrawStr(e, Layer65.RepreAddress1 + Layer65.RepreAddress2, x, posy + 67.4, PrintFontSize, PrintFontBold) '建築事務所の所在地
                DrawStr(e, Layer65.RepreTel, x, posy + 71.8, PrintFontSize, PrintFontBold) '建築事務所の電話番号

                ' Each designer block fills eight rows 4.4 apart, from the qualification row down
                ' to the Books row. Designer1 runs from 90.1 to 120.9.
                y = posy + 90.1
                DrawPositionStr(e, Layer65.Designer1Quolification, posx + 44, y, 11.0, PrintFontSize, PrintFontBold) '代表資格
                DrawPositionStr(e, Layer65.Designer1Regist1, posx + 83.5, y, 21.5, PrintFontSize, PrintFontBold) '登録番号（知事登録）
                DrawStr(e, Layer65.Designer1Num1, posx + 120.5, y, PrintFontSize, PrintFontBold) '第
                DrawStr(e, Layer65.Designer1Name, posx + 40, posy + 94.5, PrintFontSize, PrintFontBold)
                y = posy + 98.9
                DrawPositionStr(e, Layer65.Designer1Office, posx + 44, y, 11.0, PrintFontSize, PrintFontBold) '登録欄（事務所）
                DrawPositionStr(e, Layer65.Designer1Regist2, posx + 83.5, y, 15.0, PrintFontSize, PrintFontBold) '登録番号（事務所）
                DrawStr(e, Layer65.Designer1Num2, posx + 121, y, PrintFontSize, PrintFontBold) '号
                x = posx + 40
                DrawStr(e, Layer65.Designer1OfficeName, x, posy + 103.3, PrintFontSize, PrintFontBold) '建築事務所名
                DrawStr(e, Layer65.Designer1Mail, x, posy + 107.7, PrintFontSize, PrintFontBold) '建築事務所の郵便番号
                DrawStr(e, Layer65.Designer1Address1 + Layer65.Designer1Address2, x, posy + 112.1, PrintFontSize, PrintFontBold) '建築事務所の所在地
                DrawStr(e, Layer65.Designer1Tel, x, posy + 116.5, PrintFontSize, PrintFontBold) '建築事務所の電話番号
                DrawStr(e, Layer65.Designer1Books, posx + 50, posy + 120.9, PrintFontSize, PrintFontBold)

                ' Designer2 starts 13.9 below Designer1's last row (120.9 + 13.9 = 134.8).
                ' Designer3 and Designer4 each start only 9.5 below the block before them.
                y = posy + 134.8
                DrawPositionStr(e, Layer65.Designer2Quolification, posx + 44, y, 11.0, PrintFontSize, PrintFontBold) '代表資格
                DrawPositionStr(e, Layer65.Designer2Regist1, posx + 83.5, y, 21.5, PrintFontSize, PrintFontBold) '登録番号（知事登録）
                DrawStr(e, Layer65.Designer2Num1, posx + 120.5, y, PrintFontSize, PrintFontBold) '第
                DrawStr(e, Layer65.Designer2Name, posx + 40, posy + 139.2, PrintFontSize, PrintFontBold)
                y = posy + 143.6
                DrawPositionStr(e, Layer65.Designer2Office, posx + 44, y, 11.0, PrintFontSize, PrintFontBold) '登録欄（事務所）
                DrawPositionStr(e, Layer65.Designer2Regist2, posx + 83.5, y, 15.0, PrintFontSize, PrintFontBold) '登録番号（事務所）
                DrawStr(e, Layer65.Designer2Num2, posx + 121, y, PrintFontSize, PrintFontBold) '号
                x = posx + 40
                DrawStr(e, Layer65.Designer2OfficeName, x, posy + 148, PrintFontSize, PrintFontBold) '建築事務所名
                DrawStr(e, Layer65.Designer2Mail, x, posy + 152.4, PrintFontSize, PrintFontBold) '建築事務所の郵便番号
                DrawStr(e, Layer65.Designer2Address1 + Layer65.Designer2Address2, x, posy + 156.8, PrintFontSize, PrintFontBold) '建築事務所の所在地
                DrawStr(e, Layer65.Designer2Tel, x, posy + 161.2, PrintFontSize, PrintFontBold) '建築事務所の電話番号
                DrawStr(e, Layer65.Designer2Books, posx + 50, posy + 165.6, PrintFontSize, PrintFontBold)

                ' Designer3 block: same layout as Designer2, shifted down 40.3.
                y = posy + 175.1
                DrawPositionStr(e, Layer65.Designer3Quolification, posx + 44, y, 11.0, PrintFontSize, PrintFontBold) '代表資格
                DrawPositionStr(e, Layer65.Designer3Regist1, posx + 83.5, y, 21.5, PrintFontSize, PrintFontBold) '登録番号（知事登録）
                DrawStr(e, Layer65.Designer3Num1, posx + 120.5, y, PrintFontSize, PrintFontBold) '第
                DrawStr(e, Layer65.Designer3Name, posx + 40, posy + 179.5, PrintFontSize, PrintFontBold)
                y = posy + 183.9
                DrawPositionStr(e, Layer65.Designer3Office, posx + 44, y, 11.0, PrintFontSize, PrintFontBold) '登録欄（事務所）
                DrawPositionStr(e, Layer65.Designer3Regist2, posx + 83.5, y, 15.0, PrintFontSize, PrintFontBold) '登録番号（事務所）
                DrawStr(e, Layer65.Designer3Num2, posx + 121, y, PrintFontSize, PrintFontBold) '号
                x = posx + 40
                DrawStr(e, Layer65.Designer3OfficeName, x, posy + 188.3, PrintFontSize, PrintFontBold) '建築事務所名
                DrawStr(e, Layer65.Designer3Mail, x, posy + 192.7, PrintFontSize, PrintFontBold) '建築事務所の郵便番号
                DrawStr(e, Layer65.Designer3Address1 + Layer65.Designer3Address2, x, posy + 197.1, PrintFontSize, PrintFontBold) '建築事務所の所在地
                DrawStr(e, Layer65.Designer3Tel, x, posy + 201.5, PrintFontSize, PrintFontBold) '建築事務所の電話番号
                DrawStr(e, Layer65.Designer3Books, posx + 50, posy + 205.9, PrintFontSize, PrintFontBold)

                ' Designer4 block: the lowest on the page, ending with Books at posy + 246.2.
                y = posy + 215.4
                DrawPositionStr(e, Layer65.Designer4Quolification, posx + 44, y, 11.0, PrintFontSize, PrintFontBold) '代表資格
                DrawPositionStr(e, Layer65.Designer4Regist1, posx + 83.5, y, 21.5, PrintFontSize, PrintFontBold) '登録番号（知事登録）
                DrawStr(e, Layer65.Designer4Num1, posx + 120.5, y, PrintFontSize, PrintFontBold) '第
                DrawStr(e, Layer65.Designer4Name, posx + 40, posy + 219.8, PrintFontSize, PrintFontBold)
                y = posy + 224.2
                DrawPositionStr(e, Layer65.Designer4Office, posx + 44, y, 11.0, PrintFontSize, PrintFontBold) '登録欄（事務所）
                DrawPositionStr(e, Layer65.Designer4Regist2, posx + 83.5, y, 15.0, PrintFontSize, PrintFontBold) '登録番号（事務所）
                DrawStr(e, Layer65.Designer4Num2, posx + 121, y, PrintFontSize, PrintFontBold) '号
                x = posx + 40
                DrawStr(e, Layer65.Designer4OfficeName, x, posy + 228.6, PrintFontSize, PrintFontBold) '建築事務所名
                DrawStr(e, Layer65.Designer4Mail, x, posy + 233.0, PrintFontSize, PrintFontBold) '建築事務所の郵便番号
                DrawStr(e, Layer65.Designer4Address1 + Layer65.Designer4Address2, x, posy + 237.4, PrintFontSize, PrintFontBold) '建築事務所の所在地
                DrawStr(e, Layer65.Designer4Tel, x, posy + 241.8, PrintFontSize, PrintFontBold) '建築事務所の電話番号
                DrawStr(e, Layer65.Designer4Books, posx + 50, posy + 246.2, PrintFontSize, PrintFontBold)

            Case 2
                '2/2ページ目

                '■工事施工者
                If Layer65_1.ConstName = "未定" Then
                    ' When ConstName is exactly "未定", only that word is printed, on the item 4
                    ' heading row at posy + 9.5. Every other contractor field is skipped, even if
                    ' it holds data.
                    DrawStr(e, "未定", posx + 40, posy + 9.5, PrintFontSize, PrintFontBold)
                Else
                    ' In this branch the rows 13.9, 18.3, 27.1, 31.5 and 35.9 line up with the
                    ' captions from PrintLayer65_1. ConstOfficeName takes row 22.7, which has no
                    ' caption of its own there.
                    DrawStr(e, Layer65_1.ConstName, posx + 40, posy + 13.9, PrintFontSize, PrintFontBold)
                    y = posy + 18.3
                    ' The x of 60 and 21.5 place the permit text inside the brackets at 58.5 and
                    ' 81.5. ConstNum at 90.5 falls between 第 and 号.
                    DrawPositionStr(e, Layer65_1.ConstRegist, posx + 60, y, 21.5, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer65_1.ConstNum, posx + 90.5, y, PrintFontSize, PrintFontBold)
                    x = posx + 40
                    DrawStr(e, Layer65_1.ConstOfficeName, x, posy + 22.7, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer65_1.ConstMail, x, posy + 27.1, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer65_1.ConstAddress1 + Layer65_1.ConstAddress2, x, posy + 31.5, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer65_1.ConstTel, x, posy + 35.9, PrintFontSize, PrintFontBold)
                End If

                '■昇降機設置建築物
                x = posx + 40
                ' x stays at posx + 40 for the address, kana, name and use rows (49.8 to 63.0) and
                ' for the kind and use rows further down.
                DrawStr(e, Layer65_1.InstallationAddress1 + Layer65_1.InstallationAddress2, x, posy + 49.8, PrintFontSize, PrintFontBold) '設置する建築物または特定工作物所在地
                DrawStr(e, Layer65_1.InstallationKana, x, posy + 54.2, PrintFontSize, PrintFontBold) '設置する建築物または特定工作物 名称（フリガナ）
                DrawStr(e, Layer65_1.InstallationName, x, posy + 58.6, PrintFontSize, PrintFontBold) '設置する建築物または特定工作物 名称
                DrawStr(e, Layer65_1.InstallationUse, x, posy + 63, PrintFontSize, PrintFontBold) '設置する建築物または特定工作物 用途

                ' A zero ElevatorNumber counts as blank and prints nothing. Any other value is
                ' converted with CType and placed between the "(番号" and ")" captions.
                If Layer65_1.ElevatorNumber <> 0 Then
                    DrawPositionStr(e, CType(Layer65_1.ElevatorNumber, String), posx + 41, posy + 72.5, 26.0, PrintFontSize, PrintFontBold) '番号
                End If
                DrawStr(e, Layer65_1.ElevatorKind, x, posy + 76.9, PrintFontSize, PrintFontBold) '種別
                DrawStr(e, Layer65_1.ElevatorUse, x, posy + 81.3, PrintFontSize, PrintFontBold) '用途
                ' Load, capacity and speed are each skipped when zero. Otherwise they are
                ' formatted and drawn with DrawRightStr at the same x, posx + 70.
                If Layer65_1.ElevatorLoad <> 0 Then
                    ' "{0:n0}" adds group separators and no decimal places, so under a culture
                    ' that uses commas, 12000 becomes "12,000 [N]". The unit text is added after
                    ' the number.
                    str = String.Format("{0:n0}", Layer65_1.ElevatorLoad) + " [N]"
                    DrawRightStr(e, str, posx + 70, posy + 85.7, PrintFontSize, PrintFontBold) '積載荷重
                End If
                ' Same pattern on row 90.1; a capacity of 11 prints "11 [人]".
                If Layer65_1.ElevatorCapacity <> 0 Then
                    str = String.Format("{0:n0}", Layer65_1.ElevatorCapacity) + " [人]"
                    DrawRightStr(e, str, posx + 70, posy + 90.1, PrintFontSize, PrintFontBold) '最大定員
                End If
                ' Same pattern on row 94.5; a speed of 60 prints "60 [ｍ/分]".
                If Layer65_1.ElevatorSpeed <> 0 Then
                    str = String.Format("{0:n0}", Layer65_1.ElevatorSpeed) + " [ｍ/分]"
                    DrawRightStr(e, str, posx + 70, posy + 94.5, PrintFontSize, PrintFontBold) '定格速度
                End If
                ' Starts at posx + 55, further right than the other elevator rows, because its
                ' caption is longer.
                DrawStr(e, Layer65_1.ElevatorOther, posx + 55, posy + 98.9, PrintFontSize, PrintFontBold) 'その他必要な事項

                '■工事着手予定年月日
                y = posy + 108.4
                ' Start date parts are each skipped when empty. Their x values (61, 70.5, 80.5)
                ' are reused for the completion date at 117.9.
                If Layer65_1.StartDateYear <> "" Then
                    DrawRightStr(e, Layer65_1.StartDateYear, posx + 61, y, PrintFontSize, PrintFontBold) '開始年
                End If
                If Layer65_1.StartDateMonth <> "" Then
                    DrawRightStr(e, Layer65_1.StartDateMonth, posx + 70.5, y, PrintFontSize, PrintFontBold) '開始月
                End If
                If Layer65_1.StartDateDay <> "" Then
                    DrawRightStr(e, Layer65_1.StartDateDay, posx + 80.5, y, PrintFontSize, PrintFontBold) '開始日
                End If

                '■工事完了予定年月日
                y = posy + 117.9
                If Layer65_1.CompletDateYear <> "" Then
                    DrawRightStr(e, Layer65_1.CompletDateYear, posx + 61, y, PrintFontSize, PrintFontBold) '終了年
                End If
                If Layer65_1.CompletDateMonth <> "" Then
                    DrawRightStr(e, Layer65_1.CompletDateMonth, posx + 70.5, y, PrintFontSize, PrintFontBold) '終了月
                End If
                If Layer65_1.CompletDateDay <> "" Then
                    DrawRightStr(e, Layer65_1.CompletDateDay, posx + 80.5, y, PrintFontSize, PrintFontBold) '終了日
                End If

                '■特定工程工事終了予定年月日
                y = posy + 131.8
                ' Each of the four numeric parts is checked for an empty string separately, so a
                ' partly filled entry prints only the parts it has.
                If Layer65_1.SpecDate01Num <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate01Num, posx + 18, y, PrintFontSize, PrintFontBold) '回数1
                End If
                If Layer65_1.SpecDate01Year <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate01Year, posx + 39.5, y, PrintFontSize, PrintFontBold) '年1
                End If
                If Layer65_1.SpecDate01Month <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate01Month, posx + 51, y, PrintFontSize, PrintFontBold) '月1
                End If
                If Layer65_1.SpecDate01Day <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate01Day, posx + 62.5, y, PrintFontSize, PrintFontBold) '日1
                End If
                ' The process name is drawn even when empty, so it needs no check.
                DrawStr(e, Layer65_1.SpecDate01Name, posx + 77.0, y, PrintFontSize, PrintFontBold) '工程名1
                y = posy + 136.2
                If Layer65_1.SpecDate02Num <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate02Num, posx + 18, y, PrintFontSize, PrintFontBold) '回数2
                End If
                If Layer65_1.SpecDate02Year <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate02Year, posx + 39.5, y, PrintFontSize, PrintFontBold) '年2
                End If
                If Layer65_1.SpecDate02Month <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate02Month, posx + 51, y, PrintFontSize, PrintFontBold) '月2
                End If
                If Layer65_1.SpecDate02Day <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate02Day, posx + 62.5, y, PrintFontSize, PrintFontBold) '日２
                End If
                ' The second entry repeats the first entry's x positions on row 136.2. Both
                ' entries use the y variable, which is reset just before each row.
                DrawStr(e, Layer65_1.SpecDate02Name, posx + 77.0, y, PrintFontSize, PrintFontBold) '工程名2

                '■備考
                DrawStr(e, Layer65_1.Note, posx + 20, posy + 145.7, PrintFontSize, PrintFontBold) '備考

        End Select

    End Sub

End Class
