' Draws the fixed, data-free layout of the second page (titled （第二面）) of a building application
' form: horizontal rules, empty check boxes, item labels, brackets and units. Every position is an
' offset from the shared fields posx and posy, and each rule runs out to xmax, so the whole page
' moves with those fields. PrintLayer72 takes the PrintPageEventArgs of a print event and passes
' it to each drawing helper of the partial class, drawing all rules first, then the check boxes,
' then the text. It draws no entered values and returns nothing.
Imports System.Drawing.Printing

Partial Public Class PrintForm14
    Inherits Form

    ''' <summary>
    ''' Precondition: posx, posy and xmax must already hold this page's origin and right edge,
    ''' because the method reads them on every call and never sets them. All vertical offsets fall
    ''' between 4.8 (the section heading) and 233.5 (the last rule) below posy.
    ''' </summary>
    Private Sub PrintLayer72(ByVal e As PrintPageEventArgs)

        '横罫線 3
        DrawKeisen(e, posx, posy + 9.0F, 3, xmax)
        ' Each item's label sits 2.0 below the rule above it. For example, the rule at 16.5 pairs
        ' with 【2.住居表示】 at 18.5, and the rule at 24.0 pairs with item 3 at 26.0.
        DrawKeisen(e, posx, posy + 16.5F, 3, xmax)
        DrawKeisen(e, posx, posy + 24.0F, 3, xmax)
        DrawKeisen(e, posx, posy + 31.5F, 3, xmax)
        DrawKeisen(e, posx, posy + 39.0F, 3, xmax)
        ' The band from 39.0 to 54.5 is wider because item 5 holds two sub-rows, at 45.0 and 49.0.
        ' The next band, from 54.5 to 110.0, holds all of item 6.
        DrawKeisen(e, posx, posy + 54.5F, 3, xmax)
        DrawKeisen(e, posx, posy + 110.0F, 3, xmax)
        DrawKeisen(e, posx, posy + 117.5F, 3, xmax)
        DrawKeisen(e, posx, posy + 129.0F, 3, xmax)
        DrawKeisen(e, posx, posy + 144.5F, 3, xmax)
        ' The band from 144.5 to 184.0 holds item 10 and its six sub-rows, spaced 4.0 apart from
        ' 150.5 to 178.5.
        DrawKeisen(e, posx, posy + 184.0F, 3, xmax)
        DrawKeisen(e, posx, posy + 199.5F, 3, xmax)
        DrawKeisen(e, posx, posy + 207.0F, 3, xmax)
        DrawKeisen(e, posx, posy + 214.5F, 3, xmax)
        DrawKeisen(e, posx, posy + 222.0F, 3, xmax)
        ' This last rule closes the 【15.備考】 band that starts at 222.0; no label follows it.
        DrawKeisen(e, posx, posy + 233.5F, 3, xmax)

        ' Each check box sits 3.6 left of its caption, at the same vertical offset. For example,
        ' the box at 28.2 pairs with 防火地域 at 31.8, so moving a caption means moving its box by the
        ' same amount.
        DrawCheckBox(e, posx + 28.2F, posy + 26.0F)
        DrawCheckBox(e, posx + 50.5F, posy + 26.0F)
        DrawCheckBox(e, posx + 76.7F, posy + 26.0F)
        ' These seven boxes share row 123.5 with the seven construction-type captions of item 8
        ' drawn further below.
        DrawCheckBox(e, posx + 5.7F, posy + 123.5F)
        DrawCheckBox(e, posx + 18.8F, posy + 123.5F)
        DrawCheckBox(e, posx + 32.0F, posy + 123.5F)
        DrawCheckBox(e, posx + 45.2F, posy + 123.5F)
        DrawCheckBox(e, posx + 58.5F, posy + 123.5F)
        DrawCheckBox(e, posx + 79.2F, posy + 123.5F)
        DrawCheckBox(e, posx + 107.5F, posy + 123.5F)

        ' Only the page title goes through DrawPositionStr, with the extra 156.0 argument. All
        ' other text uses DrawStr at explicit offsets.
        Dim pageTitle As String = "（第二面）"
        DrawPositionStr(e, pageTitle, posx, posy, 156.0F, 9, 1)

        DrawStr(e, "建築物及びその敷地に関する事項", posx + 2.5F, posy + 4.8F, 9, 1)

        ' Item labels start at posx itself. Sub-item labels (ｲ, ﾛ, …) are indented 7.0 and stacked
        ' 4.0 apart.
        DrawStr(e, "【1.地名地番】", posx, posy + 11.0F, 9, 1)
        DrawStr(e, "【2.住居表示】", posx, posy + 18.5F, 9, 1)
        DrawStr(e, "【3.防火地域等】", posx, posy + 26.0F, 9, 1)
        DrawStr(e, "防火地域", posx + 31.8F, posy + 26.0F, 9, 1)
        DrawStr(e, "準防火地域", posx + 54.1F, posy + 26.0F, 9, 1)
        DrawStr(e, "指定なし", posx + 80.3F, posy + 26.0F, 9, 1)

        DrawStr(e, "【※4.その他の区域、地域、地区、街区】", posx, posy + 33.5F, 9, 1)
        DrawStr(e, "【5.道路】", posx, posy + 41.0F, 9, 1)
        DrawStr(e, "【ｲ.幅員】", posx + 7.0F, posy + 45.0F, 9, 1)
        DrawStr(e, "【ﾛ.敷地と接している部分の長さ】", posx + 7.0F, posy + 49.0F, 9, 1)
        DrawStr(e, "【6.敷地面積】", posx, posy + 56.5F, 9, 1)
        DrawStr(e, "【ｲ.敷地面積】", posx + 7.0F, posy + 60.5F, 9, 1)
        ' Site-area rows print four bracket columns. The openings sit 23.5 apart at 38.0, 61.5,
        ' 85.0 and 108.5, and each closing bracket comes 19.0 later, so column k opens at 38.0 +
        ' 23.5·k and closes at 57.0 + 23.5·k. The unit is appended to the last closing bracket.
        DrawStr(e, "(1)", posx + 31.0F, posy + 60.5F, 9, 1)
        DrawStr(e, "(", posx + 38.0F, posy + 60.5F, 9, 1)
        DrawStr(e, ")", posx + 57.0F, posy + 60.5F, 9, 1)
        DrawStr(e, "(", posx + 61.5F, posy + 60.5F, 9, 1)
        DrawStr(e, ")", posx + 80.5F, posy + 60.5F, 9, 1)
        DrawStr(e, "(", posx + 85.0F, posy + 60.5F, 9, 1)
        DrawStr(e, ")", posx + 104.0F, posy + 60.5F, 9, 1)
        DrawStr(e, "(", posx + 108.5F, posy + 60.5F, 9, 1)
        DrawStr(e, ") ㎡", posx + 127.5F, posy + 60.5F, 9, 1)

        ' Row (2) repeats row (1)'s column x values 4.0 lower, and ﾛ below repeats them again
        ' without a unit.
        DrawStr(e, "(2)", posx + 31.0F, posy + 64.5F, 9, 1)
        DrawStr(e, "(", posx + 38.0F, posy + 64.5F, 9, 1)
        DrawStr(e, ")", posx + 57.0F, posy + 64.5F, 9, 1)
        DrawStr(e, "(", posx + 61.5F, posy + 64.5F, 9, 1)
        DrawStr(e, ")", posx + 80.5F, posy + 64.5F, 9, 1)
        DrawStr(e, "(", posx + 85.0F, posy + 64.5F, 9, 1)
        DrawStr(e, ")", posx + 104.0F, posy + 64.5F, 9, 1)
        DrawStr(e, "(", posx + 108.5F, posy + 64.5F, 9, 1)
        DrawStr(e, ") ㎡", posx + 127.5F, posy + 64.5F, 9, 1)

        DrawStr(e, "【ﾛ.用途地域等】", posx + 7.0F, posy + 68.5F, 9, 1)
        DrawStr(e, "(", posx + 38.0F, posy + 68.5F, 9, 1)
        DrawStr(e, ")", posx + 57.0F, posy + 68.5F, 9, 1)
        DrawStr(e, "(", posx + 61.5F, posy + 68.5F, 9, 1)
        DrawStr(e, ")", posx + 80.5F, posy + 68.5F, 9, 1)
        DrawStr(e, "(", posx + 85.0F, posy + 68.5F, 9, 1)
        DrawStr(e, ")", posx + 104.0F, posy + 68.5F, 9, 1)
        DrawStr(e, "(", posx + 108.5F, posy + 68.5F, 9, 1)
        DrawStr(e, ")", posx + 127.5F, posy + 68.5F, 9, 1)

        ' Because this label is long, its bracket row drops to the next line (76.5) instead of
        ' sharing 72.5. The same split happens for ﾆ (80.5 and 84.5) and for item 10 ﾊ (158.5 and
        ' 162.5).
        DrawStr(e, "【ﾊ.建築基準法第52条第１項及び第２項の規定による建築物の容積率】", posx + 7.0F, posy + 72.5F, 9, 1)
        DrawStr(e, "(", posx + 38.0F, posy + 76.5F, 9, 1)
        DrawStr(e, ")", posx + 57.0F, posy + 76.5F, 9, 1)
        DrawStr(e, "(", posx + 61.5F, posy + 76.5F, 9, 1)
        DrawStr(e, ")", posx + 80.5F, posy + 76.5F, 9, 1)
        DrawStr(e, "(", posx + 85.0F, posy + 76.5F, 9, 1)
        DrawStr(e, ")", posx + 104.0F, posy + 76.5F, 9, 1)
        DrawStr(e, "(", posx + 108.5F, posy + 76.5F, 9, 1)
        DrawStr(e, ") ％", posx + 127.5F, posy + 76.5F, 9, 1)

        DrawStr(e, "【ﾆ.建築基準法第53条第１項の規定による建築物の建ぺい率】", posx + 7.0F, posy + 80.5F, 9, 1)
        DrawStr(e, "(", posx + 38.0F, posy + 84.5F, 9, 1)
        DrawStr(e, ")", posx + 57.0F, posy + 84.5F, 9, 1)
        DrawStr(e, "(", posx + 61.5F, posy + 84.5F, 9, 1)
        DrawStr(e, ")", posx + 80.5F, posy + 84.5F, 9, 1)
        DrawStr(e, "(", posx + 85.0F, posy + 84.5F, 9, 1)
        DrawStr(e, ")", posx + 104.0F, posy + 84.5F, 9, 1)
        DrawStr(e, "(", posx + 108.5F, posy + 84.5F, 9, 1)
        DrawStr(e, ") ％", posx + 127.5F, posy + 84.5F, 9, 1)

        DrawStr(e, "【ﾎ.敷地面積の合計】", posx + 7.0F, posy + 88.5F, 9, 1)
        ' These sum rows print only the (1) and (2) markers at 42.0, with no bracket columns.
        DrawStr(e, "(1)", posx + 42.0F, posy + 88.5F, 9, 1)
        DrawStr(e, "(2)", posx + 42.0F, posy + 92.5F, 9, 1)

        DrawStr(e, "【ﾍ.敷地に建築可能な延べ面積を敷地面積で除した数値】", posx + 7.0F, posy + 96.5F, 9, 1)
        DrawStr(e, "【ﾄ.敷地に建築可能な建築面積を敷地面積で除した数値】", posx + 7.0F, posy + 100.5F, 9, 1)
        DrawStr(e, "【ﾁ.備考】", posx + 7.0F, posy + 104.5F, 9, 1)

        DrawStr(e, "【7.主要用途】", posx, posy + 112.0F, 9, 1)
        ' The gap between 33.0 and 59.5 is left open for the classification text.
        DrawStr(e, "(区分", posx + 33.0F, posy + 112.0F, 9, 1)
        DrawStr(e, ")", posx + 59.5F, posy + 112.0F, 9, 1)

        DrawStr(e, "【8.工事種別】", posx, posy + 119.5F, 9, 1)
        DrawStr(e, "新築", posx + 9.3F, posy + 123.5F, 9, 1)
        DrawStr(e, "増築", posx + 22.4F, posy + 123.5F, 9, 1)
        DrawStr(e, "改築", posx + 35.6F, posy + 123.5F, 9, 1)
        DrawStr(e, "移転", posx + 48.8F, posy + 123.5F, 9, 1)
        DrawStr(e, "用途変更", posx + 62.1F, posy + 123.5F, 9, 1)
        DrawStr(e, "大規模の修繕", posx + 82.8F, posy + 123.5F, 9, 1)
        DrawStr(e, "大規模の模様替", posx + 111.1F, posy + 123.5F, 9, 1)

        DrawStr(e, "【9.建築面積】", posx, posy + 131.0F, 9, 1)
        ' Building area uses three column pairs spaced 33.5 apart: 39.0–68.5, 72.5–102.0 and
        ' 106.0–135.5. The header x values must match the empty brackets on the ｲ row below.
        DrawStr(e, "(申請部分", posx + 39.0F, posy + 131.0F, 9, 1)
        DrawStr(e, ")", posx + 68.5F, posy + 131.0F, 9, 1)
        DrawStr(e, "(申請以外の部分", posx + 72.5F, posy + 131.0F, 9, 1)
        DrawStr(e, ")", posx + 102.0F, posy + 131.0F, 9, 1)
        DrawStr(e, "(合計", posx + 106.0F, posy + 131.0F, 9, 1)
        DrawStr(e, ")", posx + 135.5F, posy + 131.0F, 9, 1)

        DrawStr(e, "【ｲ.建築面積】", posx + 7.0F, posy + 135.0F, 9, 1)
        DrawStr(e, "(", posx + 39.0F, posy + 135.0F, 9, 1)
        DrawStr(e, ")", posx + 68.5F, posy + 135.0F, 9, 1)
        DrawStr(e, "(", posx + 72.5F, posy + 135.0F, 9, 1)
        DrawStr(e, ")", posx + 102.0F, posy + 135.0F, 9, 1)
        DrawStr(e, "(", posx + 106.0F, posy + 135.0F, 9, 1)
        DrawStr(e, ") ㎡", posx + 135.5F, posy + 135.0F, 9, 1)

        DrawStr(e, "【ﾛ.建ぺい率】", posx + 7.0F, posy + 139.0F, 9, 1)

        DrawStr(e, "【10.延べ面積】", posx, posy + 146.5F, 9, 1)
        ' Floor area uses its own column pairs, 31.0 apart: 49.0–77.0, 80.0–108.0 and 111.0–139.0.
        ' The five bracketed sub-rows from ｲ to ﾎ reuse exactly these x values.
        DrawStr(e, "(申請部分", posx + 49.0F, posy + 146.5F, 9, 1)
        DrawStr(e, ")", posx + 77.0F, posy + 146.5F, 9, 1)
        DrawStr(e, "(申請以外の部分", posx + 80.0F, posy + 146.5F, 9, 1)
        DrawStr(e, ")", posx + 108.0F, posy + 146.5F, 9, 1)
        DrawStr(e, "(合計", posx + 111.0F, posy + 146.5F, 9, 1)
        DrawStr(e, ")", posx + 139.0F, posy + 146.5F, 9, 1)

        DrawStr(e, "【ｲ.建築物全体】", posx + 7.0F, posy + 150.5F, 9, 1)
        DrawStr(e, "(", posx + 49.0F, posy + 150.5F, 9, 1)
        DrawStr(e, ")", posx + 77.0F, posy + 150.5F, 9, 1)
        DrawStr(e, "(", posx + 80.0F, posy + 150.5F, 9, 1)
        DrawStr(e, ")", posx + 108.0F, posy + 150.5F, 9, 1)
        DrawStr(e, "(", posx + 111.0F, posy + 150.5F, 9, 1)
        DrawStr(e, ") ㎡", posx + 139.0F, posy + 150.5F, 9, 1)

        DrawStr(e, "【ﾛ.地階の住宅の部分】", posx + 7.0F, posy + 154.5F, 9, 1)
        DrawStr(e, "(", posx + 49.0F, posy + 154.5F, 9, 1)
        DrawStr(e, ")", posx + 77.0F, posy + 154.5F, 9, 1)
        DrawStr(e, "(", posx + 80.0F, posy + 154.5F, 9, 1)
        DrawStr(e, ")", posx + 108.0F, posy + 154.5F, 9, 1)
        DrawStr(e, "(", posx + 111.0F, posy + 154.5F, 9, 1)
        DrawStr(e, ") ㎡", posx + 139.0F, posy + 154.5F, 9, 1)

        DrawStr(e, "【ﾊ.共同住宅の共用の廊下等の部分】", posx + 7.0F, posy + 158.5F, 9, 1)
        DrawStr(e, "(", posx + 49.0F, posy + 162.5F, 9, 1)
        DrawStr(e, ")", posx + 77.0F, posy + 162.5F, 9, 1)
        DrawStr(e, "(", posx + 80.0F, posy + 162.5F, 9, 1)
        DrawStr(e, ")", posx + 108.0F, posy + 162.5F, 9, 1)
        DrawStr(e, "(", posx + 111.0F, posy + 162.5F, 9, 1)
        DrawStr(e, ") ㎡", posx + 139.0F, posy + 162.5F, 9, 1)

        DrawStr(e, "【ﾆ.自動車車庫等の部分】", posx + 7.0F, posy + 166.5F, 9, 1)
        DrawStr(e, "(", posx + 49.0F, posy + 166.5F, 9, 1)
        DrawStr(e, ")", posx + 77.0F, posy + 166.5F, 9, 1)
        DrawStr(e, "(", posx + 80.0F, posy + 166.5F, 9, 1)
        DrawStr(e, ")", posx + 108.0F, posy + 166.5F, 9, 1)
        DrawStr(e, "(", posx + 111.0F, posy + 166.5F, 9, 1)
        DrawStr(e, ") ㎡", posx + 139.0F, posy + 166.5F, 9, 1)

        DrawStr(e, "【ﾎ.住宅の部分】", posx + 7.0F, posy + 170.5F, 9, 1)
        DrawStr(e, "(", posx + 49.0F, posy + 170.5F, 9, 1)
        DrawStr(e, ")", posx + 77.0F, posy + 170.5F, 9, 1)
        DrawStr(e, "(", posx + 80.0F, posy + 170.5F, 9, 1)
        DrawStr(e, ")", posx + 108.0F, posy + 170.5F, 9, 1)
        DrawStr(e, "(", posx + 111.0F, posy + 170.5F, 9, 1)
        DrawStr(e, ") ㎡", posx + 139.0F, posy + 170.5F, 9, 1)

        ' ﾍ and ﾄ here, like ﾛ in item 9, print only a label with no bracket columns.
        DrawStr(e, "【ﾍ.延べ面積】", posx + 7.0F, posy + 174.5F, 9, 1)

        DrawStr(e, "【ﾄ.容積率】", posx + 7.0F, posy + 178.5F, 9, 1)

        DrawStr(e, "【11.建築物の数】", posx, posy + 186.0F, 9, 1)
        DrawStr(e, "【ｲ.申請に係る建築物の数】", posx + 7.0F, posy + 190.0F, 9, 1)
        DrawStr(e, "【ﾛ.同一敷地内の他の建築物の数】", posx + 7.0F, posy + 194.0F, 9, 1)

        DrawStr(e, "【12.工事着手予定年月日】", posx, posy + 201.5F, 9, 1)
        ' The era text sits at 48.5, followed by 年, 月 and 日 at 61.5, 71.5 and 81.5. This leaves
        ' 13.0 for the year and 10.0 each for month and day, and item 13 repeats the same x
        ' values.
        DrawStr(e, "平成", posx + 48.5F, posy + 201.5F, 9, 1)
        DrawStr(e, "年", posx + 61.5F, posy + 201.5F, 9, 1)
        DrawStr(e, "月", posx + 71.5F, posy + 201.5F, 9, 1)
        DrawStr(e, "日", posx + 81.5F, posy + 201.5F, 9, 1)

        DrawStr(e, "【13.工事完了予定年月日】", posx, posy + 209.0F, 9, 1)
        DrawStr(e, "平成", posx + 48.5F, posy + 209.0F, 9, 1)
        DrawStr(e, "年", posx + 61.5F, posy + 209.0F, 9, 1)
        DrawStr(e, "月", posx + 71.5F, posy + 209.0F, 9, 1)
        DrawStr(e, "日", posx + 81.5F, posy + 209.0F, 9, 1)

        ' Items 14 and 15 are labels only; their bands end at the rules at 222.0 and 233.5.
        DrawStr(e, "【14.その他必要な事項】", posx, posy + 216.5F, 9, 1)
        DrawStr(e, "【15.備考】", posx, posy + 224.0F, 9, 1)

    End Sub

End Class
