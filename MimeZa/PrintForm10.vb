' Builds a preview and printout of a multi-page paper form for one record chosen by SelectIndex.
' The load handler fills three tables, filters each by HousingID, and lists one page per table
' that has rows, so a page is omitted when its table has no matching rows. Each PrintPage event
' draws one listed page: the fixed layout first (PrintLayer19, PrintLayer65, PrintLayer65_1), then
' the record's data through the PrintData* routines. The fields page, num, posx and posy are
' shared across handlers: page tracks the preview position, num tracks print progress, and
' posx/posy set the drawing origin for all layout routines. AppliEnd disposes the views and
' adapters and closes the form; every exit path runs this same sequence.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class PrintForm10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zero-based index of the page shown in the preview; the back/forward buttons keep it in
    ''' 0..PageMax-1.
    ''' </summary>
    Dim page As Integer
    ''' <summary>
    ''' Number of pages listed in PageAttr, from 0 to 3; zero makes the load handler close the form
    ''' at once.
    ''' </summary>
    Dim PageMax As Integer
    Dim LayerNum As Integer
    Dim page2 As Integer
    ''' <summary>
    ''' One row per page in print order: column 0 picks the layer (1 or 2), column 1 picks the
    ''' sub-page for layer 2. The bounds 2 and 1 give three rows, one per table checked on load.
    ''' </summary>
    Dim PageAttr(2, 1) As Integer
    ''' <summary>
    ''' Index of the next PageAttr row to print; PrintPage advances it, so it must be reset to 0
    ''' before each new print run.
    ''' </summary>
    Dim num As Integer
    ''' <summary>
    ''' Width argument for the ruling calls, in millimetres, because PrintPage sets the page unit to
    ''' millimetres.
    ''' </summary>
    Dim xmax As Single
    ''' <summary>
    ''' Drawing origin set in PrintPage; every layout coordinate is an offset from posx/posy.
    ''' </summary>
    Dim posx As Single
    Dim posy As Single

    Private Sub PrintForm10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Kept hidden while the data loads, so a form that turns out to have no pages closes
        ' without ever appearing.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor
        ' Button11 is the print button (tab index 11 in Button_Click); it is disabled when RunMode
        ' is -1.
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
        odaShinseikun19.Fill(dsShinseikun, "Table19")
        odaShinseikun65.Fill(dsShinseikun, "Table65")
        odaShinseikun65_1.Fill(dsShinseikun, "Table65-1")
        PageMax = 0
        Dim cnt As Integer
        Dim strFilter As String
        ' The filter is built by string concatenation, so SelectIndex must be numeric for the
        ' comparison to parse. All three views share this filter.
        strFilter = "HousingID = " & SelectIndex
        DataView19.RowFilter = strFilter
        cnt = DataView19.Count
        ' Example: if only Table65 and Table65-1 have rows, PageAttr gets (2,1) and (2,2) and
        ' PageMax becomes 2.
        If cnt > 0 Then
            ' Column 1 is left at 0 for this layer because PrintPage reads the sub-page only when
            ' the layer is 2.
            PageAttr(PageMax, 0) = 1
            PageMax = PageMax + 1
        End If
        DataView65.RowFilter = strFilter
        cnt = DataView65.Count
        If cnt > 0 Then
            PageAttr(PageMax, 0) = 2
            PageAttr(PageMax, 1) = 1
            PageMax = PageMax + 1
        End If
        DataView65_1.RowFilter = strFilter
        cnt = DataView65_1.Count
        If cnt > 0 Then
            PageAttr(PageMax, 0) = 2
            PageAttr(PageMax, 1) = 2
            PageMax = PageMax + 1
        End If
        Cursor.Current = Cursors.Default
        ' With no pages there is nothing to preview or print. Resources are released the same way
        ' as in AppliEnd, and the method exits so the form is never shown.
        If PageMax < 1 Then
            DataView19.Dispose()
            DataView65.Dispose()
            DataView65_1.Dispose()
            odaShinseikun19.Dispose()
            odaShinseikun65.Dispose()
            odaShinseikun65_1.Dispose()
            Close()
            Exit Sub
        End If
        Me.Visible = True
        ' Preview starts at the first page. num is zeroed so page rendering begins with PageAttr
        ' row 0.
        page = 0
        num = 0
        ' Page indicator in the form current/total, shown 1-based; for example, page 0 of 2 shows
        ' "1/2".
        TextBox1.Text = CStr(page + 1) & "/" & PageMax
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' PrintSwitch 0 keeps the form open as a preview. PrintSwitch 1 prints at once to the
        ' current printer and then closes the form without user interaction.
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
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click, Button11.Click, Button16.Click, Button14.Click, Button13.Click
        ' Dispatches on the sender's TabIndex through a late-bound call on Object, so each handled
        ' button's TabIndex must match one of these case values.
        Select Case sender.tabindex
            Case 11     '印刷
                ' A cancelled dialog leaves the document untouched, so nothing is printed.
                If PrintDialog1.ShowDialog = DialogResult.Cancel Then
                    Exit Sub
                End If
                ' Rendering the preview already advanced num to PageMax. Without this reset,
                ' PrintPage would draw nothing and the printout would be blank.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController prints without the default status dialog.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 13     '戻る
                ' Guards keep page inside 0..PageMax-1, so StartPage never points past the
                ' rendered pages.
                If page <= 0 Then Exit Sub
                page = page - 1
                TextBox1.Text = CStr(page + 1) & "/" & PageMax
                PrintPreviewControl1.StartPage = page
                SetForwardReverse()
            Case 14     '進む
                If page >= (PageMax - 1) Then Exit Sub
                page = page + 1
                TextBox1.Text = CStr(page + 1) & "/" & PageMax
                PrintPreviewControl1.StartPage = page
                SetForwardReverse()
            Case 15
                ' A new, unparented Control is passed as the help parent, and the topic is a fixed
                ' path inside the help namespace.
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
            Case 16
                AppliEnd()
        End Select
    End Sub
    ''' <summary>
    ''' Enables back/forward to match the current page; with a single page, both buttons are
    ''' disabled.
    ''' </summary>
    Private Sub SetForwardReverse()
        If page = 0 Then
            Button13.Enabled = False
        Else
            Button13.Enabled = True
        End If
        If page = (PageMax - 1) Then
            Button14.Enabled = False
        Else
            Button14.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The zoom menu handlers each set a fixed zoom, or auto zoom here, then pass their own
    ''' position 1–7 to SetMenuItem.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)
    End Sub
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Auto zoom must be turned off first, or the control keeps fitting the page and the fixed
        ' zoom has no visible effect.
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 2.0
        SetMenuItem(2)
    End Sub
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1.5
        SetMenuItem(3)
    End Sub
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1#
        SetMenuItem(4)
    End Sub
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.75
        SetMenuItem(5)
    End Sub
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.5
        SetMenuItem(6)
    End Sub
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.25
        SetMenuItem(7)
    End Sub
    ''' <summary>
    ''' Common exit path, used by the close button and after a direct print. It disposes the three
    ''' views and three adapters, then closes the form.
    ''' </summary>
    Private Sub AppliEnd()
        DataView19.Dispose()
        DataView65.Dispose()
        DataView65_1.Dispose()
        odaShinseikun19.Dispose()
        odaShinseikun65.Dispose()
        odaShinseikun65_1.Dispose()
        Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' All coordinates, pen widths and sizes below are in millimetres from here on.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        xmax = 141
        ' The origin is reset on every page, so each layout routine starts from the same base
        ' position offset by the margin values.
        posx = 20 + LeftMargin
        posy = 15 + TopMargin
        ' The loop runs at most one iteration per event: after drawing one page it either sets
        ' HasMorePages and exits, or finishes. If num is already past the last page on entry,
        ' nothing is drawn.
        Do While num <= PageMax - 1
            LayerNum = PageAttr(num, 0)
            page2 = PageAttr(num, 1)
            ' The layout routine draws the fixed form, then the data routine fills it. The Push*
            ' call comes first in each branch.
            Select Case LayerNum
                Case 1
                    PushTable19()
                    PrintLayer19(e)
                    PrintDataLayer19(e)
                Case 2
                    PushTable65()
                    ' Table65 serves two pages; page2 chooses between the two layouts, and the
                    ' same value is passed to the data routine.
                    Select Case page2
                        Case 1
                            PrintLayer65(e)
                        Case 2
                            PrintLayer65_1(e)
                    End Select
                    PrintDataLayer65(e, page2)
            End Select
            num = num + 1
            ' Example with PageMax 2: after the first page num is 1, so HasMorePages is True;
            ' after the second, num is 2 and printing stops.
            If num < PageMax Then
                e.HasMorePages = True
                Exit Do
            Else
                e.HasMorePages = False
            End If
        Loop
    End Sub
    ''' <summary>
    ''' Draws the fixed first face of the form: heading, declaration text, the previous-confirmation
    ''' block and the boxed office-use area at the bottom. Data is drawn over it afterwards by
    ''' PrintDataLayer19.
    ''' </summary>
    Private Sub PrintLayer19(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Const length As Single = 142.5
        Const lineheight As Single = 9
        ' A pen width of 0.1 is 0.1 mm under the millimetre page unit; the pen is disposed at the
        ' end of the method.
        Dim kei As New Pen(System.Drawing.Color.Black, 0.1)
        Dim i As Integer
        Dim strBuf As String
        Dim posst As New SizeF
        ' Clears the page to white before drawing; PrintLayer65 does not clear.
        e.Graphics.Clear(System.Drawing.Color.White)
        DrawKeisen(e, posx, posy + 126, 3, xmax)
        ' The office-use box spans posy+159.5 to posy+217.5 and is the full length wide.
        ' Horizontal rules at 181.5 and 190.5 split off the fee row and the column-heading row.
        e.Graphics.DrawLine(kei, posx, posy + 159.5!, posx + length, posy + 159.5!)
        e.Graphics.DrawLine(kei, posx, posy + 181.5!, posx + length, posy + 181.5!)
        e.Graphics.DrawLine(kei, posx, posy + 190.5!, posx + length, posy + 190.5!)
        e.Graphics.DrawLine(kei, posx, posy + 217.5!, posx + length, posy + 217.5!)
        e.Graphics.DrawLine(kei, posx, posy + 159.5!, posx, posy + 217.5!)
        e.Graphics.DrawLine(kei, posx + length, posy + 159.5!, posx + length, posy + 217.5!)
        ' Adds rules at 199.5 and 208.5 (i=1: 9*1+199.5) only in the left and right columns,
        ' leaving the middle column open.
        For i = 0 To 1
            e.Graphics.DrawLine(kei, posx, posy + lineheight * i + 199.5!, posx + 37, posy + lineheight * i + 199.5!)
            e.Graphics.DrawLine(kei, posx + 105.5!, posy + lineheight * i + 199.5!, posx + length, posy + lineheight * i + 199.5!)
        Next
        ' The verticals at x+37 and x+105.5 start at 181.5, below the fee row, and divide the
        ' lower area into three columns.
        e.Graphics.DrawLine(kei, posx + 37, posy + 181.5!, posx + 37, posy + 217.5!)
        e.Graphics.DrawLine(kei, posx + 105.5!, posy + 181.5!, posx + 105.5!, posy + 217.5!)
        DrawStr(e, "第九号様式（第二条、第二条の二、第三条の三関係）（昇降機用）（Ａ４）", posx, posy, 9, 1)
        strBuf = "計画変更確認申請書（昇降機）"
        ' The title is drawn within a 156-wide span at size 16, separate from the 9-point body
        ' text.
        DrawPositionStr(e, strBuf, posx, posy + 33, 156, 16, 1)
        strBuf = "（第一面）"
        DrawPositionStr(e, strBuf, posx, posy + 45.5, 156, 9, 1)
        DrawStr(e, "建築基準法第８７条の２において準用する同法第６条第１項又は第６条の２第１項の規定による", posx + 3.4, posy + 60, 9, 1)
        DrawStr(e, "計画の変更の確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 65, 9, 1)
        DrawStr(e, "建築主事又は指定確認検査機関", posx + 3.4, posy + 80, 9, 1)
        DrawStr(e, "様", posx + 98.8, posy + 80, 9, 1)
        DrawStr(e, "第", posx + 100, posy + 93, 9, 1)
        DrawStr(e, "号", posx + 136.5, posy + 93, 9, 1)
        DrawStr(e, "平成", posx + 100, posy + 100, 9, 1)
        DrawStr(e, "年", posx + 114.5, posy + 100, 9, 1)
        DrawStr(e, "月", posx + 125.5, posy + 100, 9, 1)
        DrawStr(e, "日", posx + 136.5, posy + 100, 9, 1)
        DrawStr(e, "申請者氏名", posx + 10.5, posy + 110.8, 9, 1)
        DrawStr(e, "印", posx + 138.5, posy + 110.8, 9, 1)
        DrawStr(e, "【計画を変更する昇降機の直前の確認】", posx, posy + 131, 9, 1)
        DrawStr(e, "【確認済証番号】", posx + 4, posy + 136, 9, 1)
        DrawStr(e, "第", posx + 51, posy + 136, 9, 1)
        DrawStr(e, "号", posx + 90, posy + 136, 9, 1)
        DrawStr(e, "【確認済証交付年月日】", posx + 4, posy + 141, 9, 1)
        DrawStr(e, "平成", posx + 51, posy + 141, 9, 1)
        DrawStr(e, "年", posx + 66, posy + 141, 9, 1)
        DrawStr(e, "月", posx + 78, posy + 141, 9, 1)
        DrawStr(e, "日", posx + 90, posy + 141, 9, 1)
        DrawStr(e, "【確認済証交付者】", posx + 4, posy + 146, 9, 1)
        DrawStr(e, "【計画変更の概要】", posx + 4, posy + 151, 9, 1)
        DrawStr(e, "※手数料欄", posx + 2.5, posy + 162.5, 9, 1)
        DrawStr(e, "※受付欄", posx + 2.5, posy + 185, 9, 1)
        DrawStr(e, "※決済欄", posx + 39.5, posy + 185, 9, 1)
        DrawStr(e, "※確認番号欄", posx + 108, posy + 185, 9, 1)
        DrawStr(e, "平成", posx + 1, posy + 194, 9, 1)
        DrawStr(e, "年", posx + 15, posy + 194, 9, 1)
        DrawStr(e, "月", posx + 24, posy + 194, 9, 1)
        DrawStr(e, "日", posx + 33, posy + 194, 9, 1)
        DrawStr(e, "平成", posx + 106.5, posy + 194, 9, 1)
        DrawStr(e, "年", posx + 120.5, posy + 194, 9, 1)
        DrawStr(e, "月", posx + 129.5, posy + 194, 9, 1)
        DrawStr(e, "日", posx + 138.5, posy + 194, 9, 1)
        DrawStr(e, "第", posx + 2.5, posy + 203, 9, 1)
        DrawStr(e, "号", posx + 31, posy + 203, 9, 1)
        DrawStr(e, "第", posx + 108, posy + 203, 9, 1)
        DrawStr(e, "号", posx + 136.5, posy + 203, 9, 1)
        DrawStr(e, "係員印", posx + 2.5, posy + 212, 9, 1)
        DrawStr(e, "係員印", posx + 108, posy + 212, 9, 1)
        DrawStr(e, "（注意）", posx, posy + 221.5, 9, 1)
        DrawStr(e, "①　申請者の氏名の記載を自署で行う場合においては、押印を省略することができます。", posx + 3.4, posy + 226.5, 9, 1)
        DrawStr(e, "②　数字は算用数字を用いてください。", posx + 3.4, posy + 231.5, 9, 1)
        DrawStr(e, "③　※印のある欄は記入しないでください。", posx + 3.4, posy + 236.5, 9, 1)
        kei.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the fixed second face: seven ruling calls separate the blocks, and each block repeats
    ''' the same label pattern at its own vertical offset. Later blocks are spaced 40.3 mm apart
    ''' (175.1, 215.4); the first repeat is 44.7 below the preceding block because of its extra
    ''' subheading.
    ''' </summary>
    Private Sub PrintLayer65(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Row pitch for the first block: labels fall at 13.9, 18.3, 22.7, 27.1 and 31.5 below
        ' posy. Later blocks write the same 4.4 spacing as literal offsets.
        Const lineheight As Single = 4.4
        Dim strBuf As String
        ' Unlike PrintLayer19, nothing clears the page here; the blank page supplied by the print
        ' event is drawn on directly.
        DrawKeisen(e, posx, posy + 5.5, 3, xmax)
        DrawKeisen(e, posx, posy + 37, 3, xmax)
        DrawKeisen(e, posx, posy + 77.3, 3, xmax)
        DrawKeisen(e, posx, posy + 126.4, 2, xmax)
        DrawKeisen(e, posx, posy + 171.1, 2, xmax)
        DrawKeisen(e, posx, posy + 211.4, 2, xmax)
        DrawKeisen(e, posx, posy + 251.7, 3, xmax)
        strBuf = "（第二面）"
        DrawPositionStr(e, strBuf, posx, posy, 156, 9, 1)
        DrawStr(e, "【1.設置者】", posx, posy + 9.5, 9, 1)
        DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7, posy + 13.9, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 13.9 + lineheight, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 13.9 + lineheight * 2, 9, 1)
        DrawStr(e, "【ﾆ.住所】", posx + 7, posy + 13.9 + lineheight * 3, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 13.9 + lineheight * 4, 9, 1)
        DrawStr(e, "【2.代理者】", posx, posy + 41, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 45.4, 9, 1)
        ' The bracket pairs and fixed words sit at the same x offsets (43/55, 82/105 or 82/98.5)
        ' in every block, so data drawn later can line up across blocks.
        DrawStr(e, "(", posx + 43, posy + 45.4, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 45.4, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 45.4, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 45.4, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 45.4, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 45.4, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 45.4, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 49.8, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 54.2, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 54.2, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 54.2, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 54.2, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 54.2, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 54.2, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 54.2, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 54.2, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 63, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 67.4, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 71.8, 9, 1)
        DrawStr(e, "【3.設計者】", posx, posy + 81.3, 9, 1)
        DrawStr(e, "(代表となる設計者)", posx + 3.5, posy + 85.7, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 90.1, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 90.1, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 90.1, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 90.1, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 90.1, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 90.1, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 90.1, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 90.1, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 94.5, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 98.9, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 98.9, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 98.9, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 98.9, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 98.9, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 98.9, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 98.9, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 98.9, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 107.7, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 112.1, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 116.5, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 120.9, 9, 1)
        ' The other-designer blocks repeat the representative block's rows without the subheading,
        ' so each starts one row higher relative to its ruling.
        DrawStr(e, "(その他の設計者)", posx + 3.5, posy + 130.4, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 134.8, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 134.8, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 134.8, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 134.8, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 134.8, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 134.8, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 134.8, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 134.8, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 139.2, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 143.6, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 143.6, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 143.6, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 143.6, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 143.6, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 143.6, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 143.6, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 143.6, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 152.4, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 156.8, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 161.2, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 165.6, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 175.1, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 175.1, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 175.1, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 175.1, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 175.1, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 175.1, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 175.1, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 175.1, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 179.5, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 183.9, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 183.9, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 183.9, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 183.9, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 183.9, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 183.9, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 183.9, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 183.9, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 192.7, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 197.1, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 201.5, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 205.9, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 215.4, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 215.4, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 215.4, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 215.4, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 215.4, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 215.4, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 215.4, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 215.4, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 219.8, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 224.2, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 224.2, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 224.2, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 224.2, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 224.2, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 224.2, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 224.2, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 224.2, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 233, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 237.4, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 241.8, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 246.2, 9, 1)
    End Sub

    ''' <summary>
    ''' Controls and data objects used throughout the form. Their handlers are attached through
    ''' WithEvents, and the data views are filtered in the load handler.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents DataView19 As System.Data.DataView
    Friend WithEvents odaShinseikun19 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun65 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun65_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView65 As System.Data.DataView
    Friend WithEvents DataView65_1 As System.Data.DataView
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
End Class
