' Draws the printed form pages through a PrintPageEventArgs by calling the class's drawing helpers
' at fixed offsets from the shared origin posx/posy, with xmax as the right bound passed to every
' DrawKeisen call. The three layout methods print only fixed labels at size 9 and style 1,
' together with DrawCheckBox marks and DrawKeisen rules. PrintLayer4 is the one layout whose
' height changes: RidgeCount adds rows that push down both its lower rules and its lower labels.
' PrintDataLayer16 prints values from Layer16 with the separately held PrintFontSize and
' PrintFontBold. Every method here reads posx, posy, xmax, RidgeCount and Layer16 but never
' assigns them, so they must hold their values before any of these methods runs.
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class PrintForm09
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out a section that draws no page heading: its first label sits at posy itself. All
    ''' positions are fixed offsets, so moving posy moves the whole block together.
    ''' </summary>
    Private Sub PrintLayer32(ByVal e As PrintPageEventArgs)
        ' Each label is drawn 1.5 units below the DrawKeisen call that opens its section. For
        ' example, the rule at 14.8 pairs with the label at 16.3, and the rule at 31.1 pairs with
        ' 32.6. When you move a rule, move its label by the same amount.
        Call DrawKeisen(e, posx, posy + 14.8!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 31.1!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 37.1!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 43.1!, 3, xmax)

        Call DrawKeisen(e, posx, posy + 68.9!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 80.2!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 91.5!, 3, xmax)

        ' Each DrawCheckBox x is 3.6 less than the x of the label it belongs to, at the same y:
        ' 123.0 pairs with 126.6 and 14.5 pairs with 18.1. Keep that gap if you shift a box.
        Call DrawCheckBox(e, posx + 123.0!, posy)
        Call DrawCheckBox(e, posx + 134.0!, posy)

        Call DrawCheckBox(e, posx + 14.5!, posy + 10.0!)
        Call DrawCheckBox(e, posx + 56.0!, posy + 10.0!)
        Call DrawCheckBox(e, posx + 97.5!, posy + 10.0!)

        ' Every label in the layout methods passes the literal size 9 and style 1, so they do not
        ' follow PrintFontSize or PrintFontBold.
        Call DrawStr(e, "【ﾆ.建築基準法第56条第７項の規定による特例の適用の有無】", posx + 7.0!, posy, 9, 1)
        Call DrawStr(e, "有", posx + 126.6!, posy, 9, 1)
        Call DrawStr(e, "無", posx + 137.6!, posy, 9, 1)
        Call DrawStr(e, "【ﾎ.適用があるときは、特例の区分】", posx + 7.0!, posy + 5.0!, 9, 1)
        Call DrawStr(e, "道路高さ制限不適用", posx + 18.1!, posy + 10.0!, 9, 1)
        Call DrawStr(e, "隣地高さ制限不適用", posx + 59.6!, posy + 10.0!, 9, 1)
        Call DrawStr(e, "北側高さ制限不適用", posx + 101.1!, posy + 10.0!, 9, 1)

        Call DrawStr(e, "【14.許可・認定等】", posx, posy + 16.3!, 9, 1)
        Call DrawStr(e, "【15.工事着手予定年月日】", posx, posy + 32.6!, 9, 1)
        Call DrawStr(e, "平成", posx + 48.5!, posy + 32.6!, 9, 1)
        Call DrawStr(e, "年", posx + 61.5!, posy + 32.6!, 9, 1)
        Call DrawStr(e, "月", posx + 71.5!, posy + 32.6!, 9, 1)
        Call DrawStr(e, "日", posx + 81.5!, posy + 32.6!, 9, 1)
        Call DrawStr(e, "【16.工事完了予定年月日】", posx, posy + 38.6!, 9, 1)
        Call DrawStr(e, "平成", posx + 48.5!, posy + 38.6!, 9, 1)
        Call DrawStr(e, "年", posx + 61.5!, posy + 38.6!, 9, 1)
        Call DrawStr(e, "月", posx + 71.5!, posy + 38.6!, 9, 1)
        Call DrawStr(e, "日", posx + 81.5!, posy + 38.6!, 9, 1)
        Call DrawStr(e, "【17.特定工程工事終了予定年月日】", posx, posy + 44.6!, 9, 1)
        Call DrawStr(e, "(特定工程)", posx + 100.0!, posy + 44.6!, 9, 1)
        ' Three identical rows at 51.1, 57.6 and 64.1 (6.5 apart) fill the space between the rules
        ' at 43.1 and 68.9. Each row uses the same x positions, so a change to one column has to
        ' be repeated in all three rows.
        Call DrawStr(e, "(第", posx + 9.5!, posy + 51.1!, 9, 1)
        Call DrawStr(e, "回)", posx + 18.0!, posy + 51.1!, 9, 1)
        Call DrawStr(e, "平成", posx + 25.5!, posy + 51.1!, 9, 1)
        Call DrawStr(e, "年", posx + 40.5!, posy + 51.1!, 9, 1)
        Call DrawStr(e, "月", posx + 52.0!, posy + 51.1!, 9, 1)
        Call DrawStr(e, "日", posx + 63.5!, posy + 51.1!, 9, 1)
        Call DrawStr(e, "(", posx + 72.5!, posy + 51.1!, 9, 1)
        Call DrawStr(e, ")", posx + 140.5!, posy + 51.1!, 9, 1)
        Call DrawStr(e, "(第", posx + 9.5!, posy + 57.6!, 9, 1)
        Call DrawStr(e, "回)", posx + 18.0!, posy + 57.6!, 9, 1)
        Call DrawStr(e, "平成", posx + 25.5!, posy + 57.6!, 9, 1)
        Call DrawStr(e, "年", posx + 40.5!, posy + 57.6!, 9, 1)
        Call DrawStr(e, "月", posx + 52.0!, posy + 57.6!, 9, 1)
        Call DrawStr(e, "日", posx + 63.5!, posy + 57.6!, 9, 1)
        Call DrawStr(e, "(", posx + 72.5!, posy + 57.6!, 9, 1)
        Call DrawStr(e, ")", posx + 140.5!, posy + 57.6!, 9, 1)
        Call DrawStr(e, "(第", posx + 9.5!, posy + 64.1!, 9, 1)
        Call DrawStr(e, "回)", posx + 18.0!, posy + 64.1!, 9, 1)
        Call DrawStr(e, "平成", posx + 25.5!, posy + 64.1!, 9, 1)
        Call DrawStr(e, "年", posx + 40.5!, posy + 64.1!, 9, 1)
        Call DrawStr(e, "月", posx + 52.0!, posy + 64.1!, 9, 1)
        Call DrawStr(e, "日", posx + 63.5!, posy + 64.1!, 9, 1)
        Call DrawStr(e, "(", posx + 72.5!, posy + 64.1!, 9, 1)
        Call DrawStr(e, ")", posx + 140.5!, posy + 64.1!, 9, 1)

        ' The last two sections follow the rules at 68.9, 80.2 and 91.5, which are 11.3 apart,
        ' leaving room for multi-line entries below each label.
        Call DrawStr(e, "【18.その他必要な事項】", posx, posy + 70.4!, 9, 1)
        Call DrawStr(e, "【19.備考】", posx, posy + 81.7!, 9, 1)

    End Sub

    ''' <summary>
    ''' Draws a heading layout whose lower part grows by 4.0 units for each unit of RidgeCount.
    ''' Rules and labels are placed in two separate passes, and each pass adds RidgeCount * 4.0, so
    ''' they stay aligned. A change to the row height has to be made in both passes.
    ''' </summary>
    Private Sub PrintLayer4(ByVal e As PrintPageEventArgs)
        Dim sPage As String
        Dim nY As Single
        Dim cnt As Integer
        ' The rules down to 141.5 are fixed, and each section label sits 1.5 below its rule (10.0
        ' pairs with 11.5, 16.0 with 17.5).
        Call DrawKeisen(e, posx, posy + 10.0!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 16.0!, 3, xmax)

        Call DrawKeisen(e, posx, posy + 38.3!, 3, xmax)

        Call DrawKeisen(e, posx, posy + 48.6!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 54.6!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 60.6!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 82.9!, 3, xmax)

        Call DrawKeisen(e, posx, posy + 97.2!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 103.2!, 3, xmax)

        Call DrawKeisen(e, posx, posy + 141.5!, 3, xmax)
        ' This rule starts at 179.8 plus 4.0 per extra row. With RidgeCount = 2 it lands at posy +
        ' 187.8, the loop then draws at 193.8 through 223.8, and the closing rule falls at 234.1.
        nY = posy + 179.8! + RidgeCount * 4.0!
        Call DrawKeisen(e, posx, nY, 3, xmax)
        nY = nY + 6.0!
        ' Six more rules, each 6.0 below the previous one, set the heights of the short
        ' single-line sections that follow. nY ends 6.0 past the last rule drawn.
        For cnt = 0 To 5
            Call DrawKeisen(e, posx, nY, 3, xmax)
            nY = nY + 6.0!
        Next
        ' Adding 4.3 gives 10.3 between the last two rules, because the final section is taller
        ' than the rest.
        nY = nY + 4.3!
        Call DrawKeisen(e, posx, nY, 3, xmax)

        ' A row of seven boxes on the 3.9 section line, each 3.6 left of its label drawn further
        ' below.
        Call DrawCheckBox(e, posx + 5.7!, posy + 43.8!)
        Call DrawCheckBox(e, posx + 18.8!, posy + 43.8!)
        Call DrawCheckBox(e, posx + 32.0!, posy + 43.8!)
        Call DrawCheckBox(e, posx + 45.2!, posy + 43.8!)
        Call DrawCheckBox(e, posx + 58.5!, posy + 43.8!)
        Call DrawCheckBox(e, posx + 79.2!, posy + 43.8!)
        Call DrawCheckBox(e, posx + 107.5!, posy + 43.8!)

        Call DrawCheckBox(e, posx + 109.0!, posy + 112.7!)
        Call DrawCheckBox(e, posx + 126.0!, posy + 112.7!)

        ' The page heading goes through DrawPositionStr with a width of 156.0 starting at posx,
        ' rather than through DrawStr at a single point.
        sPage = "（第四面）"
        Call DrawPositionStr(e, sPage, posx, posy, 156.0!, 9, 1)
        Call DrawStr(e, "建築物別概要", posx + 2.5!, posy + 4.5!, 9, 1)

        Call DrawStr(e, "【1.番号】", posx, posy + 11.5!, 9, 1)

        Call DrawStr(e, "【2.用途】", posx, posy + 17.5!, 9, 1)
        ' Five usage rows, 4.0 apart from 17.5 to 33.5, fit between the rules at 16.0 and 38.3.
        Call DrawStr(e, "(区分", posx + 17.0!, posy + 17.5!, 9, 1)
        Call DrawStr(e, ")", posx + 43.5!, posy + 17.5!, 9, 1)
        Call DrawStr(e, "(区分", posx + 17.0!, posy + 21.5!, 9, 1)
        Call DrawStr(e, ")", posx + 43.5!, posy + 21.5!, 9, 1)
        Call DrawStr(e, "(区分", posx + 17.0!, posy + 25.5!, 9, 1)
        Call DrawStr(e, ")", posx + 43.5!, posy + 25.5!, 9, 1)
        Call DrawStr(e, "(区分", posx + 17.0!, posy + 29.5!, 9, 1)
        Call DrawStr(e, ")", posx + 43.5!, posy + 29.5!, 9, 1)
        Call DrawStr(e, "(区分", posx + 17.0!, posy + 33.5!, 9, 1)
        Call DrawStr(e, ")", posx + 43.5!, posy + 33.5!, 9, 1)

        Call DrawStr(e, "【3.工事種別】", posx, posy + 39.8!, 9, 1)
        Call DrawStr(e, "新築", posx + 9.3!, posy + 43.8!, 9, 1)
        Call DrawStr(e, "増築", posx + 22.4!, posy + 43.8!, 9, 1)
        Call DrawStr(e, "改築", posx + 35.6!, posy + 43.8!, 9, 1)
        Call DrawStr(e, "移転", posx + 48.8!, posy + 43.8!, 9, 1)
        Call DrawStr(e, "用途変更", posx + 62.1!, posy + 43.8!, 9, 1)
        Call DrawStr(e, "大規模の修繕", posx + 82.8!, posy + 43.8!, 9, 1)
        Call DrawStr(e, "大規模の模様替", posx + 111.1!, posy + 43.8!, 9, 1)

        Call DrawStr(e, "【4.構造】", posx, posy + 50.1!, 9, 1)
        Call DrawStr(e, "一部", posx + 78.0!, posy + 50.1!, 9, 1)

        Call DrawStr(e, "【5.耐火建築物】", posx, posy + 56.1!, 9, 1)

        Call DrawStr(e, "【6.階数】", posx, posy + 62.1!, 9, 1)
        Call DrawStr(e, "【ｲ.地階を除く階数】", posx + 7.0!, posy + 66.1!, 9, 1)
        Call DrawStr(e, "【ﾛ.地階の階数】", posx + 7.0!, posy + 70.1!, 9, 1)
        Call DrawStr(e, "【ﾊ.昇降機搭等の階の数】", posx + 7.0!, posy + 74.1!, 9, 1)
        Call DrawStr(e, "【ﾆ.地階の倉庫等の階の数】", posx + 7.0!, posy + 78.1!, 9, 1)

        Call DrawStr(e, "【7.高さ】", posx, posy + 84.4!, 9, 1)
        Call DrawStr(e, "【ｲ.最高の高さ】", posx + 7.0!, posy + 88.4!, 9, 1)
        Call DrawStr(e, "【ﾛ.最高の軒の高さ】", posx + 7.0!, posy + 92.4!, 9, 1)

        Call DrawStr(e, "【8.建築設備の種類】", posx, posy + 98.7!, 9, 1)

        Call DrawStr(e, "【9.確認の特例】", posx, posy + 104.7!, 9, 1)
        Call DrawStr(e, "【ｲ.建築基準法第６条の３第１項の規定による確認の特例の適用の有無】", posx + 7.0!, posy + 108.7!, 9, 1)
        Call DrawStr(e, "有", posx + 112.6!, posy + 112.7!, 9, 1)
        Call DrawStr(e, "無", posx + 129.6!, posy + 112.7!, 9, 1)
        Call DrawStr(e, "【ﾛ.適用があるときは、建築基準法施行令第10条各号に掲げる建築物の区分】", posx + 7.0!, posy + 116.7!, 9, 1)
        Call DrawStr(e, "第", posx + 63.5!, posy + 120.7!, 9, 1)
        Call DrawStr(e, "号", posx + 84.5!, posy + 120.7!, 9, 1)
        Call DrawStr(e, "【ﾊ.建築基準法施行令第10条第１号又は第２号に掲げる建築物に該当するときは、", posx + 7.0!, posy + 124.7!, 9, 1)
        Call DrawStr(e, "当該認定型式の認定番号の区分】", posx + 13.5!, posy + 128.7!, 9, 1)
        Call DrawStr(e, "第", posx + 63.5!, posy + 128.7!, 9, 1)
        Call DrawStr(e, "号", posx + 84.5!, posy + 128.7!, 9, 1)
        Call DrawStr(e, "【ﾆ.建築基準法第68条の20第１項に掲げる認証型式部材等に該当するときは、当該認証番号】", posx + 7.0!, posy + 132.7!, 9, 1)

        Call DrawStr(e, "【10.床面積】", posx, posy + 143.0!, 9, 1)
        Call DrawStr(e, "(申請部分", posx + 39.5!, posy + 147.0!, 9, 1)
        Call DrawStr(e, ")", posx + 67.5!, posy + 147.0!, 9, 1)
        Call DrawStr(e, "(申請以外の部分", posx + 71.5!, posy + 147.0!, 9, 1)
        Call DrawStr(e, ")", posx + 99.5!, posy + 147.0!, 9, 1)
        Call DrawStr(e, "(合計", posx + 103.5!, posy + 147.0!, 9, 1)
        Call DrawStr(e, ")", posx + 131.5!, posy + 147.0!, 9, 1)

        ' Five floor rows are always printed, at 151.0 through 171.0, 4.0 apart. The loop below
        ' adds extra rows after them.
        Call DrawStr(e, "【ｲ.階別】", posx + 7.0!, posy + 151.0!, 9, 1)
        Call DrawStr(e, "(", posx + 23.0!, posy + 151.0!, 9, 1)
        Call DrawStr(e, "階)", posx + 31.5!, posy + 151.0!, 9, 1)
        Call DrawStr(e, "(", posx + 39.5!, posy + 151.0!, 9, 1)
        Call DrawStr(e, ")", posx + 67.5!, posy + 151.0!, 9, 1)
        Call DrawStr(e, "(", posx + 71.5!, posy + 151.0!, 9, 1)
        Call DrawStr(e, ")", posx + 99.5!, posy + 151.0!, 9, 1)
        Call DrawStr(e, "(", posx + 103.5!, posy + 151.0!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 131.5!, posy + 151.0!, 9, 1)
        Call DrawStr(e, "(", posx + 23.0!, posy + 155.0!, 9, 1)
        Call DrawStr(e, "階)", posx + 31.5!, posy + 155.0!, 9, 1)
        Call DrawStr(e, "(", posx + 39.5!, posy + 155.0!, 9, 1)
        Call DrawStr(e, ")", posx + 67.5!, posy + 155.0!, 9, 1)
        Call DrawStr(e, "(", posx + 71.5!, posy + 155.0!, 9, 1)
        Call DrawStr(e, ")", posx + 99.5!, posy + 155.0!, 9, 1)
        Call DrawStr(e, "(", posx + 103.5!, posy + 155.0!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 131.5!, posy + 155.0!, 9, 1)
        Call DrawStr(e, "(", posx + 23.0!, posy + 159.0!, 9, 1)
        Call DrawStr(e, "階)", posx + 31.5!, posy + 159.0!, 9, 1)
        Call DrawStr(e, "(", posx + 39.5!, posy + 159.0!, 9, 1)
        Call DrawStr(e, ")", posx + 67.5!, posy + 159.0!, 9, 1)
        Call DrawStr(e, "(", posx + 71.5!, posy + 159.0!, 9, 1)
        Call DrawStr(e, ")", posx + 99.5!, posy + 159.0!, 9, 1)
        Call DrawStr(e, "(", posx + 103.5!, posy + 159.0!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 131.5!, posy + 159.0!, 9, 1)
        Call DrawStr(e, "(", posx + 23.0!, posy + 163.0!, 9, 1)
        Call DrawStr(e, "階)", posx + 31.5!, posy + 163.0!, 9, 1)
        Call DrawStr(e, "(", posx + 39.5!, posy + 163.0!, 9, 1)
        Call DrawStr(e, ")", posx + 67.5!, posy + 163.0!, 9, 1)
        Call DrawStr(e, "(", posx + 71.5!, posy + 163.0!, 9, 1)
        Call DrawStr(e, ")", posx + 99.5!, posy + 163.0!, 9, 1)
        Call DrawStr(e, "(", posx + 103.5!, posy + 163.0!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 131.5!, posy + 163.0!, 9, 1)
        Call DrawStr(e, "(", posx + 23.0!, posy + 167.0!, 9, 1)
        Call DrawStr(e, "階)", posx + 31.5!, posy + 167.0!, 9, 1)
        Call DrawStr(e, "(", posx + 39.5!, posy + 167.0!, 9, 1)
        Call DrawStr(e, ")", posx + 67.5!, posy + 167.0!, 9, 1)
        Call DrawStr(e, "(", posx + 71.5!, posy + 167.0!, 9, 1)
        Call DrawStr(e, ")", posx + 99.5!, posy + 167.0!, 9, 1)
        Call DrawStr(e, "(", posx + 103.5!, posy + 167.0!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 131.5!, posy + 167.0!, 9, 1)
        Call DrawStr(e, "(", posx + 23.0!, posy + 171.0!, 9, 1)
        Call DrawStr(e, "階)", posx + 31.5!, posy + 171.0!, 9, 1)
        Call DrawStr(e, "(", posx + 39.5!, posy + 171.0!, 9, 1)
        Call DrawStr(e, ")", posx + 67.5!, posy + 171.0!, 9, 1)
        Call DrawStr(e, "(", posx + 71.5!, posy + 171.0!, 9, 1)
        Call DrawStr(e, ")", posx + 99.5!, posy + 171.0!, 9, 1)
        Call DrawStr(e, "(", posx + 103.5!, posy + 171.0!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 131.5!, posy + 171.0!, 9, 1)

        ' Extra rows start at 175.0, right after the fixed rows, and each one advances nY by 4.0.
        ' With RidgeCount = 2, rows print at 175.0 and 179.0 and nY ends at 183.0. A value of zero
        ' or less skips the loop, so the total row sits at 175.0.
        nY = posy + 175.0!
        If RidgeCount > 0 Then
            For cnt = 0 To RidgeCount - 1
                Call DrawStr(e, "(", posx + 23.0!, nY, 9, 1)
                Call DrawStr(e, "階)", posx + 31.5!, nY, 9, 1)
                Call DrawStr(e, "(", posx + 39.5!, nY, 9, 1)
                Call DrawStr(e, ")", posx + 67.5!, nY, 9, 1)
                Call DrawStr(e, "(", posx + 71.5!, nY, 9, 1)
                Call DrawStr(e, ")", posx + 99.5!, nY, 9, 1)
                Call DrawStr(e, "(", posx + 103.5!, nY, 9, 1)
                Call DrawStr(e, ") ㎡", posx + 131.5!, nY, 9, 1)
                nY = nY + 4.0!
            Next
        End If
        ' The total row uses whatever nY the loop left, so it always follows the last floor row.
        Call DrawStr(e, "【ﾛ.合計】", posx + 7.0!, nY, 9, 1)
        Call DrawStr(e, "(", posx + 39.5!, nY, 9, 1)
        Call DrawStr(e, ")", posx + 67.5!, nY, 9, 1)
        Call DrawStr(e, "(", posx + 71.5!, nY, 9, 1)
        Call DrawStr(e, ")", posx + 99.5!, nY, 9, 1)
        Call DrawStr(e, "(", posx + 103.5!, nY, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 131.5!, nY, 9, 1)
        ' The remaining sections are chained from nY rather than placed at fixed offsets. With
        ' RidgeCount = 2, section 11 lands at 189.3, which is 1.5 below the rule at 187.8, and
        ' section 17 lands at 225.6, just under the rule at 223.8.
        nY = nY + 6.3!
        Call DrawStr(e, "【11.屋根】", posx, nY, 9, 1)

        nY = nY + 6.3!
        Call DrawStr(e, "【12.外壁】", posx, nY, 9, 1)

        nY = nY + 6.0!
        Call DrawStr(e, "【13.軒裏】", posx, nY, 9, 1)

        nY = nY + 6.0!
        Call DrawStr(e, "【14.居室の床の高さ】", posx, nY, 9, 1)

        nY = nY + 6.0!
        Call DrawStr(e, "【15.便所の種類】", posx, nY, 9, 1)

        nY = nY + 6.0!
        Call DrawStr(e, "【16.その他必要な事項】", posx, nY, 9, 1)

        nY = nY + 6.0!
        Call DrawStr(e, "【17.備考】", posx, nY, 9, 1)

    End Sub

    ''' <summary>
    ''' Draws another fixed layout with a heading. Unlike PrintLayer4, it has no rows that depend on
    ''' data, so every position is a constant offset from posx/posy.
    ''' </summary>
    Private Sub PrintLayer5(ByVal e As PrintPageEventArgs)

        Dim sPage As String
        ' Seven rules 6.0 apart, from 10.0 to 46.0, give six single-line sections. Each label is
        ' drawn 1.5 below its rule (10.0 pairs with 11.5, 40.0 with 41.5).
        Call DrawKeisen(e, posx, posy + 10.0!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 16.0!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 22.0!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 28.0!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 34.0!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 40.0!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 46.0!, 3, xmax)

        ' These rules are 11.3 apart, matching the two taller closing sections in PrintLayer32.
        Call DrawKeisen(e, posx, posy + 87.3!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 98.6!, 3, xmax)
        Call DrawKeisen(e, posx, posy + 109.9!, 3, xmax)

        sPage = "（第五面）"
        Call DrawPositionStr(e, sPage, posx, posy, 156.0!, 9, 1)
        Call DrawStr(e, "建築物の階別概要", posx + 2.5!, posy + 4.5!, 9, 1)

        Call DrawStr(e, "【1.番号】", posx, posy + 11.5!, 9, 1)
        Call DrawStr(e, "【2.階】", posx, posy + 17.5!, 9, 1)
        Call DrawStr(e, "【3.柱の小径】", posx, posy + 23.5!, 9, 1)
        Call DrawStr(e, "【4.横架材間の垂直距離】", posx, posy + 29.5!, 9, 1)
        Call DrawStr(e, "【5.階の高さ】", posx, posy + 35.5!, 9, 1)
        Call DrawStr(e, "【6.居室の天井の高さ】", posx, posy + 41.5!, 9, 1)
        Call DrawStr(e, "【7.用途別床面積】", posx, posy + 47.5!, 9, 1)
        ' A column-header row at 52.5 is followed by six rows, 5.0 apart from 57.5 to 82.5. Each
        ' row reuses the header's x positions for its brackets, so a column change touches all
        ' seven rows.
        Call DrawStr(e, "(用途の区分", posx + 23.5!, posy + 52.5!, 9, 1)
        Call DrawStr(e, ")", posx + 51.5!, posy + 52.5!, 9, 1)
        Call DrawStr(e, "(具体的な用途の名称", posx + 55.5!, posy + 52.5!, 9, 1)
        Call DrawStr(e, ")", posx + 90.5!, posy + 52.5!, 9, 1)
        Call DrawStr(e, "(床面積", posx + 94.5!, posy + 52.5!, 9, 1)
        Call DrawStr(e, ")", posx + 126.5!, posy + 52.5!, 9, 1)
        Call DrawStr(e, "【ｲ.】", posx + 7.0!, posy + 57.5!, 9, 1)
        Call DrawStr(e, "(", posx + 23.5!, posy + 57.5!, 9, 1)
        Call DrawStr(e, ")", posx + 51.5!, posy + 57.5!, 9, 1)
        Call DrawStr(e, "(", posx + 55.5!, posy + 57.5!, 9, 1)
        Call DrawStr(e, ")", posx + 90.5!, posy + 57.5!, 9, 1)
        Call DrawStr(e, "(", posx + 94.5!, posy + 57.5!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 126.5!, posy + 57.5!, 9, 1)
        Call DrawStr(e, "【ﾛ.】", posx + 7.0!, posy + 62.5!, 9, 1)
        Call DrawStr(e, "(", posx + 23.5!, posy + 62.5!, 9, 1)
        Call DrawStr(e, ")", posx + 51.5!, posy + 62.5!, 9, 1)
        Call DrawStr(e, "(", posx + 55.5!, posy + 62.5!, 9, 1)
        Call DrawStr(e, ")", posx + 90.5!, posy + 62.5!, 9, 1)
        Call DrawStr(e, "(", posx + 94.5!, posy + 62.5!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 126.5!, posy + 62.5!, 9, 1)
        Call DrawStr(e, "【ﾊ.】", posx + 7.0!, posy + 67.5!, 9, 1)
        Call DrawStr(e, "(", posx + 23.5!, posy + 67.5!, 9, 1)
        Call DrawStr(e, ")", posx + 51.5!, posy + 67.5!, 9, 1)
        Call DrawStr(e, "(", posx + 55.5!, posy + 67.5!, 9, 1)
        Call DrawStr(e, ")", posx + 90.5!, posy + 67.5!, 9, 1)
        Call DrawStr(e, "(", posx + 94.5!, posy + 67.5!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 126.5!, posy + 67.5!, 9, 1)
        Call DrawStr(e, "【ﾆ.】", posx + 7.0!, posy + 72.5!, 9, 1)
        Call DrawStr(e, "(", posx + 23.5!, posy + 72.5!, 9, 1)
        Call DrawStr(e, ")", posx + 51.5!, posy + 72.5!, 9, 1)
        Call DrawStr(e, "(", posx + 55.5!, posy + 72.5!, 9, 1)
        Call DrawStr(e, ")", posx + 90.5!, posy + 72.5!, 9, 1)
        Call DrawStr(e, "(", posx + 94.5!, posy + 72.5!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 126.5!, posy + 72.5!, 9, 1)
        Call DrawStr(e, "【ﾎ.】", posx + 7.0!, posy + 77.5!, 9, 1)
        Call DrawStr(e, "(", posx + 23.5!, posy + 77.5!, 9, 1)
        Call DrawStr(e, ")", posx + 51.5!, posy + 77.5!, 9, 1)
        Call DrawStr(e, "(", posx + 55.5!, posy + 77.5!, 9, 1)
        Call DrawStr(e, ")", posx + 90.5!, posy + 77.5!, 9, 1)
        Call DrawStr(e, "(", posx + 94.5!, posy + 77.5!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 126.5!, posy + 77.5!, 9, 1)
        Call DrawStr(e, "【ﾍ.】", posx + 7.0!, posy + 82.5!, 9, 1)
        Call DrawStr(e, "(", posx + 23.5!, posy + 82.5!, 9, 1)
        Call DrawStr(e, ")", posx + 51.5!, posy + 82.5!, 9, 1)
        Call DrawStr(e, "(", posx + 55.5!, posy + 82.5!, 9, 1)
        Call DrawStr(e, ")", posx + 90.5!, posy + 82.5!, 9, 1)
        Call DrawStr(e, "(", posx + 94.5!, posy + 82.5!, 9, 1)
        Call DrawStr(e, ") ㎡", posx + 126.5!, posy + 82.5!, 9, 1)

        Call DrawStr(e, "【8.その他必要な事項】", posx, posy + 88.8!, 9, 1)
        Call DrawStr(e, "【9.備考】", posx, posy + 100.1!, 9, 1)

    End Sub

    ''' <summary>
    ''' Prints entry values from Layer16 at fixed offsets, using PrintFontSize and PrintFontBold
    ''' instead of the literal 9 and 1 used by the layout methods. Name fields are drawn without a
    ''' check, but the date parts are skipped when they are empty.
    ''' </summary>
    Private Sub PrintDataLayer16(ByVal e As PrintPageEventArgs)
        Dim NoteLine1 As String, NoteLine2 As String
        Dim basex As Single, basey As Single

        ' Director is drawn unconditionally, whatever its value.
        Call DrawStr(e, Layer16.Director, posx + 62.0!, posy + 75.0!, PrintFontSize, PrintFontBold)

        ' The year, month and day share one baseline, and their x positions are 11.0 apart. An
        ' empty part is skipped entirely instead of being passed to DrawRightStr.
        basey = posy + 85.0!
        If Layer16.PassesYear <> "" Then
            Call DrawRightStr(e, Layer16.PassesYear, posx + 113.5!, basey, PrintFontSize, PrintFontBold)
        End If
        If Layer16.PassesMonth <> "" Then
            Call DrawRightStr(e, Layer16.PassesMonth, posx + 124.5!, basey, PrintFontSize, PrintFontBold)
        End If
        If Layer16.PassesDay <> "" Then
            Call DrawRightStr(e, Layer16.PassesDay, posx + 135.5!, basey, PrintFontSize, PrintFontBold)
        End If

        Call DrawStr(e, Layer16.Applicant, posx + 33.0!, posy + 100.8!, PrintFontSize, PrintFontBold)
        Call DrawStr(e, Layer16.Applicant2, posx + 33.0!, posy + 105.8!, PrintFontSize, PrintFontBold)

        Call DrawStr(e, Layer16.Designer, posx + 33.0!, posy + 124.5!, PrintFontSize, PrintFontBold)
        Call DrawStr(e, Layer16.Designer2, posx + 33.0!, posy + 129.5!, PrintFontSize, PrintFontBold)

        ' BondNumber uses DrawPositionStr with a width of 32.0 starting at x offset 56.0, the same
        ' helper the page headings use with a width of 156.0.
        Call DrawPositionStr(e, Layer16.BondNumber, posx + 56.0!, posy + 146.0!, 32.0!, PrintFontSize, PrintFontBold)

        ' The bond date follows the same empty-check rule as the date above, with parts at 65.5,
        ' 77.0 and 88.0.
        basey = posy + 151.0!
        If Layer16.BondDateYear <> "" Then
            Call DrawRightStr(e, Layer16.BondDateYear, posx + 65.5!, basey, PrintFontSize, PrintFontBold)
        End If
        If Layer16.BondDateMonth <> "" Then
            Call DrawRightStr(e, Layer16.BondDateMonth, posx + 77.0!, basey, PrintFontSize, PrintFontBold)
        End If
        If Layer16.BondDateDay <> "" Then
            Call DrawRightStr(e, Layer16.BondDateDay, posx + 88.0!, basey, PrintFontSize, PrintFontBold)
        End If

        Call DrawStr(e, Layer16.BonderName, posx + 50.0!, posy + 156.0!, PrintFontSize, PrintFontBold)

        ' BondNote is split by character count. The first 30 characters go on line one, and
        ' everything from character 31 onward goes on line two, with no further break. A
        ' 45-character note gives lines of 30 and 15 characters, and a note of exactly 30 stays on
        ' one line.
        basex = posx + 40.0!
        NoteLine1 = Layer16.BondNote
        If Len(NoteLine1) > 30 Then
            NoteLine2 = Mid(Layer16.BondNote, 31)
            NoteLine1 = Strings.Left(Layer16.BondNote, 30)
        Else
            NoteLine2 = ""
        End If
        ' Both lines are always drawn, 3.0 apart. When the note fits on one line, the second call
        ' receives an empty string.
        Call DrawStr(e, NoteLine1, basex, posy + 161.0!, PrintFontSize, PrintFontBold)
        Call DrawStr(e, NoteLine2, basex, posy + 164.0!, PrintFontSize, PrintFontBold)

    End Sub

End Class
