' Draws fixed form templates for printed pages: each PrintLayer method lays out ruled lines with
' DrawKeisen and label text with DrawStr, and PrintLayer33 also draws check boxes and a page
' title. Each method receives the PrintPageEventArgs of the page being printed. Every coordinate
' is an offset from the shared fields posx and posy, and every rule is passed xmax, so those three
' fields must hold their values before any layer method runs. PrintLayer32_1 and PrintLayer32_2
' together cover sections 4 to 7 of a form, with 32_2 continuing the section-5 block that 32_1
' opens, while PrintLayer33 draws the page titled as the third face, sections 1 to 12. None of the
' methods fills in values; they print only headings, brackets and unit characters around blank
' spans.
Partial Public Class PrintForm07
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Right-hand limit passed to every DrawKeisen call; it is not assigned in these methods, so it
    ''' must be set before a layer is drawn.
    ''' </summary>
    Dim xmax As Single
    ''' <summary>
    ''' Horizontal origin of every layer. Each x is posx plus a fixed offset: 0 for section
    ''' headings, 3.5 for sub-headings and 7.0 for item labels.
    ''' </summary>
    Dim posx As Single
    ''' <summary>
    ''' Vertical origin of every layer. Each y is posy plus a fixed offset, so changing posy moves a
    ''' whole layer down the page without touching any other number.
    ''' </summary>
    Dim posy As Single

    ''' <summary>
    ''' Draws section 4 as four stacked blocks, then opens section 5. Each block starts 4.0 below
    ''' its rule (rule 49.1 → sub-heading 53.1; rule 93.8 → first label 97.8), and rows inside a
    ''' block step by 4.4. Style 3 is passed where a numbered section starts and style 2 between
    ''' blocks of the same section, including the last rule at 220.1, which closes section 5's first
    ''' block before PrintLayer32_2 continues it.
    ''' </summary>
    Private Sub PrintLayer32_1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' The first rule sits at posy itself and forms the top border of section 4; the heading
        ' follows 4.0 below it.
        DrawKeisen(e, posx, posy, 3, xmax)
        DrawKeisen(e, posx, posy + 49.1!, 2, xmax)
        DrawKeisen(e, posx, posy + 93.8!, 2, xmax)
        DrawKeisen(e, posx, posy + 134.1!, 2, xmax)
        DrawKeisen(e, posx, posy + 175.4!, 3, xmax)
        DrawKeisen(e, posx, posy + 220.1!, 2, xmax)

        DrawStr(e, "【4.工事管理者】", posx, posy + 4.0!, 9, 1)
        DrawStr(e, "(代表となる工事管理者)", posx + 3.5!, posy + 8.4!, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7.0!, posy + 12.8!, 9, 1)
        ' Brackets at 43 and 55, then 82 and 105, leave blank spans on the qualification row; the
        ' same x positions recur in every block so the columns line up.
        DrawStr(e, "(", posx + 43, posy + 12.8!, 9, 1)
        DrawStr(e, ")", posx + 55.0!, posy + 12.8!, 9, 1)
        DrawStr(e, "建築士", posx + 59.0!, posy + 12.8!, 9, 1)
        DrawStr(e, "(", posx + 82.0!, posy + 12.8!, 9, 1)
        DrawStr(e, ")", posx + 105.0!, posy + 12.8!, 9, 1)
        DrawStr(e, "登録第", posx + 109.5!, posy + 12.8!, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 12.8!, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7.0!, posy + 17.2!, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7.0!, posy + 21.6!, 9, 1)
        ' On the office row the second closing bracket moves in to 98.5 and the registration
        ' prefix starts at 102.5 instead of 109.5, matching its longer text, while the closing 号
        ' stays at 139 as on the qualification row.
        DrawStr(e, "(", posx + 43, posy + 21.6!, 9, 1)
        DrawStr(e, ")", posx + 55.0!, posy + 21.6!, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59.0!, posy + 21.6!, 9, 1)
        DrawStr(e, "(", posx + 82.0!, posy + 21.6!, 9, 1)
        DrawStr(e, ")", posx + 98.5!, posy + 21.6!, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5!, posy + 21.6!, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 21.6!, 9, 1)
        ' The jump from 21.6 to 30.4 is two row steps (2 × 4.4), which leaves an empty row at 26.0
        ' between the office row and the postal-code row; the other three blocks repeat this
        ' two-step gap.
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7.0!, posy + 30.4!, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7.0!, posy + 34.8!, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7.0!, posy + 39.2!, 9, 1)
        DrawStr(e, "【ﾄ.工事と照合した設計図書】", posx + 7.0!, posy + 43.6!, 9, 1)
        ' Second block: 53.1 is 4.0 below the rule at 49.1, and each of its rows is the first
        ' block's row plus 44.7 (8.4 → 53.1, 12.8 → 57.5, 43.6 → 88.3).
        DrawStr(e, "(その他の工事管理者)", posx + 3.5!, posy + 53.1!, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7.0!, posy + 57.5!, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 57.5!, 9, 1)
        DrawStr(e, ")", posx + 55.0!, posy + 57.5!, 9, 1)
        DrawStr(e, "建築士", posx + 59.0!, posy + 57.5!, 9, 1)
        DrawStr(e, "(", posx + 82.0!, posy + 57.5!, 9, 1)
        DrawStr(e, ")", posx + 105.0!, posy + 57.5!, 9, 1)
        DrawStr(e, "登録第", posx + 109.5!, posy + 57.5!, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 57.5!, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7.0!, posy + 61.9!, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7.0!, posy + 66.3!, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 66.3!, 9, 1)
        DrawStr(e, ")", posx + 55.0!, posy + 66.3!, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59.0!, posy + 66.3!, 9, 1)
        DrawStr(e, "(", posx + 82.0!, posy + 66.3!, 9, 1)
        DrawStr(e, ")", posx + 98.5!, posy + 66.3!, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5!, posy + 66.3!, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 66.3!, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7.0!, posy + 75.1!, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7.0!, posy + 79.5!, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7.0!, posy + 83.9!, 9, 1)
        DrawStr(e, "【ﾄ.工事と照合した設計図書】", posx + 7.0!, posy + 88.3!, 9, 1)
        ' The third and fourth blocks have no sub-heading line, so their first row sits directly
        ' 4.0 below the rule (93.8 → 97.8, 134.1 → 138.1).
        DrawStr(e, "【ｲ.資格】", posx + 7.0!, posy + 97.8!, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 97.8!, 9, 1)
        DrawStr(e, ")", posx + 55.0!, posy + 97.8!, 9, 1)
        DrawStr(e, "建築士", posx + 59.0!, posy + 97.8!, 9, 1)
        DrawStr(e, "(", posx + 82.0!, posy + 97.8!, 9, 1)
        DrawStr(e, ")", posx + 105.0!, posy + 97.8!, 9, 1)
        DrawStr(e, "登録第", posx + 109.5!, posy + 97.8!, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 97.8!, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7.0!, posy + 102.2!, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7.0!, posy + 106.6!, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 106.6!, 9, 1)
        DrawStr(e, ")", posx + 55.0!, posy + 106.6!, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59.0!, posy + 106.6!, 9, 1)
        DrawStr(e, "(", posx + 82.0!, posy + 106.6!, 9, 1)
        DrawStr(e, ")", posx + 98.5!, posy + 106.6!, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5!, posy + 106.6!, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 106.6!, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7.0!, posy + 115.4!, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7.0!, posy + 119.8!, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7.0!, posy + 124.2!, 9, 1)
        DrawStr(e, "【ﾄ.工事と照合した設計図書】", posx + 7.0!, posy + 128.6!, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7.0!, posy + 138.1!, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 138.1!, 9, 1)
        DrawStr(e, ")", posx + 55.0!, posy + 138.1!, 9, 1)
        DrawStr(e, "建築士", posx + 59.0!, posy + 138.1!, 9, 1)
        DrawStr(e, "(", posx + 82.0!, posy + 138.1!, 9, 1)
        DrawStr(e, ")", posx + 105.0!, posy + 138.1!, 9, 1)
        DrawStr(e, "登録第", posx + 109.5!, posy + 138.1!, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 138.1!, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7.0!, posy + 143.5!, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7.0!, posy + 147.9!, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 147.9!, 9, 1)
        DrawStr(e, ")", posx + 55.0!, posy + 147.9!, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59.0!, posy + 147.9!, 9, 1)
        DrawStr(e, "(", posx + 82.0!, posy + 147.9!, 9, 1)
        DrawStr(e, ")", posx + 98.5!, posy + 147.9!, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5!, posy + 147.9!, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 147.9!, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7.0!, posy + 156.7!, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7.0!, posy + 161.1!, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7.0!, posy + 165.5!, 9, 1)
        DrawStr(e, "【ﾄ.工事と照合した設計図書】", posx + 7.0!, posy + 169.9!, 9, 1)
        ' The section-5 heading sits 4.0 below the style-3 rule at 175.4, the same spacing used
        ' for the blocks above.
        DrawStr(e, "【5.建築設備の工事監理に関し意見を聴いた者】", posx, posy + 179.4!, 9, 1)
        DrawStr(e, "(代表となる建築設備の工事監理に関し意見を聴いた者)", posx + 3.5!, posy + 183.8!, 9, 1)

        ' Seven item rows step 4.4 from 188.2 to 214.6 with no empty row, unlike the section-4
        ' blocks; the rule at 220.1 then closes this block.
        DrawStr(e, "【ｲ.氏名】", posx + 7.0!, posy + 188.2!, 9, 1)
        DrawStr(e, "【ﾛ.勤務先】", posx + 7.0!, posy + 192.6!, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0!, posy + 197.0!, 9, 1)
        DrawStr(e, "【ﾆ.所在地】", posx + 7.0!, posy + 201.4!, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7.0!, posy + 205.8!, 9, 1)
        DrawStr(e, "【ﾍ.登録番号】", posx + 7.0!, posy + 210.2!, 9, 1)
        DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7.0!, posy + 214.6!, 9, 1)

    End Sub
    ''' <summary>
    ''' Continues section 5 with three blocks of the same seven labels, then draws sections 6 and 7.
    ''' Blocks are 35.9 apart, with rules at 36.3, 72.2 and 108.1. Each block's first row is 4.0
    ''' below the rule before it, or at 0.0 for the first block, which has no rule above it in this
    ''' method. Rows step 4.4, so the seventh label lands 26.4 below the first (4.4 → 30.8).
    ''' </summary>
    Private Sub PrintLayer32_2(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        DrawKeisen(e, posx, posy + 36.3!, 2, xmax)
        DrawKeisen(e, posx, posy + 72.2!, 2, xmax)
        ' Style 3 on this rule and the next two marks the starts of sections 6 and 7 and the
        ' bottom of the layer, while the two rules above pass style 2 between blocks of section 5.
        DrawKeisen(e, posx, posy + 108.1!, 3, xmax)
        DrawKeisen(e, posx, posy + 144.0!, 3, xmax)
        DrawKeisen(e, posx, posy + 157.9!, 3, xmax)

        DrawStr(e, "(その他の建築設備の工事監理に関し意見を聴いた者)", posx + 3.5!, posy + 0.0!, 9, 1)
        DrawStr(e, "【ｲ.氏名】", posx + 7.0!, posy + 4.4!, 9, 1)
        DrawStr(e, "【ﾛ.勤務先】", posx + 7.0!, posy + 8.8!, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0!, posy + 13.2!, 9, 1)
        DrawStr(e, "【ﾆ.所在地】", posx + 7.0!, posy + 17.6!, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7.0!, posy + 22.0!, 9, 1)
        DrawStr(e, "【ﾍ.登録番号】", posx + 7.0!, posy + 26.4!, 9, 1)
        DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7.0!, posy + 30.8!, 9, 1)

        ' The second and third blocks repeat the first block's labels at +35.9 and +71.8 (4.4 →
        ' 40.3 → 76.2), without a sub-heading.
        DrawStr(e, "【ｲ.氏名】", posx + 7.0!, posy + 40.3!, 9, 1)
        DrawStr(e, "【ﾛ.勤務先】", posx + 7.0!, posy + 44.7!, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0!, posy + 49.1!, 9, 1)
        DrawStr(e, "【ﾆ.所在地】", posx + 7.0!, posy + 53.5!, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7.0!, posy + 57.9!, 9, 1)
        DrawStr(e, "【ﾍ.登録番号】", posx + 7.0!, posy + 62.3!, 9, 1)
        DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7.0!, posy + 66.7!, 9, 1)

        DrawStr(e, "【ｲ.氏名】", posx + 7.0!, posy + 76.2!, 9, 1)
        DrawStr(e, "【ﾛ.勤務先】", posx + 7.0!, posy + 80.6!, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0!, posy + 85.0!, 9, 1)
        DrawStr(e, "【ﾆ.所在地】", posx + 7.0!, posy + 89.4!, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7.0!, posy + 93.8!, 9, 1)
        DrawStr(e, "【ﾍ.登録番号】", posx + 7.0!, posy + 98.2!, 9, 1)
        DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7.0!, posy + 102.6!, 9, 1)


        DrawStr(e, "【6.工事施工者】", posx, posy + 112.1!, 9, 1)
        DrawStr(e, "【ｲ.氏名】", posx + 7.0!, posy + 116.5!, 9, 1)
        DrawStr(e, "【ﾛ.営業所名】", posx + 7.0!, posy + 120.9!, 9, 1)
        ' The permit label and its brackets share the office row. The span from 58.5 to 81.5 and
        ' the span from 86.5 to 119 stay blank.
        DrawStr(e, "建築業の許可", posx + 34.5!, posy + 120.9!, 9, 1)
        DrawStr(e, "(", posx + 58.5!, posy + 120.9!, 9, 1)
        DrawStr(e, ")", posx + 81.5!, posy + 120.9!, 9, 1)
        DrawStr(e, "第", posx + 86.5!, posy + 120.9!, 9, 1)
        DrawStr(e, "号", posx + 119, posy + 120.9!, 9, 1)

        ' Skips one row (120.9 → 129.7 is 2 × 4.4), the same empty row left after the office rows
        ' in PrintLayer32_1.
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0!, posy + 129.7!, 9, 1)
        DrawStr(e, "【ﾆ.所在地】", posx + 7.0!, posy + 134.1!, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7.0!, posy + 138.5!, 9, 1)

        ' The section-7 heading is the last text; the rule at 157.9 sits 9.9 below it and leaves a
        ' blank remarks band.
        DrawStr(e, "【7.備考】", posx, posy + 148.0!, 9, 1)

    End Sub


    ''' <summary>
    ''' Draws the third-face page, sections 1 to 12, with rows 5.0 apart inside a section. Each
    ''' section heading sits 2.5 below the style-3 rule that opens it (rule 26.5 → heading 29.0;
    ''' rule 119 → heading 121.5), and the single-row sections 3 to 7 are 7.5 apart. Rules are drawn
    ''' first, then check boxes, then text.
    ''' </summary>
    Private Sub PrintLayer33(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim str As String
        ' The rule at 9 separates the title rows at 0 and 4.5 from section 1, whose heading
        ' follows at 11.5.
        DrawKeisen(e, posx, posy + 9, 3, xmax)
        DrawKeisen(e, posx, posy + 26.5!, 3, xmax)
        DrawKeisen(e, posx, posy + 59.0!, 3, xmax)
        DrawKeisen(e, posx, posy + 66.5!, 3, xmax)
        DrawKeisen(e, posx, posy + 74.0!, 3, xmax)
        DrawKeisen(e, posx, posy + 81.5!, 3, xmax)
        DrawKeisen(e, posx, posy + 89.0!, 3, xmax)
        DrawKeisen(e, posx, posy + 96.5!, 3, xmax)

        ' Section 8 needs its heading plus three item rows at 5.0 steps (99.0 to 114.0), so this
        ' rule lands at 119, one step after the last row.
        DrawKeisen(e, posx, posy + 119!, 3, xmax)
        DrawKeisen(e, posx, posy + 146.5!, 3, xmax)
        DrawKeisen(e, posx, posy + 164.6!, 3, xmax)
        DrawKeisen(e, posx, posy + 187.1!, 3, xmax)
        DrawKeisen(e, posx, posy + 199.6!, 3, xmax)

        ' Each box sits 3.6 left of its label on the same row; for example, the box at 38.5 pairs
        ' with 新築 at 42.1, and the box at 98.5 pairs with the label at 102.1. Moving a label means
        ' moving its box by the same amount.
        DrawCheckBox(e, posx + 38.5!, posy + 39.0!)
        DrawCheckBox(e, posx + 55.5!, posy + 39.0!)
        DrawCheckBox(e, posx + 72.5!, posy + 39.0!)
        DrawCheckBox(e, posx + 89.5!, posy + 39.0!)
        DrawCheckBox(e, posx + 38.5!, posy + 44.0!)
        DrawCheckBox(e, posx + 66.5!, posy + 44.0!)
        DrawCheckBox(e, posx + 98.5!, posy + 44.0!)


        str = "（第三面）"
        ' The page title goes through DrawPositionStr with an extra 156.0 argument instead of a
        ' posx offset; all other text on this page uses DrawStr.
        DrawPositionStr(e, str, posx, posy, 156.0!, 9, 1)
        DrawStr(e, "申請する工事の概要", posx + 2.5!, posy + 4.5!, 9, 1)
        DrawStr(e, "【1.建築場所、設置場所又は築造場所】", posx, posy + 11.5!, 9, 1)
        DrawStr(e, "【ｲ.地名地番】", posx + 7.0!, posy + 16.5!, 9, 1)
        DrawStr(e, "【ﾛ.住居表示】", posx + 7.0!, posy + 21.5!, 9, 1)

        DrawStr(e, "【2.工事種別】", posx, posy + 29.0!, 9, 1)
        DrawStr(e, "【ｲ.建築基準法施行令第１０条各号に掲げる建築物の区分】", posx + 7.0!, posy + 34.0!, 9, 1)
        DrawStr(e, "第", posx + 115, posy + 34.0!, 9, 1)
        DrawStr(e, "号", posx + 137.5!, posy + 34.0!, 9, 1)
        DrawStr(e, "【ﾛ.工事種別】", posx + 7.0!, posy + 39.0!, 9, 1)
        DrawStr(e, "新築", posx + 42.1!, posy + 39.0!, 9, 1)
        DrawStr(e, "増築", posx + 59.1!, posy + 39.0!, 9, 1)
        DrawStr(e, "改築", posx + 76.1!, posy + 39.0!, 9, 1)
        DrawStr(e, "移転", posx + 93.1!, posy + 39.0!, 9, 1)
        DrawStr(e, "大規模の修繕", posx + 42.1!, posy + 44.0!, 9, 1)
        DrawStr(e, "大規模の模様替", posx + 70.1!, posy + 44.0!, 9, 1)
        DrawStr(e, "建築設備の設置", posx + 102.1!, posy + 44.0!, 9, 1)
        DrawStr(e, "【ﾊ.建築基準法第６８条の２０第２項の検査の特例に係る認証番号】", posx + 7.0!, posy + 49.0!, 9, 1)
        DrawStr(e, "【3.確認済証番号】", posx, posy + 61.5!, 9, 1)
        DrawStr(e, "第", posx + 47.0!, posy + 61.5!, 9, 1)
        DrawStr(e, "号", posx + 79.0!, posy + 61.5!, 9, 1)
        DrawStr(e, "【4.確認済証交付年月日】", posx, posy + 69.0!, 9, 1)
        ' Date rows put the era text at 47 and the year, month and day characters at 60, 69.5 and
        ' 79, spaced 13, 9.5 and 9.5 apart; items 6 and 7 reuse these x values.
        DrawStr(e, "平成", posx + 47.0!, posy + 69.0!, 9, 1)
        DrawStr(e, "年", posx + 60.0!, posy + 69.0!, 9, 1)
        DrawStr(e, "月", posx + 69.5!, posy + 69.0!, 9, 1)
        DrawStr(e, "日", posx + 79.0!, posy + 69.0!, 9, 1)
        DrawStr(e, "【5.確認済証交付者】", posx, posy + 76.5!, 9, 1)
        DrawStr(e, "【6.工事着手年月日】", posx, posy + 84.0!, 9, 1)
        DrawStr(e, "平成", posx + 47.0!, posy + 84.0!, 9, 1)
        DrawStr(e, "年", posx + 60.0!, posy + 84.0!, 9, 1)
        DrawStr(e, "月", posx + 69.5!, posy + 84.0!, 9, 1)
        DrawStr(e, "日", posx + 79.0!, posy + 84.0!, 9, 1)

        DrawStr(e, "【7.工事完了予定年月日】", posx, posy + 91.5!, 9, 1)
        DrawStr(e, "平成", posx + 47.0!, posy + 91.5!, 9, 1)
        DrawStr(e, "年", posx + 60.0!, posy + 91.5!, 9, 1)
        DrawStr(e, "月", posx + 69.5!, posy + 91.5!, 9, 1)
        DrawStr(e, "日", posx + 79.0!, posy + 91.5!, 9, 1)
        DrawStr(e, "【8.特定工程】", posx, posy + 99.0!, 9, 1)
        DrawStr(e, "【ｲ.特定工程】", posx + 7.0!, posy + 104.0!, 9, 1)
        DrawStr(e, "【ﾛ.特定工程工事終了年月日】", posx + 7.0!, posy + 109.0!, 9, 1)
        ' The section-8 date reuses the same spacing shifted right by 22 (47 → 69, 79 → 101) to
        ' clear its longer label.
        DrawStr(e, "平成", posx + 69.0!, posy + 109.0!, 9, 1)
        DrawStr(e, "年", posx + 82.0!, posy + 109.0!, 9, 1)
        DrawStr(e, "月", posx + 91.5!, posy + 109.0!, 9, 1)
        DrawStr(e, "日", posx + 101.0!, posy + 109.0!, 9, 1)

        DrawStr(e, "【ﾊ.検査対象床面積】", posx + 7.0!, posy + 114.0!, 9, 1)
        DrawStr(e, "【9.今回申請以前の中間検査】", posx, posy + 121.5!, 9, 1)

        ' Sections 9 and 10 print two identical columns, and every right-column x is the left one
        ' plus 42 (60 → 102, 97.5 → 139.5, 94 → 136). Changing one column means changing the other
        ' by the same offset.
        DrawStr(e, "(第", posx + 60.0!, posy + 121.5!, 9, 1)
        DrawStr(e, "回)", posx + 94.0!, posy + 121.5!, 9, 1)
        DrawStr(e, "(第", posx + 102.0!, posy + 121.5!, 9, 1)
        DrawStr(e, "回)", posx + 136.0!, posy + 121.5!, 9, 1)

        DrawStr(e, "【ｲ.特定工程】", posx + 7.0!, posy + 126.5!, 9, 1)
        DrawStr(e, "(", posx + 60.0!, posy + 126.5!, 9, 1)
        DrawStr(e, ")", posx + 97.5!, posy + 126.5!, 9, 1)
        DrawStr(e, "(", posx + 102.0!, posy + 126.5!, 9, 1)
        DrawStr(e, ")", posx + 139.5!, posy + 126.5!, 9, 1)

        DrawStr(e, "【ﾛ.中間検査合格証交付者】", posx + 7.0!, posy + 131.5!, 9, 1)
        DrawStr(e, "(", posx + 60.0!, posy + 131.5!, 9, 1)
        DrawStr(e, ")", posx + 97.5!, posy + 131.5!, 9, 1)
        DrawStr(e, "(", posx + 102.0!, posy + 131.5!, 9, 1)
        DrawStr(e, ")", posx + 139.5!, posy + 131.5!, 9, 1)

        DrawStr(e, "【ﾊ.中間検査合格証番号】", posx + 7.0!, posy + 136.5!, 9, 1)
        DrawStr(e, "(", posx + 60.0!, posy + 136.5!, 9, 1)
        DrawStr(e, ")", posx + 97.5!, posy + 136.5!, 9, 1)
        DrawStr(e, "(", posx + 102.0!, posy + 136.5!, 9, 1)
        DrawStr(e, ")", posx + 139.5!, posy + 136.5!, 9, 1)

        DrawStr(e, "【ﾆ.交付年月日】", posx + 7.0!, posy + 141.5!, 9, 1)
        ' Dates in the two-column sections open their bracket on the era text and close it on 日.
        ' From the column start, 年 sits at +15, 月 at +24.5 and 日 at +34.
        DrawStr(e, "(平成", posx + 60.0!, posy + 141.5!, 9, 1)
        DrawStr(e, "年", posx + 75.0!, posy + 141.5!, 9, 1)
        DrawStr(e, "月", posx + 84.5!, posy + 141.5!, 9, 1)
        DrawStr(e, "日)", posx + 94.0!, posy + 141.5!, 9, 1)
        DrawStr(e, "(平成", posx + 102.0!, posy + 141.5!, 9, 1)
        DrawStr(e, "年", posx + 117.0!, posy + 141.5!, 9, 1)
        DrawStr(e, "月", posx + 126.5!, posy + 141.5!, 9, 1)
        DrawStr(e, "日)", posx + 136.0!, posy + 141.5!, 9, 1)

        DrawStr(e, "【10.今回申請以降の中間検査】", posx, posy + 149.0!, 9, 1)
        DrawStr(e, "(第", posx + 60.0!, posy + 149.0!, 9, 1)
        DrawStr(e, "回)", posx + 94.0!, posy + 149.0!, 9, 1)
        DrawStr(e, "(第", posx + 102.0!, posy + 149.0!, 9, 1)
        DrawStr(e, "回)", posx + 136.0!, posy + 149.0!, 9, 1)
        DrawStr(e, "【ｲ.特定工程】", posx + 7.0!, posy + 154.0!, 9, 1)
        DrawStr(e, "(", posx + 60.0!, posy + 154.0!, 9, 1)
        DrawStr(e, ")", posx + 97.5!, posy + 154.0!, 9, 1)
        DrawStr(e, "(", posx + 102.0!, posy + 154.0!, 9, 1)
        DrawStr(e, ")", posx + 139.5!, posy + 154.0!, 9, 1)
        DrawStr(e, "【ﾛ.特定工程工事終了予定年月日】", posx + 7.0!, posy + 159.0!, 9, 1)
        DrawStr(e, "(平成", posx + 60.0!, posy + 159.0!, 9, 1)
        DrawStr(e, "年", posx + 75.0!, posy + 159.0!, 9, 1)
        DrawStr(e, "月", posx + 84.5!, posy + 159.0!, 9, 1)
        DrawStr(e, "日)", posx + 94.0!, posy + 159.0!, 9, 1)
        DrawStr(e, "(平成", posx + 102.0!, posy + 159.0!, 9, 1)
        DrawStr(e, "年", posx + 117.0!, posy + 159.0!, 9, 1)
        DrawStr(e, "月", posx + 126.5!, posy + 159.0!, 9, 1)
        DrawStr(e, "日)", posx + 136.0!, posy + 159.0!, 9, 1)

        ' The section-11 heading follows the rule at 164.6 by 2.5 and its two items step 5.0; the
        ' rule at 187.1 falls 10.0 below the last item.
        DrawStr(e, "【11.確認以降の軽微な変更の概要】", posx, posy + 167.1!, 9, 1)
        DrawStr(e, "【ｲ.変更された設計図書の種類】", posx + 7.0!, posy + 172.1!, 9, 1)
        DrawStr(e, "【ﾛ.変更の概要】", posx + 7.0!, posy + 177.1!, 9, 1)

        ' Section 12 is the last text on the page; the rule at 199.6 closes it 10.0 below its
        ' heading.
        DrawStr(e, "【12.備考】", posx, posy + 189.6!, 9, 1)

    End Sub

End Class
