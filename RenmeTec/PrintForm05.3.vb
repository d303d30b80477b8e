' Draws two printed pages of a notification form onto a PrintPageEventArgs page, with every
' position offset from the form's posx and posy fields. PrintLayer14_1 draws only fixed template
' content: horizontal rules, four checkboxes and labels, all in size 9 with a last argument of 1.
' PrintDataLayer13 draws values read from Layer13 instead, using PrintFontSize and PrintFontBold.
' Both routines draw through the form's DrawKeisen, DrawCheckBox, DrawStr and DrawRightStr
' helpers. Changing posx or posy moves the whole page together.
Imports System.Drawing.Printing

Partial Public Class PrintForm05
    Inherits System.Windows.Forms.Form

    Private Sub PrintLayer14_1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        '線の本数は仮
        '線
        Call DrawKeisen(e, posx, posy + 5.5, 3, xmax) '2
        Call DrawKeisen(e, posx, posy + 41.4, 3, xmax)
        Call DrawKeisen(e, posx, posy + 68.5, 3, xmax)
        Call DrawKeisen(e, posx, posy + 108.8, 3, xmax)
        Call DrawKeisen(e, posx, posy + 118.3, 3, xmax)
        Call DrawKeisen(e, posx, posy + 127.8, 3, xmax)
        Call DrawKeisen(e, posx, posy + 146.1, 3, xmax)
        Call DrawKeisen(e, posx, posy + 155.6, 3, xmax)


        'チェックボックス
        Call DrawCheckBox(e, posx + 38.5, posy + 85.7) '4丁目
        Call DrawCheckBox(e, posx + 51.5, posy + 85.7) '5丁目
        Call DrawCheckBox(e, posx + 64.5, posy + 85.7) '6丁目
        Call DrawCheckBox(e, posx + 78, posy + 85.7) '7丁目

        '文字
        Call DrawStr(e, "【4.工事施工者】", posx, posy + 9.5, 9, 1)
        Call DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 13.9, 9, 1)
        Call DrawStr(e, "【ﾛ.営業所名】", posx + 7, posy + 18.3, 9, 1)
        Call DrawStr(e, "建築業の許可", posx + 34.5, posy + 18.3, 9, 1)
        '"(",")"
        Call DrawStr(e, "(", posx + 58.5, posy + 18.3, 9, 1)
        Call DrawStr(e, ")", posx + 81.5, posy + 18.3, 9, 1)
        Call DrawStr(e, "第", posx + 86.5, posy + 18.3, 9, 1)
        Call DrawStr(e, "号", posx + 119, posy + 18.3, 9, 1)

        Call DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 27.1, 9, 1)
        Call DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 31.5, 9, 1)
        Call DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 35.9, 9, 1)

        Call DrawStr(e, "【5.敷地の位置】", posx, posy + 45.4, 9, 1)
        Call DrawStr(e, "【ｲ.地名地番】", posx + 7, posy + 49.8, 9, 1)
        Call DrawStr(e, "【ﾛ.住居表示】", posx + 7, posy + 54.2, 9, 1)
        Call DrawStr(e, "【ﾊ.用途地域】", posx + 7, posy + 58.6, 9, 1)
        Call DrawStr(e, "【ﾆ.その他の区域又は地区】", posx + 7, posy + 63, 9, 1)

        Call DrawStr(e, "【6.工作物の概要】", posx, posy + 72.5, 9, 1)
        Call DrawStr(e, "【ｲ.用途】", posx + 7, posy + 76.9, 9, 1)
        '"(",")"
        Call DrawStr(e, "(区分", posx + 38.5, posy + 76.9, 9, 1)
        Call DrawStr(e, ")", posx + 68, posy + 76.9, 9, 1)
        Call DrawStr(e, "【ﾛ.高さ】", posx + 7, posy + 81.3, 9, 1)
        Call DrawStr(e, "【ﾊ.工事種別】", posx + 7, posy + 85.7, 9, 1)
        Call DrawStr(e, "新築", posx + 42, posy + 85.7, 9, 1)
        Call DrawStr(e, "増築", posx + 55, posy + 85.7, 9, 1)
        Call DrawStr(e, "改築", posx + 68, posy + 85.7, 9, 1)
        Call DrawStr(e, "その他", posx + 81.5, posy + 85.7, 9, 1)
        '"(",")"
        Call DrawStr(e, "(", posx + 95, posy + 85.7, 9, 1)
        Call DrawStr(e, ")", posx + 125, posy + 85.7, 9, 1)

        '"(",")"
        Call DrawStr(e, "(申請部分", posx + 39, posy + 90.1, 9, 1)
        Call DrawStr(e, ")", posx + 68.5, posy + 90.1, 9, 1)
        Call DrawStr(e, "(申請以外の部分", posx + 72.5, posy + 90.1, 9, 1)
        Call DrawStr(e, ")", posx + 102, posy + 90.1, 9, 1)
        Call DrawStr(e, "(合計", posx + 106, posy + 90.1, 9, 1)
        Call DrawStr(e, ")", posx + 135.5, posy + 90.1, 9, 1)
        Call DrawStr(e, "【ﾆ.築造面積】", posx + 7, posy + 94.5, 9, 1)
        Call DrawStr(e, "(", posx + 39, posy + 94.5, 9, 1)
        Call DrawStr(e, ")", posx + 68.5, posy + 94.5, 9, 1)
        Call DrawStr(e, "(", posx + 72.5, posy + 94.5, 9, 1)
        Call DrawStr(e, ")", posx + 102, posy + 94.5, 9, 1)
        Call DrawStr(e, "(", posx + 106, posy + 94.5, 9, 1)
        Call DrawStr(e, ")", posx + 135.5, posy + 94.5, 9, 1)
        Call DrawStr(e, "【ﾎ.工作物の数】", posx + 7, posy + 98.9, 9, 1)
        Call DrawStr(e, "(", posx + 39, posy + 98.9, 9, 1)
        Call DrawStr(e, ")", posx + 68.5, posy + 98.9, 9, 1)
        Call DrawStr(e, "(", posx + 72.5, posy + 98.9, 9, 1)
        Call DrawStr(e, ")", posx + 102, posy + 98.9, 9, 1)
        Call DrawStr(e, "(", posx + 106, posy + 98.9, 9, 1)
        Call DrawStr(e, ")", posx + 135.5, posy + 98.9, 9, 1)
        Call DrawStr(e, "【ﾍ.その他必要な事項】", posx + 7, posy + 103.3, 9, 1)


        Call DrawStr(e, "【7.工事着手予定年月日】", posx, posy + 112.8, 9, 1)
        '"平成・年・月・日",
        Call DrawStr(e, "平成", posx + 48.5, posy + 112.8, 9, 1)
        Call DrawStr(e, "年", posx + 61.5, posy + 112.8, 9, 1)
        Call DrawStr(e, "月", posx + 71.5, posy + 112.8, 9, 1)
        Call DrawStr(e, "日", posx + 81.5, posy + 112.8, 9, 1)


        Call DrawStr(e, "【8.工事完了予定年月日】", posx, posy + 122.3, 9, 1)
        '"平成・年・月・日",
        Call DrawStr(e, "平成", posx + 48.5, posy + 122.3, 9, 1)
        Call DrawStr(e, "年", posx + 61.5, posy + 122.3, 9, 1)
        Call DrawStr(e, "月", posx + 71.5, posy + 122.3, 9, 1)
        Call DrawStr(e, "日", posx + 81.5, posy + 122.3, 9, 1)

        Call DrawStr(e, "【9.特定工程工事終了予定年月日】", posx, posy + 131.8, 9, 1)
        Call DrawStr(e, "(特定工程)", posx + 100, posy + 131.8, 9, 1)

        '"(第回)平成年月日()",
        Call DrawStr(e, "(第", posx + 9.5, posy + 136.2, 9, 1)
        Call DrawStr(e, "回)", posx + 18, posy + 136.2, 9, 1)
        Call DrawStr(e, "平成", posx + 25.5, posy + 136.2, 9, 1)
        Call DrawStr(e, "年", posx + 40.5, posy + 136.2, 9, 1)
        Call DrawStr(e, "月", posx + 52, posy + 136.2, 9, 1)
        Call DrawStr(e, "日", posx + 63.5, posy + 136.2, 9, 1)
        Call DrawStr(e, "(", posx + 72.5, posy + 136.2, 9, 1)
        Call DrawStr(e, ")", posx + 140.5, posy + 136.2, 9, 1)

        '"(第回)平成年月日()",
        Call DrawStr(e, "(第", posx + 9.5, posy + 140.6, 9, 1)
        Call DrawStr(e, "回)", posx + 18, posy + 140.6, 9, 1)
        Call DrawStr(e, "平成", posx + 25.5, posy + 140.6, 9, 1)
        Call DrawStr(e, "年", posx + 40.5, posy + 140.6, 9, 1)
        Call DrawStr(e, "月", posx + 52, posy + 140.6, 9, 1)
        Call DrawStr(e, "日", posx + 63.5, posy + 140.6, 9, 1)
        Call DrawStr(e, "(", posx + 72.5, posy + 140.6, 9, 1)
        Call DrawStr(e, ")", posx + 140.5, posy + 140.6, 9, 1)

        ' The last heading sits 4.0 below the rule at 146.1, and the rule at 155.6 closes it.
        ' Nothing is drawn beneath it.
        Call DrawStr(e, "【10.許可等】", posx, posy + 150.1, 9, 1)


    End Sub
    '４枚目
    ''' <summary>
    ''' データレイヤー13
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PrintDataLayer13(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        '様式第四号(第二条関係)　　　　　建築用地下水採取のための井戸工事届出書

        '第一面

        Dim Retsusono As Single '行の位置

        ' Data values use PrintFontSize and PrintFontBold rather than the fixed 9 and 1 of the
        ' template.
        Call DrawStr(e, Layer13.Director, posx + 62, posy + 75, PrintFontSize, PrintFontBold) '届出先

        '第二面
        'record the date of the procedure.
        Retsusono = posy + 85
        ' Each date part is drawn only when it is non-empty, so missing parts leave a blank. The
        ' three parts share the row in Retsusono, with x positions 11 apart (113.5, 124.5, 135.5).
        If Layer13.PassesYear <> "" Then
            Call DrawRightStr(e, Layer13.PassesYear, posx + 113.5, Retsusono, PrintFontSize, PrintFontBold) '許可年
        End If
        If Layer13.PassesMonth <> "" Then
            Call DrawRightStr(e, Layer13.PassesMonth, posx + 124.5, Retsusono, PrintFontSize, PrintFontBold) '許可月
        End If
        If Layer13.PassesDay <> "" Then
            Call DrawRightStr(e, Layer13.PassesDay, posx + 135.5, Retsusono, PrintFontSize, PrintFontBold) '許可日
        End If
        ' The two applicant lines share x 33 and are 5 apart vertically. Unlike the date parts,
        ' they are drawn without an emptiness check.
        Call DrawStr(e, Layer13.Applicant, posx + 33, posy + 100, PrintFontSize, PrintFontBold) '申請する人
        Call DrawStr(e, Layer13.Applicant2, posx + 33, posy + 105, PrintFontSize, PrintFontBold) '申請する人

    End Sub

End Class
