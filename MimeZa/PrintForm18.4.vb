' Lays out the text for two printed sections of the form and loads another section's values from a
' filtered data view. PrintDataLayer82 and PrintDataLayer83 take the page event args and draw
' values already held in Layer82, Layer82_1 and Layer83. Each value goes through the DrawStr,
' DrawPositionStr or DrawRightStr helpers at fixed offsets from the shared origin posx/posy, using
' the shared PrintFontSize and PrintFontBold settings. PushTable81 narrows DataView81 to rows
' whose HousingID equals SelectIndex and copies the first match into Layer81 through
' ReadDataView81, or calls Layer81Clear when nothing matches. The filter stays on DataView81
' afterwards, so ReadDataView81 reads row indexes of that narrowed view.
Imports System.Data.SqlClient
Imports MimeZa.Module1
Imports MimeZa.CSVData
Imports MimeZa.Utility
Imports System.Drawing.Printing

Partial Public Class PrintForm18
    Inherits System.Windows.Forms.Form

#Region "印刷処理"

    ''' <summary>
    ''' 第２層欄レイヤー印刷処理
    ''' </summary>
    Private Sub PrintDataLayer82(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal p As Integer)
        ' Mostly holds the Y of a row shared by several calls, but each block also sets it to posx
        ' + 40 and passes it as the X argument for the office rows, so check which meaning it
        ' holds before reusing it.
        Dim posBaseY As Single

        ' p picks the page part: 1 draws the owner, the representative and four designers from
        ' Layer82, and 2 draws four supervisors, the constructor and a note from Layer82_1. Any
        ' other value draws nothing, because there is no Case Else.
        Select Case p

            Case 1 '依頼者及び設計者
                ' Here posBaseY is the left X column at posx + 40 shared by the five owner rows,
                ' whose Y values step down by 4.4 each: 18.4, 22.8, 27.2, 31.6, 36.
                posBaseY = posx + 40.0    'X座標共通
                '依頼者
                DrawStr(e, Layer82.OwnerKana, posBaseY, posy + 18.4, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer82.OwnerName, posBaseY, posy + 22.8, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer82.OwnerMail, posBaseY, posy + 27.2, PrintFontSize, PrintFontBold)
                ' Both address parts are joined with + into one string and drawn as a single row.
                DrawStr(e, Layer82.OwnerAddress1 + Layer82.OwnerAddress2, posBaseY, posy + 31.6, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer82.OwnerTel, posBaseY, posy + 36, PrintFontSize, PrintFontBold)
                '届出者
                '区分
                posBaseY = posy + 49.9
                ' Qualification, first registration date and first number share the Y at posy +
                ' 49.9. The X columns 44.0, 83.5 and 120.5 (121.0 on the office row) are reused by
                ' every registration block so the columns line up down the page.
                DrawPositionStr(e, Layer82.RepreQuolification, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82.RepreRegist1, posx + 83.5, posBaseY, 21.5, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82.RepreNum1, posx + 120.5, posBaseY, PrintFontSize, PrintFontBold)
                '氏名
                DrawStr(e, Layer82.RepreName, posx + 40.0, posy + 54.3, PrintFontSize, PrintFontBold)

                '事務所区分
                posBaseY = posy + 58.7
                ' Office row of the representative block: 49.9 + 4.4 gives the name row at 54.3,
                ' and another 4.4 gives 58.7. Its date call passes 15.0 as the extra argument
                ' rather than the 21.5 used on the first row.
                DrawPositionStr(e, Layer82.RepreOffice, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82.RepreRegist2, posx + 83.5, posBaseY, 15.0, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82.RepreNum2, posx + 121.0, posBaseY, PrintFontSize, PrintFontBold)

                ' X is reset to posx + 40 before the office name, mail, address and telephone
                ' rows, whose Y values continue in 4.4 steps from 63.1 to 76.3.
                posBaseY = posx + 40.0    'X座標共通

                '一級建築士事務所名
                DrawStr(e, Layer82.RepreOfficeName, posBaseY, posy + 63.1, PrintFontSize, PrintFontBold)
                '一級建築士事務所メールアドレス
                DrawStr(e, Layer82.RepreMail, posBaseY, posy + 67.5, PrintFontSize, PrintFontBold)
                '一級建築士事務所所在地 1
                DrawStr(e, Layer82.RepreAddress1 + Layer82.RepreAddress2, posBaseY, posy + 71.9, PrintFontSize, PrintFontBold)
                '一級建築士事務所 電話
                DrawStr(e, Layer82.RepreTel, posBaseY, posy + 76.3, PrintFontSize, PrintFontBold)


                '設計者１（以下同様とする）
                '区分
                posBaseY = posy + 94.6
                ' Designer 1 repeats the representative layout starting at posy + 94.6, plus one
                ' extra Books row. All Y values are literal, so changing the row pitch means
                ' shifting every later value by hand.
                DrawPositionStr(e, Layer82.Designer1Quolification, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82.Designer1Regist1, posx + 83.5, posBaseY, 21.5, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82.Designer1Num1, posx + 120.5, posBaseY, PrintFontSize, PrintFontBold)
                '氏名
                DrawStr(e, Layer82.Designer1Name, posx + 40.0, posy + 99.0, PrintFontSize, PrintFontBold)
                '事務所区分
                posBaseY = posy + 103.4
                ' Same 8.8 offset from the block's first row as above: 94.6 + 8.8 = 103.4.
                DrawPositionStr(e, Layer82.Designer1Office, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82.Designer1Regist2, posx + 83.5, posBaseY, 15.0, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82.Designer1Num2, posx + 121.0, posBaseY, PrintFontSize, PrintFontBold)

                ' Office rows of designer 1 start at 107.8 in the posx + 40 column.
                posBaseY = posx + 40.0    'X座標共通

                '一級建築士事務所名
                DrawStr(e, Layer82.Designer1OfficeName, posBaseY, posy + 107.8, PrintFontSize, PrintFontBold)
                '一級建築士事務所メールアドレス
                DrawStr(e, Layer82.Designer1Mail, posBaseY, posy + 112.2, PrintFontSize, PrintFontBold)
                '一級建築士事務所所在地 1
                DrawStr(e, Layer82.Designer1Address1 + Layer82.Designer1Address2, posBaseY, posy + 116.6, PrintFontSize, PrintFontBold)
                ' Telephone row ends the office lines at 121.0, four 4.4 steps after 107.8 (107.8,
                ' 112.2, 116.6, 121.0).
                DrawStr(e, Layer82.Designer1Tel, posBaseY, posy + 121.0, PrintFontSize, PrintFontBold)
                ' Books row is indented further, at posx + 50 rather than posx + 40, and sits 4.4
                ' below the telephone row (121.0 to 125.4).
                DrawStr(e, Layer82.Designer1Books, posx + 50.0, posy + 125.4, PrintFontSize, PrintFontBold)

                '設計者２（以下同様）
                '区分
                posBaseY = posy + 139.3
                ' Designer 2 starts 44.7 below designer 1 (94.6 to 139.3). Designers 3 and 4 each
                ' start 40.3 after the block before them.
                DrawPositionStr(e, Layer82.Designer2Quolification, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82.Designer2Regist1, posx + 83.5, posBaseY, 21.5, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82.Designer2Num1, posx + 120.5, posBaseY, PrintFontSize, PrintFontBold)
                '氏名
                DrawStr(e, Layer82.Designer2Name, posx + 40.0, posy + 143.7, PrintFontSize, PrintFontBold)
                '事務所区分
                posBaseY = posy + 148.1
                ' 139.3 + 8.8 = 148.1 for the office row, keeping the same inner spacing as
                ' designer 1.
                DrawPositionStr(e, Layer82.Designer2Office, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82.Designer2Regist2, posx + 83.5, posBaseY, 15.0, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82.Designer2Num2, posx + 121.0, posBaseY, PrintFontSize, PrintFontBold)

                ' Same X column reset as in the earlier blocks, before the office rows from 152.5.
                posBaseY = posx + 40   'X座標共通

                '一級建築士事務所名
                DrawStr(e, Layer82.Designer2OfficeName, posBaseY, posy + 152.5, PrintFontSize, PrintFontBold)
                '一級建築士事務所メールアドレス
                DrawStr(e, Layer82.Designer2Mail, posBaseY, posy + 156.9, PrintFontSize, PrintFontBold)
                '一級建築士事務所所在地 1
                DrawStr(e, Layer82.Designer2Address1 + Layer82.Designer2Address2, posBaseY, posy + 161.3, PrintFontSize, PrintFontBold)
                ' Telephone row at 165.7 completes the four 4.4 steps from 152.5.
                DrawStr(e, Layer82.Designer2Tel, posBaseY, posy + 165.7, PrintFontSize, PrintFontBold)
                ' Books row again at posx + 50, 4.4 below the telephone row (165.7 to 170.1).
                DrawStr(e, Layer82.Designer2Books, posx + 50.0, posy + 170.1, PrintFontSize, PrintFontBold)

                '設計者３（以下同様）
                '区分
                posBaseY = posy + 179.6
                ' Designer 3 starts at 179.6, 40.3 after designer 2's start at 139.3.
                DrawPositionStr(e, Layer82.Designer3Quolification, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82.Designer3Regist1, posx + 83.5, posBaseY, 21.5, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82.Designer3Num1, posx + 120.5, posBaseY, PrintFontSize, PrintFontBold)
                '氏名
                DrawStr(e, Layer82.Designer3Name, posx + 40.0, posy + 184.0, PrintFontSize, PrintFontBold)
                '事務所区分
                posBaseY = posy + 188.4
                ' 179.6 + 8.8 = 188.4 for the office row.
                DrawPositionStr(e, Layer82.Designer3Office, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82.Designer3Regist2, posx + 83.5, posBaseY, 15.0, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82.Designer3Num2, posx + 121.0, posBaseY, PrintFontSize, PrintFontBold)

                ' X column reset for designer 3's office rows from 192.8.
                posBaseY = posx + 40   'X座標共通

                '一級建築士事務所名
                DrawStr(e, Layer82.Designer3OfficeName, posBaseY, posy + 192.8, PrintFontSize, PrintFontBold)
                '一級建築士事務所メールアドレス
                DrawStr(e, Layer82.Designer3Mail, posBaseY, posy + 197.2, PrintFontSize, PrintFontBold)
                '一級建築士事務所所在地 1
                DrawStr(e, Layer82.Designer3Address1 + Layer82.Designer3Address2, posBaseY, posy + 201.6, PrintFontSize, PrintFontBold)
                ' Telephone row at 206.0, the fourth 4.4 step after 192.8.
                DrawStr(e, Layer82.Designer3Tel, posBaseY, posy + 206.0, PrintFontSize, PrintFontBold)
                ' Books row 4.4 lower at 210.4, indented to posx + 50.
                DrawStr(e, Layer82.Designer3Books, posx + 50.0, posy + 210.4, PrintFontSize, PrintFontBold)

                '設計者４（以下同様）
                '区分
                posBaseY = posy + 219.9
                ' Designer 4 starts at 219.9, again 40.3 after the previous block.
                DrawPositionStr(e, Layer82.Designer4Quolification, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82.Designer4Regist1, posx + 83.5, posBaseY, 21.5, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82.Designer4Num1, posx + 120.5, posBaseY, PrintFontSize, PrintFontBold)
                '氏名
                DrawStr(e, Layer82.Designer4Name, posx + 40.0, posy + 224.3, PrintFontSize, PrintFontBold)
                '事務所区分
                posBaseY = posy + 228.7
                ' 219.9 + 8.8 = 228.7 for the office row.
                DrawPositionStr(e, Layer82.Designer4Office, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82.Designer4Regist2, posx + 83.5, posBaseY, 15.0, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82.Designer4Num2, posx + 121.0, posBaseY, PrintFontSize, PrintFontBold)

                ' X column reset for designer 4's office rows from 233.1.
                posBaseY = posx + 40   'X座標共通

                '一級建築士事務所名
                DrawStr(e, Layer82.Designer4OfficeName, posBaseY, posy + 233.1, PrintFontSize, PrintFontBold)
                '一級建築士事務所メールアドレス
                DrawStr(e, Layer82.Designer4Mail, posBaseY, posy + 237.5, PrintFontSize, PrintFontBold)
                '一級建築士事務所所在地 1
                DrawStr(e, Layer82.Designer4Address1 + Layer82.Designer4Address2, posBaseY, posy + 241.9, PrintFontSize, PrintFontBold)
                ' Telephone row at 246.3, four 4.4 steps after 233.1.
                DrawStr(e, Layer82.Designer4Tel, posBaseY, posy + 246.3, PrintFontSize, PrintFontBold)
                ' Books row at 250.7 is the lowest row drawn for case 1.
                DrawStr(e, Layer82.Designer4Books, posx + 50.0, posy + 250.7, PrintFontSize, PrintFontBold)


            ' This part has no owner or representative rows, so the first supervisor block begins
            ' higher, at posy + 12.8. All values come from Layer82_1 rather than Layer82.
            Case 2  '上段　工事監理者及び工事施工者

                '区分
                posBaseY = posy + 12.8
                ' Supervisor blocks use the same columns as the designer blocks: 44.0, 83.5 and
                ' 120.5 on the first row, and 121.0 for the office number.
                DrawPositionStr(e, Layer82_1.Super1Quolification, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82_1.Super1Regist1, posx + 83.5, posBaseY, 21.5, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82_1.Super1Num1, posx + 120.5, posBaseY, PrintFontSize, PrintFontBold)
                '氏名
                DrawStr(e, Layer82_1.Super1Name, posx + 40.0, posy + 17.2, PrintFontSize, PrintFontBold)
                '事務所区分
                posBaseY = posy + 21.6
                ' 12.8 + 8.8 = 21.6 for the office row, with the name row between them at 17.2.
                DrawPositionStr(e, Layer82_1.Super1Office, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82_1.Super1Regist2, posx + 83.5, posBaseY, 15.0, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82_1.Super1Num2, posx + 121.0, posBaseY, PrintFontSize, PrintFontBold)

                ' X column reset before the office rows, which run 26.0, 30.4, 34.8, 39.2.
                posBaseY = posx + 40   'X座標共通

                '一級建築士事務所名
                DrawStr(e, Layer82_1.Super1OfficeName, posBaseY, posy + 26.0, PrintFontSize, PrintFontBold)
                '一級建築士事務所メールアドレス
                DrawStr(e, Layer82_1.Super1Mail, posBaseY, posy + 30.4, PrintFontSize, PrintFontBold)
                '一級建築士事務所所在地 1
                DrawStr(e, Layer82_1.Super1Address1 + Layer82_1.Super1Address2, posBaseY, posy + 34.8, PrintFontSize, PrintFontBold)
                ' Telephone row of supervisor 1, 4.4 below the address row.
                DrawStr(e, Layer82_1.Super1Tel, posBaseY, posy + 39.2, PrintFontSize, PrintFontBold)
                ' Supervisor Books rows sit at posx + 55, further right than the designer Books
                ' rows at posx + 50.
                DrawStr(e, Layer82_1.Super1Books, posx + 55.0, posy + 43.6, PrintFontSize, PrintFontBold)


                '以下同様
                '区分
                posBaseY = posy + 57.5
                ' Supervisor 2 starts 44.7 below supervisor 1 (12.8 to 57.5). Supervisors 3 and 4
                ' then step by 40.3 (97.8, 138.1).
                DrawPositionStr(e, Layer82_1.Super2Quolification, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82_1.Super2Regist1, posx + 83.5, posBaseY, 21.5, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82_1.Super2Num1, posx + 120.5, posBaseY, PrintFontSize, PrintFontBold)
                '氏名
                DrawStr(e, Layer82_1.Super2Name, posx + 40.0, posy + 61.9, PrintFontSize, PrintFontBold)
                '事務所区分
                posBaseY = posy + 66.3
                ' 57.5 + 8.8 = 66.3 for the office row.
                DrawPositionStr(e, Layer82_1.Super2Office, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82_1.Super2Regist2, posx + 83.5, posBaseY, 15.0, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82_1.Super2Num2, posx + 121.0, posBaseY, PrintFontSize, PrintFontBold)

                ' X column reset for supervisor 2's office rows from 70.7.
                posBaseY = posx + 40   'X座標共通

                '一級建築士事務所名
                DrawStr(e, Layer82_1.Super2OfficeName, posBaseY, posy + 70.7, PrintFontSize, PrintFontBold)
                '一級建築士事務所メールアドレス
                DrawStr(e, Layer82_1.Super2Mail, posBaseY, posy + 75.1, PrintFontSize, PrintFontBold)
                '一級建築士事務所所在地 1
                DrawStr(e, Layer82_1.Super2Address1 + Layer82_1.Super2Address2, posBaseY, posy + 79.5, PrintFontSize, PrintFontBold)
                ' Telephone row at 83.9, the fourth 4.4 step after 70.7.
                DrawStr(e, Layer82_1.Super2Tel, posBaseY, posy + 83.9, PrintFontSize, PrintFontBold)
                ' Books row 4.4 lower at 88.3, in the posx + 55 column.
                DrawStr(e, Layer82_1.Super2Books, posx + 55.0, posy + 88.3, PrintFontSize, PrintFontBold)


                '以下同様
                '区分
                posBaseY = posy + 97.8
                ' Supervisor 3 starts at 97.8, 40.3 after supervisor 2.
                DrawPositionStr(e, Layer82_1.Super3Quolification, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82_1.Super3Regist1, posx + 83.5, posBaseY, 21.5, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82_1.Super3Num1, posx + 120.5, posBaseY, PrintFontSize, PrintFontBold)
                '氏名
                DrawStr(e, Layer82_1.Super3Name, posx + 40.0, posy + 102.2, PrintFontSize, PrintFontBold)
                '事務所区分
                posBaseY = posy + 106.6
                ' 97.8 + 8.8 = 106.6 for the office row.
                DrawPositionStr(e, Layer82_1.Super3Office, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82_1.Super3Regist2, posx + 83.5, posBaseY, 15.0, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82_1.Super3Num2, posx + 121.0, posBaseY, PrintFontSize, PrintFontBold)

                ' X column reset for supervisor 3's office rows from 111.0.
                posBaseY = posx + 40   'X座標共通

                '一級建築士事務所名
                DrawStr(e, Layer82_1.Super3OfficeName, posBaseY, posy + 111.0, PrintFontSize, PrintFontBold)
                '一級建築士事務所メールアドレス
                DrawStr(e, Layer82_1.Super3Mail, posBaseY, posy + 115.4, PrintFontSize, PrintFontBold)
                '一級建築士事務所所在地 1
                DrawStr(e, Layer82_1.Super3Address1 + Layer82_1.Super3Address2, posBaseY, posy + 119.8, PrintFontSize, PrintFontBold)
                ' Telephone row at 124.2.
                DrawStr(e, Layer82_1.Super3Tel, posBaseY, posy + 124.2, PrintFontSize, PrintFontBold)
                ' Books row at 128.6 in the posx + 55 column.
                DrawStr(e, Layer82_1.Super3Books, posx + 55.0, posy + 128.6, PrintFontSize, PrintFontBold)


                '以下同様
                '区分
                posBaseY = posy + 138.1
                ' Supervisor 4 starts at 138.1, 40.3 after supervisor 3.
                DrawPositionStr(e, Layer82_1.Super4Quolification, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82_1.Super4Regist1, posx + 83.5, posBaseY, 21.5, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82_1.Super4Num1, posx + 120.5, posBaseY, PrintFontSize, PrintFontBold)
                '氏名
                DrawStr(e, Layer82_1.Super4Name, posx + 40.0, posy + 143.5, PrintFontSize, PrintFontBold)
                '事務所区分
                posBaseY = posy + 146.9
                ' The office row here is 3.4 below the name row (143.5 to 146.9) rather than the
                ' 4.4 step used in the other blocks. The rows below continue in 4.4 steps from
                ' 151.3.
                DrawPositionStr(e, Layer82_1.Super4Office, posx + 44.0, posBaseY, 11.0, PrintFontSize, PrintFontBold)
                '登録年月日
                DrawPositionStr(e, Layer82_1.Super4Regist2, posx + 83.5, posBaseY, 15.0, PrintFontSize, PrintFontBold)
                '登録番号
                DrawStr(e, Layer82_1.Super4Num2, posx + 121.0, posBaseY, PrintFontSize, PrintFontBold)

                ' X column reset for supervisor 4's office rows.
                posBaseY = posx + 40   'X座標共通

                '一級建築士事務所名
                DrawStr(e, Layer82_1.Super4OfficeName, posBaseY, posy + 151.3, PrintFontSize, PrintFontBold)
                '一級建築士事務所メールアドレス
                DrawStr(e, Layer82_1.Super4Mail, posBaseY, posy + 155.7, PrintFontSize, PrintFontBold)
                '一級建築士事務所所在地 1
                DrawStr(e, Layer82_1.Super4Address1 + Layer82_1.Super4Address2, posBaseY, posy + 160.1, PrintFontSize, PrintFontBold)
                ' Telephone row at 164.5, four 4.4 steps after 151.3.
                DrawStr(e, Layer82_1.Super4Tel, posBaseY, posy + 164.5, PrintFontSize, PrintFontBold)
                ' Books row at 168.9 ends the supervisor blocks.
                DrawStr(e, Layer82_1.Super4Books, posx + 55.0, posy + 168.9, PrintFontSize, PrintFontBold)


                '工事施工者、以下同様
                If Layer82_1.ConstName = "未定" Then
                    ' When the constructor name is exactly 未定, only that word is drawn, 4.4 higher
                    ' than the normal name row (178.4 vs 182.8). All registration and office rows
                    ' are skipped, whatever Layer82_1 holds for them.
                    DrawStr(e, "未定", posx + 40.0, posy + 178.4, PrintFontSize, PrintFontBold)
                Else
                    ' A named constructor gets its name row at 182.8, followed by registration and
                    ' office rows in 4.4 steps.
                    DrawStr(e, Layer82_1.ConstName, posx + 40.0, posy + 182.8, PrintFontSize, PrintFontBold)
                    ' The constructor registration row uses its own columns: 60.0 for the date and
                    ' 90.0 for the number, not the 83.5 and 120.5 of the supervisor blocks.
                    posBaseY = posy + 187.2
                    '登録年月日
                    DrawPositionStr(e, Layer82_1.ConstRegist, posx + 60.0, posBaseY, 21.5, PrintFontSize, PrintFontBold)
                    '登録番号
                    DrawStr(e, Layer82_1.ConstNum, posx + 90.0, posBaseY, PrintFontSize, PrintFontBold)
                    ' X column reset before the constructor office rows, which run 191.6, 196,
                    ' 200.4, 204.8.
                    posBaseY = posx + 40   'X座標共通

                    '事務所名
                    DrawStr(e, Layer82_1.ConstOfficeName, posBaseY, posy + 191.6, PrintFontSize, PrintFontBold)
                    '事務所メールアドレス
                    DrawStr(e, Layer82_1.ConstMail, posBaseY, posy + 196, PrintFontSize, PrintFontBold)
                    '事務所所在地
                    DrawStr(e, Layer82_1.ConstAddress1 + Layer82_1.ConstAddress2, posBaseY, posy + 200.4, PrintFontSize, PrintFontBold)
                    ' Last row inside the named-constructor branch.
                    DrawStr(e, Layer82_1.ConstTel, posBaseY, posy + 204.8, PrintFontSize, PrintFontBold)
                End If

                ' The note is drawn in both branches, at posx + 20, further left than the data
                ' columns.
                DrawStr(e, Layer82_1.Note, posx + 20.0, posy + 218.7, PrintFontSize, PrintFontBold)


        End Select

    End Sub

    ''' <summary>
    ''' 第3層欄印刷処理
    ''' </summary>
    Private Sub PrintDataLayer83(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Unit suffix appended to the floor area, with a leading space so the number and unit stay
        ' apart.
        Dim strUnit As String = " ㎡"
        ' Suffix for floor counts, e.g. 3 prints as "3 階".
        Dim strStairs As String = " 階"
        ' CChar turns this one-space string into the pad character for PadLeft.
        Dim strFillBlank As String = " "
        ' Formatted floor area before alignment.
        Dim str As String
        ' Floor area after left padding to a fixed width.
        Dim alignStr As String
        ' Shared Y for items printed on the same row.
        Dim posBaseY As Single

        '敷地の位置
        DrawStr(e, Layer83.Address0101 + Layer83.Address0102, posx + 40.8, posy + 18.4, PrintFontSize, PrintFontBold)
        ' The second address pair goes on the next row, 4.4 lower (18.4 to 22.8), in the same posx
        ' + 40.8 column.
        DrawStr(e, Layer83.Address0201 + Layer83.Address0202, posx + 40.8, posy + 22.8, PrintFontSize, PrintFontBold)
        '敷地の用途
        DrawStr(e, Layer83.SiteAreaUse, posx + 40.8, posy + 32.3, PrintFontSize, PrintFontBold)
        '建築物（建築物の番号）
        If Layer83.BuildingNumber <> "" Then
            ' Only a non-empty building number is drawn. In VB a Nothing string also compares
            ' equal to "", so it is skipped too.
            DrawPositionStr(e, Layer83.BuildingNumber, posx + 51.0, posy + 41.8, 26.0, PrintFontSize, PrintFontBold)
        End If

        '建築物 ＞ 主要用途
        DrawStr(e, Layer83.BuildingUse, posx + 43.0, posy + 46.2, PrintFontSize, PrintFontBold)

        '建築物 ＞ 主要構造１    建築物 ＞ 主要構造２
        posBaseY = posy + 50.6
        ' Both structure values share the row at posy + 50.6, one at posx + 43 and one at posx +
        ' 98.
        DrawStr(e, Layer83.BuildingStructure1, posx + 43.0, posBaseY, PrintFontSize, PrintFontBold)
        ' The second structure value uses the same right-hand column (posx + 98) as the second
        ' floor count below.
        DrawStr(e, Layer83.BuildingStructure2, posx + 98.0, posBaseY, PrintFontSize, PrintFontBold)

        '建築物 ＞ 地上階数　　建築物 ＞ 地下階数
        posBaseY = posy + 55.0
        ' A zero above-ground floor count is left blank rather than printed as "0 階".
        If Layer83.BuildingLayer1 <> 0 Then
            ' A nonzero count is converted with CStr and given the floor suffix.
            DrawStr(e, CStr(Layer83.BuildingLayer1) + strStairs, posx + 55.0, posBaseY, PrintFontSize, PrintFontBold)
        End If
        ' The below-ground count follows the same zero-means-blank rule, in the right-hand column.
        If Layer83.BuildingLayer2 <> 0 Then
            ' Printed at posx + 98 on the same row as the above-ground count.
            DrawStr(e, CStr(Layer83.BuildingLayer2) + strStairs, posx + 98.0, posBaseY, PrintFontSize, PrintFontBold)
        End If

        '建築物 ＞ 延べ面積
        If Layer83.BuildingFloorArea <> 0 Then
            ' A zero floor area prints nothing. Otherwise the value is formatted with the format
            ' string held in NumericFmt(1), and " ㎡" is appended.
            str = String.Format(NumericFmt(1), Layer83.BuildingFloorArea) + strUnit
            ' Padding with spaces to NumericFmtLen(1) characters right-aligns areas of different
            ' length in the field. E.g. 8 characters padded to 12 gets four leading spaces, and
            ' text already at or over that length is left unchanged by PadLeft.
            alignStr = str.PadLeft(NumericFmtLen(1), CChar(strFillBlank))
            ' The padded string is drawn from a fixed X, so the alignment comes only from the
            ' leading spaces.
            DrawStr(e, alignStr, posx + 44.5, posy + 59.4, PrintFontSize, PrintFontBold)
        End If

        '工事に係る建築物 > 法第6条第1項第1号～第3号の建築物の区分
        DrawPositionStr(e, Layer83.BondNumber, posx + 52.5, posy + 68.9, 24.5, PrintFontSize, PrintFontBold)

        '工事完了予定日（年）
        posBaseY = posy + 78.4
        ' Year, month and day are right-aligned at X 61.0, 70.5 and 80.5, positions the start and
        ' completion dates reuse. Each part is drawn only when non-empty, so a partly filled date
        ' prints only the parts it has.
        If Layer83.BondDateYear <> "" Then
            ' The year is right-aligned at posx + 61.0.
            DrawRightStr(e, Layer83.BondDateYear, posx + 61.0, posBaseY, PrintFontSize, PrintFontBold)
        End If

        '工事完了予定日（月）
        If Layer83.BondDateMonth <> "" Then
            ' The month is right-aligned at posx + 70.5, with the same non-empty rule as the year.
            DrawRightStr(e, Layer83.BondDateMonth, posx + 70.5, posBaseY, PrintFontSize, PrintFontBold)
        End If

        '工事完了予定日（日）
        If Layer83.BondDateDay <> "" Then
            ' The day is right-aligned at posx + 80.5.
            DrawRightStr(e, Layer83.BondDateDay, posx + 80.5, posBaseY, PrintFontSize, PrintFontBold)
        End If

        '工事完了予定日（元号）
        DrawStr(e, Layer83.BonderName, posx + 47.0, posy + 87.9, PrintFontSize, PrintFontBold)


        '着手予定日　（年）
        posBaseY = posy + 97.4
        ' The start date row is at posy + 97.4, 9.5 below the era row at 87.9, with the same three
        ' right-aligned columns.
        If Layer83.StartDateYear <> "" Then
            ' Start year, drawn only when non-empty.
            DrawRightStr(e, Layer83.StartDateYear, posx + 61.0, posBaseY, PrintFontSize, PrintFontBold)
        End If

        '着手予定日　（月）
        If Layer83.StartDateMonth <> "" Then
            ' Start month, in the 70.5 column.
            DrawRightStr(e, Layer83.StartDateMonth, posx + 70.5, posBaseY, PrintFontSize, PrintFontBold)
        End If

        '着手予定日　（日）
        If Layer83.StartDateDay <> "" Then
            ' Start day, in the 80.5 column.
            DrawRightStr(e, Layer83.StartDateDay, posx + 80.5, posBaseY, PrintFontSize, PrintFontBold)
        End If

        '完了予定日　（年）
        posBaseY = posy + 106.9
        ' The completion date row is 9.5 lower again, at posy + 106.9.
        If Layer83.CompletDateYear <> "" Then
            ' Completion year, drawn only when non-empty.
            DrawRightStr(e, Layer83.CompletDateYear, posx + 61.0, posBaseY, PrintFontSize, PrintFontBold)
        End If

        '完了予定日　（月）
        If Layer83.CompletDateMonth <> "" Then
            ' Completion month, drawn only when non-empty.
            DrawRightStr(e, Layer83.CompletDateMonth, posx + 70.5, posBaseY, PrintFontSize, PrintFontBold)
        End If

        '完了予定日　（日）
        If Layer83.CompletDateDay <> "" Then
            ' Completion day, drawn only when non-empty.
            DrawRightStr(e, Layer83.CompletDateDay, posx + 80.5, posBaseY, PrintFontSize, PrintFontBold)
        End If

        '変更
        '種別
        DrawStr(e, Layer83.ChangeKind, posx + 70.0, posy + 120.8, PrintFontSize, PrintFontBold)
        '概要
        DrawStr(e, Layer83.ChangeOutline, posx + 20.0, posy + 129.6, PrintFontSize, PrintFontBold)

        '備考
        DrawStr(e, Layer83.Note, posx + 20.0, posy + 143.5, PrintFontSize, PrintFontBold)


    End Sub

    ''' <summary>
    ''' 第１層欄テーブル81より情報取得
    ''' </summary>
    Private Sub PushTable81()

        ' Number of rows left in DataView81 after the filter is applied.
        Dim rowCount As Integer

        'フィルタ　※列名指定にご注意
        Dim strFilter As String
        ' The filter text is built by concatenation, e.g. SelectIndex 5 gives "HousingID = 5", a
        ' numeric comparison on that column.
        strFilter = "HousingID = " + CStr(SelectIndex)
        ' Setting RowFilter changes DataView81 itself, so the filter stays in place after this
        ' method returns, and ReadDataView81 indexes the filtered rows.
        DataView81.RowFilter = strFilter

        ' Count reflects only the rows that pass the filter.
        rowCount = DataView81.Count


        ' Row 0 is only read when at least one row matched, which keeps ReadDataView81's index
        ' inside the view.
        If rowCount > 0 Then

            ' Only the first matching row is used, and any other rows with the same HousingID are
            ' ignored. Each field comes back as a string, with database nulls turned into "".
            Layer81.Director = ReadDataView81(0, "Director")
            Layer81.PassesYear = ReadDataView81(0, "PassesYear")
            Layer81.PassesMonth = ReadDataView81(0, "PassesMonth")
            Layer81.PassesDay = ReadDataView81(0, "PassesDay")
            Layer81.NotificationName = ReadDataView81(0, "NotificationName")
            Layer81.NotificationName2 = ReadDataView81(0, "NotificationName2")

        Else
            ' With no matching row, none of the six fields are assigned here, and Layer81Clear is
            ' called instead.
            Layer81Clear()
        End If
    End Sub

    '-------------------------------------------------------------------------
    Private Function ReadDataView81(ByVal rn As Integer, ByVal itm As String) As String
        ' rn indexes the currently filtered view, so the caller must check Count first, as
        ' PushTable81 does. itm must be an existing column name.
        If IsDBNull(DataView81.Item(rn).Item(itm)) Then
            ' A DBNull cell is returned as an empty string, so callers never receive DBNull.
            ReadDataView81 = ""
        Else
            ' Any other value goes through CStr, so numeric columns come back in their string
            ' form.
            ReadDataView81 = CStr(DataView81.Item(rn).Item(itm))
        End If
    End Function

#End Region

End Class
