Partial Public Class PrintForm06
    Inherits System.Windows.Forms.Form

#Region " レイヤー2　上書き部分 "

    Private xmax As Single
    Private posx As Single
    Private posy As Single

    Private Sub PrintLayer222(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        DrawKeisen(e, posx, posy + 13.0F, 3, xmax)      '線
        DrawKeisen(e, posx, posy + 29.5F, 3, xmax)      '線
        DrawKeisen(e, posx, posy + 37.0F, 3, xmax)      '線
        DrawKeisen(e, posx, posy + 44.5F, 3, xmax)      '線
        DrawKeisen(e, posx, posy + 64.0F, 3, xmax)      '線
        DrawKeisen(e, posx, posy + 75.5F, 3, xmax)      '線

        DrawCheckBox(e, posx + 123, posy)
        DrawCheckBox(e, posx + 134, posy)
        DrawCheckBox(e, posx + 14.5F, posy + 8)
        DrawCheckBox(e, posx + 56.0F, posy + 8)
        DrawCheckBox(e, posx + 97.5F, posy + 8)

        DrawStr(e, "【ﾆ.建築基準法第56条第７項の規定による特例の適用の有無】", posx + 7.0F, posy, 9, 1)
        DrawStr(e, "有", posx + 126.6F, posy, 9, 1)
        DrawStr(e, "無", posx + 137.6F, posy, 9, 1)

        DrawStr(e, "【ﾎ.適用があるときは、特例の区分】", posx + 7.0F, posy + 4, 9, 1)
        DrawStr(e, "道路高さ制限不適用", posx + 18.1F, posy + 8, 9, 1)
        DrawStr(e, "隣地高さ制限不適用", posx + 59.6F, posy + 8, 9, 1)
        DrawStr(e, "北側高さ制限不適用", posx + 101.1F, posy + 8, 9, 1)

        DrawStr(e, "【14.許可・認定等】", posx, posy + 15.5F, 9, 1)
        DrawStr(e, "【15.工事着手予定年月日】", posx, posy + 32, 9, 1)
        DrawStr(e, "平成", (posx + 48.5F), posy + 32, 9, 1)
        DrawStr(e, "年", (posx + 61.5F), posy + 32, 9, 1)
        DrawStr(e, "月", (posx + 71.5F), posy + 32, 9, 1)
        DrawStr(e, "日", (posx + 81.5F), posy + 32, 9, 1)

        DrawStr(e, "【16.工事完了予定年月日】", posx, posy + 39.5F, 9, 1)
        DrawStr(e, "平成", (posx + 48.5F), posy + 39.5F, 9, 1)
        DrawStr(e, "年", (posx + 61.5F), posy + 39.5F, 9, 1)
        DrawStr(e, "月", (posx + 71.5F), posy + 39.5F, 9, 1)
        DrawStr(e, "日", (posx + 81.5F), posy + 39.5F, 9, 1)

        DrawStr(e, "【17.特定工程工事終了予定年月日】", posx, posy + 47, 9, 1)
        DrawStr(e, "(特定工程)", (posx + 100), posy + 47, 9, 1)
        DrawStr(e, "(第", (posx + 9.5F), posy + 51, 9, 1)
        DrawStr(e, "回)", (posx + 18), posy + 51, 9, 1)
        DrawStr(e, "平成", (posx + 25.5F), posy + 51, 9, 1)
        DrawStr(e, "年", (posx + 40.5F), posy + 51, 9, 1)
        DrawStr(e, "月", (posx + 52), posy + 51, 9, 1)
        DrawStr(e, "日", (posx + 63.5F), posy + 51, 9, 1)
        DrawStr(e, "(", (posx + 72.5F), posy + 51, 9, 1)
        DrawStr(e, ")", (posx + 140.5F), posy + 51, 9, 1)
        DrawStr(e, "(第", (posx + 9.5F), posy + 55, 9, 1)
        DrawStr(e, "回)", (posx + 18), posy + 55, 9, 1)
        DrawStr(e, "平成", (posx + 25.5F), posy + 55, 9, 1)
        DrawStr(e, "年", (posx + 40.5F), posy + 55, 9, 1)
        DrawStr(e, "月", (posx + 52), posy + 55, 9, 1)
        DrawStr(e, "日", (posx + 63.5F), posy + 55, 9, 1)
        DrawStr(e, "(", (posx + 72.5F), posy + 55, 9, 1)
        DrawStr(e, ")", (posx + 140.5F), posy + 55, 9, 1)
        DrawStr(e, "(第", (posx + 9.5F), posy + 59, 9, 1)
        DrawStr(e, "回)", (posx + 18), posy + 59, 9, 1)
        DrawStr(e, "平成", (posx + 25.5F), posy + 59, 9, 1)
        DrawStr(e, "年", (posx + 40.5F), posy + 59, 9, 1)
        DrawStr(e, "月", (posx + 52), posy + 59, 9, 1)
        DrawStr(e, "日", (posx + 63.5F), posy + 59, 9, 1)
        DrawStr(e, "(", (posx + 72.5F), posy + 59, 9, 1)
        DrawStr(e, ")", (posx + 140.5F), posy + 59, 9, 1)

        DrawStr(e, "【18.その他必要な事項】", posx, posy + 66.5F, 9, 1)

    End Sub


    Private Sub PrintLayer23(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim flg As String, tmp As Single
        Dim title_fon As Font
        Dim title_size As New SizeF

        DrawKeisen(e, posx, posy + 6.0F, 3, xmax)
        DrawKeisen(e, posx, posy + 120.0F, 3, xmax)
        DrawKeisen(e, posx, posy + 234.0F, 3, xmax)

        '大タイトル
        flg = "建築計画概要書"
        DrawStr(e, flg, posx + 48.5F, posy, 14, 1)
        '大タイトルの幅を求める
        title_fon = New Font("ＭＳ 明朝", 14)
        title_size = MeasureStringInPage(flg, title_fon)

        '小タイトル
        tmp = posx + title_size.Width + 48.5F + 2
        flg = "（第三面）"
        DrawStr(e, flg, tmp, posy + 1.5F, 9, 1)

        DrawStr(e, "付近見取図", posx, posy + 8, 9, 1)
        DrawStr(e, "配置図", posx, posy + 122, 9, 1)

        DrawStr(e, "(注意)", posx + 1.0F, posy + 235.5F, 8, 1)

        flg = "１．第一面及び第二面関係"
        DrawStr(e, flg, posx, posy + 238.5F, 8, 1)

        flg = "①　これらは第二号様式の第二面及び第三面の写しに代えることができます。この場合には、最"
        DrawStr(e, flg, posx + 2.5F, posy + 241.5F, 8, 1)
        flg = "上段に「建築計画概要書(第一面)」及び「建築計画概要書(第二面)」と明示してください。"
        DrawStr(e, flg, posx + 6.0F, posy + 244.5F, 8, 1)
        flg = "②　第一面の５欄及び６欄は、それぞれ工事監理者又は工事施工者が未定のときは、後で定まっ"
        DrawStr(e, flg, posx + 2.5F, posy + 247.5F, 8, 1)
        flg = "てから工事着手前に届け出てください。この場合には、特定行政庁が届出のあった旨を明示し"
        DrawStr(e, flg, posx + 6.0F, posy + 250.5F, 8, 1)
        flg = "た上で記入します。"
        DrawStr(e, flg, posx + 6.0F, posy + 253.5F, 8, 1)

        flg = "２．第三面関係"
        DrawStr(e, flg, posx, posy + 256.5F, 8, 1)
        flg = "①　付近見取図には、方位、道路及び目標となる地物を明示してください。"
        DrawStr(e, flg, posx + 2.5F, posy + 259.5F, 8, 1)
        flg = "②　配置図には、縮尺、方位、敷地境界線、敷地内における建築物の位置、申請に係る建築物と"
        DrawStr(e, flg, posx + 2.5F, posy + 262.5F, 8, 1)
        flg = "他の建築物との別並びに敷地の接する道路の位置及び幅員を明示してください。"
        DrawStr(e, flg, posx + 6.0F, posy + 265.5F, 8, 1)

    End Sub


#End Region

End Class
