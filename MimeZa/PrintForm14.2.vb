' Builds a print preview of application-form pages for the record selected by SelectIndex. It can
' also print them straight away. Load fills four tables, filters three of them by HousingID and
' records one entry per page in PageAttr, counting the entries in pageMax. Column 0 of each entry
' holds the page kind (1, 2 or 3), and column 1 holds a row's Number for kind 3. The PrintPage
' handler walks those entries with num, one page per call, so num must be 0 before every Print or
' preview render. page tracks only which preview page is displayed and drives the navigation
' buttons and page counter.
Imports VB = Microsoft.VisualBasic
Partial Public Class PrintForm14
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "


#End Region

    ''' <summary>
    ''' The form stays hidden under a wait cursor while data loads, so it never flashes up when
    ''' there turns out to be nothing to show.
    ''' </summary>
    Private Sub PrintForm14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        ' RunMode -1 disables Button11, which is the print button dispatched as Case 11 in
        ' Button_Click.
        If RunMode = -1 Then Button11.Enabled = False Else Button11.Enabled = True
        ' Unit suffixes for metres, square metres and percent, plus a one-space pad, are stored in
        ' shared fields before any page is drawn.
        meter = " ｍ"
        hebe = " ㎡"
        psnt = " ％"
        pad = " "

        Me.Text = "印刷プレビュー"
        Me.Height = 600
        Me.Width = 408

        PrintPreviewControl1.UseAntiAlias = True
        PrintDocument1.DefaultPageSettings.Landscape = False

        ' All four tables go into the one dataset, but only Table71 to Table73 decide the page
        ' count below.
        odaShinseikun71.Fill(dsShinseikun, "Table71")
        odaShinseikun72.Fill(dsShinseikun, "Table72")
        odaShinseikun73.Fill(dsShinseikun, "Table73")
        odaShinseikun73_1.Fill(dsShinseikun, "Table73-1")

        ' pageMax doubles as the next free PageAttr row, so it is incremented right after each
        ' entry is written.
        pageMax = 0
        Dim str As String
        Dim rec As Integer
        Dim i As Integer
        ' The id is concatenated straight into the filter, e.g. SelectIndex 5 gives "HousingID =
        ' 5".
        str = "HousingID = " & SelectIndex

        DataView71.RowFilter = str
        rec = DataView71.Count
        ' Table71 adds at most one page however many rows match; Table72 does the same below.
        If rec > 0 Then
            PageAttr(pageMax, 0) = 1
            pageMax = pageMax + 1
        End If

        DataView72.RowFilter = str
        rec = DataView72.Count
        If rec > 0 Then
            PageAttr(pageMax, 0) = 2
            pageMax = pageMax + 1
        End If

        DataView73.RowFilter = str
        rec = DataView73.Count

        ' Table73 adds one page per matching row, keeping its Number. If Table71 and Table72 each
        ' match and Table73 matches two rows, the kinds are 1, 2, 3, 3 and pageMax is 4.
        If rec > 0 Then
            For i = 0 To rec - 1
                RidgeNum = DataView73(i)("Number")
                PageAttr(pageMax, 0) = 3
                PageAttr(pageMax, 1) = RidgeNum
                pageMax = pageMax + 1
            Next
        End If

        Cursor.Current = Cursors.Default
        ' With no pages, the views and adapters are released and the form closes without ever
        ' becoming visible.
        If pageMax < 1 Then
            DataView71.Dispose()
            DataView72.Dispose()
            DataView73.Dispose()
            DataView73_1.Dispose()

            odaShinseikun71.Dispose()
            odaShinseikun72.Dispose()
            odaShinseikun73.Dispose()
            odaShinseikun73_1.Dispose()
            Me.Close()
            Exit Sub
        End If
        Me.Visible = True
        page = 0
        num = 0

        ' The counter is 1-based, e.g. "1/4" on the first of four pages.
        TextBox1.Text = page + 1 & "/" & pageMax
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)

        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' PrintSwitch 0 shows the preview; 1 prints at once to CurrentPrinterName and closes; any
        ' other value does neither.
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

    ''' <summary>
    ''' One handler serves five buttons and tells them apart by TabIndex, so those TabIndex values
    ''' (11, 13 to 16) must not change.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click
        Select Case sender.tabindex
            Case 11
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then
                    Exit Sub
                End If
                ' Rendering the preview runs PrintPage, which leaves num at pageMax; without this
                ' reset the print job would start past the last page.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController prints without the progress dialog that PrintDocument
                ' shows by default.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()

            Case 13
                ' Going back stops at page 0; StartPage switches which page the preview control
                ' displays.
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = page + 1 & "/" & pageMax
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If

            Case 14
                ' Going forward stops at the last index, pageMax - 1.
                If page < pageMax - 1 Then
                    page = page + 1
                    TextBox1.Text = page + 1 & "/" & pageMax
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If

            Case 15
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
                Exit Sub
            Case 16
                AppliEnd()
        End Select
    End Sub

    ''' <summary>
    ''' Enables the previous and next buttons from page. With a single page both are disabled,
    ''' because page 0 is also pageMax - 1.
    ''' </summary>
    Private Sub SetForwardReverse()
        If page = 0 Then
            Button13.Enabled = False
        Else
            Button13.Enabled = True
        End If

        If page = pageMax - 1 Then
            Button14.Enabled = False
        Else
            Button14.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Fit-to-window zoom. Items 2 to 7 instead turn AutoZoom off and set fixed zooms from 2.0 down
    ''' to 0.25, each passing its own number to SetMenuItem.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 2.0
        SetMenuItem(2)
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1.5
        SetMenuItem(3)
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1.0
        SetMenuItem(4)
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.75
        SetMenuItem(5)
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.5
        SetMenuItem(6)
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.25
        SetMenuItem(7)
    End Sub

    ''' <summary>
    ''' Releases the same views and adapters as the empty-result path in Load, then closes the form.
    ''' </summary>
    Private Sub AppliEnd()
        DataView71.Dispose()
        DataView72.Dispose()
        DataView73.Dispose()
        DataView73_1.Dispose()

        odaShinseikun71.Dispose()
        odaShinseikun72.Dispose()
        odaShinseikun73.Dispose()
        odaShinseikun73_1.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Millimetre units make every offset in the drawing routines a physical distance. The origin
    ''' is 20 mm plus LeftMargin across and 15 mm plus TopMargin down.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        xmax = 141
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' The loop draws one page per event. It returns with HasMorePages True while entries
        ' remain and ends once num reaches pageMax. For pageMax 4, calls with num 0 to 3 each draw
        ' one page, and the fourth sets HasMorePages False.
        Do While num <= pageMax - 1
            LayerNum = PageAttr(num, 0)
            RidgeNum = PageAttr(num, 1)
            ' For each kind, the matching Push routine runs first, then the fixed layout is drawn,
            ' then the data is drawn over it; kind 3 also passes its stored Number.
            Select Case LayerNum
                Case 1
                    PushTable71()
                    PrintLayer71(e)
                    PrintDataLayer71(e)
                Case 2
                    PushTable72()
                    PrintLayer72(e)
                    PrintDataLayer72(e)
                Case 3
                    PushTable73(RidgeNum)
                    PrintLayer73(e)
                    PrintDataLayer73(e)
            End Select
            num = num + 1
            If num < pageMax Then
                e.HasMorePages = True
                Exit Sub
            Else
                e.HasMorePages = False
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Draws the fixed first page of the form: rules, an office-use grid and printed captions. All
    ''' coordinates are millimetre offsets from posx and posy.
    ''' </summary>
    Private Sub PrintLayer71(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim myPen As Pen = New Pen(Drawing.Color.Black, 0.1)
        Dim str As String
        Dim sizeF As New SizeF
        ' The page is wiped white first, so nothing from an earlier render shows under the new
        ' layout.
        e.Graphics.Clear(Color.White)

        ' Full-width rules at 91, 119.5 and 156 mm separate the applicant block, the designer
        ' block and the office-use grid.
        DrawKeisen(e, posx, posy + 91.0, 3, xmax)
        DrawKeisen(e, posx, posy + 119.5, 3, xmax)
        DrawKeisen(e, posx, posy + 156.0, 3, xmax)

        ' Grid rows span 1 to 146 mm; the top row, from 157.5 to 177.5, is the fee box.
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 157.5F, posx + 146.0F, posy + 157.5F)
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 177.5F, posx + 146.0F, posy + 177.5F)
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 185.0F, posx + 146.0F, posy + 185.0F)
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 207.5F, posx + 146.0F, posy + 207.5F)
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 221.5F, posx + 146.0F, posy + 221.5F)
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 244.0F, posx + 146.0F, posy + 244.0F)

        ' Sub-rows at 192.5 and 200 exist only in the first and fourth columns, to hold their
        ' number and clerk's seal captions.
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 192.5F, posx + 37.0F, posy + 192.5F)
        e.Graphics.DrawLine(myPen, posx + 109.0F, posy + 192.5F, posx + 146.0F, posy + 192.5F)
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 200.0F, posx + 37.0F, posy + 200.0F)
        e.Graphics.DrawLine(myPen, posx + 109.0F, posy + 200.0F, posx + 146.0F, posy + 200.0F)

        ' In the lower half, sub-rows cover the first two columns and the fourth, leaving the
        ' third column undivided.
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 229.0F, posx + 73.0F, posy + 229.0F)
        e.Graphics.DrawLine(myPen, posx + 109.0F, posy + 229.0F, posx + 146.0F, posy + 229.0F)
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 236.5F, posx + 73.0F, posy + 236.5F)
        e.Graphics.DrawLine(myPen, posx + 109.0F, posy + 236.5F, posx + 146.0F, posy + 236.5F)

        ' The outer verticals run the full grid height. The interior ones at 37, 73 and 109 start
        ' at 177.5, so the fee row spans the whole width and the four columns are 36 mm wide.
        e.Graphics.DrawLine(myPen, posx + 1.0F, posy + 157.5F, posx + 1.0F, posy + 244.0F)                  '縦線
        e.Graphics.DrawLine(myPen, posx + 146.0F, posy + 157.5F, posx + 146.0F, posy + 244.0F)              '縦線
        e.Graphics.DrawLine(myPen, posx + 37.0F, posy + 177.5F, posx + 37.0F, posy + 244.0F)                '縦線
        e.Graphics.DrawLine(myPen, posx + 73.0F, posy + 177.5F, posx + 73.0F, posy + 244.0F)                '縦線
        e.Graphics.DrawLine(myPen, posx + 109.0F, posy + 177.5F, posx + 109.0F, posy + 244.0F)              '縦線

        ' The form number sits at the top-left origin, and the title and page label are placed
        ' with DrawPositionStr.
        DrawStr(e, "第四十三号様式（第十条の四関係）（Ａ４）", posx, posy, 9, 1)
        str = "許可申請書（建築物）"
        DrawPositionStr(e, str, posx, posy + 17.5, 156, 16, 1)
        str = "（第一面）"
        DrawPositionStr(e, str, posx, posy + 28.0, 156, 9, 1)

        ' Gaps between 条, 第, 項 and 号 are left blank on this layout for the article, paragraph and
        ' item numbers.
        DrawStr(e, "建築基準法第", posx + 3.8, posy + 37.5, 9, 1)
        DrawStr(e, "条", posx + 35.5, posy + 37.5, 9, 1)
        DrawStr(e, "第", posx + 46.0, posy + 37.5, 9, 1)
        DrawStr(e, "項", posx + 56.5, posy + 37.5, 9, 1)
        DrawStr(e, "第", posx + 67.0, posy + 37.5, 9, 1)
        DrawStr(e, "号の規定による許可を申請します。この申請書", posx + 77.5, posy + 37.5, 9, 1)
        DrawStr(e, "及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 42.5, 9, 1)

        DrawStr(e, "特定行政庁", posx + 3.8, posy + 52.0, 9, 1)
        DrawStr(e, "様", posx + 54.5, posy + 52.0, 9, 1)

        DrawStr(e, "平成", posx + 100.0, posy + 61.0, 9, 1)
        DrawStr(e, "年", posx + 114.5, posy + 61.0, 9, 1)
        DrawStr(e, "月", posx + 125.5, posy + 61.0, 9, 1)
        DrawStr(e, "日", posx + 136.5, posy + 61.0, 9, 1)

        DrawStr(e, "申請者氏名", posx + 10.5, posy + 75.0, 9, 1)
        DrawStr(e, "印", posx + 138.5, posy + 75.0, 9, 1)


        ' Caption rows for applicant and designer sit 4 mm apart, indented 7 mm from the section
        ' heading.
        DrawStr(e, "【1.申請者】", posx, posy + 93.5, 9, 1)
        DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7.0, posy + 97.5, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7.0, posy + 101.5, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7.0, posy + 105.5, 9, 1)
        DrawStr(e, "【ﾆ.住所】", posx + 7.0, posy + 109.5, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7.0, posy + 113.5, 9, 1)

        DrawStr(e, "【2.設計者】", posx, posy + 122.0, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7.0, posy + 126.0, 9, 1)
        DrawStr(e, "(", posx + 43.0, posy + 126.0, 9, 1)
        DrawStr(e, ")", posx + 55.0, posy + 126.0, 9, 1)
        DrawStr(e, "建築士", posx + 59.0, posy + 126.0, 9, 1)
        DrawStr(e, "(", posx + 82.0, posy + 126.0, 9, 1)
        DrawStr(e, ")", posx + 105.0, posy + 126.0, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 126.0, 9, 1)
        DrawStr(e, "号", posx + 139.0, posy + 126.0, 9, 1)

        DrawStr(e, "【ﾛ.氏名】", posx + 7.0, posy + 130.0, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7.0, posy + 134.0, 9, 1)
        DrawStr(e, "(", posx + 43.0, posy + 134.0, 9, 1)
        DrawStr(e, ")", posx + 55.0, posy + 134.0, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59.0, posy + 134.0, 9, 1)
        DrawStr(e, "(", posx + 82.0, posy + 134.0, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 134.0, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 134.0, 9, 1)
        DrawStr(e, "号", posx + 139.0, posy + 134.0, 9, 1)

        DrawStr(e, "【ﾆ.郵便番号】", posx + 7.0, posy + 142.0, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7.0, posy + 146.0, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7.0, posy + 150.0, 9, 1)

        DrawStr(e, "※手数料欄", posx + 3.5, posy + 161.5, 9, 1)

        DrawStr(e, "※受付欄", posx + 3.0, posy + 179.3, 9, 1)
        DrawStr(e, "※消防関係同意欄", posx + 39.0, posy + 179.3, 9, 1)
        DrawStr(e, "※決済欄", posx + 75.0, posy + 179.3, 9, 1)
        DrawStr(e, "※許可番号欄", posx + 111.0, posy + 179.3, 9, 1)

        ' Date, number and seal captions repeat per column. Their x offsets follow the column
        ' starts at 1, 37 and 109 mm, and their y offsets sit just under each grid row.
        DrawStr(e, "平成", posx + 2.0, posy + 186.8, 9, 1)
        DrawStr(e, "年", posx + 15.5, posy + 186.8, 9, 1)
        DrawStr(e, "月", posx + 24.0, posy + 186.8, 9, 1)
        DrawStr(e, "日", posx + 32.5, posy + 186.8, 9, 1)

        DrawStr(e, "平成", posx + 110.0, posy + 186.8, 9, 1)
        DrawStr(e, "年", posx + 123.5, posy + 186.8, 9, 1)
        DrawStr(e, "月", posx + 132.0, posy + 186.8, 9, 1)
        DrawStr(e, "日", posx + 140.5, posy + 186.8, 9, 1)

        DrawStr(e, "第", posx + 3.0, posy + 194.3, 9, 1)
        DrawStr(e, "号", posx + 31.0, posy + 194.3, 9, 1)
        DrawStr(e, "第", posx + 111.0, posy + 194.3, 9, 1)
        DrawStr(e, "号", posx + 139.0, posy + 194.3, 9, 1)

        DrawStr(e, "係員印", posx + 3.0, posy + 201.8, 9, 1)
        DrawStr(e, "係員印", posx + 111.0, posy + 201.8, 9, 1)



        DrawStr(e, "※公告欄", posx + 3.0, posy + 209.3, 9, 1)
        DrawStr(e, "※公開による意見の", posx + 39.0, posy + 209.3, 9, 1)
        DrawStr(e, "※建築審査会同意欄", posx + 75.0, posy + 209.3, 9, 1)
        DrawStr(e, "※都市計画地方審議", posx + 111.0, posy + 209.3, 9, 1)
        DrawStr(e, "聴取の期日欄", posx + 41.0, posy + 214.3, 9, 1)
        DrawStr(e, "会の議欄", posx + 111.0, posy + 214.3, 9, 1)

        DrawStr(e, "平成", posx + 2.0, posy + 223.3, 9, 1)
        DrawStr(e, "年", posx + 15.5, posy + 223.3, 9, 1)
        DrawStr(e, "月", posx + 24.0, posy + 223.3, 9, 1)
        DrawStr(e, "日", posx + 32.5, posy + 223.3, 9, 1)

        DrawStr(e, "平成", posx + 38.0, posy + 223.3, 9, 1)
        DrawStr(e, "年", posx + 51.5, posy + 223.3, 9, 1)
        DrawStr(e, "月", posx + 60.0, posy + 223.3, 9, 1)
        DrawStr(e, "日", posx + 68.5, posy + 223.3, 9, 1)

        DrawStr(e, "平成", posx + 110.0, posy + 223.3, 9, 1)
        DrawStr(e, "年", posx + 123.5, posy + 223.3, 9, 1)
        DrawStr(e, "月", posx + 132.0, posy + 223.3, 9, 1)
        DrawStr(e, "日", posx + 140.5, posy + 223.3, 9, 1)

        DrawStr(e, "第", posx + 3.0, posy + 230.8, 9, 1)
        DrawStr(e, "号", posx + 31.0, posy + 230.8, 9, 1)
        DrawStr(e, "第", posx + 39.0, posy + 230.8, 9, 1)
        DrawStr(e, "号", posx + 67.0, posy + 230.8, 9, 1)
        DrawStr(e, "第", posx + 111.0, posy + 230.8, 9, 1)
        DrawStr(e, "号", posx + 139.0, posy + 230.8, 9, 1)

        DrawStr(e, "係員印", posx + 3.0, posy + 238.3, 9, 1)
        DrawStr(e, "係員印", posx + 39.0, posy + 238.3, 9, 1)
        DrawStr(e, "係員印", posx + 111.0, posy + 238.3, 9, 1)

        ' Only this method's own pen is released here; DrawKeisen is not given it.
        myPen.Dispose()
    End Sub

End Class
