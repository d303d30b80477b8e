' Builds and shows a print preview of up to three form pages for the record whose HousingID equals
' SelectIndex, or prints them directly. On load, three OleDb adapters fill dsShinseikun, and one
' filtered DataView per table decides which pages exist. Each page that exists is recorded as a
' row of PageAttr, in a fixed order. PrintDocument1_PrintPage reads PageAttr through the cursor
' num and draws one page per event, first the fixed form layout and then the data. Preview paging
' uses its own counter, page, so num must be reset to 0 before every print run. AppliEnd disposes
' the views and adapters and closes the form.
Partial Public Class PrintForm13
    Inherits System.Windows.Forms.Form

#Region "初期処理"
    ''' <summary>
    ''' Zero-based index of the page shown in the preview; the text box shows it as page+1 over
    ''' PageMax.
    ''' </summary>
    Private page As Integer                           'ページ番号のカウンタ
    ''' <summary>
    ''' Number of filled rows in PageAttr, from 0 to 3; zero makes the load handler close the form.
    ''' </summary>
    Private PageMax As Integer                        '作成するページ数
    ''' <summary>
    ''' Copied from PageAttr column 0 for the page being printed: 1 selects the first-face layout, 2
    ''' selects the second-face layouts.
    ''' </summary>
    Private LayerNum As Integer                       'レイアウトの番号 
    ''' <summary>
    ''' Copied from PageAttr column 1; used only when LayerNum is 2, where 1 picks PrintLayer14 and
    ''' 2 picks PrintLayer14_1.
    ''' </summary>
    Private page2 As Integer
    ''' <summary>
    ''' One row per output page, indices 0 to 2, so at most three pages fit; column 0 holds the
    ''' layout number and column 1 the sub-layout.
    ''' </summary>
    Private PageAttr(2, 1) As Integer
    ''' <summary>
    ''' Print-side page cursor, kept apart from page: PrintPage advances it once per page and it
    ''' ends equal to PageMax, so each print run must start with it at 0.
    ''' </summary>
    Private num As Integer
    ''' <summary>
    ''' Rule width in millimetres, passed to DrawKeisen; it is set again at the start of every page.
    ''' </summary>
    Private xmax As Single
    ''' <summary>
    ''' Top-left origin of the form in millimetres; PrintPage recomputes it from the margins, and
    ''' every drawing call offsets from it.
    ''' </summary>
    Dim posx As Single
    Dim posy As Single

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents odaShinseikun18 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView18 As System.Data.DataView
    Friend WithEvents odaShinseikun14 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun14_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView14 As System.Data.DataView
    Friend WithEvents DataView14_1 As System.Data.DataView
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button

#End Region

#Region "フォームロード時の処理"

    ''' <summary>
    ''' Loads the data, builds the page table and then either shows the preview or prints at once,
    ''' depending on PrintSwitch.
    ''' </summary>
    Private Sub PrintForm13_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden until it is known that there is something to print, so a form with
        ' no pages is never seen.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor
        ' When RunMode is -1 the print button is disabled, so only the preview is available.
        If RunMode = -1 Then
            Button11.Enabled = False
        Else
            Button11.Enabled = True
        End If
        Text = "印刷プレビュー"
        Height = 600
        Width = 408
        PrintPreviewControl1.UseAntiAlias = True
        PrintDocument1.DefaultPageSettings.Landscape = False
        ' The three tables must be filled before the views below are filtered and counted.
        odaShinseikun14.Fill(Me.dsShinseikun, "Table14")
        odaShinseikun14_1.Fill(Me.dsShinseikun, "Table14-1")
        odaShinseikun18.Fill(Me.dsShinseikun, "Table18")
        PageMax = 0
        ' The same filter is applied to all three views; for example, a SelectIndex of 5 gives
        ' "HousingID = 5".
        Dim str As String = "HousingID = " & SelectIndex
        DataView18.RowFilter = str
        Dim iCount As Integer = DataView18.Count
        ' The page order is fixed: Table18 first, then Table14, then Table14-1. A table with no
        ' matching row gets no page, and later pages move up; for example, if only Table14-1
        ' matches, PageAttr row 0 becomes (2, 2) and PageMax becomes 1.
        If iCount > 0 Then
            PageAttr(PageMax, 0) = 1
            PageMax = PageMax + 1
        End If
        DataView14.RowFilter = str
        iCount = DataView14.Count
        If iCount > 0 Then
            PageAttr(PageMax, 0) = 2
            PageAttr(PageMax, 1) = 1
            PageMax = PageMax + 1
        End If
        DataView14_1.RowFilter = str
        iCount = DataView14_1.Count
        If iCount > 0 Then
            PageAttr(PageMax, 0) = 2
            PageAttr(PageMax, 1) = 2
            PageMax = PageMax + 1
        End If
        Cursor.Current = Cursors.Default
        ' No table has a matching row, so the form releases its data objects and closes without
        ' ever being shown.
        If PageMax < 1 Then
            DataView14.Dispose()
            DataView14_1.Dispose()
            DataView18.Dispose()
            odaShinseikun14.Dispose()
            odaShinseikun14_1.Dispose()
            odaShinseikun18.Dispose()
            Me.Close()
            Exit Sub
        End If
        Me.Visible = True
        ' Both counters start at the first page; num must be 0 before the preview control asks the
        ' document for its pages.
        page = 0
        num = 0
        TextBox1.Text = page + 1 & "/" & PageMax
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' In mode 0 the preview is shown and the navigation buttons are set. In mode 1 the pages
        ' are printed at once and the form closes. Any other value leaves the preview visible with
        ' its buttons in their designer state.
        Select Case PrintSwitch
            Case 0
                PrintPreviewControl1.Show()
                SetForwardReverse()
            Case 1
                PrintDialog1.Document = PrintDocument1
                PrintDocument1.Print()
                AppliEnd()
        End Select

    End Sub

#End Region

#Region "キーボードおよびプリントボタンクリック時の処理"
    ''' <summary>
    ''' One handler serves every button, dispatching on the sender's TabIndex rather than on which
    ''' control it is; changing a button's tab order changes what it does.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles Button11.Click, _
            Button13.Click, Button14.Click, Button15.Click, _
            Button16.Click

        ' The TabIndex is read through late binding on Object, so it depends on the sender
        ' exposing that property at run time.
        Select Case CType(sender.tabindex, Integer)
            Case 11
                Dim myReturn As DialogResult = _
                    PrintDialog1.ShowDialog()
                ' Cancelling the dialog leaves num and the document untouched.
                If myReturn = DialogResult.Cancel Then Exit Sub
                ' The preview has already moved num to PageMax, so without this reset PrintPage
                ' would start past the last row and print nothing useful.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController prints without the progress dialog that Windows Forms
                ' shows by default.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 13
                ' Steps back one page only above the first. It moves the preview's StartPage and
                ' updates the counter text and the button states together.
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = page + 1 & "/" & PageMax
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 14
                ' Steps forward only while another page exists; the check keeps page inside 0 to
                ' PageMax-1.
                If page < PageMax - 1 Then
                    page = page + 1
                    TextBox1.Text = page + 1 & "/" & PageMax
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 15
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
            Case 16
                AppliEnd()
        End Select
    End Sub

    ''' <summary>
    ''' Enables or disables the previous and next buttons from the current page. With a single page
    ''' both are disabled, because page is then both 0 and PageMax-1.
    ''' </summary>
    Private Sub SetForwardReverse()
        If page = 0 Then
            Button13.Enabled = False
        Else
            Button13.Enabled = True
        End If
        If page = PageMax - 1 Then
            Button14.Enabled = False
        Else
            Button14.Enabled = True
        End If
    End Sub

#End Region

#Region "拡大率のメニュー"

    ''' <summary>
    ''' Each zoom item either turns AutoZoom on or turns it off and sets a fixed factor, where 1
    ''' means 100%; it then passes its own number to SetMenuItem.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' AutoZoom fits the page to the control; it is also the state the load handler sets.
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        PrintPreviewControl1.AutoZoom = False
        ' AutoZoom must be turned off first, otherwise the fixed factor set here would not take
        ' effect.
        PrintPreviewControl1.Zoom = 2
        SetMenuItem(2)
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1.5
        SetMenuItem(3)
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1
        SetMenuItem(4)
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 3 / 4
        SetMenuItem(5)
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1 / 2
        SetMenuItem(6)
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1 / 4
        SetMenuItem(7)
    End Sub

#End Region

#Region "アプリケーションの終了処理"

    ''' <summary>
    ''' Common exit path for the close button and for the direct-print mode: it disposes the three
    ''' views and three adapters, then closes the form.
    ''' </summary>
    Private Sub AppliEnd()
        DataView14.Dispose()
        DataView14_1.Dispose()
        DataView18.Dispose()
        odaShinseikun14.Dispose()
        odaShinseikun14_1.Dispose()
        odaShinseikun18.Dispose()
        Me.Close()
    End Sub

#End Region

#Region "印刷時の各ページのデータの出力処理"
    ''' <summary>
    ''' Draws exactly one page per event, choosing it from PageAttr row num. It then signals through
    ''' HasMorePages whether another event should follow.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
                 ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles _
                   PrintDocument1.PrintPage

        ' From here on every coordinate and size, including the 0.1 pen width, is in millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        xmax = 141
        ' The fixed offsets of 20 mm and 15 mm are added to the shared margin values, so the whole
        ' form moves with those margins.
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' The loop body always ends by advancing num and exiting or finishing, so a single event
        ' handles a single page. For example, with PageMax 3, successive events take num from 0 to
        ' 1 (more pages), 1 to 2 (more pages), then 2 to 3 (done).
        Do While num <= PageMax - 1
            LayerNum = PageAttr(num, 0)
            page2 = PageAttr(num, 1)
            ' Each page first loads its table through the Push routine, then draws the static
            ' layout, then overlays the data; the data is drawn last so it lands on top of the
            ' lines and labels.
            Select Case LayerNum
                Case 1
                    PushTable18()
                    PrintLayer18(e)
                    PrintDataLayer18(e)
                Case 2
                    PushTable14()
                    Select Case page2
                        Case 1
                            PrintLayer14(e)
                        Case 2
                            PrintLayer14_1(e)
                    End Select
                    ' Both second-face layouts share one data routine, which receives page2 to
                    ' tell them apart.
                    PrintDataLayer14(e, page2)
            End Select
            num = num + 1
            ' Returning with HasMorePages set makes the print system raise this event again for
            ' the next row; clearing it ends the job with num equal to PageMax.
            If num < PageMax Then
                e.HasMorePages = True
                Exit Sub
            Else
                e.HasMorePages = False
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Draws the fixed first face: the title, the declaration text, the section on the previous
    ''' confirmation and the office-use box at the foot of the page. The data is drawn afterwards by
    ''' PrintDataLayer18.
    ''' </summary>
    Private Sub PrintLayer18(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim p As New Pen(Color.Black, 0.1)
        Dim str As String
        Dim i As Integer
        Dim w As New SizeF
        ' Only this layout clears the page, because it is always the first page when Table18 has a
        ' matching row.
        e.Graphics.Clear(Color.White)
        Call DrawKeisen(e, posx, posy + 116, 3, xmax)
        ' The outer office box spans 142.5 mm horizontally, from 149.5 mm to 207.5 mm below the
        ' origin. The rules at 171.5 and 180.5 separate the fee area from the receipt header row.
        e.Graphics.DrawLine(p, posx, posy + 149.5F, posx + 142.5F, posy + 149.5F)
        e.Graphics.DrawLine(p, posx, posy + 171.5F, posx + 142.5F, posy + 171.5F)
        e.Graphics.DrawLine(p, posx, posy + 180.5F, posx + 142.5F, posy + 180.5F)
        e.Graphics.DrawLine(p, posx, posy + 207.5F, posx + 142.5F, posy + 207.5F)
        e.Graphics.DrawLine(p, posx, posy + 149.5F, posx, posy + 207.5F)
        e.Graphics.DrawLine(p, posx + 142.5F, posy + 149.5F, posx + 142.5F, posy + 207.5F)
        ' Adds rules at 189.5 mm and 198.5 mm, but only inside the left column (0 to 37 mm) and
        ' the right column (105.5 to 142.5 mm), giving the date, number and clerk-stamp rows
        ' there.
        For i = 0 To 1
            Dim lpos As Single = posy + 9 * i + 189.5
            e.Graphics.DrawLine(p, posx, lpos, posx + 37, lpos)
            e.Graphics.DrawLine(p, posx + 105.5F, lpos, posx + 142.5F, lpos)
        Next
        ' Vertical dividers at 37 mm and 105.5 mm split the lower part of the box into receipt,
        ' decision and confirmation-number columns.
        e.Graphics.DrawLine(p, posx + 37, posy + 171.5F, posx + 37, posy + 207.5F)
        e.Graphics.DrawLine(p, posx + 105.5F, posy + 171.5F, posx + 105.5F, posy + 207.5F)
        Call DrawStr(e, "第十四号様式（第三条、第三条の三関係）", posx, posy, 9, 1)
        str = "計画変更確認申請書（工作物）"
        ' The title and the face marker are placed by DrawPositionStr inside a 156 mm span, while
        ' the other labels use DrawStr at fixed offsets.
        Call DrawPositionStr(e, str, posx, posy + 33, 156, 16, 1)
        str = "（第一面）"
        Call DrawPositionStr(e, str, posx, posy + 45.5, 156, 9, 1)
        Call DrawStr(e, "建築基準法第８８条第２項において準用する同法第６条第１項又は第６条の２第１項の規定による", posx + 3.4, posy + 60, 9, 1)
        Call DrawStr(e, "計画の変更の確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 65, 9, 1)
        Call DrawStr(e, "建築主事又は指定確認検査機関", posx + 3.4, posy + 75, 9, 1)
        Call DrawStr(e, "様", posx + 98.8, posy + 75, 9, 1)
        ' The era, year, month and day labels are separate strings with gaps between them, leaving
        ' room for the date figures that the data layer writes.
        Call DrawStr(e, "平成", posx + 100, posy + 85, 9, 1)
        Call DrawStr(e, "年", posx + 114.5, posy + 85, 9, 1)
        Call DrawStr(e, "月", posx + 125.5, posy + 85, 9, 1)
        Call DrawStr(e, "日", posx + 136.5, posy + 85, 9, 1)
        Call DrawStr(e, "申請者氏名", posx + 10.5, posy + 100.8, 9, 1)
        Call DrawStr(e, "印", posx + 138.5, posy + 100.8, 9, 1)
        Call DrawStr(e, "【計画を変更する工作物の直前の確認】", posx, posy + 121, 9, 1)
        Call DrawStr(e, "【確認済証番号】", posx + 4, posy + 126, 9, 1)
        Call DrawStr(e, "第", posx + 51, posy + 126, 9, 1)
        Call DrawStr(e, "号", posx + 90, posy + 126, 9, 1)
        Call DrawStr(e, "【確認済証交付年月日】", posx + 4, posy + 131, 9, 1)
        Call DrawStr(e, "平成", posx + 51, posy + 131, 9, 1)
        Call DrawStr(e, "年", posx + 66, posy + 131, 9, 1)
        Call DrawStr(e, "月", posx + 78, posy + 131, 9, 1)
        Call DrawStr(e, "日", posx + 90, posy + 131, 9, 1)
        Call DrawStr(e, "【確認済証交付者】", posx + 4, posy + 136, 9, 1)
        Call DrawStr(e, "【計画変更の概要】", posx + 4, posy + 141, 9, 1)
        Call DrawStr(e, "※手数料欄", posx + 2.5, posy + 150.5, 9, 1)
        Call DrawStr(e, "※受付欄", posx + 2.5, posy + 175, 9, 1)
        Call DrawStr(e, "※決済欄", posx + 39.5, posy + 175, 9, 1)
        Call DrawStr(e, "※確認番号欄", posx + 108, posy + 175, 9, 1)
        Call DrawStr(e, "平成", posx + 1, posy + 184, 9, 1)
        Call DrawStr(e, "年", posx + 15, posy + 184, 9, 1)
        Call DrawStr(e, "月", posx + 24, posy + 184, 9, 1)
        Call DrawStr(e, "日", posx + 33, posy + 184, 9, 1)
        Call DrawStr(e, "平成", posx + 106.5, posy + 184, 9, 1)
        Call DrawStr(e, "年", posx + 120.5, posy + 184, 9, 1)
        Call DrawStr(e, "月", posx + 129.5, posy + 184, 9, 1)
        Call DrawStr(e, "日", posx + 138.5, posy + 184, 9, 1)
        Call DrawStr(e, "第", posx + 2.5, posy + 193, 9, 1)
        Call DrawStr(e, "号", posx + 31, posy + 193, 9, 1)
        Call DrawStr(e, "第", posx + 108, posy + 193, 9, 1)
        Call DrawStr(e, "号", posx + 136.5, posy + 193, 9, 1)
        Call DrawStr(e, "係員印", posx + 2.5, posy + 202, 9, 1)
        Call DrawStr(e, "係員印", posx + 108, posy + 202, 9, 1)
        ' The pen is disposed here, after its last use; it is created anew for each page.
        p.Dispose()
    End Sub

    ''' <summary>
    ''' Draws the fixed labels and section rules for one second-face layout: the applicant, the
    ''' agent, the representative designer and three blocks for other designers. Values are filled
    ''' in afterwards by PrintDataLayer14.
    ''' </summary>
    Private Sub PrintLayer14(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim str As String
        ' Section rules are drawn above the applicant, the agent and the designer block, and
        ' before each designer sub-block. DrawKeisen is passed 3 at the major boundaries and 2
        ' between the designer sub-blocks.
        Call DrawKeisen(e, posx, posy + 5.5, 3, xmax)
        Call DrawKeisen(e, posx, posy + 37, 3, xmax)
        Call DrawKeisen(e, posx, posy + 77.3, 3, xmax)
        Call DrawKeisen(e, posx, posy + 126.4, 2, xmax)
        Call DrawKeisen(e, posx, posy + 171.1, 2, xmax)
        Call DrawKeisen(e, posx, posy + 211.4, 2, xmax)
        Call DrawKeisen(e, posx, posy + 251.7, 3, xmax)
        str = "（第二面）"
        Call DrawPositionStr(e, str, posx, posy, 156, 9, 1)
        ' Label rows are 4.4 mm apart, for example 13.9, 18.3 and 22.7; section headings sit at
        ' x+0, grouped headings at x+3.5 and sub-items at x+7.
        Call DrawStr(e, "【1.築造主】", posx, posy + 9.5, 9, 1)
        Call DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7, posy + 13.9, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 18.3, 9, 1)
        Call DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 22.7, 9, 1)
        Call DrawStr(e, "【ﾆ.住所】", posx + 7, posy + 27.1, 9, 1)
        Call DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 31.5, 9, 1)
        Call DrawStr(e, "【2.代理者】", posx, posy + 41, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 45.4, 9, 1)
        ' The bracket pairs at 43/55 and at 82/105 frame blanks for the qualification class and
        ' the registering authority; the registration-number gap runs up to the closing character
        ' at 139.
        Call DrawStr(e, "(", posx + 43, posy + 45.4, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 45.4, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 45.4, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 45.4, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 45.4, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5, posy + 45.4, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 45.4, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 49.8, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 54.2, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 54.2, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 54.2, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 54.2, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 54.2, 9, 1)
        ' The office line closes its second bracket at 98.5 instead of 105, because its suffix
        ' label is longer and starts at 102.5.
        Call DrawStr(e, ")", posx + 98.5, posy + 54.2, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5, posy + 54.2, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 54.2, 9, 1)
        ' The row at 58.6 mm is skipped, so the postcode row sits 8.8 mm below the office-name
        ' row.
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 63, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 67.4, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 71.8, 9, 1)
        Call DrawStr(e, "【3.設計者】", posx, posy + 81.3, 9, 1)
        Call DrawStr(e, "(代表となる設計者)", posx + 3.5, posy + 85.7, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 90.1, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 90.1, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 90.1, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 90.1, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 90.1, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 90.1, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5, posy + 90.1, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 90.1, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 94.5, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 98.9, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 98.9, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 98.9, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 98.9, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 98.9, 9, 1)
        Call DrawStr(e, ")", posx + 98.5, posy + 98.9, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5, posy + 98.9, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 98.9, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 107.7, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 112.1, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 116.5, 9, 1)
        Call DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 120.9, 9, 1)
        ' Each designer sub-block repeats the same nine label rows at the same x offsets; only y
        ' changes.
        Call DrawStr(e, "(その他の設計者)", posx + 3.5, posy + 130.4, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 134.8, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 134.8, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 134.8, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 134.8, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 134.8, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 134.8, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5, posy + 134.8, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 134.8, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 139.2, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 143.6, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 143.6, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 143.6, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 143.6, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 143.6, 9, 1)
        Call DrawStr(e, ")", posx + 98.5, posy + 143.6, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5, posy + 143.6, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 143.6, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 152.4, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 156.8, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 161.2, 9, 1)
        Call DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 165.6, 9, 1)
        ' This block and the next have no group heading and begin directly with the qualification
        ' row, 4 mm below their section rule.
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 175.1, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 175.1, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 175.1, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 175.1, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 175.1, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 175.1, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5, posy + 175.1, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 175.1, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 179.5, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 183.9, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 183.9, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 183.9, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 183.9, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 183.9, 9, 1)
        Call DrawStr(e, ")", posx + 98.5, posy + 183.9, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5, posy + 183.9, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 183.9, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 192.7, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 197.1, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 201.5, 9, 1)
        Call DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 205.9, 9, 1)
        ' The last block's final row, at 246.2 mm, lies just above the closing rule drawn at 251.7
        ' mm.
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 215.4, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 215.4, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 215.4, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 215.4, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 215.4, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 215.4, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5, posy + 215.4, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 215.4, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 219.8, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 224.2, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 224.2, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 224.2, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 224.2, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 224.2, 9, 1)
        Call DrawStr(e, ")", posx + 98.5, posy + 224.2, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5, posy + 224.2, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 224.2, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 233, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 237.4, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 241.8, 9, 1)
        Call DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 246.2, 9, 1)

    End Sub
#End Region

End Class
