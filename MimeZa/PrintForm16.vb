Partial Public Class PrintForm16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' page is the zero-based page shown in the preview, and pageMax is the page count. The counter
    ''' shows page + 1, so the first of two pages reads "1/2".
    ''' </summary>
    Private page As Integer
    Private pageMax As Integer
    ''' <summary>
    ''' Holds the page kind taken from PageAttr for the page being drawn: 1 draws the first face
    ''' from Table76 and 2 draws the second face from Table77.
    ''' </summary>
    Private LayerNum As Integer
    ''' <summary>
    ''' Has two slots, indices 0 and 1, which is enough because Load adds at most one page per
    ''' table. If only Table77 has rows, PageAttr(0) = 2 and pageMax = 1.
    ''' </summary>
    Private PageAttr(1) As Integer
    Private xmax As Single
    Private posx As Single
    Private posy As Single
    ''' <summary>
    ''' The index of the next page PrintPage will draw. It is separate from page, which only drives
    ''' the preview, and must be 0 before each Print call.
    ''' </summary>
    Private num As Integer
    ''' <summary>
    ''' meter and hebe are unit suffixes that DrawValue appends, the first to the height and the
    ''' second only to the total area.
    ''' </summary>
    Private meter As String
    Private hebe As String

    '第四十七号様式（許可申請書（工作物））の印刷プレビュー・印刷
    Private Sub PrintForm16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hidden while data loads, so the form never appears on screen when there is nothing to
        ' show and it closes at once.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        ' RunMode -1 disables the print button, so in that mode the form can only preview.
        If RunMode = -1 Then Button11.Enabled = False Else Button11.Enabled = True
        meter = " ｍ"
        hebe = " ㎡"

        Me.Text = "印刷プレビュー"
        Me.Height = 600
        Me.Width = 408

        PrintPreviewControl1.UseAntiAlias = True
        PrintDocument1.DefaultPageSettings.Landscape = False

        odaShinseikun76.Fill(dsShinseikun, "Table76")
        odaShinseikun77.Fill(dsShinseikun, "Table77")

        '第一面は表76、第二面は表77（データのある面だけを印刷）
        pageMax = 0
        ' HousingID is compared unquoted, so SelectIndex must render as a plain number for the
        ' filter expression to parse.
        DataView76.RowFilter = "HousingID = " & SelectIndex
        If DataView76.Count > 0 Then
            ' Pages are added in table order, so a first face, when present, always comes before
            ' the second face.
            PageAttr(pageMax) = 1
            pageMax = pageMax + 1
        End If
        DataView77.RowFilter = "HousingID = " & SelectIndex
        If DataView77.Count > 0 Then
            PageAttr(pageMax) = 2
            pageMax = pageMax + 1
        End If

        Cursor.Current = Cursors.Default
        ' With no pages, AppliEnd disposes the data objects and closes the form before it is
        ' shown. The cursor has already been restored above.
        If pageMax < 1 Then
            AppliEnd()
            Exit Sub
        End If
        Me.Visible = True
        page = 0
        num = 0

        TextBox1.Text = page + 1 & "/" & pageMax
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)

        ' Preview and direct printing both use the printer named in CurrentPrinterName.
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' Only the values 0 and 1 are handled. Direct print prints every page without a dialog,
        ' then disposes and closes; Print returns only after the last PrintPage event, so no page
        ' is drawn after disposal.
        Select Case PrintSwitch
            Case 0
                PrintPreviewControl1.Show()
                SetForwardReverse()
            Case 1
                num = 0
                PrintDialog1.Document = PrintDocument1
                PrintDocument1.Print()
                AppliEnd()
        End Select
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click
        ' Buttons are told apart by TabIndex through a late-bound call, not by reference, so
        ' changing a button's tab order changes which action it runs.
        Select Case sender.tabindex
            Case 11
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then
                    Exit Sub
                End If
                ' num is reset so a repeated print starts again from the first page instead of
                ' finding num already at pageMax.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController sends pages to the printer without the printing status
                ' dialog that the default controller shows.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 13
                ' Keeps page at or above 0. SetForwardReverse also disables this button on the
                ' first page.
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = page + 1 & "/" & pageMax
                    ' StartPage follows page, so the preview shows the same page as the counter.
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 14
                ' Keeps page at or below pageMax - 1. With pageMax 2, the last reachable index is
                ' 1.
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
        ' With pageMax 1, page 0 is both the first and the last page, so both buttons end up
        ' disabled.
        Button13.Enabled = (page > 0)
        Button14.Enabled = (page < pageMax - 1)
    End Sub

    '表示倍率（自動、200%、150%、100%、75%、50%、25%）
    Private Sub MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click, MenuItem2.Click, MenuItem3.Click, MenuItem4.Click, MenuItem5.Click, MenuItem6.Click, MenuItem7.Click
        ' The menu position picks the zoom. Index 0 gives n = 1 and AutoZoom; index 2 gives n = 3,
        ' which reads array element 1, so 150%. The seven items must stay in this order in the
        ' menu.
        Dim n As Integer = CType(sender, MenuItem).Index + 1
        ' AutoZoom is turned off whenever a fixed factor is chosen, so the Zoom value set next is
        ' the one applied.
        PrintPreviewControl1.AutoZoom = (n = 1)
        If n > 1 Then PrintPreviewControl1.Zoom = New Double() {2.0, 1.5, 1.0, 0.75, 0.5, 0.25}(n - 2)
        SetMenuItem(n)
    End Sub

    Private Sub SetMenuItem(ByVal n As Integer)
        For Each item As MenuItem In ContextMenu1.MenuItems
            ' Only the item at position n - 1 ends up checked; every other item is cleared.
            item.Checked = (item.Index = n - 1)
        Next
    End Sub

    ''' <summary>
    ''' The views and adapters are disposed here, so this must be the last use of the form. The
    ''' close button, direct printing and an empty load all end here.
    ''' </summary>
    Private Sub AppliEnd()
        DataView76.Dispose()
        DataView77.Dispose()
        odaShinseikun76.Dispose()
        odaShinseikun77.Dispose()
        Me.Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' All coordinates, sizes and pen widths below are in millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        ' The length of each ruled line, in millimetres.
        xmax = 141
        ' The layout origin is offset by the shared margins. With LeftMargin 5 and TopMargin 5 it
        ' is (25, 20) mm.
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' Draws exactly one page per call. With pageMax 2 there are two calls, drawing num 0 and
        ' 1, and the second leaves HasMorePages False. If num is already at pageMax on entry,
        ' nothing is drawn.
        If num <= pageMax - 1 Then
            LayerNum = PageAttr(num)
            Select Case LayerNum
                ' Each table is read before the page is drawn. The form layer runs before the data
                ' layer because it clears the page to white, which would erase data drawn earlier.
                Case 1
                    PushTable76()
                    PrintLayer76(e)
                    PrintDataLayer76(e)
                Case 2
                    PushTable77()
                    PrintLayer77(e)
                    PrintDataLayer77(e)
            End Select
            num = num + 1
            e.HasMorePages = (num < pageMax)
        End If
    End Sub

    '第一面（様式）
    Private Sub PrintLayer76(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The width 0.1 is in millimetres because PageUnit was set before this call.
        Dim myPen As Pen = New Pen(Drawing.Color.Black, 0.1)
        ' The clear must come before any drawing on this page, since it wipes anything already
        ' drawn.
        e.Graphics.Clear(Color.White)

        DrawKeisen(e, posx, posy + 91.0F, 3, xmax)

        '※欄
        e.Graphics.DrawRectangle(myPen, posx + 1.0F, posy + 95.0F, 145.0F, 40.0F)
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 102.0F, posx + 146.0F, posy + 102.0F)
        e.Graphics.DrawLine(myPen, posx + 49.3F, posy + 95.0F, posx + 49.3F, posy + 135.0F)
        e.Graphics.DrawLine(myPen, posx + 97.6F, posy + 95.0F, posx + 97.6F, posy + 135.0F)
        DrawStr(e, "※受付欄", posx + 3.0F, posy + 96.8F, 9, 1)
        DrawStr(e, "※決裁欄", posx + 51.3F, posy + 96.8F, 9, 1)
        DrawStr(e, "※許可番号欄", posx + 99.6F, posy + 96.8F, 9, 1)

        DrawStr(e, "第四十七号様式（第十条の四関係）（Ａ４）", posx, posy, 9, 1)
        DrawPositionStr(e, "許可申請書（工作物）", posx, posy + 17.5F, 156, 16, 1)
        DrawPositionStr(e, "（第一面）", posx, posy + 28.0F, 156, 9, 1)

        DrawStr(e, "建築基準法第88条第２項において準用する同法第", posx + 3.8F, posy + 37.5F, 9, 1)
        ' The label is split into pieces so that PrintDataLayer76 can fill the gaps on the same
        ' 42.5 line: article before posx + 9, paragraph before + 25 and item before + 41.
        DrawStr(e, "条第", posx + 9.0F, posy + 42.5F, 9, 1)
        DrawStr(e, "項第", posx + 25.0F, posy + 42.5F, 9, 1)
        DrawStr(e, "号の規定による許可を申請します。この申請書及び添付図書に", posx + 41.0F, posy + 42.5F, 9, 1)
        DrawStr(e, "記載の事項は、事実に相違ありません。", posx, posy + 47.5F, 9, 1)

        DrawStr(e, "特定行政庁", posx + 3.8F, posy + 52.0F, 9, 1)
        DrawStr(e, "様", posx + 54.5F, posy + 52.0F, 9, 1)

        ' Only the era and the date-unit labels are printed here, leaving gaps between them for
        ' the figures.
        DrawStr(e, "平成", posx + 100.0F, posy + 61.0F, 9, 1)
        DrawStr(e, "年", posx + 114.5F, posy + 61.0F, 9, 1)
        DrawStr(e, "月", posx + 125.5F, posy + 61.0F, 9, 1)
        DrawStr(e, "日", posx + 136.5F, posy + 61.0F, 9, 1)

        DrawStr(e, "申請者氏名", posx + 10.5F, posy + 75.0F, 9, 1)
        DrawStr(e, "印", posx + 138.5F, posy + 75.0F, 9, 1)
        myPen.Dispose()
    End Sub

    '第一面（データ）
    Private Sub PrintDataLayer76(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Each value is placed in a box that ends just before the next fixed label. Law10 spans
        ' posx to posx + 8.5, ending before the label at posx + 9.
        DrawPositionStr(e, Layer76.Law10, posx, posy + 42.5F, 8.5F, PrintFontSize, PrintFontBold)           '同法第○条
        DrawPositionStr(e, Layer76.Law20, posx + 16.5F, posy + 42.5F, 8.0F, PrintFontSize, PrintFontBold)   '第○項
        DrawPositionStr(e, Layer76.Law21, posx + 32.5F, posy + 42.5F, 8.0F, PrintFontSize, PrintFontBold)   '第○号
        DrawStr(e, Layer76.Director, posx + 26, posy + 52, PrintFontSize, PrintFontBold)                      '特定行政庁
        ' Empty parts are skipped. The year's right edge sits at 113.5, 1 mm left of its unit
        ' label at 114.5, and month and day follow the same spacing.
        If Layer76.PassesYear <> "" Then DrawRightStr(e, Layer76.PassesYear, posx + 113.5F, posy + 61, PrintFontSize, PrintFontBold)
        If Layer76.PassesMonth <> "" Then DrawRightStr(e, Layer76.PassesMonth, posx + 124.5F, posy + 61, PrintFontSize, PrintFontBold)
        If Layer76.PassesDay <> "" Then DrawRightStr(e, Layer76.PassesDay, posx + 135.5F, posy + 61, PrintFontSize, PrintFontBold)
        ' The two applicant lines are 5 mm apart and start to the right of the name label.
        DrawStr(e, Layer76.Applicant, posx + 33, posy + 75, PrintFontSize, PrintFontBold)                     '申請者
        DrawStr(e, Layer76.Applicant2, posx + 33, posy + 80, PrintFontSize, PrintFontBold)                    '申請者２
    End Sub

    '第二面（様式）
    Private Sub PrintLayer77(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' y is reused as an x offset in the second loop.
        Dim y As Single
        e.Graphics.Clear(Color.White)

        ' The eight rules bound the page and items 1 to 7; those at 127, 134.5 and 142 fence off
        ' the two date rows and the note.
        For Each y In New Single() {9.0F, 35.5F, 70.0F, 92.5F, 127.0F, 134.5F, 142.0F, 149.5F}
            DrawKeisen(e, posx, posy + y, 3, xmax)
        Next
        ' Four boxes for the construction kind sit 14 mm apart at offsets 40, 54, 68 and 82. Their
        ' labels start 3.6 mm to the right, and PrintDataLayer77 marks them at 40 + i * 14.
        For Each y In New Single() {40.0F, 54.0F, 68.0F, 82.0F}
            DrawCheckBox(e, posx + y, posy + 106.5F)
        Next

        DrawPositionStr(e, "（第二面）", posx, posy, 156.0F, 9, 1)

        DrawStr(e, "【1.申請者】", posx, posy + 11.0F, 9, 1)
        DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7.0F, posy + 15.0F, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7.0F, posy + 19.0F, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0F, posy + 23.0F, 9, 1)
        DrawStr(e, "【ﾆ.住所】", posx + 7.0F, posy + 27.0F, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7.0F, posy + 31.0F, 9, 1)

        DrawStr(e, "【2.設計者】", posx, posy + 37.5F, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7.0F, posy + 41.5F, 9, 1)
        DrawStr(e, "(", posx + 43.0F, posy + 41.5F, 9, 1)
        DrawStr(e, ")建築士", posx + 55.0F, posy + 41.5F, 9, 1)
        DrawStr(e, "(", posx + 82.0F, posy + 41.5F, 9, 1)
        DrawStr(e, ")登録第", posx + 105.0F, posy + 41.5F, 9, 1)
        DrawStr(e, "号", posx + 139.0F, posy + 41.5F, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7.0F, posy + 45.5F, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7.0F, posy + 49.5F, 9, 1)
        DrawStr(e, "(", posx + 43.0F, posy + 49.5F, 9, 1)
        DrawStr(e, ")建築士事務所", posx + 55.0F, posy + 49.5F, 9, 1)
        DrawStr(e, "(", posx + 82.0F, posy + 49.5F, 9, 1)
        DrawStr(e, ")知事登録第", posx + 98.5F, posy + 49.5F, 9, 1)
        DrawStr(e, "号", posx + 139.0F, posy + 49.5F, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7.0F, posy + 57.5F, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7.0F, posy + 61.5F, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7.0F, posy + 65.5F, 9, 1)

        DrawStr(e, "【3.敷地の位置】", posx, posy + 72.0F, 9, 1)
        DrawStr(e, "【ｲ.地名地番】", posx + 7.0F, posy + 76.0F, 9, 1)
        DrawStr(e, "【ﾛ.住居表示】", posx + 7.0F, posy + 80.0F, 9, 1)
        DrawStr(e, "【ﾊ.用途地域】", posx + 7.0F, posy + 84.0F, 9, 1)
        DrawStr(e, "【※ﾆ.その他の区域、地区】", posx + 7.0F, posy + 88.0F, 9, 1)

        DrawStr(e, "【4.工作物の概要】", posx, posy + 94.5F, 9, 1)
        DrawStr(e, "【ｲ.用途】", posx + 7.0F, posy + 98.5F, 9, 1)
        DrawStr(e, "(区分", posx + 36.0F, posy + 98.5F, 9, 1)
        DrawStr(e, ")", posx + 64.0F, posy + 98.5F, 9, 1)
        DrawStr(e, "【ﾛ.高さ】", posx + 7.0F, posy + 102.5F, 9, 1)
        DrawStr(e, "【ﾊ.工事種別】", posx + 7.0F, posy + 106.5F, 9, 1)
        DrawStr(e, "新築", posx + 43.6F, posy + 106.5F, 9, 1)
        DrawStr(e, "増築", posx + 57.6F, posy + 106.5F, 9, 1)
        DrawStr(e, "改築", posx + 71.6F, posy + 106.5F, 9, 1)
        DrawStr(e, "その他(", posx + 85.6F, posy + 106.5F, 9, 1)
        DrawStr(e, ")", posx + 137.5F, posy + 106.5F, 9, 1)
        ' This row heads the three value columns used for area and count, whose figures end at
        ' posx + 69.5, + 106 and + 136 or + 137.
        DrawStr(e, "(申請部分", posx + 50.0F, posy + 110.5F, 9, 1)
        DrawStr(e, ")(申請以外の部分", posx + 70.0F, posy + 110.5F, 9, 1)
        DrawStr(e, ")(合計", posx + 106.5F, posy + 110.5F, 9, 1)
        DrawStr(e, ")", posx + 137.5F, posy + 110.5F, 9, 1)
        DrawStr(e, "【ﾆ.築造面積】", posx + 7.0F, posy + 114.5F, 9, 1)
        DrawStr(e, "【ﾎ.工作物の数】", posx + 7.0F, posy + 118.5F, 9, 1)
        DrawStr(e, "【ﾍ.その他必要な事項】", posx + 7.0F, posy + 122.5F, 9, 1)

        DrawStr(e, "【5.工事着手予定年月日】", posx, posy + 129.0F, 9, 1)
        DrawStr(e, "【6.工事完了予定年月日】", posx, posy + 136.5F, 9, 1)
        ' The start and completion rows share one label set. The figures end where each unit label
        ' begins.
        For Each y In New Single() {129.0F, 136.5F}
            DrawStr(e, "平成", posx + 50.0F, posy + y, 9, 1)
            DrawStr(e, "年", posx + 64.5F, posy + y, 9, 1)
            DrawStr(e, "月", posx + 75.5F, posy + y, 9, 1)
            DrawStr(e, "日", posx + 86.5F, posy + y, 9, 1)
        Next
        DrawStr(e, "【7.備考】", posx, posy + 144.0F, 9, 1)
    End Sub

    '第二面（データ）
    Private Sub PrintDataLayer77(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim i As Integer

        DrawStr(e, Layer77.ApplicantKana, posx + 43, posy + 15, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.ApplicantName, posx + 43, posy + 19, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.ApplicantMail, posx + 43, posy + 23, PrintFontSize, PrintFontBold)
        ' The two address parts are joined and printed as one line; the designer and site
        ' addresses below are printed the same way.
        DrawStr(e, Layer77.ApplicantAddress1 + Layer77.ApplicantAddress2, posx + 43, posy + 27, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.ApplicantTel, posx + 43, posy + 31, PrintFontSize, PrintFontBold)

        DrawPositionStr(e, Layer77.DesignerQuolification, posx + 44, posy + 41.5F, 11, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer77.DesignerRegist1, posx + 83.5F, posy + 41.5F, 21.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.DesignerNum1, posx + 122.5F, posy + 41.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.DesignerName, posx + 43, posy + 45.5F, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer77.DesignerOffice, posx + 44, posy + 49.5F, 11, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer77.DesignerRegist2, posx + 83.5F, posy + 49.5F, 15, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.DesignerNum2, posx + 122.5F, posy + 49.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.DesignerOfficeName, posx + 43, posy + 53.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.DesignerMail, posx + 43, posy + 57.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.DesignerAddress1 + Layer77.DesignerAddress2, posx + 43, posy + 61.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.DesignerTel, posx + 43, posy + 65.5F, PrintFontSize, PrintFontBold)

        DrawStr(e, Layer77.Address0101 + Layer77.Address0102, posx + 43, posy + 76, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.Address0201 + Layer77.Address0202, posx + 43, posy + 80, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.SiteAreaUse, posx + 43, posy + 84, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.OtherAddress, posx + 56, posy + 88, PrintFontSize, PrintFontBold)

        DrawPositionStr(e, Layer77.StructureClass, posx + 44.0F, posy + 98.5F, 20, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.StructureName, posx + 67, posy + 98.5F, PrintFontSize, PrintFontBold)
        ' A height of 0 prints nothing, because DrawValue skips zero.
        DrawValue(e, Layer77.StructureHeight, 0, meter, posx + 69.5F, posy + 102.5F)
        '工事種別　bit3：新築　bit2：増築　bit1：改築　bit0：その他
        For i = 0 To 3
            ' Bit 3 maps to the first box. With StructureConst1 = 10 (binary 1010), i = 0 and i =
            ' 2 give 1, so marks go at posx + 40 (新築) and posx + 68 (改築).
            If ((Layer77.StructureConst1 >> (3 - i)) And 1) = 1 Then DrawCheckMark(e, posx + 40.0F + i * 14, posy + 106.5F)
        Next
        DrawStr(e, Layer77.StructureConst2, posx + 100, posy + 106.5F, PrintFontSize, PrintFontBold)
        ' Both area parts and their sum use format 1. Only the total carries the ㎡ suffix, and
        ' when both parts are 0 no column prints at all.
        DrawValue(e, Layer77.StructureArea1, 1, "", posx + 69.5F, posy + 114.5F)
        DrawValue(e, Layer77.StructureArea2, 1, "", posx + 106, posy + 114.5F)
        DrawValue(e, Layer77.StructureArea1 + Layer77.StructureArea2, 1, hebe, posx + 137, posy + 114.5F)
        ' Zero counts are left blank. The total is drawn only when the sum is non-zero, ending 1
        ' mm left of the total area column.
        If Layer77.StructureNum1 <> 0 Then DrawRightStr(e, CStr(Layer77.StructureNum1), posx + 69.5F, posy + 118.5F, PrintFontSize, PrintFontBold)
        If Layer77.StructureNum2 <> 0 Then DrawRightStr(e, CStr(Layer77.StructureNum2), posx + 106, posy + 118.5F, PrintFontSize, PrintFontBold)
        If Layer77.StructureNum1 + Layer77.StructureNum2 <> 0 Then DrawRightStr(e, CStr(Layer77.StructureNum1 + Layer77.StructureNum2), posx + 136, posy + 118.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.StructureOther, posx + 50, posy + 122.5F, PrintFontSize, PrintFontBold)

        ' Each date part is printed only when non-empty. It is right-aligned to end at the left
        ' edge of its unit label.
        If Layer77.StartDateYear <> "" Then DrawRightStr(e, Layer77.StartDateYear, posx + 64.5F, posy + 129, PrintFontSize, PrintFontBold)
        If Layer77.StartDateMonth <> "" Then DrawRightStr(e, Layer77.StartDateMonth, posx + 75.5F, posy + 129, PrintFontSize, PrintFontBold)
        If Layer77.StartDateDay <> "" Then DrawRightStr(e, Layer77.StartDateDay, posx + 86.5F, posy + 129, PrintFontSize, PrintFontBold)
        If Layer77.CompletDateYear <> "" Then DrawRightStr(e, Layer77.CompletDateYear, posx + 64.5F, posy + 136.5F, PrintFontSize, PrintFontBold)
        If Layer77.CompletDateMonth <> "" Then DrawRightStr(e, Layer77.CompletDateMonth, posx + 75.5F, posy + 136.5F, PrintFontSize, PrintFontBold)
        If Layer77.CompletDateDay <> "" Then DrawRightStr(e, Layer77.CompletDateDay, posx + 86.5F, posy + 136.5F, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer77.Note, posx + 31.8F, posy + 144, PrintFontSize, PrintFontBold)
    End Sub

    '数値を書式 NumericFmt(fmt) で右寄せ印字（0 は印字しない）
    Private Sub DrawValue(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal v As Double, ByVal fmt As Integer, ByVal unit As String, ByVal x As Single, ByVal y As Single)
        ' The value is formatted with the format string NumericFmt(fmt), the unit is appended, and
        ' the text is right-aligned at x. Zero is treated as blank, so a missing number read as 0
        ' never prints.
        If v <> 0 Then DrawRightStr(e, String.Format(NumericFmt(fmt), v) & unit, x, y, PrintFontSize, PrintFontBold)
    End Sub

    Private Sub PushTable76()
        ' The filter is applied again before reading, so row 0 is the row for the current
        ' HousingID even if the view's filter changed after Load. The table is reread on every
        ' page draw.
        DataView76.RowFilter = "HousingID = " & SelectIndex
        Layer76.Law10 = ReadDataView76("Law10")
        Layer76.Law20 = ReadDataView76("Law20")
        Layer76.Law21 = ReadDataView76("Law21")
        Layer76.Director = ReadDataView76("Director")
        Layer76.PassesYear = ReadDataView76("PassesYear")
        Layer76.PassesMonth = ReadDataView76("PassesMonth")
        Layer76.PassesDay = ReadDataView76("PassesDay")
        Layer76.Applicant = ReadDataView76("Applicant")
        Layer76.Applicant2 = ReadDataView76("Applicant2")
    End Sub

    Private Sub PushTable77()
        ' PrintPage calls this only for a page that Load added when DataView77 had rows, so row 0
        ' exists when the filter matches as it did at load time.
        DataView77.RowFilter = "HousingID = " & SelectIndex
        Layer77.ApplicantKana = ReadDataView77("ApplicantKana")
        Layer77.ApplicantName = ReadDataView77("ApplicantName")
        Layer77.ApplicantMail = ReadDataView77("ApplicantMail")
        Layer77.ApplicantAddress1 = ReadDataView77("ApplicantAddress1")
        Layer77.ApplicantAddress2 = ReadDataView77("ApplicantAddress2")
        Layer77.ApplicantTel = ReadDataView77("ApplicantTel")
        Layer77.DesignerQuolification = ReadDataView77("DesignerQuolification")
        Layer77.DesignerRegist1 = ReadDataView77("DesignerRegist1")
        Layer77.DesignerNum1 = ReadDataView77("DesignerNum1")
        Layer77.DesignerName = ReadDataView77("DesignerName")
        Layer77.DesignerOffice = ReadDataView77("DesignerOffice")
        Layer77.DesignerRegist2 = ReadDataView77("DesignerRegist2")
        Layer77.DesignerNum2 = ReadDataView77("DesignerNum2")
        Layer77.DesignerOfficeName = ReadDataView77("DesignerOfficeName")
        Layer77.DesignerMail = ReadDataView77("DesignerMail")
        Layer77.DesignerAddress1 = ReadDataView77("DesignerAddress1")
        Layer77.DesignerAddress2 = ReadDataView77("DesignerAddress2")
        Layer77.DesignerTel = ReadDataView77("DesignerTel")
        Layer77.Address0101 = ReadDataView77("Address0101")
        Layer77.Address0102 = ReadDataView77("Address0102")
        Layer77.Address0201 = ReadDataView77("Address0201")
        Layer77.Address0202 = ReadDataView77("Address0202")
        Layer77.SiteAreaUse = ReadDataView77("SiteAreaUse")
        Layer77.OtherAddress = ReadDataView77("OtherAddress")
        Layer77.StructureClass = ReadDataView77("StructureClass")
        Layer77.StructureName = ReadDataView77("StructureName")
        Layer77.StructureHeight = ReadDataView77dbl("StructureHeight")
        Layer77.StructureConst1 = ReadDataView77dbl("StructureConst1")
        Layer77.StructureConst2 = ReadDataView77("StructureConst2")
        Layer77.StructureArea1 = ReadDataView77dbl("StructureArea1")
        Layer77.StructureArea2 = ReadDataView77dbl("StructureArea2")
        Layer77.StructureNum1 = ReadDataView77dbl("StructureNum1")
        Layer77.StructureNum2 = ReadDataView77dbl("StructureNum2")
        Layer77.StructureOther = ReadDataView77("StructureOther")
        Layer77.StartDateYear = ReadDataView77("StartDateYear")
        Layer77.StartDateMonth = ReadDataView77("StartDateMonth")
        Layer77.StartDateDay = ReadDataView77("StartDateDay")
        Layer77.CompletDateYear = ReadDataView77("CompletDateYear")
        Layer77.CompletDateMonth = ReadDataView77("CompletDateMonth")
        Layer77.CompletDateDay = ReadDataView77("CompletDateDay")
        Layer77.Note = ReadDataView77("Note")
    End Sub

    Private Function ReadDataView76(ByVal itm As String) As String
        ' Only the first matching row is read. A database null becomes an empty string, which the
        ' date checks in PrintDataLayer76 treat as blank.
        If IsDBNull(DataView76(0)(itm)) Then Return ""
        Return CStr(DataView76(0)(itm))
    End Function

    Private Function ReadDataView77(ByVal itm As String) As String
        ' A database null becomes an empty string, so the concatenated address lines still print
        ' whichever part exists.
        If IsDBNull(DataView77(0)(itm)) Then Return ""
        Return CStr(DataView77(0)(itm))
    End Function

    Private Function ReadDataView77dbl(ByVal itm As String) As Double
        ' A database null becomes 0, which DrawValue, the count checks and the bit test all treat
        ' as empty.
        If IsDBNull(DataView77(0)(itm)) Then Return 0
        Return CDbl(DataView77(0)(itm))
    End Function

End Class
