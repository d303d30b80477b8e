Imports System.Drawing.Printing

Partial Public Class PrintForm07
    Inherits System.Windows.Forms.Form

#Region "第四面　帯"
    ''' <summary>
    ''' PrintLayer34
    ''' </summary>
    Private Sub PrintLayer34(ByVal e As PrintPageEventArgs)
        ' This method draws only the fixed grid and captions of the fourth page. PrintDataLayer34
        ' prints the cell data at the same offsets from posx and posy, so moving a line here means
        ' changing the matching value there. The pen is created on each call and disposed at the
        ' end.
        Dim pn1 As Pen = New Pen(Color.Black, 0.1)
        Dim str As String

        'グリッド
        e.Graphics.DrawLine(pn1, posx, posy + 7, posx + 164.5F, posy + 7)
        ' The twelve lines bound eleven bands: the heading band from 7 to 25, nine item rows, and
        ' the note row from 233.95 to 242.5. Item rows are 19.1, 24.8 or 27.65 high, e.g. 71.75 -
        ' 44.1 = 27.65.
        e.Graphics.DrawLine(pn1, posx, posy + 25, posx + 164.5F, posy + 25)
        e.Graphics.DrawLine(pn1, posx, posy + 44.1F, posx + 164.5F, posy + 44.1F)
        e.Graphics.DrawLine(pn1, posx, posy + 71.75F, posx + 164.5F, posy + 71.75F)
        e.Graphics.DrawLine(pn1, posx, posy + 99.4F, posx + 164.5F, posy + 99.4F)
        e.Graphics.DrawLine(pn1, posx, posy + 118.5F, posx + 164.5F, posy + 118.5F)
        e.Graphics.DrawLine(pn1, posx, posy + 137.6F, posx + 164.5F, posy + 137.6F)
        e.Graphics.DrawLine(pn1, posx, posy + 162.4F, posx + 164.5F, posy + 162.4F)
        e.Graphics.DrawLine(pn1, posx, posy + 187.2F, posx + 164.5F, posy + 187.2F)
        e.Graphics.DrawLine(pn1, posx, posy + 206.3F, posx + 164.5F, posy + 206.3F)
        e.Graphics.DrawLine(pn1, posx, posy + 233.95F, posx + 164.5F, posy + 233.95F)
        e.Graphics.DrawLine(pn1, posx, posy + 242.5F, posx + 164.5F, posy + 242.5F)

        ' The outer edges and the label column run the full height down to 242.5.
        e.Graphics.DrawLine(pn1, posx, posy + 7, posx, posy + 242.5F)
        ' Column edges are at 26.5, 47.5, 68.5, 89.5, 116, 137 and 164.5, so the widths are 21,
        ' 21, 21, 26.5, 21 and 27.5. Each heading and cell text starts 2 right of its left edge,
        ' e.g. 26.5 + 2 = 28.5, which is the first entry of wage in PrintDataLayer34.
        e.Graphics.DrawLine(pn1, posx + 26.5F, posy + 7, posx + 26.5F, posy + 242.5F)
        e.Graphics.DrawLine(pn1, posx + 164.5F, posy + 7, posx + 164.5F, posy + 242.5F)

        ' These inner column lines stop at 233.95, so the last row is one open cell between 26.5
        ' and 164.5.
        e.Graphics.DrawLine(pn1, posx + 47.5F, posy + 7, posx + 47.5F, posy + 233.95F)
        e.Graphics.DrawLine(pn1, posx + 68.5F, posy + 7, posx + 68.5F, posy + 233.95F)
        e.Graphics.DrawLine(pn1, posx + 89.5F, posy + 7, posx + 89.5F, posy + 233.95F)
        e.Graphics.DrawLine(pn1, posx + 116, posy + 7, posx + 116, posy + 233.95F)
        e.Graphics.DrawLine(pn1, posx + 137, posy + 7, posx + 137, posy + 233.95F)

        ' This diagonal splits the top-left heading cell from corner to corner.
        e.Graphics.DrawLine(pn1, posx, posy + 7, posx + 26.5F, posy + 25)

        str = "（第四面）"
        DrawPositionStr(e, str, posx, posy, 156, 9, 1)
        ' The title sits at 3.3, above the top grid line at 7, so it prints outside the table.
        DrawStr(e, "工事監理の状況", posx + 6.0, posy + 3.3, 9, 1)

        DrawStr(e, "", posx + 23.5, posy + 4, 9, 1)
        DrawStr(e, "", posx + 49.5, posy + 8, 9, 1)
        DrawStr(e, "", posx + 70.5, posy + 5.4, 9, 1)
        DrawStr(e, "", posx + 91.5, posy + 4, 9, 1)
        DrawStr(e, "", posx + 118, posy + 8, 9, 1)
        DrawStr(e, "", posx + 139, posy + 2.5, 9, 1)

        Dim pos_y As Single
        ' The headings start 2.5 below the top grid line at 7.
        pos_y = posy + 9.5
        ' The count argument matches cellLen for the same column in PrintDataLayer34. It is 6 for
        ' the two wider columns starting at 91.5 and 139, and 5 for the others.
        DrawDivisionStr(e, "確認を行った部位、材料の種類等", posx + 28.5, pos_y, 5, 9, 1)
        DrawStr(e, "照合内容", posx + 49.5, pos_y, 9, 1)
        DrawDivisionStr(e, "照合を行った設計図書", posx + 70.5, pos_y, 5, 9, 1)
        DrawDivisionStr(e, "設計図書の内容について設計者に確認した事項", posx + 91.5, pos_y, 6, 9, 1)
        DrawStr(e, "照合方法", posx + 118, pos_y, 9, 1)
        DrawDivisionStr(e, "照合結果（不適の場合には建築主に対して行った報告の内容）", posx + 139, pos_y, 6, 9, 1)

        '帯
        Dim pos_x As Single
        ' Row labels keep the same 2 offset from their left border as the text in the other
        ' columns.
        pos_x = posx + 2
        ' Each row label starts 1.425 below its row's top line, e.g. 25 + 1.425 = 26.425 and 44.1
        ' + 1.425 = 45.525. Keep that offset if a row line moves.
        DrawDivisionStr(e, "敷地の形状、高さ、衛生及び安全", pos_x, posy + 26.425, 7, 9, 1)
        DrawDivisionStr(e, "主要構造部及び主要構造部以外の構造耐力上主要な部分に用いる材料（接合材料を含む。）の種類、品質、形状及び寸法", pos_x, posy + 45.525, 7, 9, 1)
        DrawDivisionStr(e, "主要構造部及び主要構造部以外の構造耐力上主要な部分に用いる材料の接合状況、接合部分の形状等", pos_x, posy + 73.175, 7, 9, 1)
        DrawDivisionStr(e, "建築物の各部分の位置、形状及び大きさ", pos_x, posy + 100.825, 7, 9, 1)
        DrawDivisionStr(e, "構造耐力上主要な部分の防錆、防腐及び防蟻措置及び状況", pos_x, posy + 119.925, 7, 9, 1)
        DrawDivisionStr(e, "居室の内装の仕上げに用いる建築材料の種別及び当該建築材料を用いる部分の面積", pos_x, posy + 139.025, 7, 9, 1)
        DrawDivisionStr(e, "天井及び壁の室内に面する部分に係る仕上げの材料の種別及び厚さ", pos_x, posy + 163.825, 7, 9, 1)
        DrawDivisionStr(e, "開口部に設ける建具の種類及び大きさ", pos_x, posy + 188.625, 7, 9, 1)
        DrawDivisionStr(e, "建築設備に用いる材料の種類並びにその照合した内容、構造及び施工状況（区画貫通部の処理状況を含む。）", pos_x, posy + 207.725, 7, 9, 1)

        ' This is 2.85 below the 233.95 line, not the 1.425 used for the other rows.
        DrawDivisionStr(e, "備　　　　考", pos_x, posy + 236.8, 7, 9, 1)
        pn1.Dispose()
    End Sub

    ''' <summary>
    ''' 第四面　帯データ
    ''' </summary>
    Private Sub PrintDataLayer31(ByVal e As PrintPageEventArgs)
        '設計者 資格/登録
        DrawStr(e, Layer31.Director, posx + 61.7, posy + 80.5, PrintFontSize, PrintFontBold)

        Dim pos_y As Single
        ' The year, month and day share one y and are drawn at 113.5, 124.5 and 135.5, 11 apart.
        ' An empty part is skipped, so a blank date leaves all three positions empty.
        pos_y = posy + 91
        '交付 年月日
        If Layer31.PassesYear <> "" Then
            DrawRightStr(e, Layer31.PassesYear, posx + 113.5, pos_y, PrintFontSize, PrintFontBold)
        End If
        If Layer31.PassesMonth <> "" Then
            DrawRightStr(e, Layer31.PassesMonth, posx + 124.5, pos_y, PrintFontSize, PrintFontBold)
        End If
        If Layer31.PassesDay <> "" Then
            DrawRightStr(e, Layer31.PassesDay, posx + 135.5, pos_y, PrintFontSize, PrintFontBold)
        End If

        '建築主
        DrawStr(e, Layer31.Applicant, posx + 35, posy + 106, PrintFontSize, PrintFontBold)
        ' The second line sits 5 below the first, the same as the supervisor's lines.
        DrawStr(e, Layer31.Applicant2, posx + 35, posy + 111, PrintFontSize, PrintFontBold)

        '工事監理者　第四面
        DrawStr(e, Layer31.SuperName, posx + 35, posy + 136, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer31.SuperName2, posx + 35, posy + 141, PrintFontSize, PrintFontBold)

        '建築物の種類
        Select Case Layer31.Item
            ' Item picks one of five check positions laid out in two columns, at 10 and 70, and
            ' three rows 5 apart. Odd values go left and even values go right, e.g. 4 lands at 70,
            ' 160.5. Item 0, which Layer31Clear sets and PushTable31 reads from a DBNull, draws no
            ' mark, and neither does any value outside 1 to 5.
            Case 1
                DrawCheckMark(e, posx + 10, posy + 155.5)
            Case 2
                DrawCheckMark(e, posx + 70, posy + 155.5)
            Case 3
                DrawCheckMark(e, posx + 10, posy + 160.5)
            Case 4
                DrawCheckMark(e, posx + 70, posy + 160.5)
            Case 5
                DrawCheckMark(e, posx + 10, posy + 165.5)
        End Select
    End Sub
#End Region

End Class
