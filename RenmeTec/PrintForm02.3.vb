' Draws one application form page and loads part of the data it prints. PrintLayer65_1 lays down
' the fixed frame for sections 4 to 10: horizontal rules plus bracketed labels in size 9.
' PrintDataLayer65 with p = 2 writes Layer65_1 values onto that same grid, and with p = 1 writes
' the Layer65 owner, representative and designer values. Every position is an offset from the
' shared posx and posy fields, so frame and data must be drawn with the same origin. Each rule
' sits 4.0 above the section title it heads (5.5 over 9.5, 41.4 over 45.4), so moving a section
' means moving its rule too. PushTable64 fills Layer64 through ReadDataView64, and
' PrintDataLayer64 prints what it loaded.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports System.Data.OleDb

Imports GrapeCity.Win.Input
Imports C1.Win.C1FlexGrid


Partial Public Class PrintForm02
    Inherits System.Windows.Forms.Form

#Region "印刷(フォームより)"
    ' frmPrint_05.vbで使用する

    '------------------
    '帳票の各項目の位置(CheckBox)
    '------------------

    Private Sub PrintLayer65_1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        '外枠罫線
        DrawKeisen(e, posx, posy + 5.5, 3, xmax)
        '1番
        DrawKeisen(e, posx, posy + 41.4, 3, xmax)
        '2番
        DrawKeisen(e, posx, posy + 68.5, 3, xmax)
        '3番
        DrawKeisen(e, posx, posy + 104.4, 3, xmax)
        '4番
        DrawKeisen(e, posx, posy + 113.9, 3, xmax)
        '5番
        DrawKeisen(e, posx, posy + 123.4, 3, xmax)
        '6番
        DrawKeisen(e, posx, posy + 141.7, 3, xmax)
        '7番
        DrawKeisen(e, posx, posy + 151.2, 3, xmax)

        'タイトル
        DrawStr(e, "【4.工事施工者】", posx, posy + 9.5, 9, 1)
        '1段目
        DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 13.9, 9, 1)
        '2段目
        DrawStr(e, "【ﾛ.営業所名】", posx + 7, posy + 18.3, 9, 1)
        ' These marks frame the contractor registration printed by PrintDataLayer65 case 2.
        ' ConstRegist starts at posx + 60.0 with width 21.5, so it ends at 81.5, where the ")"
        ' sits. ConstNum is drawn at 90.5, between 第 at 86.5 and 号 at 119.
        DrawStr(e, "建築業の許可", posx + 34.5, posy + 18.3, 9, 1)
        DrawStr(e, "(", posx + 58.5, posy + 18.3, 9, 1)
        DrawStr(e, ")", posx + 81.5, posy + 18.3, 9, 1)
        DrawStr(e, "第", posx + 86.5, posy + 18.3, 9, 1)
        DrawStr(e, "号", posx + 119, posy + 18.3, 9, 1)
        '3段目
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 27.1, 9, 1)
        '4段目
        DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 31.5, 9, 1)
        '5段目
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 35.9, 9, 1)

        'タイトル
        DrawStr(e, "【5.設置する建築物又は工作物】", posx, posy + 45.4, 9, 1)
        '1段目
        DrawStr(e, "【ｲ.所在地】", posx + 7, posy + 49.8, 9, 1)
        '2段目
        DrawStr(e, "【ﾛ.名称のフリガナ】", posx + 7, posy + 54.2, 9, 1)
        '3段目
        DrawStr(e, "【ﾊ.名称】", posx + 7, posy + 58.6, 9, 1)
        '4段目
        DrawStr(e, "【ﾆ.用途】", posx + 7, posy + 63.0, 9, 1)

        '昇降機の概要
        DrawStr(e, "【6.昇降機の概要】", posx, posy + 72.5, 9, 1)
        ' The brackets hold the elevator number. Case 2 draws it from posx + 41.0 with width 26.0,
        ' so it reaches 67.0, just left of the ")" at 68.
        DrawStr(e, "(番号", posx + 38.5, posy + 72.5, 9, 1)
        DrawStr(e, ")", posx + 68, posy + 72.5, 9, 1)
        '1段目
        DrawStr(e, "【ｲ.種別】", posx + 7, posy + 76.9, 9, 1)
        '2段目
        DrawStr(e, "【ﾛ.用途】", posx + 7, posy + 81.3, 9, 1)
        '3段目
        DrawStr(e, "【ﾊ.積載荷重】", posx + 7, posy + 85.7, 9, 1)
        '4段目
        DrawStr(e, "【ﾆ.最大定員】", posx + 7, posy + 90.1, 9, 1)
        '5段目
        DrawStr(e, "【ﾎ.定格速度】", posx + 7, posy + 94.5, 9, 1)
        '6段目
        DrawStr(e, "【ﾍ.その他必要な事項】", posx + 7, posy + 98.9, 9, 1)

        '6段目
        DrawStr(e, "【7.工事着手予定年月日】", posx, posy + 108.4, 9, 1)
        ' Each label sits just right of the value drawn before it. In PrintDataLayer65,
        ' DrawRightStr gets the year at 61.0 against 年 at 61.5, the month at 70.5 against 月 at
        ' 71.5, and the day at 80.5 against 日 at 81.5. Moving a label here means moving that x
        ' there as well.
        DrawStr(e, "平成", posx + 48.5, posy + 108.4, 9, 1)
        DrawStr(e, "年", posx + 61.5, posy + 108.4, 9, 1)
        DrawStr(e, "月", posx + 71.5, posy + 108.4, 9, 1)
        DrawStr(e, "日", posx + 81.5, posy + 108.4, 9, 1)

        '7段目
        DrawStr(e, "【8.工事完了予定年月日】", posx, posy + 117.9, 9, 1)
        ' Same x positions as the start date row, so both dates use the same year, month and day x
        ' values in PrintDataLayer65.
        DrawStr(e, "平成", posx + 48.5, posy + 117.9, 9, 1)
        DrawStr(e, "年", posx + 61.5, posy + 117.9, 9, 1)
        DrawStr(e, "月", posx + 71.5, posy + 117.9, 9, 1)
        DrawStr(e, "日", posx + 81.5, posy + 117.9, 9, 1)

        '8段目
        DrawStr(e, "【9.特定工程工事終了予定年月日】", posx, posy + 127.4, 9, 1)
        ' Rows 131.8 and 136.2 below this heading each hold one stage entry.
        DrawStr(e, "(特定工程)", posx + 100, posy + 127.4, 9, 1)
        'fld1
        DrawStr(e, "(第", posx + 9.5, posy + 131.8, 9, 1)
        ' Values fit against these labels. SpecDate Num is right-drawn at 18.0, the same x as 回).
        ' The year goes at 39.5 before 年 at 40.5, the month at 51.0 before 月 at 52, and the day at
        ' 62.5 before 日 at 63.5.
        DrawStr(e, "回)", posx + 18, posy + 131.8, 9, 1)
        DrawStr(e, "平成", posx + 25.5, posy + 131.8, 9, 1)
        DrawStr(e, "年", posx + 40.5, posy + 131.8, 9, 1)
        DrawStr(e, "月", posx + 52, posy + 131.8, 9, 1)
        DrawStr(e, "日", posx + 63.5, posy + 131.8, 9, 1)

        ' The parentheses span 72.5 to 140.5 and enclose the stage name, which case 2 draws from
        ' 77.0.
        DrawStr(e, "(", posx + 72.5, posy + 131.8, 9, 1)
        DrawStr(e, ")", posx + 140.5, posy + 131.8, 9, 1)
        'fld2
        DrawStr(e, "(第", posx + 9.5, posy + 136.2, 9, 1)
        ' The second stage row repeats the first row's x positions exactly, 4.4 lower, matching
        ' the 4.4 pitch of the label rows above.
        DrawStr(e, "回)", posx + 18, posy + 136.2, 9, 1)
        DrawStr(e, "平成", posx + 25.5, posy + 136.2, 9, 1)
        DrawStr(e, "年", posx + 40.5, posy + 136.2, 9, 1)
        DrawStr(e, "月", posx + 52, posy + 136.2, 9, 1)
        DrawStr(e, "日", posx + 63.5, posy + 136.2, 9, 1)

        DrawStr(e, "(", posx + 72.5, posy + 136.2, 9, 1)
        DrawStr(e, ")", posx + 140.5, posy + 136.2, 9, 1)

        '備考
        DrawStr(e, "【10.備考】", posx, posy + 145.7, 9, 1)

    End Sub

    '届出者・設置者
    Private Sub PrintDataLayer64(ByVal e As PrintPageEventArgs)

        '左の枠の方へ合わせて右寄せ

        DrawStr(e, Layer64.Director, posx + 62.0, posy + 75.0, PrintFontSize, PrintFontBold)

        ' One y is shared by three date parts. They are right-drawn at 113.5, 124.5 and 135.5,
        ' spaced 11.0 apart.
        Dim target_y As Single
        target_y = posy + 85.0
        ' ReadDataView64 turns a DBNull column into "". A missing date part therefore fails this
        ' test and nothing is drawn for it.
        If Layer64.PassesYear <> "" Then
            DrawRightStr(e, Layer64.PassesYear, posx + 113.5, target_y, PrintFontSize, PrintFontBold)
        End If
        If Layer64.PassesMonth <> "" Then
            DrawRightStr(e, Layer64.PassesMonth, posx + 124.5, target_y, PrintFontSize, PrintFontBold)
        End If
        If Layer64.PassesDay <> "" Then
            DrawRightStr(e, Layer64.PassesDay, posx + 135.5, target_y, PrintFontSize, PrintFontBold)
        End If

        ' The two applicant lines sit 5.0 apart and are drawn with no empty-string test, unlike
        ' the date parts.
        DrawStr(e, Layer64.Applicant, posx + 33.0, posy + 100.0, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer64.Applicant2, posx + 33.0, posy + 105.0, PrintFontSize, PrintFontBold)

    End Sub

    '届出者・設置者
    Private Sub PrintDataLayer65(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal p As Integer)

        ' str holds the formatted elevator numbers. q_y is the y of the row being drawn, and dx is
        ' that row's left x. Both are reassigned before each block.
        Dim str As String
        Dim q_y As Single
        Dim dx As Single

        ' p selects which data set is drawn. There is no Case Else, so any value other than 1 or 2
        ' draws nothing.
        Select Case p
            Case 1

                ' Owner rows run from 13.9 to 31.5 at a 4.4 pitch, all at posx + 40.0. The two
                ' address parts are joined with no separator.
                DrawStr(e, Layer65.OwnerKana, posx + 40.0, posy + 13.9, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.OwnerName, posx + 40.0, posy + 18.3, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.OwnerMail, posx + 40.0, posy + 22.7, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.OwnerAddress1 & Layer65.OwnerAddress2, posx + 40.0, posy + 27.1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.OwnerTel, posx + 40.0, posy + 31.5, PrintFontSize, PrintFontBold)

                '施工会社
                q_y = posy + 45.4
                dx = 44.0
                ' On a registration row, DrawPositionStr gets a width after y. The qualification
                ' spans 44.0 to 55.0 and Regist1 spans 83.5 to 105.0. Num1 then follows at 120.5
                ' through plain DrawStr.
                Call DrawPositionStr(e, Layer65.RepreQuolification, posx + dx, q_y, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer65.RepreRegist1, posx + 83.5, q_y, 21.5, PrintFontSize, PrintFontBold)
                '経由県
                DrawStr(e, Layer65.RepreNum1, posx + 120.5, q_y, PrintFontSize, PrintFontBold)

                DrawStr(e, Layer65.RepreName, posx + 40.0, posy + 49.8, PrintFontSize, PrintFontBold)

                q_y = posy + 54.2
                dx = 44.0
                ' The second registration row gives Regist2 a narrower width of 15.0 (83.5 to
                ' 98.5) and puts Num2 at 121.0, 0.5 right of Num1.
                Call DrawPositionStr(e, Layer65.RepreOffice, posx + dx, q_y, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer65.RepreRegist2, posx + 83.5, q_y, 15.0, PrintFontSize, PrintFontBold)
                '経由県
                DrawStr(e, Layer65.RepreNum2, posx + 121.0, q_y, PrintFontSize, PrintFontBold)

                ' dx returns to 40.0 for the office, mail, address and telephone rows.
                dx = 40.0
                DrawStr(e, Layer65.RepreOfficeName, posx + dx, posy + 58.6, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.RepreMail, posx + dx, posy + 63.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.RepreAddress1 & Layer65.RepreAddress2, posx + dx, posy + 67.4, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.RepreTel, posx + dx, posy + 71.8, PrintFontSize, PrintFontBold)

                '1段目
                q_y = posy + 90.1
                dx = 44.0
                ' Each designer block has eight rows at a 4.4 pitch, spanning 7 × 4.4 = 30.8.
                ' Designer1 runs from 90.1 to 120.9, and the later blocks start at 134.8, 175.1
                ' and 215.4.
                Call DrawPositionStr(e, Layer65.Designer1Quolification, posx + dx, q_y, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer65.Designer1Regist1, posx + 83.5, q_y, 21.5, PrintFontSize, PrintFontBold)
                '経由県
                DrawStr(e, Layer65.Designer1Num1, posx + 120.5, q_y, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer1Name, posx + 40.0, posy + 94.5, PrintFontSize, PrintFontBold)
                '2段目
                q_y = posy + 98.9
                dx = 44.0
                Call DrawPositionStr(e, Layer65.Designer1Office, posx + dx, q_y, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer65.Designer1Regist2, posx + 83.5, q_y, 15.0, PrintFontSize, PrintFontBold)
                '経由県
                DrawStr(e, Layer65.Designer1Num2, posx + 121.0, q_y, PrintFontSize, PrintFontBold)

                dx = 40.0
                '3段目
                DrawStr(e, Layer65.Designer1OfficeName, posx + dx, posy + 103.3, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer1Mail, posx + dx, posy + 107.7, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer1Address1 & Layer65.Designer1Address2, posx + dx, posy + 112.1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer1Tel, posx + dx, posy + 116.5, PrintFontSize, PrintFontBold)
                ' Books is the last row of the block and is indented to posx + 50.0 instead of
                ' 40.0.
                DrawStr(e, Layer65.Designer1Books, posx + 50.0, posy + 120.9, PrintFontSize, PrintFontBold)

                '1段目
                q_y = posy + 134.8
                dx = 44.0
                ' Designer2 repeats Designer1's x positions and widths. It starts 13.9 below
                ' Designer1's last row, 120.9.
                Call DrawPositionStr(e, Layer65.Designer2Quolification, posx + dx, q_y, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer65.Designer2Regist1, posx + 83.5, q_y, 21.5, PrintFontSize, PrintFontBold)
                '経由県
                DrawStr(e, Layer65.Designer2Num1, posx + 120.5, q_y, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer2Name, posx + 40.0, posy + 139.2, PrintFontSize, PrintFontBold)
                '2段目
                q_y = posy + 143.6
                dx = 44.0
                Call DrawPositionStr(e, Layer65.Designer2Office, posx + dx, q_y, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer65.Designer2Regist2, posx + 83.5, q_y, 15.0, PrintFontSize, PrintFontBold)
                '経由県
                DrawStr(e, Layer65.Designer2Num2, posx + 121.0, q_y, PrintFontSize, PrintFontBold)

                dx = 40.0
                '3段目
                DrawStr(e, Layer65.Designer2OfficeName, posx + dx, posy + 148.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer2Mail, posx + dx, posy + 152.4, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer2Address1 & Layer65.Designer2Address2, posx + dx, posy + 156.8, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer2Tel, posx + dx, posy + 161.2, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer2Books, posx + 50.0, posy + 165.6, PrintFontSize, PrintFontBold)


                '1段目
                q_y = posy + 175.1
                dx = 44.0
                ' Designer3 starts 9.5 below Designer2's last row, 165.6. The same 9.5 gap
                ' separates Designer4.
                Call DrawPositionStr(e, Layer65.Designer3Quolification, posx + dx, q_y, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer65.Designer3Regist1, posx + 83.5, q_y, 21.5, PrintFontSize, PrintFontBold)
                '経由県
                DrawStr(e, Layer65.Designer3Num1, posx + 120.5, q_y, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer3Name, posx + 40.0, posy + 179.5, PrintFontSize, PrintFontBold)
                '2段目
                q_y = posy + 183.9
                dx = 44.0
                Call DrawPositionStr(e, Layer65.Designer3Office, posx + dx, q_y, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer65.Designer3Regist2, posx + 83.5, q_y, 15.0, PrintFontSize, PrintFontBold)
                '経由県
                DrawStr(e, Layer65.Designer3Num2, posx + 121.0, q_y, PrintFontSize, PrintFontBold)

                dx = 40.0
                '3段目
                DrawStr(e, Layer65.Designer3OfficeName, posx + dx, posy + 188.3, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer3Mail, posx + dx, posy + 192.7, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer3Address1 & Layer65.Designer3Address2, posx + dx, posy + 197.1, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer3Tel, posx + dx, posy + 201.5, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer3Books, posx + 50.0, posy + 205.9, PrintFontSize, PrintFontBold)

                '1段目
                q_y = posy + 215.4
                dx = 44.0
                ' Designer4 is the lowest block. Its Books row ends at posy + 246.2.
                Call DrawPositionStr(e, Layer65.Designer4Quolification, posx + dx, q_y, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer65.Designer4Regist1, posx + 83.5, q_y, 21.5, PrintFontSize, PrintFontBold)
                '経由県
                DrawStr(e, Layer65.Designer4Num1, posx + 120.5, q_y, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer4Name, posx + 40.0, posy + 219.8, PrintFontSize, PrintFontBold)
                '2段目
                q_y = posy + 224.2
                dx = 44.0
                Call DrawPositionStr(e, Layer65.Designer4Office, posx + dx, q_y, 11.0, PrintFontSize, PrintFontBold)
                Call DrawPositionStr(e, Layer65.Designer4Regist2, posx + 83.5, q_y, 15.0, PrintFontSize, PrintFontBold)
                '経由県
                DrawStr(e, Layer65.Designer4Num2, posx + 121.0, q_y, PrintFontSize, PrintFontBold)

                dx = 40.0
                '3段目
                DrawStr(e, Layer65.Designer4OfficeName, posx + dx, posy + 228.6, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer4Mail, posx + dx, posy + 233.0, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer4Address1 & Layer65.Designer4Address2, posx + dx, posy + 237.4, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer4Tel, posx + dx, posy + 241.8, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65.Designer4Books, posx + 50.0, posy + 246.2, PrintFontSize, PrintFontBold)

            ' Every y used in this case equals a label row from PrintLayer65_1, so these values
            ' land beside those labels.
            Case 2
                '工事監理者('No.1)
                If Layer65_1.ConstName = "未定" Then
                    ' Only an exact "未定" takes this branch. It prints 未定 on the section 4 title
                    ' row (9.5) and skips all other contractor fields. Any other value, ""
                    ' included, goes to Else.
                    DrawStr(e, "未定", posx + 40.0, posy + 9.5, PrintFontSize, PrintFontBold)
                Else
                    DrawStr(e, Layer65_1.ConstName, posx + 40.0, posy + 13.9, PrintFontSize, PrintFontBold)
                    q_y = posy + 18.3
                    dx = 60.0
                    ' dx of 60.0 plus width 21.5 keeps the registration inside the parentheses at
                    ' 58.5 and 81.5.
                    Call DrawPositionStr(e, Layer65_1.ConstRegist, posx + dx, q_y, 21.5, PrintFontSize, PrintFontBold)
                    '経由県
                    DrawStr(e, Layer65_1.ConstNum, posx + 90.5, q_y, PrintFontSize, PrintFontBold)
                    dx = 40.0
                    DrawStr(e, Layer65_1.ConstOfficeName, posx + dx, posy + 22.7, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer65_1.ConstMail, posx + dx, posy + 27.1, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer65_1.ConstAddress1 & Layer65_1.ConstAddress2, posx + dx, posy + 31.5, PrintFontSize, PrintFontBold)
                    DrawStr(e, Layer65_1.ConstTel, posx + dx, posy + 35.9, PrintFontSize, PrintFontBold)
                End If

                dx = 40.0
                ' Installation rows 49.8, 54.2, 58.6 and 63.0 match the section 5 labels one for
                ' one.
                DrawStr(e, Layer65_1.InstallationAddress1 & Layer65_1.InstallationAddress2, posx + dx, posy + 49.8, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65_1.InstallationKana, posx + dx, posy + 54.2, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65_1.InstallationName, posx + dx, posy + 58.6, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65_1.InstallationUse, posx + dx, posy + 63.0, PrintFontSize, PrintFontBold)

                ' A zero number is treated as not entered and left blank. The same test guards
                ' load, capacity and speed below.
                If Layer65_1.ElevatorNumber <> 0 Then
                    DrawPositionStr(e, Layer65_1.ElevatorNumber, posx + 41.0, posy + 72.5, 26.0, PrintFontSize, PrintFontBold)
                End If
                DrawStr(e, Layer65_1.ElevatorKind, posx + dx, posy + 76.9, PrintFontSize, PrintFontBold)
                DrawStr(e, Layer65_1.ElevatorUse, posx + dx, posy + 81.3, PrintFontSize, PrintFontBold)

                If Layer65_1.ElevatorLoad <> 0 Then
                    ' The n0 format adds group separators and prints no decimal places. For
                    ' example, a load of 9000 becomes "9,000 [N]", right-drawn at posx + 70.0.
                    str = String.Format("{0:n0}", Layer65_1.ElevatorLoad) & " [N]"
                    DrawRightStr(e, str, posx + 70.0, posy + 85.7, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.ElevatorCapacity <> 0 Then
                    ' Capacity uses the same format and right x as load. For example, 15 becomes
                    ' "15 [人]".
                    str = String.Format("{0:n0}", Layer65_1.ElevatorCapacity) & " [人]"
                    DrawRightStr(e, str, posx + 70.0, posy + 90.1, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.ElevatorSpeed <> 0 Then
                    ' Speed follows the same pattern. For example, 60 becomes "60 [ｍ/分]".
                    str = String.Format("{0:n0}", Layer65_1.ElevatorSpeed) & " [ｍ/分]"
                    DrawRightStr(e, str, posx + 70.0, posy + 94.5, PrintFontSize, PrintFontBold)
                End If
                ' Drawn at 55.0 rather than 40.0 because its label, 【ﾍ.その他必要な事項】, is the longest
                ' in the section.
                DrawStr(e, Layer65_1.ElevatorOther, posx + 55.0, posy + 98.9, PrintFontSize, PrintFontBold)

                '工事着手予定年月日
                q_y = posy + 108.4
                ' Each part is drawn only when non-empty, at the x just left of its label (61.0,
                ' 70.5, 80.5).
                If Layer65_1.StartDateYear <> "" Then
                    DrawRightStr(e, Layer65_1.StartDateYear, posx + 61.0, q_y, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.StartDateMonth <> "" Then
                    DrawRightStr(e, Layer65_1.StartDateMonth, posx + 70.5, q_y, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.StartDateDay <> "" Then
                    DrawRightStr(e, Layer65_1.StartDateDay, posx + 80.5, q_y, PrintFontSize, PrintFontBold)
                End If

                '工事完了予定年月日
                q_y = posy + 117.9
                If Layer65_1.CompletDateYear <> "" Then
                    DrawRightStr(e, Layer65_1.CompletDateYear, posx + 61.0, q_y, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.CompletDateMonth <> "" Then
                    DrawRightStr(e, Layer65_1.CompletDateMonth, posx + 70.5, q_y, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.CompletDateDay <> "" Then
                    DrawRightStr(e, Layer65_1.CompletDateDay, posx + 80.5, q_y, PrintFontSize, PrintFontBold)
                End If

                '特定工程工事終了予定年月日1
                '例）(第   10   回)平成23年 4月13日()
                q_y = posy + 131.8
                ' The stage number's right x of 18.0 coincides with the 回) label's x.
                If Layer65_1.SpecDate01Num <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate01Num, posx + 18.0, q_y, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.SpecDate01Year <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate01Year, posx + 39.5, q_y, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.SpecDate01Month <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate01Month, posx + 51.0, q_y, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.SpecDate01Day <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate01Day, posx + 62.5, q_y, PrintFontSize, PrintFontBold)
                End If
                ' The stage name has no empty-string test. It is drawn inside the parentheses that
                ' start at 72.5.
                DrawStr(e, Layer65_1.SpecDate01Name, posx + 77.0, q_y, PrintFontSize, PrintFontBold)

                q_y = posy + 136.2
                ' The second stage row uses the same tests and x positions at y 136.2.
                If Layer65_1.SpecDate02Num <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate02Num, posx + 18.0, q_y, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.SpecDate02Year <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate02Year, posx + 39.5, q_y, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.SpecDate02Month <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate02Month, posx + 51.0, q_y, PrintFontSize, PrintFontBold)
                End If
                If Layer65_1.SpecDate02Day <> "" Then
                    DrawRightStr(e, Layer65_1.SpecDate02Day, posx + 62.5, q_y, PrintFontSize, PrintFontBold)
                End If
                DrawStr(e, Layer65_1.SpecDate02Name, posx + 77.0, q_y, PrintFontSize, PrintFontBold)

                '最後に備考
                DrawStr(e, Layer65_1.Note, posx + 20.0, posy + 145.7, PrintFontSize, PrintFontBold)

        End Select

    End Sub


    ''' <summary>
    ''' Loads Layer64 for the housing in SelectIndex and leaves the filter set on DataView64.
    ''' </summary>
    Private Sub PushTable64()
        'レイヤー64
        'Layer64.Director => f_82
        'Layer64.PassesYear => f_83
        'Layer64.PassesMonth => f_84
        'Layer64.PassesDay => f_85
        'Layer64.Applicant => f_86
        'Layer64.Applicant2 => f_87
        Dim hstr As String = "HousingID = " & SelectIndex
        ' SelectIndex is joined straight into the filter expression, so it has to form a valid
        ' comparison with HousingID.
        DataView64.RowFilter = hstr
        ' When several rows match, only row 0 is read.
        Dim DataMax As Integer = DataView64.Count
        If DataMax > 0 Then
            Layer64.Director = ReadDataView64(0, "Director")
            Layer64.PassesYear = ReadDataView64(0, "PassesYear")
            Layer64.PassesMonth = ReadDataView64(0, "PassesMonth")
            Layer64.PassesDay = ReadDataView64(0, "PassesDay")
            Layer64.Applicant = ReadDataView64(0, "Applicant")
            Layer64.Applicant2 = ReadDataView64(0, "Applicant2")
        Else
            ' When no row matches, Layer64Clear runs in place of the six field reads.
            Layer64Clear()
        End If
    End Sub

    ''' <summary>
    ''' Returns "" for a DBNull column so that callers can test the result with &lt;&gt; "".
    ''' </summary>
    Private Function ReadDataView64(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView64(rn).Item(itm)) Then
            ReadDataView64 = ""
        Else
            ' The column value is an Object. Option Strict Off lets it convert implicitly to the
            ' String return.
            ReadDataView64 = DataView64(rn).Item(itm)
        End If
    End Function

#End Region

End Class
