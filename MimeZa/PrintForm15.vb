Partial Public Class PrintForm15
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zero-based index of the page shown in the preview; TextBox1 displays it as page + 1 over
    ''' pageMax, and PrintPreviewControl1.StartPage follows it.
    ''' </summary>
    Private page As Integer
    ''' <summary>
    ''' Number of faces that have data, from 0 to 2, counted in the Load handler; it bounds both the
    ''' preview navigation and the print loop.
    ''' </summary>
    Private pageMax As Integer
    ''' <summary>
    ''' Face code of the page being rendered, copied from PageAttr; 1 selects table 74 and 2 selects
    ''' table 75.
    ''' </summary>
    Private LayerNum As Integer
    ''' <summary>
    ''' Two slots (indices 0 and 1) holding the face code of each printed page in order, packed
    ''' without gaps; if only table 75 has rows, PageAttr(0) = 2 and pageMax = 1.
    ''' </summary>
    Private PageAttr(1) As Integer
    ''' <summary>
    ''' Width handed to DrawKeisen for every horizontal rule, reset to 141 at the start of each
    ''' page.
    ''' </summary>
    Private xmax As Single
    ''' <summary>
    ''' Page origin in millimetres, recomputed from the margins on every PrintPage call; all layout
    ''' offsets below are added to posx and posy.
    ''' </summary>
    Private posx As Single
    Private posy As Single
    ''' <summary>
    ''' Index of the next page PrintPage will render; it must be reset to 0 before each print run
    ''' because PrintPage advances it.
    ''' </summary>
    Private num As Integer
    ''' <summary>
    ''' Unit suffixes appended by DrawValue; each starts with a space, so the unit sits apart from
    ''' the number.
    ''' </summary>
    Private meter As String
    Private hebe As String
    Private psnt As String

    '第四十四号様式（許可申請書（仮設建築物））の印刷プレビュー・印刷
    Private Sub PrintForm15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden until at least one face is known to have data, so it closes
        ' without appearing when there is none.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        ' Button11 is the print button (TabIndex 11 in Button_Click) and is disabled when RunMode
        ' is -1.
        If RunMode = -1 Then Button11.Enabled = False Else Button11.Enabled = True
        meter = " ｍ"
        hebe = " ㎡"
        psnt = " ％"

        Me.Text = "印刷プレビュー"
        Me.Height = 600
        Me.Width = 408

        PrintPreviewControl1.UseAntiAlias = True
        PrintDocument1.DefaultPageSettings.Landscape = False

        ' Both tables are loaded into dsShinseikun before the row filters below are applied to the
        ' views.
        odaShinseikun74.Fill(dsShinseikun, "Table74")
        odaShinseikun75.Fill(dsShinseikun, "Table75")

        '第一面は表74、第二面は表75（データのある面だけを印刷）
        pageMax = 0
        ' The filter keeps only rows whose HousingID equals SelectIndex; a face is queued for
        ' printing only if its view then has at least one row.
        DataView74.RowFilter = "HousingID = " & SelectIndex
        If DataView74.Count > 0 Then
            PageAttr(pageMax) = 1
            pageMax = pageMax + 1
        End If
        DataView75.RowFilter = "HousingID = " & SelectIndex
        If DataView75.Count > 0 Then
            PageAttr(pageMax) = 2
            pageMax = pageMax + 1
        End If

        Cursor.Current = Cursors.Default
        ' With no face to print, the resources are released and the form closes without being
        ' shown.
        If pageMax < 1 Then
            AppliEnd()
            Exit Sub
        End If
        Me.Visible = True
        page = 0
        num = 0

        ' Shows, for example, "1/2" when both faces have data.
        TextBox1.Text = page + 1 & "/" & pageMax
        PrintPreviewControl1.AutoZoom = True
        ' Checks the first zoom menu item, which matches AutoZoom = True set just above.
        SetMenuItem(1)

        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' PrintSwitch 0 shows the preview; 1 prints every page at once and closes; any other value
        ' leaves the form shown with neither branch run.
        Select Case PrintSwitch
            Case 0
                PrintPreviewControl1.Show()
                SetForwardReverse()
            Case 1
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' Print raises PrintPage repeatedly while HasMorePages is True, and it returns
                ' before AppliEnd disposes the data objects; PrintDialog1 is linked here but not
                ' shown.
                PrintDocument1.Print()
                AppliEnd()
        End Select
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click
        ' The action is chosen by the late-bound TabIndex of the clicked button, so changing a
        ' button's TabIndex changes what it does.
        Select Case sender.tabindex
            Case 11
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then
                    Exit Sub
                End If
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' Replaces the default controller, which shows a progress dialog, so the job runs
                ' without one.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 13
                ' The bounds check keeps page within 0 to pageMax - 1 before the preview is moved
                ' to the new start page.
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = page + 1 & "/" & pageMax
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
                ' Opens the PrintPreview topic from the help file set on HelpProvider1.
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
            Case 16
                AppliEnd()
        End Select
    End Sub

    Private Sub SetForwardReverse()
        ' These conditions mirror the checks in Button_Click; with pageMax = 1, both buttons are
        ' disabled.
        Button13.Enabled = (page > 0)
        Button14.Enabled = (page < pageMax - 1)
    End Sub

    '表示倍率（自動、200%、150%、100%、75%、50%、25%）
    Private Sub MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click, MenuItem2.Click, MenuItem3.Click, MenuItem4.Click, MenuItem5.Click, MenuItem6.Click, MenuItem7.Click
        ' Menu indices 0 to 6 map to n = 1 to 7; n = 1 means automatic zoom, and n = 3 picks
        ' element 1 of the table, 1.5 (150%).
        Dim n As Integer = CType(sender, MenuItem).Index + 1
        PrintPreviewControl1.AutoZoom = (n = 1)
        ' The six factors line up with menu items 2 to 7, hence the n - 2 offset.
        If n > 1 Then PrintPreviewControl1.Zoom = New Double() {2.0, 1.5, 1.0, 0.75, 0.5, 0.25}(n - 2)
        SetMenuItem(n)
    End Sub

    Private Sub SetMenuItem(ByVal n As Integer)
        For Each item As MenuItem In ContextMenu1.MenuItems
            ' Exactly one item ends up checked: the one at index n - 1.
            item.Checked = (item.Index = n - 1)
        Next
    End Sub

    ''' <summary>
    ''' Disposes the views and adapters before closing, so no PushTable or ReadDataView call may run
    ''' after this.
    ''' </summary>
    Private Sub AppliEnd()
        DataView74.Dispose()
        DataView75.Dispose()
        odaShinseikun74.Dispose()
        odaShinseikun75.Dispose()
        Me.Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' All coordinates, sizes and pen widths below are in millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        xmax = 141
        ' Fixed offsets of 20 mm and 15 mm are added to the margins.
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' Once num has passed the last page, nothing is drawn and HasMorePages keeps its default
        ' of False.
        If num <= pageMax - 1 Then
            LayerNum = PageAttr(num)
            ' For each face, the row is first copied into the layer structure, then the form lines
            ' are drawn, then the data; the layout routine clears the page to white, so the data
            ' must come after it.
            Select Case LayerNum
                Case 1
                    PushTable74()
                    PrintLayer74(e)
                    PrintDataLayer74(e)
                Case 2
                    PushTable75()
                    PrintLayer75(e)
                    PrintDataLayer75(e)
            End Select
            num = num + 1
            ' With pageMax = 2, the first call moves num from 0 to 1 and asks for another page;
            ' the second moves it to 2 and ends the job.
            e.HasMorePages = (num < pageMax)
        End If
    End Sub

    '第一面（様式）
    Private Sub PrintLayer74(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' A 0.1 mm black pen, since the page unit is millimetres.
        Dim myPen As Pen = New Pen(Drawing.Color.Black, 0.1)
        e.Graphics.Clear(Color.White)

        ' Rules at 91, 119.5 and 156 mm sit just above the applicant block (93.5), the designer
        ' block (122) and the ※ box (160).
        DrawKeisen(e, posx, posy + 91.0F, 3, xmax)
        DrawKeisen(e, posx, posy + 119.5F, 3, xmax)
        DrawKeisen(e, posx, posy + 156.0F, 3, xmax)

        '※欄
        e.Graphics.DrawRectangle(myPen, posx + 1.0F, posy + 160.0F, 145.0F, 40.0F)
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 167.0F, posx + 146.0F, posy + 167.0F)
        e.Graphics.DrawLine(myPen, posx + 49.3F, posy + 160.0F, posx + 49.3F, posy + 200.0F)
        e.Graphics.DrawLine(myPen, posx + 97.6F, posy + 160.0F, posx + 97.6F, posy + 200.0F)
        ' Each label starts 2 mm right of its column edge.
        DrawStr(e, "※受付欄", posx + 3.0F, posy + 161.8F, 9, 1)
        DrawStr(e, "※決裁欄", posx + 51.3F, posy + 161.8F, 9, 1)
        DrawStr(e, "※許可番号欄", posx + 99.6F, posy + 161.8F, 9, 1)

        DrawStr(e, "第四十四号様式（第十条の四関係）（Ａ４）", posx, posy, 9, 1)
        DrawPositionStr(e, "許可申請書（仮設建築物）", posx, posy + 17.5F, 156, 16, 1)
        DrawPositionStr(e, "（第一面）", posx, posy + 28.0F, 156, 9, 1)

        ' The gap before "項" at 46 mm is the 8 mm slot starting at 37 mm where PrintDataLayer74
        ' places Law20.
        DrawStr(e, "建築基準法第85条第", posx + 3.8F, posy + 37.5F, 9, 1)
        DrawStr(e, "項の規定による許可を申請します。", posx + 46.0F, posy + 37.5F, 9, 1)
        DrawStr(e, "この申請書及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 42.5F, 9, 1)

        DrawStr(e, "特定行政庁", posx + 3.8F, posy + 52.0F, 9, 1)
        DrawStr(e, "様", posx + 54.5F, posy + 52.0F, 9, 1)

        ' Year, month and day values are right-aligned 1 mm before each label; for example, the
        ' year ends at 113.5 while "年" starts at 114.5.
        DrawStr(e, "平成", posx + 100.0F, posy + 61.0F, 9, 1)
        DrawStr(e, "年", posx + 114.5F, posy + 61.0F, 9, 1)
        DrawStr(e, "月", posx + 125.5F, posy + 61.0F, 9, 1)
        DrawStr(e, "日", posx + 136.5F, posy + 61.0F, 9, 1)

        DrawStr(e, "申請者氏名", posx + 10.5F, posy + 75.0F, 9, 1)
        DrawStr(e, "印", posx + 138.5F, posy + 75.0F, 9, 1)

        DrawStr(e, "【1.申請者】", posx, posy + 93.5F, 9, 1)
        DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7.0F, posy + 97.5F, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7.0F, posy + 101.5F, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0F, posy + 105.5F, 9, 1)
        DrawStr(e, "【ﾆ.住所】", posx + 7.0F, posy + 109.5F, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7.0F, posy + 113.5F, 9, 1)

        DrawStr(e, "【2.設計者】", posx, posy + 122.0F, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7.0F, posy + 126.0F, 9, 1)
        ' These parentheses frame the designer fields: DesignerQuolification fills 44 to 55 mm and
        ' DesignerRegist1 fills 83.5 to 105 mm, matching ")建築士" at 55 and ")登録第" at 105.
        DrawStr(e, "(", posx + 43.0F, posy + 126.0F, 9, 1)
        DrawStr(e, ")建築士", posx + 55.0F, posy + 126.0F, 9, 1)
        DrawStr(e, "(", posx + 82.0F, posy + 126.0F, 9, 1)
        DrawStr(e, ")登録第", posx + 105.0F, posy + 126.0F, 9, 1)
        DrawStr(e, "号", posx + 139.0F, posy + 126.0F, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7.0F, posy + 130.0F, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7.0F, posy + 134.0F, 9, 1)
        DrawStr(e, "(", posx + 43.0F, posy + 134.0F, 9, 1)
        DrawStr(e, ")建築士事務所", posx + 55.0F, posy + 134.0F, 9, 1)
        DrawStr(e, "(", posx + 82.0F, posy + 134.0F, 9, 1)
        ' ")知事登録第" at 98.5 mm closes the 15 mm DesignerRegist2 slot that starts at 83.5 mm.
        DrawStr(e, ")知事登録第", posx + 98.5F, posy + 134.0F, 9, 1)
        DrawStr(e, "号", posx + 139.0F, posy + 134.0F, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7.0F, posy + 142.0F, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7.0F, posy + 146.0F, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7.0F, posy + 150.0F, 9, 1)
        myPen.Dispose()
    End Sub

    '第一面（データ）
    Private Sub PrintDataLayer74(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Law20 is placed in an 8 mm slot between the law text and "項".
        DrawPositionStr(e, Layer74.Law20, posx + 37.0F, posy + 37.5F, 8.0F, PrintFontSize, PrintFontBold)    '法第85条第○項
        DrawStr(e, Layer74.Director, posx + 26, posy + 52, PrintFontSize, PrintFontBold)                      '特定行政庁
        ' An empty date part is skipped entirely rather than drawn as an empty string.
        If Layer74.PassesYear <> "" Then DrawRightStr(e, Layer74.PassesYear, posx + 113.5F, posy + 61, PrintFontSize, PrintFontBold)
        If Layer74.PassesMonth <> "" Then DrawRightStr(e, Layer74.PassesMonth, posx + 124.5F, posy + 61, PrintFontSize, PrintFontBold)
        If Layer74.PassesDay <> "" Then DrawRightStr(e, Layer74.PassesDay, posx + 135.5F, posy + 61, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer74.Applicant, posx + 33, posy + 75, PrintFontSize, PrintFontBold)                     '申請者
        ' The second applicant line prints 5 mm below the first.
        DrawStr(e, Layer74.Applicant2, posx + 33, posy + 80, PrintFontSize, PrintFontBold)                    '申請者２

        ' Every field value starts at 43 mm, right of the widest bracketed label.
        DrawStr(e, Layer74.ApplicantKana, posx + 43, posy + 97.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer74.ApplicantName, posx + 43, posy + 101.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer74.ApplicantMail, posx + 43, posy + 105.5F, PrintFontSize, PrintFontBold)
        ' Both parts are strings, never Nothing, because ReadDataView74 maps DBNull to an empty
        ' string, so + simply joins them.
        DrawStr(e, Layer74.ApplicantAddress1 + Layer74.ApplicantAddress2, posx + 43, posy + 109.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer74.ApplicantTel, posx + 43, posy + 113.5F, PrintFontSize, PrintFontBold)

        DrawPositionStr(e, Layer74.DesignerQuolification, posx + 44, posy + 126, 11, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer74.DesignerRegist1, posx + 83.5F, posy + 126, 21.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer74.DesignerNum1, posx + 122.5F, posy + 126, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer74.DesignerName, posx + 43, posy + 130, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer74.DesignerOffice, posx + 44, posy + 134, 11, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer74.DesignerRegist2, posx + 83.5F, posy + 134, 15, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer74.DesignerNum2, posx + 122.5F, posy + 134, PrintFontSize, PrintFontBold)
        ' The office name has its own line at 138 mm, below the qualification and registration
        ' line of its label at 134 mm.
        DrawStr(e, Layer74.DesignerOfficeName, posx + 43, posy + 138, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer74.DesignerMail, posx + 43, posy + 142, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer74.DesignerAddress1 + Layer74.DesignerAddress2, posx + 43, posy + 146, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer74.DesignerTel, posx + 43, posy + 150, PrintFontSize, PrintFontBold)
    End Sub

    '第二面（様式）
    Private Sub PrintLayer75(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' y carries vertical offsets for the rules but horizontal offsets in the two checkbox
        ' loops.
        Dim y As Single
        e.Graphics.Clear(Color.White)

        ' Most rows are 7.5 mm apart; the gaps of 15.5 mm after 69 and of 15 mm after 92 and 107
        ' leave room for the two sub-lines under height, building area and floor area.
        For Each y In New Single() {9.0F, 16.5F, 24.0F, 31.5F, 39.0F, 46.5F, 54.0F, 61.5F, 69.0F, 84.5F, 92.0F, 107.0F, 122.0F, 129.5F, 137.0F, 144.5F}
            DrawKeisen(e, posx, posy + y, 3, xmax)
        Next
        ' Fire checkbox x positions, identical to the ones PrintDataLayer75 uses for the check
        ' marks; each label begins 3.6 mm to the right (28.2 + 3.6 = 31.8).
        For Each y In New Single() {28.2F, 50.5F, 76.7F}
            DrawCheckBox(e, posx + y, posy + 26.0F)
        Next
        ' Construction-type boxes are 17 mm apart and must equal the x() array in
        ' PrintDataLayer75.
        For Each y In New Single() {28.2F, 45.2F, 62.2F, 79.2F}
            DrawCheckBox(e, posx + y, posy + 48.5F)
        Next

        DrawPositionStr(e, "（第二面）", posx, posy, 156.0F, 9, 1)
        DrawStr(e, "建築物及びその敷地に関する事項", posx + 2.5F, posy + 4.8F, 9, 1)

        DrawStr(e, "【1.地名地番】", posx, posy + 11.0F, 9, 1)
        DrawStr(e, "【2.住居表示】", posx, posy + 18.5F, 9, 1)
        DrawStr(e, "【3.防火地域】", posx, posy + 26.0F, 9, 1)
        DrawStr(e, "防火地域", posx + 31.8F, posy + 26.0F, 9, 1)
        DrawStr(e, "準防火地域", posx + 54.1F, posy + 26.0F, 9, 1)
        DrawStr(e, "指定なし", posx + 80.3F, posy + 26.0F, 9, 1)
        DrawStr(e, "【4.その他の区域、地域、地区、街区】", posx, posy + 33.5F, 9, 1)
        DrawStr(e, "【5.主要用途】", posx, posy + 41.0F, 9, 1)
        DrawStr(e, "(区分", posx + 31.8F, posy + 41.0F, 9, 1)
        DrawStr(e, ")", posx + 60.0F, posy + 41.0F, 9, 1)
        DrawStr(e, "【6.工事種別】", posx, posy + 48.5F, 9, 1)
        DrawStr(e, "新築", posx + 31.8F, posy + 48.5F, 9, 1)
        DrawStr(e, "増築", posx + 48.8F, posy + 48.5F, 9, 1)
        DrawStr(e, "改築", posx + 65.8F, posy + 48.5F, 9, 1)
        DrawStr(e, "移転", posx + 82.8F, posy + 48.5F, 9, 1)
        DrawStr(e, "【7.構造】", posx, posy + 56.0F, 9, 1)
        DrawStr(e, "一部", posx + 80.0F, posy + 56.0F, 9, 1)
        DrawStr(e, "【8.階数】", posx, posy + 63.5F, 9, 1)
        DrawStr(e, "地上", posx + 31.8F, posy + 63.5F, 9, 1)
        DrawStr(e, "階", posx + 51.0F, posy + 63.5F, 9, 1)
        DrawStr(e, "地下", posx + 62.0F, posy + 63.5F, 9, 1)
        DrawStr(e, "階", posx + 81.0F, posy + 63.5F, 9, 1)
        DrawStr(e, "【9.高さ】", posx, posy + 71.0F, 9, 1)
        DrawStr(e, "【ｲ.最高の高さ】", posx + 7.0F, posy + 75.0F, 9, 1)
        DrawStr(e, "【ﾛ.最高の軒の高さ】", posx + 7.0F, posy + 79.0F, 9, 1)
        DrawStr(e, "【10.敷地面積】", posx, posy + 86.5F, 9, 1)
        ' The same breakdown brackets go on both area rows; DrawValue right-aligns the numbers at
        ' 69.5, 106 and 137, just before the ")" marks at 70, 106.5 and 137.5.
        For Each y In New Single() {94.0F, 109.0F}
            DrawStr(e, "(申請部分", posx + 50.0F, posy + y, 9, 1)
            DrawStr(e, ")(申請以外の部分", posx + 70.0F, posy + y, 9, 1)
            DrawStr(e, ")(合計", posx + 106.5F, posy + y, 9, 1)
            DrawStr(e, ")", posx + 137.5F, posy + y, 9, 1)
        Next
        DrawStr(e, "【11.建築面積】", posx, posy + 94.0F, 9, 1)
        DrawStr(e, "【ｲ.建築面積】", posx + 7.0F, posy + 98.0F, 9, 1)
        DrawStr(e, "【ﾛ.建ぺい率】", posx + 7.0F, posy + 102.0F, 9, 1)
        DrawStr(e, "【12.延べ面積】", posx, posy + 109.0F, 9, 1)
        DrawStr(e, "【ｲ.延べ面積】", posx + 7.0F, posy + 113.0F, 9, 1)
        DrawStr(e, "【ﾛ.容積率】", posx + 7.0F, posy + 117.0F, 9, 1)
        DrawStr(e, "【13.存続期間】", posx, posy + 124.0F, 9, 1)
        ' Existence-period date labels; the data is right-aligned 1 mm before "年", "月" and "日まで".
        DrawStr(e, "平成", posx + 43.0F, posy + 124.0F, 9, 1)
        DrawStr(e, "年", posx + 57.5F, posy + 124.0F, 9, 1)
        DrawStr(e, "月", posx + 68.5F, posy + 124.0F, 9, 1)
        DrawStr(e, "日まで", posx + 79.5F, posy + 124.0F, 9, 1)
        DrawStr(e, "【14.許可を要する理由】", posx, posy + 131.5F, 9, 1)
        DrawStr(e, "【15.備考】", posx, posy + 139.0F, 9, 1)
    End Sub

    '第二面（データ）
    Private Sub PrintDataLayer75(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim i As Integer
        ' Box offsets for bits 3 down to 0 of ConstClass, in the same order as the labels.
        Dim x() As Single = {28.2F, 45.2F, 62.2F, 79.2F}

        DrawStr(e, Layer75.Address0101 + Layer75.Address0102, posx + 31.8F, posy + 11, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer75.Address0201 + Layer75.Address0202, posx + 31.8F, posy + 18.5F, PrintFontSize, PrintFontBold)
        ' Values 1 to 3 tick one box; any other value, including 0 from a null field, ticks none.
        Select Case Layer75.Fire
            Case 1
                DrawCheckMark(e, posx + 28.2F, posy + 26)
            Case 2
                DrawCheckMark(e, posx + 50.5F, posy + 26)
            Case 3
                DrawCheckMark(e, posx + 76.7F, posy + 26)
        End Select
        DrawStr(e, Layer75.OtherAddress, posx + 80, posy + 33.5F, PrintFontSize, PrintFontBold)
        ' MainUseClass is placed in the 20 mm slot between "(区分" at 31.8 mm and ")" at 60 mm.
        DrawPositionStr(e, Layer75.MainUseClass, posx + 40.0F, posy + 41, 20, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer75.MainUseName, posx + 63, posy + 41, PrintFontSize, PrintFontBold)
        '工事種別　bit3：新築　bit2：増築　bit1：改築　bit0：移転
        For i = 0 To 3
            ' For ConstClass = 10 (binary 1010), i = 0 and i = 2 see a set bit, so 新築 at 28.2 and
            ' 改築 at 62.2 are ticked.
            If ((Layer75.ConstClass >> (3 - i)) And 1) = 1 Then DrawCheckMark(e, posx + x(i), posy + 48.5F)
        Next
        DrawStr(e, Layer75.Structure1, posx + 31.8F, posy + 56, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer75.Structure2, posx + 88, posy + 56, PrintFontSize, PrintFontBold)
        ' A zero floor count is left blank; otherwise it ends at 50.5 mm, just before "階" at 51.
        If Layer75.LayerNum1 <> 0 Then DrawRightStr(e, CStr(Layer75.LayerNum1), posx + 50.5F, posy + 63.5F, PrintFontSize, PrintFontBold)
        If Layer75.LayerNum2 <> 0 Then DrawRightStr(e, CStr(Layer75.LayerNum2), posx + 80.5F, posy + 63.5F, PrintFontSize, PrintFontBold)

        ' Format code 0 is used for the heights, 1 for the areas, 3 for the coverage ratio and 2
        ' for the floor-area ratio, all looked up in NumericFmt.
        DrawValue(e, Layer75.HeightMax, 0, meter, posx + 85, posy + 75)
        DrawValue(e, Layer75.HeightEavesMax, 0, meter, posx + 85, posy + 79)
        DrawValue(e, Layer75.SiteArea, 1, hebe, posx + 85, posy + 86.5F)
        ' The two part columns carry no unit; only the total column gets ㎡.
        DrawValue(e, Layer75.ConstArea1, 1, "", posx + 69.5F, posy + 98)
        DrawValue(e, Layer75.ConstArea2, 1, "", posx + 106, posy + 98)
        ' The total is computed here rather than read: 120.5 + 30 prints as the formatted 150.5
        ' followed by ㎡, and the total is blank when both parts are zero.
        DrawValue(e, Layer75.ConstArea1 + Layer75.ConstArea2, 1, hebe, posx + 137, posy + 98)
        DrawValue(e, Layer75.ConstAreaRatio, 3, psnt, posx + 69.5F, posy + 102)
        DrawValue(e, Layer75.TotalArea1, 1, "", posx + 69.5F, posy + 113)
        DrawValue(e, Layer75.TotalArea2, 1, "", posx + 106, posy + 113)
        DrawValue(e, Layer75.TotalArea1 + Layer75.TotalArea2, 1, hebe, posx + 137, posy + 113)
        DrawValue(e, Layer75.TotalAreaCapacity, 2, psnt, posx + 69.5F, posy + 117)

        ' Empty date parts are skipped, as on the first face.
        If Layer75.ContiDateYear <> "" Then DrawRightStr(e, Layer75.ContiDateYear, posx + 57.5F, posy + 124, PrintFontSize, PrintFontBold)
        If Layer75.ContiDateMonth <> "" Then DrawRightStr(e, Layer75.ContiDateMonth, posx + 68.5F, posy + 124, PrintFontSize, PrintFontBold)
        If Layer75.ContiDateDay <> "" Then DrawRightStr(e, Layer75.ContiDateDay, posx + 79.5F, posy + 124, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer75.Reason, posx + 43, posy + 131.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer75.Note, posx + 31.8F, posy + 139, PrintFontSize, PrintFontBold)
    End Sub

    '数値を書式 NumericFmt(fmt) で右寄せ印字（0 は印字しない）
    Private Sub DrawValue(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal v As Double, ByVal fmt As Integer, ByVal unit As String, ByVal x As Single, ByVal y As Single)
        ' An exact zero, including a null field read as 0, prints nothing; otherwise
        ' NumericFmt(fmt) is the format string for String.Format.
        If v <> 0 Then DrawRightStr(e, String.Format(NumericFmt(fmt), v) & unit, x, y, PrintFontSize, PrintFontBold)
    End Sub

    ''' <summary>
    ''' The filter is reapplied and only the first matching row is read; this runs only for a face
    ''' whose view had rows during Load.
    ''' </summary>
    Private Sub PushTable74()
        DataView74.RowFilter = "HousingID = " & SelectIndex
        Layer74.Law20 = ReadDataView74("Law20")
        Layer74.Director = ReadDataView74("Director")
        Layer74.PassesYear = ReadDataView74("PassesYear")
        Layer74.PassesMonth = ReadDataView74("PassesMonth")
        Layer74.PassesDay = ReadDataView74("PassesDay")
        Layer74.Applicant = ReadDataView74("Applicant")
        Layer74.Applicant2 = ReadDataView74("Applicant2")
        Layer74.ApplicantKana = ReadDataView74("ApplicantKana")
        Layer74.ApplicantName = ReadDataView74("ApplicantName")
        Layer74.ApplicantMail = ReadDataView74("ApplicantMail")
        Layer74.ApplicantAddress1 = ReadDataView74("ApplicantAddress1")
        Layer74.ApplicantAddress2 = ReadDataView74("ApplicantAddress2")
        Layer74.ApplicantTel = ReadDataView74("ApplicantTel")
        Layer74.DesignerQuolification = ReadDataView74("DesignerQuolification")
        Layer74.DesignerRegist1 = ReadDataView74("DesignerRegist1")
        Layer74.DesignerNum1 = ReadDataView74("DesignerNum1")
        Layer74.DesignerName = ReadDataView74("DesignerName")
        Layer74.DesignerOffice = ReadDataView74("DesignerOffice")
        Layer74.DesignerRegist2 = ReadDataView74("DesignerRegist2")
        Layer74.DesignerNum2 = ReadDataView74("DesignerNum2")
        Layer74.DesignerOfficeName = ReadDataView74("DesignerOfficeName")
        Layer74.DesignerMail = ReadDataView74("DesignerMail")
        Layer74.DesignerAddress1 = ReadDataView74("DesignerAddress1")
        Layer74.DesignerAddress2 = ReadDataView74("DesignerAddress2")
        Layer74.DesignerTel = ReadDataView74("DesignerTel")
    End Sub

    ''' <summary>
    ''' Numeric fields go through ReadDataView75dbl, so nulls become 0 and then print blank through
    ''' the zero checks.
    ''' </summary>
    Private Sub PushTable75()
        DataView75.RowFilter = "HousingID = " & SelectIndex
        Layer75.Address0101 = ReadDataView75("Address0101")
        Layer75.Address0102 = ReadDataView75("Address0102")
        Layer75.Address0201 = ReadDataView75("Address0201")
        Layer75.Address0202 = ReadDataView75("Address0202")
        Layer75.Fire = ReadDataView75dbl("Fire")
        Layer75.OtherAddress = ReadDataView75("OtherAddress")
        Layer75.MainUseClass = ReadDataView75("MainUseClass")
        Layer75.MainUseName = ReadDataView75("MainUseName")
        Layer75.ConstClass = ReadDataView75dbl("ConstClass")
        Layer75.Structure1 = ReadDataView75("Structure1")
        Layer75.Structure2 = ReadDataView75("Structure2")
        Layer75.LayerNum1 = ReadDataView75dbl("LayerNum1")
        Layer75.LayerNum2 = ReadDataView75dbl("LayerNum2")
        Layer75.HeightMax = ReadDataView75dbl("HeightMax")
        Layer75.HeightEavesMax = ReadDataView75dbl("HeightEavesMax")
        Layer75.SiteArea = ReadDataView75dbl("SiteArea")
        Layer75.ConstArea1 = ReadDataView75dbl("ConstArea1")
        Layer75.ConstArea2 = ReadDataView75dbl("ConstArea2")
        Layer75.ConstAreaRatio = ReadDataView75dbl("ConstAreaRatio")
        Layer75.TotalArea1 = ReadDataView75dbl("TotalArea1")
        Layer75.TotalArea2 = ReadDataView75dbl("TotalArea2")
        Layer75.TotalAreaCapacity = ReadDataView75dbl("TotalAreaCapacity")
        Layer75.ContiDateYear = ReadDataView75("ContiDateYear")
        Layer75.ContiDateMonth = ReadDataView75("ContiDateMonth")
        Layer75.ContiDateDay = ReadDataView75("ContiDateDay")
        Layer75.Reason = ReadDataView75("Reason")
        Layer75.Note = ReadDataView75("Note")
    End Sub

    Private Function ReadDataView74(ByVal itm As String) As String
        ' Reads row 0 of the filtered view, which raises an error on an empty view; the Load
        ' handler queues a face only when its view has rows.
        If IsDBNull(DataView74(0)(itm)) Then Return ""
        Return CStr(DataView74(0)(itm))
    End Function

    Private Function ReadDataView75(ByVal itm As String) As String
        ' DBNull becomes an empty string, which the date checks and the string joins rely on.
        If IsDBNull(DataView75(0)(itm)) Then Return ""
        Return CStr(DataView75(0)(itm))
    End Function

    Private Function ReadDataView75dbl(ByVal itm As String) As Double
        ' DBNull becomes 0, which DrawValue, the floor checks and the Fire selection treat as no
        ' value.
        If IsDBNull(DataView75(0)(itm)) Then Return 0
        Return CDbl(DataView75(0)(itm))
    End Function

End Class
