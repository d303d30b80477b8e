Partial Public Class PrintForm19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' page is the zero-based preview page shown in TextBox1, while pageMax counts the pages found
    ''' for SelectIndex, which here is 0, 1 or 2.
    ''' </summary>
    Private page As Integer, pageMax As Integer
    Private LayerNum As Integer
    ''' <summary>
    ''' Filled in page order, so when both tables have a row, index 0 holds 1 and index 1 holds 2.
    ''' With two elements it can hold exactly the two pages that Load can register.
    ''' </summary>
    Private PageAttr(1) As Integer      'ページ属性 1:第一面(Table51) 2:第二面(Table52)
    Private xmax As Single
    ''' <summary>
    ''' Reset at the start of every PrintPage call and used as the origin, in millimetres, for all
    ''' drawing on that page.
    ''' </summary>
    Private posx As Single, posy As Single
    ''' <summary>
    ''' Kept apart from page so that printing can walk every page from the first, whatever page the
    ''' preview is showing.
    ''' </summary>
    Private num As Integer              '印刷中のページ

    '印刷初期処理
    Private Sub PrintForm19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while the tables load, so that a form with no data can close
        ' without ever appearing.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor
        'モードが閲覧時、印刷は無効にする。
        If RunMode = -1 Then
            Button11.Enabled = False
        Else
            Button11.Enabled = True
        End If

        Me.Text = "印刷プレビュー"
        Me.Height = 600
        Me.Width = 408

        PrintPreviewControl1.UseAntiAlias = True
        PrintDocument1.DefaultPageSettings.Landscape = False
        '印刷データの読み込み
        odaShinseikun51.Fill(dsShinseikun, "Table51")
        odaShinseikun52.Fill(dsShinseikun, "Table52")

        'ページ数カウント
        pageMax = 0
        ' Both filters use the same HousingID condition that PushTable51 and PushTable52 apply
        ' later. A page is registered only when its view has a row, which is what lets those
        ' routines read row 0 without checking.
        DataView51.RowFilter = "HousingID = " & SelectIndex
        If DataView51.Count > 0 Then
            PageAttr(pageMax) = 1
            pageMax += 1
        End If
        DataView52.RowFilter = "HousingID = " & SelectIndex
        If DataView52.Count > 0 Then
            PageAttr(pageMax) = 2
            pageMax += 1
        End If

        Cursor.Current = Cursors.Default
        'データが無い時は終了
        If pageMax < 1 Then
            ' With no rows in either table the form closes here, before any preview or print is
            ' started.
            AppliEnd()
            Exit Sub
        End If
        Me.Visible = True

        page = 0
        num = 0
        ' Shows the page as one-based, for example "1/2" for the first of two pages.
        TextBox1.Text = page + 1 & "/" & pageMax
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)

        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' PrintSwitch 0 opens the preview. PrintSwitch 1 sends every page straight to
        ' CurrentPrinterName and then closes the form without showing it.
        Select Case PrintSwitch
            Case 0      'プレビュー
                PrintPreviewControl1.Show()
                SetForwardReverse()
            Case 1      '印刷
                num = 0
                PrintDialog1.Document = PrintDocument1
                PrintDocument1.Print()
                AppliEnd()
        End Select
    End Sub

    'ボタンクリック（TabIndex で判別）
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click
        ' Which action runs depends only on each button's TabIndex, so changing the tab order of
        ' these buttons changes what they do.
        Select Case CInt(sender.tabindex)
            Case 11         '印刷ボタン
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
                ' num must go back to 0 before each Print. If it were left at pageMax from an
                ' earlier run, PrintPage would return at its guard, and the printout would be
                ' empty.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController prints without the progress dialog that PrintDocument
                ' shows by default.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 13         '前ページへ
                ' The early exits keep page within 0 to pageMax - 1, so StartPage never points
                ' past the pages in the preview.
                If page <= 0 Then Exit Sub
                page -= 1
                TextBox1.Text = page + 1 & "/" & pageMax
                PrintPreviewControl1.StartPage = page
                SetForwardReverse()
            Case 14         '次ページへ
                If page >= pageMax - 1 Then Exit Sub
                page += 1
                TextBox1.Text = page + 1 & "/" & pageMax
                PrintPreviewControl1.StartPage = page
                SetForwardReverse()
            Case 15         'ヘルプ
                Help.ShowHelp(New Windows.Forms.Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
            Case 16         '閉じる
                AppliEnd()
        End Select
    End Sub

    '前へ、次へボタンの操作
    Private Sub SetForwardReverse()
        ' With a single page, both buttons are disabled.
        Button13.Enabled = (page <> 0)
        Button14.Enabled = (page <> pageMax - 1)
    End Sub

    '表示サイズメニュー（Index 0:自動 1:200% 2:150% 3:100% 4:75% 5:50% 6:25%）
    Private Sub MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles MenuItem1.Click, MenuItem2.Click, MenuItem3.Click, MenuItem4.Click, MenuItem5.Click, MenuItem6.Click, MenuItem7.Click
        ' Entry 0 is only a placeholder, because Index 0 switches to AutoZoom instead of reading a
        ' factor.
        Dim zoom() As Double = {0, 2, 1.5, 1.0, 0.75, 0.5, 0.25}
        ' The factor is chosen by the item's position in its parent menu. For example, Index 3
        ' turns AutoZoom off, sets Zoom to 1.0 and ticks MenuItem4 through SetMenuItem(4).
        Dim n As Integer = CType(sender, MenuItem).Index
        PrintPreviewControl1.AutoZoom = (n = 0)
        If n > 0 Then PrintPreviewControl1.Zoom = zoom(n)
        SetMenuItem(n + 1)
    End Sub

    Private Sub SetMenuItem(ByVal n As Integer)
        Dim items() As MenuItem = {MenuItem1, MenuItem2, MenuItem3, MenuItem4, MenuItem5, MenuItem6, MenuItem7}
        Dim i As Integer
        For i = 0 To 6
            ' Only the entry at n - 1 ends up checked. An n outside 1 to 7 leaves every entry
            ' unchecked.
            items(i).Checked = (i = n - 1)
        Next
    End Sub

    '終了処理
    Private Sub AppliEnd()
        ' The views and adapters are released before Close, so nothing may use DataView51,
        ' DataView52 or the adapters after this call.
        DataView51.Dispose()
        DataView52.Dispose()
        odaShinseikun51.Dispose()
        odaShinseikun52.Dispose()
        Me.Close()
    End Sub

    '１回の呼び出しで１ページを描く
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' From here on, every coordinate and size given to the drawing helpers is read in
        ' millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        xmax = 141 'A4
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' Guards against a call made after every registered page has been drawn. In that case
        ' nothing is drawn and HasMorePages stays at its default.
        If num > pageMax - 1 Then Exit Sub
        ' num selects the layout. For example, with pageMax = 2, the first call draws the Table51
        ' page and sets num to 1 with HasMorePages True, and the second call draws the Table52
        ' page and sets num to 2 with HasMorePages False.
        LayerNum = PageAttr(num)
        Select Case LayerNum
            Case 1
                PushTable51()
                PrintLayer51(e)
                PrintDataLayer51(e)
            Case 2
                PushTable52()
                PrintLayer52(e)
                PrintDataLayer52(e)
        End Select

        num = num + 1
        e.HasMorePages = (num < pageMax)
    End Sub

    '第一面のレイヤー
    Private Sub PrintLayer51(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The fixed layer clears the page, so it must run before the data layer. Run the other way
        ' round, it would erase the data.
        e.Graphics.Clear(Color.White)

        DrawKeisen(e, posx, posy + 56.5, 3, xmax)
        DrawKeisen(e, posx, posy + 82.5, 3, xmax)

        DrawStr(e, "第四十一号様式（第八条関係）（Ａ４）", posx, posy, 9, 1)
        DrawPositionStr(e, "建築基準法第１５条第１項の規定による", posx, posy + 13.5, 156, 9, 1)
        DrawPositionStr(e, "建築物除却届", posx, posy + 21, 156, 16, 1)
        DrawPositionStr(e, "（第一面）", posx, posy + 30, 156, 9, 1)

        DrawStr(e, "平成", posx + 100, posy + 42.5, 9, 1)
        DrawStr(e, "年", posx + 114.5, posy + 42.5, 9, 1)
        DrawStr(e, "月", posx + 125.5, posy + 42.5, 9, 1)
        DrawStr(e, "日", posx + 136.5, posy + 42.5, 9, 1)
        DrawStr(e, "知事　様", posx + 50, posy + 46, 9, 1)

        DrawStr(e, "除却工事施工者", posx + 4, posy + 60, 9, 1)
        DrawStr(e, "氏名", posx + 14.5, posy + 64, 9, 1)
        DrawStr(e, "印", posx + 136.5, posy + 64, 9, 1)
        DrawStr(e, "郵便番号", posx + 14.5, posy + 68, 9, 1)
        DrawStr(e, "住所", posx + 14.5, posy + 72, 9, 1)
        DrawStr(e, "電話番号", posx + 14.5, posy + 76, 9, 1)

        DrawStr(e, "※受付経由機関記載欄", posx, posy + 85.5, 9, 1)
    End Sub

    '第一面のデータ
    Private Sub PrintDataLayer51(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Each date part is drawn only when it is present, and it is right-aligned 1 mm before its
        ' label. For example, the year ends at 113.5 and "年" starts at 114.5.
        If Layer51.PassesYear <> "" Then DrawRightStr(e, Layer51.PassesYear, posx + 113.5, posy + 42.5, PrintFontSize, PrintFontBold)
        If Layer51.PassesMonth <> "" Then DrawRightStr(e, Layer51.PassesMonth, posx + 124.5, posy + 42.5, PrintFontSize, PrintFontBold)
        If Layer51.PassesDay <> "" Then DrawRightStr(e, Layer51.PassesDay, posx + 135.5, posy + 42.5, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer51.Director, posx + 20, posy + 46, PrintFontSize, PrintFontBold)

        DrawStr(e, Layer51.ConstName, posx + 34, posy + 64, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer51.ConstMail, posx + 34, posy + 68, PrintFontSize, PrintFontBold)
        ' The two address parts are joined without a separator, so any spacing must already be in
        ' the stored text.
        DrawStr(e, Layer51.ConstAddress1 + Layer51.ConstAddress2, posx + 34, posy + 72, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer51.ConstTel, posx + 34, posy + 76, PrintFontSize, PrintFontBold)
    End Sub

    '第二面のレイヤー
    Private Sub PrintLayer52(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        e.Graphics.Clear(Color.White)

        DrawKeisen(e, posx, posy + 6.5, 3, xmax)
        DrawKeisen(e, posx, posy + 64.5, 3, xmax)

        DrawPositionStr(e, "（第二面）", posx, posy, 156, 9, 1)
        DrawStr(e, "【1.除却場所】", posx, posy + 9, 9, 1)
        DrawStr(e, "【2.除却予定年月日】", posx, posy + 13.5, 9, 1)
        DrawStr(e, "平成", posx + 40, posy + 13.5, 9, 1)
        DrawStr(e, "年", posx + 54, posy + 13.5, 9, 1)
        DrawStr(e, "月", posx + 65, posy + 13.5, 9, 1)
        DrawStr(e, "日", posx + 76, posy + 13.5, 9, 1)

        DrawStr(e, "【3.主要用途】", posx, posy + 18, 9, 1)
        DrawStr(e, "(1) 居住専用建築物", posx + 32, posy + 18, 9, 1)
        DrawStr(e, "(2) 居住産業併用建築物", posx + 32, posy + 22.5, 9, 1)
        DrawStr(e, "(3) 産業専用建築物", posx + 32, posy + 27, 9, 1)
        Dim i As Integer
        ' The three pairs of brackets sit 4.5 mm apart, at posy + 18, 22.5 and 27, level with the
        ' three main-use options.
        For i = 0 To 2
            DrawStr(e, "(", posx + 74, posy + 18 + 4.5 * i, 9, 1)
            DrawStr(e, ")", posx + 84, posy + 18 + 4.5 * i, 9, 1)
        Next

        DrawStr(e, "【4.除却原因】", posx, posy + 31.5, 9, 1)
        DrawStr(e, "(1) 老朽して危険があるため", posx + 32, posy + 31.5, 9, 1)
        DrawStr(e, "(2) その他", posx + 81, posy + 31.5, 9, 1)

        DrawStr(e, "【5.構造種別】", posx, posy + 36, 9, 1)
        DrawStr(e, "(1) 木造", posx + 32, posy + 36, 9, 1)
        DrawStr(e, "(2) その他", posx + 81, posy + 36, 9, 1)

        DrawStr(e, "【6.建築物の数】", posx, posy + 40.5, 9, 1)
        DrawStr(e, "【7.住宅の戸数】", posx, posy + 45, 9, 1)

        DrawStr(e, "【8.住宅の利用関係】", posx, posy + 49.5, 9, 1)
        DrawStr(e, "(1) 持家", posx + 39, posy + 49.5, 9, 1)
        DrawStr(e, "(2) 借家", posx + 56, posy + 49.5, 9, 1)
        DrawStr(e, "(3) その他", posx + 73, posy + 49.5, 9, 1)

        DrawStr(e, "【9.建築物の床面積の合計】", posx, posy + 54, 9, 1)
        DrawStr(e, "【10.建築物の評価額】", posx, posy + 58.5, 9, 1)
    End Sub

    '第二面のデータ（選択肢は〇で囲む）
    Private Sub PrintDataLayer52(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim tmpStr As String
        Dim Pos1 As Single

        DrawStr(e, Layer52.RemovalAddress1 + Layer52.RemovalAddress2, posx + 32, posy + 9, PrintFontSize, PrintFontBold)
        If Layer52.RemovalDateYear <> "" Then DrawRightStr(e, Layer52.RemovalDateYear, posx + 53.5, posy + 13.5, PrintFontSize, PrintFontBold)
        If Layer52.RemovalDateMonth <> "" Then DrawRightStr(e, Layer52.RemovalDateMonth, posx + 64.5, posy + 13.5, PrintFontSize, PrintFontBold)
        If Layer52.RemovalDateDay <> "" Then DrawRightStr(e, Layer52.RemovalDateDay, posx + 75.5, posy + 13.5, PrintFontSize, PrintFontBold)

        '主要用途（区分は YotoKubun02、YotoKubun03 の行番号＋１）
        Pos1 = posy + 18 + 4.5 * (Layer52.MainUseNum - 1)
        ' Pos1 places the mark on the chosen option's row. For example, MainUseNum 2 gives posy +
        ' 22.5. Any value other than 1 to 3 marks nothing.
        Select Case Layer52.MainUseNum
            Case 1
                DrawEn(e, posx + 32, Pos1)
                If Layer52.MainUseClass1 > 0 Then
                    ' The class number is one-based, so 1 reads row 0 of the table. The short code
                    ' goes between the brackets at 74 and 84, and the name, cut to 16 characters,
                    ' goes after the closing bracket.
                    DrawPositionStr(e, YotoKubun02(Layer52.MainUseClass1 - 1, 1), posx + 76, Pos1, 6, PrintFontSize, PrintFontBold)
                    DrawStr(e, Microsoft.VisualBasic.Left(YotoKubun02(Layer52.MainUseClass1 - 1, 0), 16), posx + 87, Pos1, PrintFontSize, PrintFontBold)
                End If
            Case 2, 3
                DrawEn(e, posx + 32, Pos1)
                ' IIf evaluates both class fields and returns an Object, which is then converted
                ' to Integer. Options 2 and 3 share YotoKubun03 but read different class fields.
                Dim cls As Integer = IIf(Layer52.MainUseNum = 2, Layer52.MainUseClass2, Layer52.MainUseClass3)
                If cls > 0 Then
                    DrawPositionStr(e, YotoKubun03(cls - 1, 2), posx + 76, Pos1, 6, PrintFontSize, PrintFontBold)
                    DrawStr(e, Microsoft.VisualBasic.Left(YotoKubun03(cls - 1, 1), 16), posx + 87, Pos1, PrintFontSize, PrintFontBold)
                End If
        End Select

        '除却原因、構造種別
        If Layer52.RemovalCause = 1 Then DrawEn(e, posx + 32, posy + 31.5)
        ' The mark positions 32 and 81 match the x offsets of the "(1)" and "(2)" labels drawn in
        ' PrintLayer52.
        If Layer52.RemovalCause = 2 Then DrawEn(e, posx + 81, posy + 31.5)
        If Layer52.StructureClass = 1 Then DrawEn(e, posx + 32, posy + 36)
        If Layer52.StructureClass = 2 Then DrawEn(e, posx + 81, posy + 36)
        '棟数、戸数
        If Layer52.BuildingNumb <> 0 Then DrawRightStr(e, String.Format("{0:n0}", Layer52.BuildingNumb) + " 棟", posx + 70, posy + 40.5, PrintFontSize, PrintFontBold)
        ' A zero count is left blank, so a stored 0 and a null print the same. The "n0" format
        ' adds group separators and no decimals. For example, 1234 prints as "1,234 戸" in a
        ' culture that groups with commas. The house-use mark that follows lands at 22 + 17 ×
        ' HouseUse, which gives 39, 56 or 73, the x offsets of its three labels.
        If Layer52.HouseNumb <> 0 Then DrawRightStr(e, String.Format("{0:n0}", Layer52.HouseNumb) + " 戸", posx + 70, posy + 45, PrintFontSize, PrintFontBold)
        '利用関係
        If Layer52.HouseUse >= 1 And Layer52.HouseUse <= 3 Then DrawEn(e, posx + 22 + 17 * Layer52.HouseUse, posy + 49.5)
        '床面積、評価額
        If Layer52.FloorArea <> 0 Then
            ' The floor-area format is taken from NumericFmt(1), while the valuation on the next
            ' line is joined as plain text with no format.
            tmpStr = String.Format(NumericFmt(1), Layer52.FloorArea) + " ㎡"
            DrawRightStr(e, tmpStr, posx + 70, posy + 54, PrintFontSize, PrintFontBold)
        End If
        If Layer52.BuildingPrise <> 0 Then DrawRightStr(e, Layer52.BuildingPrise & " 千円", posx + 70, posy + 58.5, PrintFontSize, PrintFontBold)
    End Sub

    '第一面のデータを Layer51 に読み込む
    Private Sub PushTable51()
        DataView51.RowFilter = "HousingID = " & SelectIndex
        ' Reads row 0 without a Count check. This relies on PrintPage calling it only for a page
        ' that Load registered under the same filter.
        Dim row As DataRowView = DataView51(0)
        Layer51.PassesYear = ReadStr(row, "PassesYear")
        Layer51.PassesMonth = ReadStr(row, "PassesMonth")
        Layer51.PassesDay = ReadStr(row, "PassesDay")
        Layer51.Director = ReadStr(row, "Director")
        Layer51.ConstMail = ReadStr(row, "ConstMail")
        Layer51.ConstAddress1 = ReadStr(row, "ConstAddress1")
        Layer51.ConstAddress2 = ReadStr(row, "ConstAddress2")
        Layer51.ConstName = ReadStr(row, "ConstName")
        Layer51.ConstTel = ReadStr(row, "ConstTel")
    End Sub

    '第二面のデータを Layer52 に読み込む
    Private Sub PushTable52()
        DataView52.RowFilter = "HousingID = " & SelectIndex
        ' The same precondition as PushTable51 applies. If several rows share the HousingID, only
        ' the first in the view's order is used.
        Dim row As DataRowView = DataView52(0)
        Layer52.RemovalAddress1 = ReadStr(row, "RemovalAddress1")
        Layer52.RemovalAddress2 = ReadStr(row, "RemovalAddress2")
        Layer52.RemovalDateYear = ReadStr(row, "RemovalDateYear")
        Layer52.RemovalDateMonth = ReadStr(row, "RemovalDateMonth")
        Layer52.RemovalDateDay = ReadStr(row, "RemovalDateDay")
        ' ReadNum returns Double for every numeric field, whatever type the matching Layer52
        ' member has.
        Layer52.MainUseNum = ReadNum(row, "MainUseNum")
        Layer52.MainUseClass1 = ReadNum(row, "MainUseClass1")
        Layer52.MainUseClass2 = ReadNum(row, "MainUseClass2")
        Layer52.MainUseClass3 = ReadNum(row, "MainUseClass3")
        Layer52.RemovalCause = ReadNum(row, "RemovalCause")
        Layer52.StructureClass = ReadNum(row, "StructureClass")
        Layer52.BuildingNumb = ReadNum(row, "BuildingNumb")
        Layer52.HouseNumb = ReadNum(row, "HouseNumb")
        Layer52.HouseUse = ReadNum(row, "HouseUse")
        Layer52.FloorArea = ReadNum(row, "FloorArea")
        Layer52.BuildingPrise = ReadNum(row, "BuildingPrise")
    End Sub

    'DBNull は "" とする
    Private Function ReadStr(ByVal row As DataRowView, ByVal itm As String) As String
        If IsDBNull(row.Item(itm)) Then Return ""
        ' CType converts a non-string value to its text form, for example a number to its digits.
        Return CType(row.Item(itm), String)
    End Function

    'DBNull は 0 とする
    Private Function ReadNum(ByVal row As DataRowView, ByVal itm As String) As Double
        If IsDBNull(row.Item(itm)) Then Return 0
        ' DBNull becomes 0, so a missing value cannot be told from a stored zero, and
        ' PrintDataLayer52 leaves both blank.
        Return CType(row.Item(itm), Double)
    End Function

End Class
