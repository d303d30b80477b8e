' Prints the fixed label layout for the third and fourth faces of the form, and the applicant data
' for the third face, onto the page in a PrintPageEventArgs. Every position is an offset from the
' shared posx and posy fields, so changing those shifts a whole face. The layout methods draw
' frame lines with DrawKeisen and label text at size 9. The data method instead uses the
' PrintFontSize and PrintFontBold fields. Each method only reads posx and posy, so printed values
' line up with their labels only when both methods draw from the same origin.
Partial Public Class PrintForm17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the third face's labels: two frame blocks from DrawKeisen at posy+6.5 and posy+73,
    ''' then label rows stepping 4.5 down from posy+9, e.g. ロ at 18, ハ at 27, ト at 58.5.
    ''' </summary>
    Private Sub PrintLayer28(e As System.Drawing.Printing.PrintPageEventArgs)
        '(第三面）（26）完了・認定の申請書の続き
        '（27）住宅其他の建築物の状況（十六号に掲げる非木造の建築物用）

        '第三面はDrawKeisen中にseenをインクリメント。

        '枠線
        Call DrawKeisen(e, posx, posy + 6.5, 3, xmax)
        '(第三面）（26)の住宅その他建築物の明細書(二号～十六号用）の１枚目（DrawKeisen中にseenをインクリメント）
        Call DrawKeisen(e, posx, posy + 73, 3, xmax)

        '（第三面）
        Dim MySeen As String = "（第三面）"
        Call DrawPositionStr(e, MySeen, posx, posy, 156, 9, 1)
        Call DrawStr(e, "【1.住宅部分の概要】", posx, posy + 9, 9, 1)
        'イ.番号
        Call DrawStr(e, "【ｲ.番号】", posx + 7, posy + 13.5, 9, 1)
        'ロ.新設とその他の別
        Call DrawStr(e, "【ﾛ.新設とその他の別】", posx + 7, posy + 18, 9, 1)
        ' The 新設 row offers all three choices, while the その他 row below leaves out (1) and keeps
        ' (2) and (3) at x 80 and 97, so both rows' choices stay in the same columns.
        Call DrawStr(e, "新設", posx + 51, posy + 18, 9, 1)
        Call DrawStr(e, "(", posx + 61.5, posy + 18, 9, 1)
        Call DrawStr(e, "(1) 新築", posx + 63.5, posy + 18, 9, 1)
        Call DrawStr(e, "(2) 増築", posx + 80, posy + 18, 9, 1)
        Call DrawStr(e, "(3) 改築)", posx + 97, posy + 18, 9, 1)
        Call DrawStr(e, "その他", posx + 51, posy + 22.5, 9, 1)
        Call DrawStr(e, "(", posx + 61.5, posy + 22.5, 9, 1)
        Call DrawStr(e, "(2) 増築", posx + 80, posy + 22.5, 9, 1)
        Call DrawStr(e, "(3) 改築)", posx + 97, posy + 22.5, 9, 1)
        'ハ.資金
        Call DrawStr(e, "【ﾊ.資金】", posx + 7, posy + 27, 9, 1)
        Call DrawStr(e, "(1) 民間資金", posx + 27, posy + 27, 9, 1)
        Call DrawStr(e, "(2) 公営", posx + 49, posy + 27, 9, 1)
        Call DrawStr(e, "(3) 独立行政法人住宅金融支援機構", posx + 64, posy + 27, 9, 1)
        ' The funding choices wrap to a second row 4.5 lower, reusing x 27 so that (4) starts
        ' directly under (1).
        Call DrawStr(e, "(4) 独立行政法人都市再生機構", posx + 27, posy + 31.5, 9, 1)
        Call DrawStr(e, "(5) その他", posx + 85.5, posy + 31.5, 9, 1)
        'ニ.建築工法
        Call DrawStr(e, "【ﾆ.建築工法】", posx + 7, posy + 36, 9, 1)
        Call DrawStr(e, "(1) 在来工法", posx + 31, posy + 36, 9, 1)
        Call DrawStr(e, "(2) プレハブ工法", posx + 55, posy + 36, 9, 1)
        Call DrawStr(e, "(3) 枠組壁工法", posx + 85.5, posy + 36, 9, 1)
        'ホ.種類
        Call DrawStr(e, "【ﾎ.種類】", posx + 7, posy + 40.5, 9, 1)
        Call DrawStr(e, "(1) 専用住宅", posx + 27, posy + 40.5, 9, 1)
        ' Each of the three 種類 rows repeats the same bracketed sub-choices at x 56, 58, 85 and
        ' 112, so the detached, row-house and apartment options line up across 専用, 併用 and その他.
        Call DrawStr(e, "(", posx + 56, posy + 40.5, 9, 1)
        Call DrawStr(e, "(1) 一戸建住宅", posx + 58, posy + 40.5, 9, 1)
        Call DrawStr(e, "(2) 長屋建住宅", posx + 85, posy + 40.5, 9, 1)
        Call DrawStr(e, "(3) 共同住宅)", posx + 112, posy + 40.5, 9, 1)
        Call DrawStr(e, "(2) 併用住宅", posx + 27, posy + 45, 9, 1)
        Call DrawStr(e, "(", posx + 56, posy + 45, 9, 1)
        Call DrawStr(e, "(1) 一戸建住宅", posx + 58, posy + 45, 9, 1)
        Call DrawStr(e, "(2) 長屋建住宅", posx + 85, posy + 45, 9, 1)
        Call DrawStr(e, "(3) 共同住宅)", posx + 112, posy + 45, 9, 1)
        Call DrawStr(e, "(3) その他の住宅", posx + 27, posy + 49.5, 9, 1)
        Call DrawStr(e, "(", posx + 56, posy + 49.5, 9, 1)
        Call DrawStr(e, "(1) 一戸建住宅", posx + 58, posy + 49.5, 9, 1)
        Call DrawStr(e, "(2) 長屋建住宅", posx + 85, posy + 49.5, 9, 1)
        Call DrawStr(e, "(3) 共同住宅)", posx + 112, posy + 49.5, 9, 1)
        'ヘ.利用関係
        Call DrawStr(e, "【ﾍ.利用関係】", posx + 7, posy + 54, 9, 1)
        ' Four bracket pairs span x 40–62, 64–86, 88–110 and 112–134, one 24-wide column per
        ' tenure option; the ト and チ rows below reuse exactly these bracket positions so their
        ' values fall under the matching option.
        Call DrawStr(e, "(", posx + 40, posy + 54, 9, 1)
        Call DrawStr(e, "(1) 持家", posx + 42, posy + 54, 9, 1)
        Call DrawStr(e, ")", posx + 62, posy + 54, 9, 1)
        Call DrawStr(e, "(", posx + 64, posy + 54, 9, 1)
        Call DrawStr(e, "(2) 貸家", posx + 66, posy + 54, 9, 1)
        Call DrawStr(e, ")", posx + 86, posy + 54, 9, 1)
        Call DrawStr(e, "(", posx + 88, posy + 54, 9, 1)
        Call DrawStr(e, "(3) 給与住宅", posx + 90, posy + 54, 9, 1)
        Call DrawStr(e, ")", posx + 110, posy + 54, 9, 1)
        Call DrawStr(e, "(", posx + 112, posy + 54, 9, 1)
        Call DrawStr(e, "(4) 分譲住宅", posx + 114, posy + 54, 9, 1)
        Call DrawStr(e, ")", posx + 134, posy + 54, 9, 1)
        'ト.戸数
        Call DrawStr(e, "【ﾄ.戸数】", posx + 7, posy + 58.5, 9, 1)
        ' Only empty brackets are drawn on this row; the column meanings come from the 利用関係 row
        ' above it.
        Call DrawStr(e, "(", posx + 40, posy + 58.5, 9, 1)
        Call DrawStr(e, ")", posx + 62, posy + 58.5, 9, 1)
        Call DrawStr(e, "(", posx + 64, posy + 58.5, 9, 1)
        Call DrawStr(e, ")", posx + 86, posy + 58.5, 9, 1)
        Call DrawStr(e, "(", posx + 88, posy + 58.5, 9, 1)
        Call DrawStr(e, ")", posx + 110, posy + 58.5, 9, 1)
        Call DrawStr(e, "(", posx + 112, posy + 58.5, 9, 1)
        Call DrawStr(e, ")", posx + 134, posy + 58.5, 9, 1)
        'チ.工事部分の床面積の合計
        Call DrawStr(e, "【ﾁ.工事部分の", posx + 7, posy + 63, 9, 1)
        Call DrawStr(e, "(", posx + 40, posy + 63, 9, 1)
        Call DrawStr(e, ")", posx + 62, posy + 63, 9, 1)
        Call DrawStr(e, "(", posx + 64, posy + 63, 9, 1)
        Call DrawStr(e, ")", posx + 86, posy + 63, 9, 1)
        Call DrawStr(e, "(", posx + 88, posy + 63, 9, 1)
        Call DrawStr(e, ")", posx + 110, posy + 63, 9, 1)
        Call DrawStr(e, "(", posx + 112, posy + 63, 9, 1)
        Call DrawStr(e, ")", posx + 134, posy + 63, 9, 1)
        ' The チ label is split over two rows, with the second at posy+67.5 and indented 5.5
        ' further than the first at x 7.
        Call DrawStr(e, "床面積の合計】", posx + 12.5, posy + 67.5, 9, 1)

    End Sub

    ''' <summary>
    ''' Draws the fourth face's labels: frame blocks at posy+6.5 and posy+55.5, then numbered items
    ''' down the left edge at posx with their choices from x 32 onward.
    ''' </summary>
    Private Sub PrintLayer29(e As System.Drawing.Printing.PrintPageEventArgs)
        '（第四面）

        '（28）住宅其他の建築物の状況（十六号に掲げる非木造建築物において複数の建築物の場合及び
        '十七号確認に係る建築物用）
        '（29）住宅其他の建築物の状況（その他用途に供する木造建築物用）

        '第四面はDrawKeisen中にseenをインクリメント。

        '枠線
        Call DrawKeisen(e, posx, posy + 6.5, 3, xmax)
        '(第四面）（27)の住宅その他建築物の明細書(その他用途に供する非木造建築物用）の１枚目（DrawKeisen中にseenをインクリメント）
        Call DrawKeisen(e, posx, posy + 55.5, 3, xmax)

        '（第四面）
        Dim MySeen As String = "（第四面）"
        Call DrawPositionStr(e, MySeen, posx, posy, 156, 9, 1)
        Call DrawStr(e, "【1.主要用途】", posx, posy + 9, 9, 1)
        Call DrawStr(e, "(1) 居住専用建築物", posx + 32, posy + 9, 9, 1)
        ' Each usage choice gets an empty bracket pair from x 74 to 84 on the same row as its
        ' label, for a value to be written between them.
        Call DrawStr(e, "(", posx + 74, posy + 9, 9, 1)
        Call DrawStr(e, ")", posx + 84, posy + 9, 9, 1)
        Call DrawStr(e, "(2) 居住産業併用建築物", posx + 32, posy + 13.5, 9, 1)
        Call DrawStr(e, "(", posx + 74, posy + 13.5, 9, 1)
        Call DrawStr(e, ")", posx + 84, posy + 13.5, 9, 1)
        Call DrawStr(e, "(3) 産業専用建築物", posx + 32, posy + 18, 9, 1)
        Call DrawStr(e, "(", posx + 74, posy + 18, 9, 1)
        Call DrawStr(e, ")", posx + 84, posy + 18, 9, 1)

        Call DrawStr(e, "【2.除却要因】", posx, posy + 22.5, 9, 1)
        Call DrawStr(e, "(1) 老朽して危険があるため", posx + 32, posy + 22.5, 9, 1)
        Call DrawStr(e, "(2) その他", posx + 81, posy + 22.5, 9, 1)

        Call DrawStr(e, "【3.構造種別】", posx, posy + 27, 9, 1)
        Call DrawStr(e, "(1) 木造", posx + 32, posy + 27, 9, 1)
        Call DrawStr(e, "(2) その他", posx + 81, posy + 27, 9, 1)

        ' After a 5.0 step from the row at 27, the rows step 4.5 again, so items 4 to 8 sit at 32,
        ' 36.5, 41, 45.5 and 50.
        Call DrawStr(e, "【4.建築物の数】", posx, posy + 32, 9, 1)

        Call DrawStr(e, "【5.住宅の戸数】", posx, posy + 36.5, 9, 1)

        Call DrawStr(e, "【6.住宅の利用関係】", posx, posy + 41, 9, 1)
        ' The three tenure choices are placed 17 apart, at x 39, 56 and 73.
        Call DrawStr(e, "(1) 持家", posx + 39, posy + 41, 9, 1)
        Call DrawStr(e, "(2) 貸家", posx + 56, posy + 41, 9, 1)
        Call DrawStr(e, "(3) 給与住宅", posx + 73, posy + 41, 9, 1)

        Call DrawStr(e, "【7.建築物の床面積の合計】", posx, posy + 45.5, 9, 1)

        Call DrawStr(e, "【8.建築物の評価額】", posx, posy + 50, 9, 1)

    End Sub

    ''' <summary>
    ''' Fills the third face with values from Layer26, drawn in PrintFontSize and PrintFontBold
    ''' rather than the fixed size 9 the layout methods use; text rows within each party block step
    ''' 4 apart.
    ''' </summary>
    Private Sub PrintDataLayer26(e As System.Drawing.Printing.PrintPageEventArgs)
        '（第三面）
        '（26)の住宅その他建築物の明細書(二号～十六号用）の１枚目（DrawKeisen中にseenをインクリメント）

        '【へ.建築主】
        Dim posy_wk As Single
        ' posy_wk holds the single baseline shared by the year, month and day, so the three parts
        ' stay on one row.
        posy_wk = posy + 42.5
        ' Each date part is right-aligned against its own x, 11 apart (113.5, 124.5, 135.5), and
        ' an empty part is skipped entirely rather than drawn.
        If Layer26.PassesYear <> "" Then Call DrawRightStr(e, Layer26.PassesYear, posx + 113.5, posy_wk, PrintFontSize, PrintFontBold)
        If Layer26.PassesMonth <> "" Then Call DrawRightStr(e, Layer26.PassesMonth, posx + 124.5, posy_wk, PrintFontSize, PrintFontBold)
        If Layer26.PassesDay <> "" Then Call DrawRightStr(e, Layer26.PassesDay, posx + 135.5, posy_wk, PrintFontSize, PrintFontBold)
        Call DrawStr(e, Layer26.Director, posx + 20, posy + 46, PrintFontSize, PrintFontBold)

        ' indents is the shared left column posx+34 for most rows of the owner, designer,
        ' supervisor and contractor blocks, so changing it moves those rows together.
        Dim indents As Single
        '氏名
        indents = posx + 34
        ' The owner rows run at 64, 68, 72 and 76. As in the later blocks, the address is the two
        ' address fields joined with + and drawn as one string.
        Call DrawStr(e, Layer26.OwnerName, indents, posy + 64, PrintFontSize, PrintFontBold)
        'メール
        Call DrawStr(e, Layer26.OwnerMail, indents, posy + 68, PrintFontSize, PrintFontBold)
        '住所 都道府県＋市区町村
        Call DrawStr(e, Layer26.OwnerAddress1 + Layer26.OwnerAddress2, indents, posy + 72, PrintFontSize, PrintFontBold)
        '電話番号
        Call DrawStr(e, Layer26.OwnerTel, indents, posy + 76, PrintFontSize, PrintFontBold)

        '【へ.設計者】
        '氏名
        Call DrawStr(e, Layer26.ConstName, posx + 34, posy + 90, PrintFontSize, PrintFontBold)
        '登録番号・事務所名
        Call DrawStr(e, Layer26.ConstOfficeName, posx + 65, posy + 94, PrintFontSize, PrintFontBold)
        'メール
        Call DrawStr(e, Layer26.ConstMail, indents, posy + 98, PrintFontSize, PrintFontBold)
        '住所
        Call DrawStr(e, Layer26.ConstAddress1 + Layer26.ConstAddress2, indents, posy + 102, PrintFontSize, PrintFontBold)
        '電話番号
        Call DrawStr(e, Layer26.ConstTel, indents, posy + 106, PrintFontSize, PrintFontBold)

        '【へ.現場管理者】
        '氏名
        Call DrawStr(e, Layer26.SuperName, posx + 34, posy + 120, PrintFontSize, PrintFontBold)
        '登録番号・事務所名
        Call DrawStr(e, Layer26.SuperOfficeName, posx + 65, posy + 124, PrintFontSize, PrintFontBold)
        'メール
        Call DrawStr(e, Layer26.SuperMail, indents, posy + 128, PrintFontSize, PrintFontBold)
        '住所
        Call DrawStr(e, Layer26.SuperAddress1 + Layer26.SuperAddress2, indents, posy + 132, PrintFontSize, PrintFontBold)
        '電話番号
        Call DrawStr(e, Layer26.SuperTel, indents, posy + 136, PrintFontSize, PrintFontBold)

        ' The bond block uses its own x positions: the number at 63.5, the date parts
        ' right-aligned at 70.5, 81.5 and 92.5, and the guarantor's name at 57.
        Call DrawStr(e, Layer26.BondNumber, posx + 63.5, posy + 150, PrintFontSize, PrintFontBold) '保証証明書等の番号
        ' posy_wk is reused here as the bond date baseline, 4 below the number row.
        posy_wk = posy + 154
        If Layer26.BondDateYear <> "" Then Call DrawRightStr(e, Layer26.BondDateYear, posx + 70.5, posy_wk, PrintFontSize, PrintFontBold)
        If Layer26.BondDateMonth <> "" Then Call DrawRightStr(e, Layer26.BondDateMonth, posx + 81.5, posy_wk, PrintFontSize, PrintFontBold)
        If Layer26.BondDateDay <> "" Then Call DrawRightStr(e, Layer26.BondDateDay, posx + 92.5, posy_wk, PrintFontSize, PrintFontBold) '保証証明書等の年月日
        Call DrawStr(e, Layer26.BonderName, posx + 57, posy + 158, PrintFontSize, PrintFontBold) '保証契約者の氏名
        '【チ.工事施工者】 	氏名	住所   区分
        If Layer26.RemovalName = "未定" Then
            ' When RemovalName is exactly 未定, only that word is printed at posx+40, posy+168, and
            ' none of the other Removal fields appear. Any other value, including an empty one,
            ' goes to the full five-row block.
            Call DrawStr(e, "未定", posx + 40, posy + 168, PrintFontSize, PrintFontBold)
        Else
            indents = posx + 34
            ' The contractor block starts at posy+172, 4 below the undecided row, and steps 4 per
            ' row down to 188.
            Call DrawStr(e, Layer26.RemovalName, indents, posy + 172, PrintFontSize, PrintFontBold) '氏名
            '事務所名
            Call DrawStr(e, Layer26.RemovalOfficeName, indents, posy + 176, PrintFontSize, PrintFontBold)
            'メール
            Call DrawStr(e, Layer26.RemovalMail, indents, posy + 180, PrintFontSize, PrintFontBold)
            '住所
            Call DrawStr(e, Layer26.RemovalAddress1 + Layer26.RemovalAddress2, indents, posy + 184, PrintFontSize, PrintFontBold)
            'TEL
            Call DrawStr(e, Layer26.RemovalTel, indents, posy + 188, PrintFontSize, PrintFontBold)
        End If
    End Sub

End Class
