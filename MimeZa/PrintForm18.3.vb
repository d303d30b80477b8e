' Draws a printed form onto a PrintPageEventArgs in three routines. Two lay down fixed rule lines
' and field labels, and one writes entered values read from Layer81. Every coordinate is an offset
' from the class-level origin posx/posy, so changing that origin moves a whole layer, and each
' rule runs to xmax. The label routines pass the constants 9 and 1 where the data routine passes
' PrintFontSize and PrintFontBold, so labels keep one fixed style while data follows those
' settings.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Input
Imports System.Drawing.Printing

Partial Public Class PrintForm18
    Inherits System.Windows.Forms.Form
    '描画開始位置

    Private Sub PrintLayer82_1(ByVal e As PrintPageEventArgs)
        ' Rules at 0, 49.1, 93.8, 134.1 and 174.4 separate the supervisor blocks from the
        ' contractor section. Block heights fall 49.1, 44.7, 40.3, 40.3 because each extra heading
        ' line costs one 4.4 row. Each section's first text row sits 4 below its rule (93.8 + 4 =
        ' 97.8) and its last row 5.5 above the next (43.6 + 5.5 = 49.1), so keep both gaps when
        ' moving a rule.
        Call DrawKeisen(e, posx, posy, 3, xmax)
        Call DrawKeisen(e, posx, posy + 49.1, 2, xmax)
        Call DrawKeisen(e, posx, posy + 93.8, 2, xmax)
        Call DrawKeisen(e, posx, posy + 134.1, 2, xmax)
        Call DrawKeisen(e, posx, posy + 174.4, 3, xmax)
        Call DrawKeisen(e, posx, posy + 210.3, 3, xmax)
        Call DrawKeisen(e, posx, posy + 224.2, 3, xmax)

        ' Rows step by 4.4 (4, 8.4, 12.8, 17.2, 21.6). The post code row then jumps to 30.4,
        ' leaving the 26.0 row empty under the office-name line.
        Call DrawStr(e, "【4.工事管理者】", posx, posy + 4, 9, 1)
        Call DrawStr(e, "(代表となる工事管理者)", posx + 3.5, posy + 8.4, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 12.8, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 12.8, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 12.8, 9, 1)
        ' Entries go in the gaps inside the parenthesis pairs at 43–55 and 82–105. The
        ' registration number goes between 登録第 at 109.5 and 号 at 139.
        Call DrawStr(e, "建築士", posx + 59, posy + 12.8, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 12.8, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 12.8, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5, posy + 12.8, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 12.8, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 17.2, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 21.6, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 21.6, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 21.6, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 21.6, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 21.6, 9, 1)
        ' On office rows the closing parenthesis moves from 105 to 98.5 and the prefix from 109.5
        ' to 102.5, because 知事登録第 is two characters longer than 登録第. 号 stays at 139, so numbers on
        ' both rows end in one column.
        Call DrawStr(e, ")", posx + 98.5, posy + 21.6, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5, posy + 21.6, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 21.6, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 30.4, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 34.8, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 39.2, 9, 1)
        Call DrawStr(e, "【ﾄ.工事と照合する設計図書】", posx + 7, posy + 43.6, 9, 1)

        ' This block repeats the first block's labels shifted down by 44.7 (12.8 → 57.5), with one
        ' subheading in place of the two heading lines.
        Call DrawStr(e, "(その他の工事管理者)", posx + 3.5, posy + 53.1, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 57.5, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 57.5, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 57.5, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 57.5, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 57.5, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 57.5, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5, posy + 57.5, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 57.5, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 61.9, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 66.3, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 66.3, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 66.3, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 66.3, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 66.3, 9, 1)
        Call DrawStr(e, ")", posx + 98.5, posy + 66.3, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5, posy + 66.3, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 66.3, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 75.1, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 79.5, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 83.9, 9, 1)
        Call DrawStr(e, "【ﾄ.工事と照合する設計図書】", posx + 7, posy + 88.3, 9, 1)

        ' The third and fourth blocks have no heading, so qualification starts 4 below the rules
        ' at 93.8 and 134.1. Their 40.3 spacing gives 97.8 → 138.1.
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 97.8, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 97.8, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 97.8, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 97.8, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 97.8, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 97.8, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5, posy + 97.8, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 97.8, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 102.2, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 106.6, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 106.6, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 106.6, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 106.6, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 106.6, 9, 1)
        Call DrawStr(e, ")", posx + 98.5, posy + 106.6, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5, posy + 106.6, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 106.6, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 115.4, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 119.8, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 124.2, 9, 1)
        Call DrawStr(e, "【ﾄ.工事と照合する設計図書】", posx + 7, posy + 128.6, 9, 1)

        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 138.1, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 138.1, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 138.1, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 138.1, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 138.1, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 138.1, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5, posy + 138.1, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 138.1, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 142.5, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 146.9, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 146.9, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 146.9, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 146.9, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 146.9, 9, 1)
        Call DrawStr(e, ")", posx + 98.5, posy + 146.9, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5, posy + 146.9, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 146.9, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 155.7, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 160.1, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 164.5, 9, 1)
        Call DrawStr(e, "【ﾄ.工事と照合する設計図書】", posx + 7, posy + 168.9, 9, 1)

        ' The contractor section starts 4 below the 174.4 rule. Its permit number goes between 第
        ' at 86.5 and 号 at 119. Like the supervisor blocks, it skips one row (191.6) before the
        ' post code at 196.
        Call DrawStr(e, "【5.工事施工者】", posx, posy + 178.4, 9, 1)
        Call DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 182.8, 9, 1)
        Call DrawStr(e, "【ﾛ.営業所名】", posx + 7, posy + 187.2, 9, 1)
        Call DrawStr(e, "建築業の許可", posx + 34.5, posy + 187.2, 9, 1)
        Call DrawStr(e, "(", posx + 58.5, posy + 187.2, 9, 1)
        Call DrawStr(e, ")", posx + 81.5, posy + 187.2, 9, 1)
        Call DrawStr(e, "第", posx + 86.5, posy + 187.2, 9, 1)
        Call DrawStr(e, "号", posx + 119, posy + 187.2, 9, 1)
        Call DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 196, 9, 1)
        Call DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 200.4, 9, 1)
        Call DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 204.8, 9, 1)

        ' The remarks label sits 4 below the 210.3 rule, and the rule at 224.2 closes the remarks
        ' area 9.9 below that label.
        Call DrawStr(e, "【6.備考】", posx, posy + 214.3, 9, 1)
    End Sub
    ''' <summary>
    ''' Draws the ruled grid and labels of the page marked （第三面）, where each numbered item gets its
    ''' own band between two rules.
    ''' </summary>
    Private Sub PrintLayer83(ByVal e As PrintPageEventArgs)
        ' A single-row item takes 9.5 between rules (28.3 → 37.8, 64.9 → 74.4 … 102.9 → 112.4),
        ' with its label 4 below the upper rule. Multi-row items stretch to 18.3 (10 → 28.3), 27.1
        ' (37.8 → 64.9) and 22.7 (112.4 → 135.1).
        Call DrawKeisen(e, posx, posy + 10, 3, xmax)
        Call DrawKeisen(e, posx, posy + 28.3, 3, xmax)
        Call DrawKeisen(e, posx, posy + 37.8, 3, xmax)
        Call DrawKeisen(e, posx, posy + 64.9, 3, xmax)
        Call DrawKeisen(e, posx, posy + 74.4, 3, xmax)
        Call DrawKeisen(e, posx, posy + 83.9, 3, xmax)
        Call DrawKeisen(e, posx, posy + 93.4, 3, xmax)
        Call DrawKeisen(e, posx, posy + 102.9, 3, xmax)
        Call DrawKeisen(e, posx, posy + 112.4, 3, xmax)
        Call DrawKeisen(e, posx, posy + 135.1, 3, xmax)
        Call DrawKeisen(e, posx, posy + 149, 3, xmax)
        Dim test As String = "（第三面）"
        Call DrawPositionStr(e, test, posx, posy, 156.0, 9, 1)
        ' The title line at 4.5 lies above the first rule at 10, outside the ruled grid.
        Call DrawStr(e, "届出に係る工事の概況", posx + 2.5, posy + 4.5, 9, 1)
        Call DrawStr(e, "【1.建築場所】", posx, posy + 14, 9, 1)
        Call DrawStr(e, "【ｲ.地名地番】", posx + 7, posy + 18.4, 9, 1)
        Call DrawStr(e, "【ﾛ.住居表示】", posx + 7, posy + 22.8, 9, 1)
        Call DrawStr(e, "【2.用途地域】", posx, posy + 32.3, 9, 1)
        Call DrawStr(e, "【3.届出に係る建築物の概要】", posx, posy + 41.8, 9, 1)
        ' The building number is written between "(番号" at 48.5 and ")" at 78, on the same row as
        ' its heading.
        Call DrawStr(e, "(番号", posx + 48.5, posy + 41.8, 9, 1)
        Call DrawStr(e, ")", posx + 78, posy + 41.8, 9, 1)
        Call DrawStr(e, "【ｲ.用途】", posx + 7, posy + 46.2, 9, 1)
        Call DrawStr(e, "【ﾛ.構造】", posx + 7, posy + 50.6, 9, 1)
        Call DrawStr(e, "一部", posx + 83.5, posy + 50.6, 9, 1)
        Call DrawStr(e, "【ﾊ.階数】", posx + 7, posy + 55, 9, 1)
        Call DrawStr(e, "地上", posx + 43, posy + 55, 9, 1)
        Call DrawStr(e, "地下", posx + 71, posy + 55, 9, 1)
        Call DrawStr(e, "【ﾆ.床面積の合計】", posx + 7, posy + 59.4, 9, 1)
        Call DrawStr(e, "【4.確認済証番号】", posx, posy + 68.9, 9, 1)
        Call DrawStr(e, "第", posx + 48.5, posy + 68.9, 9, 1)
        Call DrawStr(e, "号", posx + 81.5, posy + 68.9, 9, 1)
        Call DrawStr(e, "【5.確認済証交付年月日】", posx, posy + 78.4, 9, 1)
        ' The era label, 年, 月 and 日 sit at the same x positions (48.5, 61.5, 71.5, 81.5) on all
        ' three date rows, so the dates line up. Values fill the 13- and 10-wide gaps between
        ' them.
        Call DrawStr(e, "平成", posx + 48.5, posy + 78.4, 9, 1)
        Call DrawStr(e, "年", posx + 61.5, posy + 78.4, 9, 1)
        Call DrawStr(e, "月", posx + 71.5, posy + 78.4, 9, 1)
        Call DrawStr(e, "日", posx + 81.5, posy + 78.4, 9, 1)
        Call DrawStr(e, "【6.確認済証交付者】", posx, posy + 87.9, 9, 1)
        Call DrawStr(e, "【7.工事着手年月日】", posx, posy + 97.4, 9, 1)
        Call DrawStr(e, "平成", posx + 48.5, posy + 97.4, 9, 1)
        Call DrawStr(e, "年", posx + 61.5, posy + 97.4, 9, 1)
        Call DrawStr(e, "月", posx + 71.5, posy + 97.4, 9, 1)
        Call DrawStr(e, "日", posx + 81.5, posy + 97.4, 9, 1)
        Call DrawStr(e, "【8.工事完了年月日】", posx, posy + 106.9, 9, 1)
        Call DrawStr(e, "平成", posx + 48.5, posy + 106.9, 9, 1)
        Call DrawStr(e, "年", posx + 61.5, posy + 106.9, 9, 1)
        Call DrawStr(e, "月", posx + 71.5, posy + 106.9, 9, 1)
        Call DrawStr(e, "日", posx + 81.5, posy + 106.9, 9, 1)
        Call DrawStr(e, "【9.確認以降の軽微な変更の概要】", posx, posy + 116.4, 9, 1)
        Call DrawStr(e, "【ｲ.変更された設計図書の種類】", posx + 7, posy + 120.8, 9, 1)
        Call DrawStr(e, "【ﾛ.変更の概要】", posx + 7, posy + 125.2, 9, 1)
        Call DrawStr(e, "【10.備考】", posx, posy + 139.1, 9, 1)
    End Sub
    ''' <summary>
    ''' Writes Layer81's entered text at fixed offsets from posx/posy in the
    ''' PrintFontSize/PrintFontBold style. It draws no rules or labels.
    ''' </summary>
    Private Sub PrintDataLayer81(ByVal e As PrintPageEventArgs)

        'ここで全てのデータ描画を行う。
        '工事監理者、工事施主氏名
        Call DrawStr(e, Layer81.Director, posx + 27, posy + 80, PrintFontSize, PrintFontBold)

        '日付
        Dim posyy As Single = posy + 90
        ' Each date part is drawn only when non-empty, and each check stands alone. A blank month
        ' still leaves year and day printed. All three share row posy + 90, at x offsets 113.5,
        ' 124.5 and 135.5, 11 apart.
        If Layer81.PassesYear <> "" Then
            Call DrawRightStr(e, Layer81.PassesYear, posx + 113.5, posyy, PrintFontSize, PrintFontBold)
        End If
        If Layer81.PassesMonth <> "" Then
            Call DrawRightStr(e, Layer81.PassesMonth, posx + 124.5, posyy, PrintFontSize, PrintFontBold)
        End If
        If Layer81.PassesDay <> "" Then
            Call DrawRightStr(e, Layer81.PassesDay, posx + 135.5, posyy, PrintFontSize, PrintFontBold)
        End If

        '建築物
        Call DrawStr(e, Layer81.NotificationName, posx + 33, posy + 100.8, PrintFontSize, PrintFontBold)
        ' The second name line is drawn 5 below the first at the same x + 33. Both are drawn
        ' unconditionally, unlike the date parts.
        Call DrawStr(e, Layer81.NotificationName2, posx + 33, posy + 105.8, PrintFontSize, PrintFontBold)

    End Sub
End Class
