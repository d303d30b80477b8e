Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Drawing.Printing

Partial Public Class PrintForm06
    Inherits System.Windows.Forms.Form

    '
    ' 印刷の開始位置
    '

    ''' <summary>
    ''' Draws the rules and fixed labels for sections 5 to 7. No field values are drawn here.
    ''' </summary>
    Private Sub PrintLayer213(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '申請者・設計者・工事監理者及び工事施工者に関する事項' 背景
        Call DrawKeisen(e, posx, posy + 45.1F, 2, xmax)
        Call DrawKeisen(e, posx, posy + 89.8F, 2, xmax)
        ' The last two blocks have no sub-heading, so they are one row (4.4) shorter than the
        ' first two. The rules step 44.7, then 40.3.
        Call DrawKeisen(e, posx, posy + 130.1F, 2, xmax)
        Call DrawKeisen(e, posx, posy + 170.4F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 206.3F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 220.2F, 3, xmax)

        Call DrawStr(e, "【5.工事監理者】", posx, posy, 9, 1)
        ' Rows within a block step by 4.4.
        Call DrawStr(e, "(代表となる工事監理者)", posx + 3.5F, posy + 4.4F, 9, 1)
        ' The bracket and label x positions in this row (43 and 55, 82 and 105, 109.5, 139) repeat
        ' in all four blocks. Change them together.
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 8.8F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 8.8F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 8.8F, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 8.8F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 8.8F, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 8.8F, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5F, posy + 8.8F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 8.8F, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 13.2F, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 17.6F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 17.6F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 17.6F, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 17.6F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 17.6F, 9, 1)
        Call DrawStr(e, ")", posx + 98.5F, posy + 17.6F, 9, 1)
        ' 知事登録第 is wider than 登録第, so it starts at 102.5 and the bracket before it closes at 98.5.
        ' 号 stays at 139 in both row types.
        Call DrawStr(e, "知事登録第", posx + 102.5F, posy + 17.6F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 17.6F, 9, 1)
        ' The row at 22.0 is left empty between ﾊ and ﾆ, and every block keeps the same gap.
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 26.4F, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 30.8F, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 35.2F, 9, 1)
        Call DrawStr(e, "【ﾄ.工事と照合する設計図書】", posx + 7, posy + 39.6F, 9, 1)

        Call DrawStr(e, "(その他の工事監理者)", posx + 3.5F, posy + 49.1F, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 53.5F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 53.5F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 53.5F, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 53.5F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 53.5F, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 53.5F, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5F, posy + 53.5F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 53.5F, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 57.9F, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 62.3F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 62.3F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 62.3F, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 62.3F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 62.3F, 9, 1)
        Call DrawStr(e, ")", posx + 98.5F, posy + 62.3F, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5F, posy + 62.3F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 62.3F, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 71.1F, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 75.5F, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 79.9F, 9, 1)
        Call DrawStr(e, "【ﾄ.工事と照合する設計図書】", posx + 7, posy + 84.3F, 9, 1)

        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 93.8F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 93.8F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 93.8F, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 93.8F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 93.8F, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 93.8F, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5F, posy + 93.8F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 93.8F, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 98.2F, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 102.6F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 102.6F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 102.6F, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 102.6F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 102.6F, 9, 1)
        Call DrawStr(e, ")", posx + 98.5F, posy + 102.6F, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5F, posy + 102.6F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 102.6F, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 111.4F, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 115.8F, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 120.2F, 9, 1)
        Call DrawStr(e, "【ﾄ.工事と照合する設計図書】", posx + 7, posy + 124.6F, 9, 1)

        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 134.1F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 134.1F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 134.1F, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 134.1F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 134.1F, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 134.1F, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5F, posy + 134.1F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 134.1F, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 138.5F, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 142.9F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 142.9F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 142.9F, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 142.9F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 142.9F, 9, 1)
        Call DrawStr(e, ")", posx + 98.5F, posy + 142.9F, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5F, posy + 142.9F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 142.9F, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 151.7F, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 156.1F, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 160.5F, 9, 1)
        Call DrawStr(e, "【ﾄ.工事と照合する設計図書】", posx + 7, posy + 164.9F, 9, 1)

        Call DrawStr(e, "【6.工事施工者】", posx, posy + 174.4F, 9, 1)
        Call DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 178.8F, 9, 1)
        Call DrawStr(e, "【ﾛ.営業所名】", posx + 7, posy + 183.2F, 9, 1)
        ' The licence row uses its own bracket pair (58.5 and 81.5) and puts 号 at 119, unlike the
        ' supervisor rows.
        Call DrawStr(e, "建築業の許可", posx + 34.5F, posy + 183.2F, 9, 1)
        Call DrawStr(e, "(", posx + 58.5F, posy + 183.2F, 9, 1)
        Call DrawStr(e, ")", posx + 81.5F, posy + 183.2F, 9, 1)
        Call DrawStr(e, "第", posx + 86.5F, posy + 183.2F, 9, 1)
        Call DrawStr(e, "号", posx + 119, posy + 183.2F, 9, 1)
        Call DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 192, 9, 1)
        Call DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 196.4F, 9, 1)
        Call DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 200.8F, 9, 1)
        Call DrawStr(e, "【7.備考】", posx, posy + 210.3F, 9, 1)

    End Sub

    ''' <summary>
    ''' Draws the second page of the 建築計画概要書: its rules, checkboxes and fixed labels. Only the
    ''' fourth fire-zone option depends on data.
    ''' </summary>
    Private Sub PrintLayer221(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim strr As String
        Dim dottedFont As Font
        Dim sizee As SizeF = New SizeF
        '建築計画概要書' 背景
        Call DrawKeisen(e, posx, posy + 14.0F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 21.5F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 29.0F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 44.5F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 52.0F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 59.5F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 75.0F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 130.5F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 138.0F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 149.5F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 165.0F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 204.5F, 3, xmax)
        Call DrawKeisen(e, posx, posy + 220.0F, 3, xmax)

        ' Each checkbox sits 3.6 left of its label. For example, the box at 5.7 pairs with the
        ' label at 9.3, and the box at 39.7 with the label at 43.3. Move a box and its label
        ' together.
        Call DrawCheckBox(e, posx + 5.7F, posy + 35.5F)
        Call DrawCheckBox(e, posx + 39.7F, posy + 35.5F)
        Call DrawCheckBox(e, posx + 65.8F, posy + 35.5F)
        Call DrawCheckBox(e, posx + 99.5F, posy + 35.5F)
        Call DrawCheckBox(e, posx + 5.7F, posy + 39.5F)
        Call DrawCheckBox(e, posx + 53.5F, posy + 39.5F)

        Call DrawCheckBox(e, posx + 28.2F, posy + 47.0F)
        Call DrawCheckBox(e, posx + 50.5F, posy + 47.0F)
        Call DrawCheckBox(e, posx + 76.7F, posy + 47.0F)
        ' The fourth fire-zone checkbox and its label appear only when Layer22.Fire is 4. The
        ' other three boxes are always drawn. Keep this condition the same as the one on the label
        ' below.
        If (Layer22.Fire = 4) Then Call DrawCheckBox(e, posx + 99.0F, posy + 47.0F)

        Call DrawCheckBox(e, posx + 5.7F, posy + 144.5F)
        Call DrawCheckBox(e, posx + 18.8F, posy + 144.5F)
        Call DrawCheckBox(e, posx + 32.0F, posy + 144.5F)
        Call DrawCheckBox(e, posx + 45.2F, posy + 144.5F)
        Call DrawCheckBox(e, posx + 58.5F, posy + 144.5F)
        Call DrawCheckBox(e, posx + 79.2F, posy + 144.5F)
        Call DrawCheckBox(e, posx + 107.5F, posy + 144.5F)

        strr = "建築計画概要書"
        Call DrawStr(e, strr, posx + 48.5F, posy, 14, 1)
        ' The width is measured with ＭＳ 明朝 at size 14. If DrawStr draws the title in another face
        ' or size, the subtitle will overlap the title or leave a gap after it.
        dottedFont = New Font("ＭＳ 明朝", 14, FontStyle.Regular)
        sizee = MeasureStringInPage(strr, dottedFont)
        ' The subtitle goes right after the measured title width plus a gap of 2. MeasureString
        ' returns its size in the Graphics page unit, so this sum lines up only if the posx
        ' offsets use that same unit.
        Dim temp As Single = posx + sizee.Width + 48.5F + 2
        strr = "（第二面）"
        ' Drawn 1.5 lower than the size-14 title, which is drawn at posy.
        Call DrawStr(e, strr, temp, posy + 1.5F, 9, 1)
        Call DrawStr(e, "建築物及びその敷地に関する事項", posx + 2.5F, posy + 10.0F, 9, 1)
        Call DrawStr(e, "【1.地名地番】", posx, posy + 16.5F, 9, 1)
        Call DrawStr(e, "【2.住居表示】", posx, posy + 24.0F, 9, 1)
        Call DrawStr(e, "【3.都市計画区域及び準都市計画区域の内外の別等】", posx, posy + 31.5F, 9, 1)
        Call DrawStr(e, "都市計画区域内（", posx + 9.3F, posy + 35.5F, 9, 1)
        Call DrawStr(e, "市街化区域", posx + 43.3F, posy + 35.5F, 9, 1)
        Call DrawStr(e, "市街化調整区域", posx + 69.4F, posy + 35.5F, 9, 1)
        Call DrawStr(e, "区域区分非設定）", posx + 103.1F, posy + 35.5F, 9, 1)
        Call DrawStr(e, "準都市計画区域内", posx + 9.3F, posy + 39.5F, 9, 1)
        Call DrawStr(e, "都市計画区域及び準都市計画区域外", posx + 57.1F, posy + 39.5F, 9, 1)
        Call DrawStr(e, "【4.防火地域等】", posx, posy + 47.0F, 9, 1)
        Call DrawStr(e, "防火地域", posx + 31.8F, posy + 47.0F, 9, 1)
        Call DrawStr(e, "準防火地域", posx + 54.1F, posy + 47.0F, 9, 1)
        Call DrawStr(e, "指定なし", posx + 80.3F, posy + 47.0F, 9, 1)
        ' Same condition as the fourth checkbox above, so the box and its name always appear
        ' together.
        If (Layer22.Fire = 4) Then Call DrawStr(e, Layer22.Fire4Name, posx + 102.6F, posy + 47.0F, 9, 1)

        Call DrawStr(e, "【5.その他の区域、地域、地区又は街区】", posx, posy + 54.5F, 9, 1)
        Call DrawStr(e, "【6.道路】", posx, posy + 62.0F, 9, 1)
        Call DrawStr(e, "【ｲ.幅員】", posx + 7, posy + 66.0F, 9, 1)
        Call DrawStr(e, "【ﾛ.敷地と接している部分の長さ】", posx + 7, posy + 70.0F, 9, 1)
        Call DrawStr(e, "【7.敷地面積】", posx, posy + 77.5F, 9, 1)
        Call DrawStr(e, "【ｲ.敷地面積】", posx + 7, posy + 81.5F, 9, 1)
        ' There are four bracket columns, each 19 wide, at a pitch of 23.5 (38, 61.5, 85, 108.5).
        ' The rows below reuse these x values, and only the last closing bracket carries the unit.
        Call DrawStr(e, "(1)", posx + 31, posy + 81.5F, 9, 1)
        Call DrawStr(e, "(", posx + 38, posy + 81.5F, 9, 1)
        Call DrawStr(e, ")", posx + 57, posy + 81.5F, 9, 1)
        Call DrawStr(e, "(", posx + 61.5F, posy + 81.5F, 9, 1)
        Call DrawStr(e, ")", posx + 80.5F, posy + 81.5F, 9, 1)
        Call DrawStr(e, "(", posx + 85, posy + 81.5F, 9, 1)
        Call DrawStr(e, ")", posx + 104, posy + 81.5F, 9, 1)
        Call DrawStr(e, "(", posx + 108.5F, posy + 81.5F, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 127.5F, posy + 81.5F, 9, 1)
        Call DrawStr(e, "(2)", posx + 31, posy + 85.5F, 9, 1)
        Call DrawStr(e, "(", posx + 38, posy + 85.5F, 9, 1)
        Call DrawStr(e, ")", posx + 57, posy + 85.5F, 9, 1)
        Call DrawStr(e, "(", posx + 61.5F, posy + 85.5F, 9, 1)
        Call DrawStr(e, ")", posx + 80.5F, posy + 85.5F, 9, 1)
        Call DrawStr(e, "(", posx + 85, posy + 85.5F, 9, 1)
        Call DrawStr(e, ")", posx + 104, posy + 85.5F, 9, 1)
        Call DrawStr(e, "(", posx + 108.5F, posy + 85.5F, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 127.5F, posy + 85.5F, 9, 1)
        Call DrawStr(e, "【ﾛ.用途地域等】", posx + 7, posy + 89.5F, 9, 1)
        Call DrawStr(e, "(", posx + 38, posy + 89.5F, 9, 1)
        Call DrawStr(e, ")", posx + 57, posy + 89.5F, 9, 1)
        Call DrawStr(e, "(", posx + 61.5F, posy + 89.5F, 9, 1)
        Call DrawStr(e, ")", posx + 80.5F, posy + 89.5F, 9, 1)
        Call DrawStr(e, "(", posx + 85, posy + 89.5F, 9, 1)
        Call DrawStr(e, ")", posx + 104, posy + 89.5F, 9, 1)
        Call DrawStr(e, "(", posx + 108.5F, posy + 89.5F, 9, 1)
        Call DrawStr(e, ")", posx + 127.5F, posy + 89.5F, 9, 1)
        ' This label is too long to share a row with the bracket columns, so its brackets drop one
        ' row, to 97.5. The 建ぺい率 and 共用の廊下等 rows do the same.
        Call DrawStr(e, "【ﾊ.建築基準法第52条第１項及び第２項の規定による建築物の容積率】", posx + 7, posy + 93.5F, 9, 1)
        Call DrawStr(e, "(", posx + 38, posy + 97.5F, 9, 1)
        Call DrawStr(e, ")", posx + 57, posy + 97.5F, 9, 1)
        Call DrawStr(e, "(", posx + 61.5F, posy + 97.5F, 9, 1)
        Call DrawStr(e, ")", posx + 80.5F, posy + 97.5F, 9, 1)
        Call DrawStr(e, "(", posx + 85, posy + 97.5F, 9, 1)
        Call DrawStr(e, ")", posx + 104, posy + 97.5F, 9, 1)
        Call DrawStr(e, "(", posx + 108.5F, posy + 97.5F, 9, 1)
        Call DrawStr(e, ") ％", posx + 127.5F, posy + 97.5F, 9, 1)
        Call DrawStr(e, "【ﾆ.建築基準法第53条第１項の規定による建築物の建ぺい率】", posx + 7, posy + 101.5F, 9, 1)
        Call DrawStr(e, "(", posx + 38, posy + 105.5F, 9, 1)
        Call DrawStr(e, ")", posx + 57, posy + 105.5F, 9, 1)
        Call DrawStr(e, "(", posx + 61.5F, posy + 105.5F, 9, 1)
        Call DrawStr(e, ")", posx + 80.5F, posy + 105.5F, 9, 1)
        Call DrawStr(e, "(", posx + 85, posy + 105.5F, 9, 1)
        Call DrawStr(e, ")", posx + 104, posy + 105.5F, 9, 1)
        Call DrawStr(e, "(", posx + 108.5F, posy + 105.5F, 9, 1)
        Call DrawStr(e, ") ％", posx + 127.5F, posy + 105.5F, 9, 1)
        Call DrawStr(e, "【ﾎ.敷地面積の合計】", posx + 7, posy + 109.5F, 9, 1)
        Call DrawStr(e, "(1)", posx + 42, posy + 109.5F, 9, 1)
        Call DrawStr(e, "(2)", posx + 42, posy + 113.5F, 9, 1)
        Call DrawStr(e, "【ﾍ.敷地に建築可能な延べ面積を敷地面積で除した数値】", posx + 7, posy + 117.5F, 9, 1)
        Call DrawStr(e, "【ﾄ.敷地に建築可能な建築面積を敷地面積で除した数値】", posx + 7, posy + 121.5F, 9, 1)
        Call DrawStr(e, "【ﾁ.備考】", posx + 7, posy + 125.5F, 9, 1)
        Call DrawStr(e, "【8.主要用途】", posx, posy + 133.0F, 9, 1)
        Call DrawStr(e, "(区分", posx + 33, posy + 133.0F, 9, 1)
        Call DrawStr(e, ")", posx + 59.5F, posy + 133.0F, 9, 1)
        Call DrawStr(e, "【9.工事種別】", posx, posy + 140.5F, 9, 1)
        Call DrawStr(e, "新築", posx + 9.3F, posy + 144.5F, 9, 1)
        Call DrawStr(e, "増築", posx + 22.4F, posy + 144.5F, 9, 1)
        Call DrawStr(e, "改築", posx + 35.6F, posy + 144.5F, 9, 1)
        Call DrawStr(e, "移転", posx + 48.8F, posy + 144.5F, 9, 1)
        Call DrawStr(e, "用途変更", posx + 62.1F, posy + 144.5F, 9, 1)
        Call DrawStr(e, "大規模の修繕", posx + 82.8F, posy + 144.5F, 9, 1)
        Call DrawStr(e, "大規模の模様替", posx + 111.1F, posy + 144.5F, 9, 1)
        Call DrawStr(e, "【10.建築面積】", posx, posy + 152.0F, 9, 1)
        ' The header brackets start at the same x as the value brackets in the row below (39,
        ' 72.5, 106), so each header sits over its column.
        Call DrawStr(e, "(申請部分", posx + 39, posy + 152.0F, 9, 1)
        Call DrawStr(e, ")", posx + 68.5F, posy + 152.0F, 9, 1)
        Call DrawStr(e, "(申請以外の部分", posx + 72.5F, posy + 152.0F, 9, 1)
        Call DrawStr(e, ")", posx + 102.0F, posy + 152.0F, 9, 1)
        Call DrawStr(e, "(合計", posx + 106.0F, posy + 152.0F, 9, 1)
        Call DrawStr(e, ")", posx + 135.5F, posy + 152.0F, 9, 1)
        Call DrawStr(e, "【ｲ.建築面積】", posx + 7, posy + 156.0F, 9, 1)
        Call DrawStr(e, "(", posx + 39, posy + 156.0F, 9, 1)
        Call DrawStr(e, ")", posx + 68.5F, posy + 156.0F, 9, 1)
        Call DrawStr(e, "(", posx + 72.5F, posy + 156.0F, 9, 1)
        Call DrawStr(e, ")", posx + 102.0F, posy + 156.0F, 9, 1)
        Call DrawStr(e, "(", posx + 106.0F, posy + 156.0F, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 135.5F, posy + 156.0F, 9, 1)
        Call DrawStr(e, "【ﾛ.建ぺい率】", posx + 7, posy + 160.0F, 9, 1)
        Call DrawStr(e, "【11.延べ面積】", posx, posy + 167.5F, 9, 1)
        ' As with 建築面積, the headers start at the value columns below (49, 80, 111), here with a
        ' pitch of 31.
        Call DrawStr(e, "(申請部分", posx + 49, posy + 167.5F, 9, 1)
        Call DrawStr(e, ")", posx + 77, posy + 167.5F, 9, 1)
        Call DrawStr(e, "(申請以外の部分", posx + 80, posy + 167.5F, 9, 1)
        Call DrawStr(e, ")", posx + 108.0F, posy + 167.5F, 9, 1)
        Call DrawStr(e, "(合計", posx + 111.0F, posy + 167.5F, 9, 1)
        Call DrawStr(e, ")", posx + 139.0F, posy + 167.5F, 9, 1)
        Call DrawStr(e, "【ｲ.建築物全体】", posx + 7, posy + 171.5F, 9, 1)
        Call DrawStr(e, "(", posx + 49, posy + 171.5F, 9, 1)
        Call DrawStr(e, ")", posx + 77, posy + 171.5F, 9, 1)
        Call DrawStr(e, "(", posx + 80, posy + 171.5F, 9, 1)
        Call DrawStr(e, ")", posx + 108.0F, posy + 171.5F, 9, 1)
        Call DrawStr(e, "(", posx + 111.0F, posy + 171.5F, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 139.0F, posy + 171.5F, 9, 1)
        Call DrawStr(e, "【ﾛ.地階の住宅の部分】", posx + 7, posy + 175.5F, 9, 1)
        Call DrawStr(e, "(", posx + 49, posy + 175.5F, 9, 1)
        Call DrawStr(e, ")", posx + 77, posy + 175.5F, 9, 1)
        Call DrawStr(e, "(", posx + 80, posy + 175.5F, 9, 1)
        Call DrawStr(e, ")", posx + 108.0F, posy + 175.5F, 9, 1)
        Call DrawStr(e, "(", posx + 111.0F, posy + 175.5F, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 139.0F, posy + 175.5F, 9, 1)
        Call DrawStr(e, "【ﾊ.共同住宅の共用の廊下等の部分】", posx + 7, posy + 179.5F, 9, 1)
        Call DrawStr(e, "(", posx + 49, posy + 183.5F, 9, 1)
        Call DrawStr(e, ")", posx + 77, posy + 183.5F, 9, 1)
        Call DrawStr(e, "(", posx + 80, posy + 183.5F, 9, 1)
        Call DrawStr(e, ")", posx + 108.0F, posy + 183.5F, 9, 1)
        Call DrawStr(e, "(", posx + 111.0F, posy + 183.5F, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 139.0F, posy + 183.5F, 9, 1)
        Call DrawStr(e, "【ﾆ.自動車車庫等の部分】", posx + 7, posy + 187.5F, 9, 1)
        Call DrawStr(e, "(", posx + 49, posy + 187.5F, 9, 1)
        Call DrawStr(e, ")", posx + 77, posy + 187.5F, 9, 1)
        Call DrawStr(e, "(", posx + 80, posy + 187.5F, 9, 1)
        Call DrawStr(e, ")", posx + 108.0F, posy + 187.5F, 9, 1)
        Call DrawStr(e, "(", posx + 111.0F, posy + 187.5F, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 139.0F, posy + 187.5F, 9, 1)
        Call DrawStr(e, "【ﾎ.住宅の部分】", posx + 7, posy + 191.5F, 9, 1)
        Call DrawStr(e, "(", posx + 49, posy + 191.5F, 9, 1)
        Call DrawStr(e, ")", posx + 77, posy + 191.5F, 9, 1)
        Call DrawStr(e, "(", posx + 80, posy + 191.5F, 9, 1)
        Call DrawStr(e, ")", posx + 108.0F, posy + 191.5F, 9, 1)
        Call DrawStr(e, "(", posx + 111.0F, posy + 191.5F, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 139.0F, posy + 191.5F, 9, 1)
        Call DrawStr(e, "【ﾍ.延べ面積】", posx + 7, posy + 195.5F, 9, 1)
        Call DrawStr(e, "【ﾄ.容積率】", posx + 7, posy + 199.5F, 9, 1)
        Call DrawStr(e, "【12.建築物の数】", posx, posy + 207.0F, 9, 1)
        Call DrawStr(e, "【ｲ.申請に係る建築物の数】", posx + 7, posy + 211.0F, 9, 1)
        Call DrawStr(e, "【ﾛ.同一敷地内の他の建築物の数】", posx + 7, posy + 215.0F, 9, 1)
        Call DrawStr(e, "【13.建築物の高さ等】", posx, posy + 222.5F, 9, 1)
        ' The headers start at 50 and 85, the same x as the value brackets in the rows below.
        Call DrawStr(e, "(申請に係る建築物", posx + 50, posy + 222.5F, 9, 1)
        Call DrawStr(e, ")", posx + 82, posy + 222.5F, 9, 1)
        Call DrawStr(e, "(他の建築物", posx + 85, posy + 222.5F, 9, 1)
        Call DrawStr(e, ")", posx + 117, posy + 222.5F, 9, 1)
        Call DrawStr(e, "【ｲ.最高の高さ】", posx + 7, posy + 226.5F, 9, 1)
        Call DrawStr(e, "(", posx + 50, posy + 226.5F, 9, 1)
        Call DrawStr(e, ")", posx + 82, posy + 226.5F, 9, 1)
        Call DrawStr(e, "(", posx + 85, posy + 226.5F, 9, 1)
        Call DrawStr(e, ") ｍ", posx + 117, posy + 226.5F, 9, 1)
        Call DrawStr(e, "【ﾛ.階数】", posx + 7, posy + 230.5F, 9, 1)
        Call DrawStr(e, "地上", posx + 37.5F, posy + 230.5F, 9, 1)
        Call DrawStr(e, "(", posx + 50, posy + 230.5F, 9, 1)
        Call DrawStr(e, ")", posx + 82, posy + 230.5F, 9, 1)
        Call DrawStr(e, "(", posx + 85, posy + 230.5F, 9, 1)
        Call DrawStr(e, ")", posx + 117, posy + 230.5F, 9, 1)
        Call DrawStr(e, "地下", posx + 37.5F, posy + 234.5F, 9, 1)
        Call DrawStr(e, "(", posx + 50, posy + 234.5F, 9, 1)
        Call DrawStr(e, ")", posx + 82, posy + 234.5F, 9, 1)
        Call DrawStr(e, "(", posx + 85, posy + 234.5F, 9, 1)
        Call DrawStr(e, ")", posx + 117, posy + 234.5F, 9, 1)
        Call DrawStr(e, "【ﾊ.構造】", posx + 7, posy + 238.5F, 9, 1)
        Call DrawStr(e, "一部", posx + 78, posy + 238.5F, 9, 1)
    End Sub


End Class
