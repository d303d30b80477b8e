Partial Public Class PrintForm22
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zero-based index of the page the preview is showing. Load sets it to 0, and only the
    ''' previous and next buttons change it. TextBox1 shows it as page + 1 over pageMax, for example
    ''' "1/2".
    ''' </summary>
    Private page As Integer
    ''' <summary>
    ''' Number of sheets to print, between 0 and 2. Load counts one for each of Table61 and Table62
    ''' that has rows for the selected housing.
    ''' </summary>
    Private pageMax As Integer
    ''' <summary>
    ''' Two slots, indexes 0 and 1, giving the sheet kind for each page position: 1 for the first
    ''' sheet (Table61) and 2 for the second (Table62). Slots fill in order, so if only Table62 has
    ''' data, PageAttr(0) = 2 and pageMax = 1.
    ''' </summary>
    Private PageAttr(1) As Integer
    ''' <summary>
    ''' Width in millimetres passed to DrawKeisen for every horizontal rule. PrintPage resets it
    ''' each time it draws a page.
    ''' </summary>
    Private xmax As Single
    ''' <summary>
    ''' Page origin in millimetres, margins included. PrintPage recomputes it for every page, and
    ''' every layout position is an offset from it.
    ''' </summary>
    Private posx As Single
    Private posy As Single
    ''' <summary>
    ''' Index into PageAttr of the page PrintPage is rendering now. It is kept apart from page
    ''' because the print engine renders every page in sequence, whichever page the preview shows.
    ''' It is set to 0 before each Print and again after the last page.
    ''' </summary>
    Private num As Integer
    ''' <summary>
    ''' Unit suffix that PrintDataLayer62 appends to the three area figures.
    ''' </summary>
    Private hebe As String

    Private Sub PrintForm22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while the tables load. If there is nothing to print, it closes
        ' without ever appearing.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        If RunMode = -1 Then Button11.Enabled = False Else Button11.Enabled = True
        hebe = " ㎡"

        Me.Text = "印刷プレビュー"
        Me.Height = 600
        Me.Width = 408

        PrintPreviewControl1.UseAntiAlias = True
        PrintDocument1.DefaultPageSettings.Landscape = False

        ' Both tables must be filled into dsShinseikun before the row filters below are applied
        ' and counted.
        odaShinseikun61.Fill(dsShinseikun, "Table61")
        odaShinseikun62.Fill(dsShinseikun, "Table62")

        ' 第一面（Table61）と第二面（Table62）のうち、この物件のデータがある面だけを印刷する
        pageMax = 0
        ' The filter is built by concatenating SelectIndex. A sheet becomes a page only if its
        ' view keeps at least one row. Example: no Table61 rows and one Table62 row give
        ' PageAttr(0) = 2 and pageMax = 1.
        DataView61.RowFilter = "HousingID = " & SelectIndex
        If DataView61.Count > 0 Then
            PageAttr(pageMax) = 1
            pageMax = pageMax + 1
        End If
        DataView62.RowFilter = "HousingID = " & SelectIndex
        If DataView62.Count > 0 Then
            PageAttr(pageMax) = 2
            pageMax = pageMax + 1
        End If

        Cursor.Current = Cursors.Default
        ' With no pages, the form releases its data objects and closes while still invisible.
        If pageMax < 1 Then
            AppliEnd()
            Exit Sub
        End If
        Me.Visible = True
        page = 0
        num = 0

        TextBox1.Text = page + 1 & "/" & pageMax
        PrintPreviewControl1.AutoZoom = True
        ' Checks the first context-menu item, which matches the AutoZoom = True set just above.
        SetMenuItem(1)

        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' PrintSwitch 0 shows the preview. PrintSwitch 1 sends straight to the printer and closes
        ' the form. Any other value does neither.
        Select Case PrintSwitch
            Case 0
                PrintPreviewControl1.Show()
                SetForwardReverse()
            Case 1
                num = 0
                PrintDocument1.Print()
                AppliEnd()
        End Select
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click
        ' Buttons are told apart by their TabIndex, read late-bound from sender, so changing a
        ' button's TabIndex changes what it does.
        Select Case sender.tabindex
            Case 11
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then
                    Exit Sub
                End If
                num = 0
                ' StandardPrintController prints without the page-progress dialog that the default
                ' controller shows.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 13
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = page + 1 & "/" & pageMax
                    ' StartPage is zero-based, like page, so the two map one to one.
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 14
                If page < pageMax - 1 Then
                    page = page + 1
                    TextBox1.Text = page + 1 & "/" & pageMax
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 15
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
            Case 16
                AppliEnd()
        End Select
    End Sub

    Private Sub SetForwardReverse()
        ' The buttons are enabled only when a move is possible. With pageMax = 1, both stay
        ' disabled.
        Button13.Enabled = (page > 0)
        Button14.Enabled = (page < pageMax - 1)
    End Sub

    Private Sub MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click, MenuItem2.Click, _
            MenuItem3.Click, MenuItem4.Click, MenuItem5.Click, MenuItem6.Click, MenuItem7.Click
        Dim zoom() As Double = {0, 2.0, 1.5, 1.0, 0.75, 0.5, 0.25}
        ' Menu item Index 0..6 becomes n = 1..7. The first item selects AutoZoom. Any other item
        ' uses zoom(n - 1), so Index 3 gives n = 4 and zoom(3) = 1.0, actual size.
        Dim n As Integer = sender.Index + 1
        If n = 1 Then
            PrintPreviewControl1.AutoZoom = True
        Else
            PrintPreviewControl1.AutoZoom = False
            PrintPreviewControl1.Zoom = zoom(n - 1)
        End If
        SetMenuItem(n)
    End Sub

    ''' <summary>
    ''' メニューのチェック付け
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)
        Dim m As MenuItem
        For Each m In ContextMenu1.MenuItems
            m.Checked = (m.Index = n - 1)
        Next
    End Sub

    ''' <summary>
    ''' Disposes both views and both data adapters, then closes the form. Load calls it when there
    ''' is no data and after a direct print, and Button16 calls it on request.
    ''' </summary>
    Private Sub AppliEnd()
        DataView61.Dispose()
        DataView62.Dispose()
        odaShinseikun61.Dispose()
        odaShinseikun62.Dispose()
        Me.Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' From here on, every coordinate and size in the layout routines is in millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        xmax = 146
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' Each page reloads its sheet's data into Layer61 or Layer62 first, then draws the fixed
        ' form, then writes the values on top.
        Select Case PageAttr(num)
            Case 1
                PushTable61()
                PrintLayer61(e)
                PrintDataLayer61(e)
            Case 2
                PushTable62()
                PrintLayer62(e)
                PrintDataLayer62(e)
        End Select
        num = num + 1
        ' With pageMax = 2, the first call moves num from 0 to 1 and asks for another page. The
        ' second call moves it to 2 and stops. num then returns to 0, so the next print or preview
        ' starts again at the first sheet.
        e.HasMorePages = (num < pageMax)
        If Not e.HasMorePages Then num = 0
    End Sub

    ''' <summary>
    ''' 第一面（届出）の書式
    ''' </summary>
    Private Sub PrintLayer61(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        e.Graphics.Clear(Color.White)

        ' Fixed labels are drawn at 9 pt with the same fixed last argument. Data values use
        ' PrintFontSize and PrintFontBold instead.
        DrawStr(e, "第六十九号様式（Ａ４）", posx, posy, 9, 1)
        DrawPositionStr(e, "安全上の措置等に関する計画届", posx, posy + 17.5, 156, 16, 1)
        DrawPositionStr(e, "（第一面）", posx, posy + 28.0, 156, 9, 1)

        DrawStr(e, "建築基準法第９０条の３の規定により、安全上の措置等に関する計画を届け出ます。", posx + 3.8, posy + 37.5, 9, 1)

        DrawStr(e, "知事", posx + 40.0, posy + 52.0, 9, 1)
        DrawStr(e, "様", posx + 54.5, posy + 52.0, 9, 1)

        ' These label positions match DrawDateForm with x0 = posx + 100: 100 + 14.5 = 114.5, and
        ' so on. The values in PrintDataLayer61 line up against them.
        DrawStr(e, "平成", posx + 100.0, posy + 61.0, 9, 1)
        DrawStr(e, "年", posx + 114.5, posy + 61.0, 9, 1)
        DrawStr(e, "月", posx + 125.5, posy + 61.0, 9, 1)
        DrawStr(e, "日", posx + 136.5, posy + 61.0, 9, 1)

        DrawStr(e, "届出者氏名", posx + 10.5, posy + 75.0, 9, 1)
        DrawStr(e, "印", posx + 138.5, posy + 75.0, 9, 1)

        ' The two rules bound the reception and remarks box, from posy + 91 to posy + 130.
        DrawKeisen(e, posx, posy + 91.0, 3, xmax)
        DrawStr(e, "※受付欄", posx + 3.0, posy + 93.5, 9, 1)
        DrawStr(e, "※備考欄", posx + 75.0, posy + 93.5, 9, 1)
        DrawKeisen(e, posx, posy + 130.0, 3, xmax)
    End Sub

    Private Sub PrintDataLayer61(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        DrawStr(e, Layer61.Director, posx + 20.0, posy + 52.0, PrintFontSize, PrintFontBold)                '知事
        ' Empty date parts are skipped. Each value's x (113.5, 124.5, 135.5) sits 1 mm left of its
        ' label (114.5, 125.5, 136.5).
        If Layer61.PassesYear <> "" Then DrawRightStr(e, Layer61.PassesYear, posx + 113.5, posy + 61.0, PrintFontSize, PrintFontBold)
        If Layer61.PassesMonth <> "" Then DrawRightStr(e, Layer61.PassesMonth, posx + 124.5, posy + 61.0, PrintFontSize, PrintFontBold)
        If Layer61.PassesDay <> "" Then DrawRightStr(e, Layer61.PassesDay, posx + 135.5, posy + 61.0, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer61.NotificationName, posx + 33.0, posy + 75.0, PrintFontSize, PrintFontBold)        '届出者
        ' The second notifier line is printed 5 mm below the first.
        DrawStr(e, Layer61.NotificationName2, posx + 33.0, posy + 80.0, PrintFontSize, PrintFontBold)       '届出者２
    End Sub

    ''' <summary>
    ''' 第二面の行の位置（4.5mm 間隔）
    ''' </summary>
    Private Function RowY(ByVal i As Integer) As Single
        ' Row i sits 4.5 mm below row i - 1, starting 8 mm under posy. RowY(0) = posy + 8, RowY(7)
        ' = posy + 39.5, and RowY(36), the closing rule, = posy + 170. The titles array index is
        ' the row number, and PrintDataLayer62 uses the same indexes.
        RowY = posy + 8.0 + i * 4.5
    End Function

    ''' <summary>
    ''' 第二面（建築主、代理者、建築物の概要等）の書式
    ''' </summary>
    Private Sub PrintLayer62(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim i As Integer
        ' The empty string at index 10 keeps row 10 free of a heading. PrintDataLayer62 still
        ' writes a value on that row.
        Dim titles() As String = {"【1.建築主】", "【ｲ.氏名のﾌﾘｶﾞﾅ】", "【ﾛ.氏名】", "【ﾊ.郵便番号】", "【ﾆ.住所】", "【ﾎ.電話番号】", _
            "【2.代理者】", "【ｲ.資格】", "【ﾛ.氏名】", "【ﾊ.建築士事務所名】", "", "【ﾆ.郵便番号】", "【ﾎ.所在地】", "【ﾍ.電話番号】", _
            "【3.建築物の概要】", "【ｲ.所在地】", "【ﾛ.名称のﾌﾘｶﾞﾅ】", "【ﾊ.名称】", "【ﾆ.地域地区】", "【ﾎ.用途】", "【ﾍ.構造】", "【ﾄ.階数】", _
            "【ﾁ.敷地面積】", "【ﾘ.建築面積】", "【ﾇ.延べ面積】", _
            "【4.工事着手予定年月日】", "【5.工事完了予定年月日】", "【6.使用期間】", _
            "【7.建築確認】", "【ｲ.確認済証番号】", "【ﾛ.確認済証交付年月日】", "【ﾊ.確認済証交付者】", _
            "【8.仮使用の承認】", "【ｲ.承認番号】", "【ﾛ.承認年月日】", "【9.備考】"}
        e.Graphics.Clear(Color.White)

        DrawPositionStr(e, "（第二面）", posx, posy, 156, 9, 1)
        ' The empty check must come first, because Chars(1) on an empty string would throw.
        ' Chars(1) is the character after the opening bracket: a digit there marks a numbered
        ' heading.
        For i = 0 To titles.Length - 1
            ' 大項目（【数字.】）は罫線の下の左端、小項目は字下げ
            If titles(i) = "" Then
            ElseIf Char.IsDigit(titles(i).Chars(1)) Then
                DrawKeisen(e, posx, RowY(i), 1, xmax)
                DrawStr(e, titles(i), posx, RowY(i), 9, 1)
            Else
                DrawStr(e, titles(i), posx + 7.0, RowY(i), 9, 1)
            End If
        Next
        ' Draws a rule under the last title row, closing the table.
        DrawKeisen(e, posx, RowY(titles.Length), 1, xmax)

        ' Fixed wording inside the data rows. Each RowY index here matches a titles entry: 7 and 9
        ' are the agent's registrations, 20 and 21 structure and floors, 25–27 dates, 29–30
        ' confirmation, and 33–34 temporary use.
        DrawStr(e, "建築士", posx + 59.0, RowY(7), 9, 1)
        DrawStr(e, "登録第", posx + 109.5, RowY(7), 9, 1)
        DrawStr(e, "号", posx + 139.0, RowY(7), 9, 1)
        DrawStr(e, "建築士事務所", posx + 59.0, RowY(9), 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, RowY(9), 9, 1)
        DrawStr(e, "号", posx + 139.0, RowY(9), 9, 1)
        DrawStr(e, "一部", posx + 90.5, RowY(20), 9, 1)
        DrawStr(e, "地上", posx + 43.0, RowY(21), 9, 1)
        DrawStr(e, "階　　地下", posx + 60.0, RowY(21), 9, 1)
        DrawStr(e, "階", posx + 85.0, RowY(21), 9, 1)
        DrawDateForm(e, posx + 50.0, RowY(25))
        DrawDateForm(e, posx + 50.0, RowY(26))
        ' The usage period row carries two date forms, at x0 = posx + 30 and posx + 80. DrawDate
        ' is called with the same two x0 values.
        DrawDateForm(e, posx + 30.0, RowY(27))
        DrawStr(e, "から", posx + 70.5, RowY(27), 9, 1)
        DrawDateForm(e, posx + 80.0, RowY(27))
        DrawStr(e, "まで", posx + 120.5, RowY(27), 9, 1)
        DrawStr(e, "第", posx + 43.0, RowY(29), 9, 1)
        DrawStr(e, "号", posx + 80.0, RowY(29), 9, 1)
        DrawDateForm(e, posx + 50.0, RowY(30))
        DrawStr(e, "第", posx + 43.0, RowY(33), 9, 1)
        DrawStr(e, "号", posx + 80.0, RowY(33), 9, 1)
        DrawDateForm(e, posx + 50.0, RowY(34))
    End Sub

    ''' <summary>
    ''' 平成　年　月　日の書式
    ''' </summary>
    Private Sub DrawDateForm(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal x0 As Single, ByVal y0 As Single)
        ' Label offsets of 14.5, 25.5 and 36.5 mm from x0. DrawDate places its values 1 mm left of
        ' each.
        DrawStr(e, "平成", x0, y0, 9, 1)
        DrawStr(e, "年", x0 + 14.5, y0, 9, 1)
        DrawStr(e, "月", x0 + 25.5, y0, 9, 1)
        DrawStr(e, "日", x0 + 36.5, y0, 9, 1)
    End Sub

    ''' <summary>
    ''' 年月日の値（DrawDateForm の書式の位置）
    ''' </summary>
    Private Sub DrawDate(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal yy As String, ByVal mm As String, ByVal dd As String, ByVal x0 As Single, ByVal y0 As Single)
        ' An empty part leaves its slot blank. Each x (13.5, 24.5, 35.5) is the matching
        ' DrawDateForm label offset minus 1 mm.
        If yy <> "" Then DrawRightStr(e, yy, x0 + 13.5, y0, PrintFontSize, PrintFontBold)
        If mm <> "" Then DrawRightStr(e, mm, x0 + 24.5, y0, PrintFontSize, PrintFontBold)
        If dd <> "" Then DrawRightStr(e, dd, x0 + 35.5, y0, PrintFontSize, PrintFontBold)
    End Sub

    Private Sub PrintDataLayer62(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Default data column, 43 mm right of the origin, used for values that fill the rest of a
        ' row.
        Dim x As Single = posx + 43.0
        Dim str As String

        DrawStr(e, Layer62.OwnerKana, x, RowY(1), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.OwnerName, x, RowY(2), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.OwnerMail, x, RowY(3), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.OwnerAddress1 + Layer62.OwnerAddress2, x, RowY(4), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.OwnerTel, x, RowY(5), PrintFontSize, PrintFontBold)

        ' Registration details on row 7 are passed widths of 11 and 21.5 mm. Those on row 9 get 11
        ' and 15 mm, so they fit between the fixed labels.
        DrawPositionStr(e, Layer62.RepreQuolification, posx + 44.0, RowY(7), 11, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer62.RepreRegist1, posx + 83.5, RowY(7), 21.5, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.RepreNum1, posx + 122.5, RowY(7), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.RepreName, x, RowY(8), PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer62.RepreOffice, posx + 44.0, RowY(9), 11, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer62.RepreRegist2, posx + 83.5, RowY(9), 15, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.RepreNum2, posx + 122.5, RowY(9), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.RepreOfficeName, x, RowY(10), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.RepreMail, x, RowY(11), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.RepreAddress1 + Layer62.RepreAddress2, x, RowY(12), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.RepreTel, x, RowY(13), PrintFontSize, PrintFontBold)

        DrawStr(e, Layer62.Address0101 + Layer62.Address0102, x, RowY(15), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.InstallationKana, x, RowY(16), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.InstallationName, x, RowY(17), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.Area, x, RowY(18), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.Use, x, RowY(19), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.BuildingStructure1, x, RowY(20), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.BuildingStructure2, posx + 98.0, RowY(20), PrintFontSize, PrintFontBold)
        ' A floor count of zero prints nothing. The x values 59 and 84 are 1 mm left of the labels
        ' at 60 and 85.
        If Layer62.BuildingLayer1 <> 0 Then DrawRightStr(e, CStr(Layer62.BuildingLayer1), posx + 59.0, RowY(21), PrintFontSize, PrintFontBold)
        If Layer62.BuildingLayer2 <> 0 Then DrawRightStr(e, CStr(Layer62.BuildingLayer2), posx + 84.0, RowY(21), PrintFontSize, PrintFontBold)
        If Layer62.SiteArea <> 0 Then
            ' A zero area prints nothing. Because Val turns an empty field into 0, a blank area
            ' and a zero area look the same on paper. Otherwise the number is formatted with
            ' NumericFmt(1) and hebe is appended.
            str = String.Format(NumericFmt(1), Layer62.SiteArea) & hebe
            DrawRightStr(e, str, posx + 85.0, RowY(22), PrintFontSize, PrintFontBold)
        End If
        If Layer62.ConstAreaArea <> 0 Then
            str = String.Format(NumericFmt(1), Layer62.ConstAreaArea) & hebe
            DrawRightStr(e, str, posx + 85.0, RowY(23), PrintFontSize, PrintFontBold)
        End If
        If Layer62.TotalArea <> 0 Then
            str = String.Format(NumericFmt(1), Layer62.TotalArea) & hebe
            DrawRightStr(e, str, posx + 85.0, RowY(24), PrintFontSize, PrintFontBold)
        End If

        ' Each x0 equals the DrawDateForm call for the same row in PrintLayer62, so values land
        ' beside their labels.
        DrawDate(e, Layer62.StartDateYear, Layer62.StartDateMonth, Layer62.StartDateDay, posx + 50.0, RowY(25))
        DrawDate(e, Layer62.CompletDateYear, Layer62.CompletDateMonth, Layer62.CompletDateDay, posx + 50.0, RowY(26))
        DrawDate(e, Layer62.UsePeriodYear1, Layer62.UsePeriodMonth1, Layer62.UsePeriodDay1, posx + 30.0, RowY(27))
        DrawDate(e, Layer62.UsePeriodYear2, Layer62.UsePeriodMonth2, Layer62.UsePeriodDay2, posx + 80.0, RowY(27))
        DrawStr(e, Layer62.BondNumber, posx + 48.0, RowY(29), PrintFontSize, PrintFontBold)
        DrawDate(e, Layer62.BondDateYear, Layer62.BondDateMonth, Layer62.BondDateDay, posx + 50.0, RowY(30))
        DrawStr(e, Layer62.BonderName, x, RowY(31), PrintFontSize, PrintFontBold)
        DrawStr(e, Layer62.TemporaryUseNum, posx + 48.0, RowY(33), PrintFontSize, PrintFontBold)
        DrawDate(e, Layer62.TemporaryUseYear, Layer62.TemporaryUseMonth, Layer62.TemporaryUseDay, posx + 50.0, RowY(34))
        DrawStr(e, Layer62.Note, x, RowY(35), PrintFontSize, PrintFontBold)
    End Sub

    Private Sub PushTable61()
        ' The filter is reapplied because PrintPage can run after other code has changed it.
        ' PrintPage only reaches this for sheets whose view had rows in Load, so row 0 exists.
        DataView61.RowFilter = "HousingID = " & SelectIndex
        Layer61.Director = ReadDataView(DataView61, "Director")
        Layer61.PassesYear = ReadDataView(DataView61, "PassesYear")
        Layer61.PassesMonth = ReadDataView(DataView61, "PassesMonth")
        Layer61.PassesDay = ReadDataView(DataView61, "PassesDay")
        Layer61.NotificationName = ReadDataView(DataView61, "NotificationName")
        Layer61.NotificationName2 = ReadDataView(DataView61, "NotificationName2")
    End Sub

    Private Sub PushTable62()
        ' Must run before PrintDataLayer62, which reads only Layer62.
        DataView62.RowFilter = "HousingID = " & SelectIndex
        Layer62.OwnerKana = ReadDataView(DataView62, "OwnerKana")
        Layer62.OwnerName = ReadDataView(DataView62, "OwnerName")
        Layer62.OwnerMail = ReadDataView(DataView62, "OwnerMail")
        Layer62.OwnerAddress1 = ReadDataView(DataView62, "OwnerAddress1")
        Layer62.OwnerAddress2 = ReadDataView(DataView62, "OwnerAddress2")
        Layer62.OwnerTel = ReadDataView(DataView62, "OwnerTel")
        Layer62.RepreQuolification = ReadDataView(DataView62, "RepreQuolification")
        Layer62.RepreRegist1 = ReadDataView(DataView62, "RepreRegist1")
        Layer62.RepreNum1 = ReadDataView(DataView62, "RepreNum1")
        Layer62.RepreName = ReadDataView(DataView62, "RepreName")
        Layer62.RepreOffice = ReadDataView(DataView62, "RepreOffice")
        Layer62.RepreRegist2 = ReadDataView(DataView62, "RepreRegist2")
        Layer62.RepreNum2 = ReadDataView(DataView62, "RepreNum2")
        Layer62.RepreOfficeName = ReadDataView(DataView62, "RepreOfficeName")
        Layer62.RepreMail = ReadDataView(DataView62, "RepreMail")
        Layer62.RepreAddress1 = ReadDataView(DataView62, "RepreAddress1")
        Layer62.RepreAddress2 = ReadDataView(DataView62, "RepreAddress2")
        Layer62.RepreTel = ReadDataView(DataView62, "RepreTel")
        Layer62.Address0101 = ReadDataView(DataView62, "Address0101")
        Layer62.Address0102 = ReadDataView(DataView62, "Address0102")
        Layer62.InstallationKana = ReadDataView(DataView62, "InstallationKana")
        Layer62.InstallationName = ReadDataView(DataView62, "InstallationName")
        Layer62.Area = ReadDataView(DataView62, "Area")
        Layer62.Use = ReadDataView(DataView62, "Use")
        Layer62.BuildingStructure1 = ReadDataView(DataView62, "BuildingStructure1")
        Layer62.BuildingStructure2 = ReadDataView(DataView62, "BuildingStructure2")
        ' Val reads a leading number and ignores any text after it. An empty string gives 0,
        ' "12.5" gives 12.5, and "3F" gives 3.
        Layer62.BuildingLayer1 = Val(ReadDataView(DataView62, "BuildingLayer1"))
        Layer62.BuildingLayer2 = Val(ReadDataView(DataView62, "BuildingLayer2"))
        Layer62.SiteArea = Val(ReadDataView(DataView62, "SiteArea"))
        Layer62.ConstAreaArea = Val(ReadDataView(DataView62, "ConstAreaArea"))
        Layer62.TotalArea = Val(ReadDataView(DataView62, "TotalArea"))
        Layer62.StartDateYear = ReadDataView(DataView62, "StartDateYear")
        Layer62.StartDateMonth = ReadDataView(DataView62, "StartDateMonth")
        Layer62.StartDateDay = ReadDataView(DataView62, "StartDateDay")
        Layer62.CompletDateYear = ReadDataView(DataView62, "CompletDateYear")
        Layer62.CompletDateMonth = ReadDataView(DataView62, "CompletDateMonth")
        Layer62.CompletDateDay = ReadDataView(DataView62, "CompletDateDay")
        Layer62.UsePeriodYear1 = ReadDataView(DataView62, "UsePeriodYear1")
        Layer62.UsePeriodMonth1 = ReadDataView(DataView62, "UsePeriodmonth1")
        Layer62.UsePeriodDay1 = ReadDataView(DataView62, "UsePeriodDay1")
        Layer62.UsePeriodYear2 = ReadDataView(DataView62, "UsePeriodYear2")
        Layer62.UsePeriodMonth2 = ReadDataView(DataView62, "UsePeriodmonth2")
        Layer62.UsePeriodDay2 = ReadDataView(DataView62, "UsePeriodDay2")
        Layer62.BondNumber = ReadDataView(DataView62, "BondNumber")
        Layer62.BondDateYear = ReadDataView(DataView62, "BondDateYear")
        Layer62.BondDateMonth = ReadDataView(DataView62, "BondDateMonth")
        Layer62.BondDateDay = ReadDataView(DataView62, "BondDateDay")
        Layer62.BonderName = ReadDataView(DataView62, "BonderName")
        Layer62.TemporaryUseNum = ReadDataView(DataView62, "TemporaryUseNum")
        Layer62.TemporaryUseYear = ReadDataView(DataView62, "TemporaryUseYear")
        Layer62.TemporaryUseMonth = ReadDataView(DataView62, "TemporaryUseMonth")
        Layer62.TemporaryUseDay = ReadDataView(DataView62, "TemporaryUseDay")
        Layer62.Note = ReadDataView(DataView62, "Note")
    End Sub

    Private Function ReadDataView(ByVal myView As System.Data.DataView, ByVal itm As String) As String
        ' Reads only the first row of the filtered view, so any further matching rows are ignored.
        ' A null column becomes an empty string, which the print routines treat as nothing to
        ' draw. Other values are converted to String implicitly.
        If IsDBNull(myView.Item(0).Item(itm)) Then
            ReadDataView = ""
        Else
            ReadDataView = myView.Item(0).Item(itm)
        End If
    End Function

End Class
