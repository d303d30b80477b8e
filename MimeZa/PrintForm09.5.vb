' Builds a printable, previewable set of form pages for the single housing record chosen by
' SelectIndex. On load, each data view is filtered to that record, and one row per page goes into
' the shared PageAttr table: column 0 is the layer kind, column 1 the sub-page, column 2 a ridge
' number and column 3 a floor. pageMax holds the page count. PrintPage walks that table through
' the num cursor, one page per event, and sends each entry to the matching PushTable, PrintLayer
' and PrintDataLayer routines. The buttons move the preview's page, print, or close through
' AppliEnd, which disposes the views and adapters.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports GrapeCity.Win.Input
Imports System.Data.OleDb

Partial Public Class PrintForm09
	Inherits System.Windows.Forms.Form

    Private Sub PrintForm09_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden while the data loads, so it never appears when no pages are found
        ' and it closes straight away.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        ' A RunMode of -1 turns off the print button. Every other value turns it on.
        If RunMode = -1 Then
            Button11.Enabled = False
        Else
            Button11.Enabled = True
        End If

        ' These unit suffixes and padding strings go into shared fields before any page is drawn.
        ' kpad is a full-width space and pad is a half-width space.
        mmeter = " mm"
        meter = " ｍ"
        hebe = " ㎡"
        psnt = " ％"
        tou = " 棟"
        kai = " 階"
        pad = " "
        kpad = "　"

        Me.Text = "印刷プレビュー"
        Me.Height = 600
        Me.Width = 408

        PrintPreviewControl1.UseAntiAlias = True

        PrintDocument1.DefaultPageSettings.Landscape = False

        '9.条文の追加 20200131 ----------------------start
        ' クエリーをフィル
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        odaShinseikun2_1.Fill(dsShinseikun, "Table2-1")
        odaShinseikun2_2.Fill(dsShinseikun, "Table2-2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun4.Fill(dsShinseikun, "Table4")
        odaShinseikun5.Fill(dsShinseikun, "Table5")
        odaShinseikun16.Fill(dsShinseikun, "Table16")

        ' pageMax is both the running page count and the next free row in PageAttr. Each block
        ' below writes to row pageMax and then increments it, so page order follows the order of
        ' these blocks.
        pageMax = 0

        ' The record key is joined straight into the RowFilter expression. The same text is reused
        ' for every view until the ridge loop replaces it.
        Dim strSelection As String = "HousingID = " & SelectIndex
        Dim count As Integer
        Dim n As Integer
        Dim p As Integer

        DataView16.RowFilter = strSelection
        count = DataView16.Count

        ' A layer-1 page is added only once, however many rows match.
        If count > 0 Then
            PageAttr(pageMax, 0) = 1
            pageMax = pageMax + 1
        End If

        DataView2.RowFilter = strSelection
        count = DataView2.Count

        ' The three layer-2 sub-pages are checked on their own. A record can get any mix of
        ' sub-pages 1, 2 and 3, or none of them.
        If count > 0 Then
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
        End If

        DataView2_1.RowFilter = strSelection
        count = DataView2_1.Count

        If count > 0 Then
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 2
            pageMax = pageMax + 1
        End If

        DataView2_2.RowFilter = strSelection
        count = DataView2_2.Count

        If count > 0 Then
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 3
            pageMax = pageMax + 1
        End If

        DataView3.RowFilter = strSelection
        count = DataView3.Count

        ' Any matching layer-3 row always adds two pages, sub-page 1 then sub-page 2.
        If count > 0 Then
            PageAttr(pageMax, 0) = 3
            PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
            PageAttr(pageMax, 0) = 3
            PageAttr(pageMax, 1) = 2
            pageMax = pageMax + 1
        End If

        DataView4.RowFilter = strSelection
        count = DataView4.Count

        If count > 0 Then

            ' Each ridge row adds a layer-4 page, followed by one layer-5 page for each floor row
            ' of that ridge. The For upper bound is fixed when the loop starts, so reassigning
            ' count inside it does not change how many ridges are walked. For example, ridges 1
            ' and 2 with three and one floors give pages 4,5,5,5,4,5.
            For n = 0 To count - 1
                RidgeNum = DataView4(n).Item("Number")
                PageAttr(pageMax, 0) = 4
                PageAttr(pageMax, 2) = RidgeNum
                pageMax = pageMax + 1

                ' This narrows DataView5 to the current ridge through its Numb column. DataView4's
                ' own filter stays unchanged.
                strSelection = "HousingID = " & SelectIndex & " And Numb = " & RidgeNum
                DataView5.RowFilter = strSelection
                count = DataView5.Count

                If count > 0 Then
                    For p = 0 To count - 1
                        PageAttr(pageMax, 0) = 5
                        PageAttr(pageMax, 2) = RidgeNum
                        ' The floor value is stored in column 3, so PrintPage can pass both the
                        ' ridge and the floor to PushTable5.
                        PageAttr(pageMax, 3) = DataView5(p).Item("Floor")
                        pageMax = pageMax + 1
                    Next p
                End If
            Next n
        End If
        '9.条文の追加 20200131 ----------------------end

        Cursor.Current = System.Windows.Forms.Cursors.Default

        ' With no pages at all, everything is released and the form closes without ever being
        ' shown.
        If pageMax < 1 Then
            DataView16.Dispose()
            DataView2.Dispose()
            DataView2_1.Dispose()
            DataView2_2.Dispose()
            DataView3.Dispose()
            DataView4.Dispose()
            DataView5.Dispose()
            odaShinseikun16.Dispose()
            odaShinseikun2.Dispose()
            odaShinseikun2_1.Dispose()
            odaShinseikun2_2.Dispose()
            odaShinseikun3.Dispose()
            odaShinseikun4.Dispose()
            odaShinseikun5.Dispose()
            'クエリーコマンドを閉じる
            Me.Close()
            Exit Sub
        End If

        Me.Visible = True

        ' page is the preview position and num is the print cursor that PrintPage advances. Both
        ' start at the first entry.
        page = 0

        num = 0

        ' The indicator shows the one-based page over the total, such as "1/5" for the first of
        ' five pages.
        TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)

        PrintPreviewControl1.AutoZoom = True

        SetMenuItem(1)

        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName

        ' PrintSwitch 0 keeps the form open as a preview. PrintSwitch 1 sends every page to
        ' CurrentPrinterName at once and then closes the form through AppliEnd.
        Select Case PrintSwitch
            Case 0 ' Preview
                PrintPreviewControl1.Show()

                SetForwardReverse()

            Case 1 'Print

                ' PrintPage resumes from num, so num must be zero before every print run or
                ' earlier pages would be skipped.
                num = 0

                PrintDialog1.Document = PrintDocument1
                PrintDocument1.Print()

                AppliEnd()

        End Select

    End Sub

    ''' <summary>
    ''' All five buttons share one handler that branches on the sender's TabIndex. With Option
    ''' Strict Off, that property is read late-bound. 11 prints, 13 goes back, 14 goes forward, 15
    ''' opens help and 16 closes.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click

        Select Case sender.tabindex

            Case 11
                ' Cancelling the printer dialog leaves the preview as it was.
                If PrintDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Exit Sub

                num = 0

                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController prints without the progress dialog that PrintDocument
                ' shows by default.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()

            Case 13
                ' This guard, and the one for the next page, keep page within 0 to pageMax-1.
                If page > 0 Then

                    page = page - 1

                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)

                    ' StartPage scrolls the preview control to the page now being viewed.
                    PrintPreviewControl1.StartPage = page

                    SetForwardReverse()

                End If

            Case 14
                If page < pageMax - 1 Then
                    page = page + 1

                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)

                    PrintPreviewControl1.StartPage = page

                    SetForwardReverse()

                End If

            Case 15

                ' ヘルプの呼び出し 20070414 start
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
                ' ヘルプの呼び出し 20070414 end

            Case 16

                AppliEnd()

        End Select

    End Sub

    '前のページへ、次のページへボタン制御
    Private Sub SetForwardReverse()

        ' The previous and next buttons are turned on or off from page. With a single page, both
        ' are turned off.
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

    '拡大図印刷選択1(自動)
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        ' AutoZoom fits the page to the control. The other menu items turn it off and set a fixed
        ' factor, where 2 means 200% and 0.25 means 25%.
        PrintPreviewControl1.AutoZoom = True

        SetMenuItem(1)

    End Sub

    '拡大図印刷選択2(200％)
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        PrintPreviewControl1.AutoZoom = False

        PrintPreviewControl1.Zoom = 2

        SetMenuItem(2)
    End Sub

    '拡大図印刷選択3(150％)
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click

        PrintPreviewControl1.AutoZoom = False

        PrintPreviewControl1.Zoom = 1.5

        SetMenuItem(3)

    End Sub

    '拡大図印刷選択4(100％)
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click

        PrintPreviewControl1.AutoZoom = False

        PrintPreviewControl1.Zoom = 1

        SetMenuItem(4)

    End Sub

    '拡大図印刷選択5(75％)
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click

        PrintPreviewControl1.AutoZoom = False

        PrintPreviewControl1.Zoom = 0.75

        SetMenuItem(5)

    End Sub

    '拡大図印刷選択6(50％)
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click

        PrintPreviewControl1.AutoZoom = False

        PrintPreviewControl1.Zoom = 0.5

        SetMenuItem(6)

    End Sub

    '拡大図印刷選択7(25％)
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click

        PrintPreviewControl1.AutoZoom = False

        PrintPreviewControl1.Zoom = 0.25

        SetMenuItem(7)

    End Sub

    ''' <summary>
    ''' This releases the same views and adapters as the no-page path in Load, then closes the form.
    ''' </summary>
    Private Sub AppliEnd()

        DataView16.Dispose()
        DataView2.Dispose()
        DataView2_1.Dispose()
        DataView2_2.Dispose()
        DataView3.Dispose()
        DataView4.Dispose()
        DataView5.Dispose()

        odaShinseikun16.Dispose()
        odaShinseikun2.Dispose()
        odaShinseikun2_1.Dispose()
        odaShinseikun2_2.Dispose()
        odaShinseikun3.Dispose()
        odaShinseikun4.Dispose()
        odaShinseikun5.Dispose()
        'クエリーコマンドを閉じる
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each PrintPage event draws exactly one PageAttr entry. The loop stops after the first entry
    ''' while pages remain and reports HasMorePages. For example, with pageMax 3 the events draw
    ''' entries 0, 1 and 2, and only the last one sets HasMorePages to False.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' All drawing coordinates below are in millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        xmax = 141

        ' The drawing origin is moved by LeftMargin and TopMargin, and xmax sets the rule width
        ' passed to DrawKeisen.
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        Do While num <= pageMax - 1

            LayerNum = PageAttr(num, 0)
            ' page2 and page3 both read column 1. Layer 2 uses page2 to pick from three layouts,
            ' and layer 3 uses page3 to pick from two.
            page2 = PageAttr(num, 1)
            page3 = PageAttr(num, 1)
            RNum = PageAttr(num, 2)
            FNum = PageAttr(num, 3)

            ' A LayerNum outside 1 to 5 draws nothing, but it still uses up a page below.
            If LayerNum = 1 Then
                PushTable16()
                PrintLayer16(e)
                PrintDataLayer16(e)

                '9.条文の追加 20200131 ----------------------start
            ElseIf LayerNum = 2 Then
                PushTable2()
                If page2 = 1 Then
                    PrintLayer21(e)
                ElseIf page2 = 2 Then
                    PrintLayer22(e)
                ElseIf page2 = 3 Then
                    PrintLayer23(e)
                End If

                PrintDataLayer2(e, page2)
            ElseIf LayerNum = 3 Then
                PushTable3()
                If page3 = 1 Then
                    PrintLayer31(e)
                ElseIf page3 = 2 Then
                    PrintLayer32(e)
                End If
                PrintDataLayer3(e, page3)

            ElseIf LayerNum = 4 Then
                ' Layer-4 data is loaded by ridge number. Layer 5 below also needs the floor.
                PushTable4(RNum)
                PrintLayer4(e)
                PrintDataLayer4(e)

            ElseIf LayerNum = 5 Then
                PushTable5(RNum, FNum)
                PrintLayer5(e)
                PrintDataLayer5(e)
                '9.条文の追加 20200131 ----------------------end
            End If

            num = num + 1

            ' HasMorePages is True only while entries remain, so the print run ends after the last
            ' entry.
            If num < pageMax Then
                e.HasMorePages = True
                Exit Do
            Else
                e.HasMorePages = False
            End If

        Loop

    End Sub

    ''' <summary>
    ''' Draws the fixed frame and printed labels of the layer-1 form page. Every position is an
    ''' offset in millimetres from posx and posy. The record's values are drawn afterwards by
    ''' PrintDataLayer16.
    ''' </summary>
    Private Sub PrintLayer16(ByVal e As PrintPageEventArgs)

        Dim myPen = New Pen(Color.Black, 0.1)

        Dim s As String
        Dim ss As SizeF
        Dim i As Integer

        ss = New SizeF()

        ' The page is cleared to white first, so nothing drawn earlier on this surface shows
        ' through.
        e.Graphics.Clear(Color.White)

        '①等線（両端）
        DrawKeisen(e, posx, posy + 116.0!, 3, xmax)
        DrawKeisen(e, posx, posy + 136.0!, 3, xmax)

        ' These six lines make the bottom box, 142.5 mm wide, running from 169.5 to 227.5 mm below
        ' the origin. The inner rules at 191.5 and 200.5 split off the fee row and the heading
        ' row.
        e.Graphics.DrawLine(myPen, posx, posy + 169.5!, posx + 142.5!, posy + 169.5!)
        e.Graphics.DrawLine(myPen, posx, posy + 191.5!, posx + 142.5!, posy + 191.5!)
        e.Graphics.DrawLine(myPen, posx, posy + 200.5!, posx + 142.5!, posy + 200.5!)
        e.Graphics.DrawLine(myPen, posx, posy + 227.5!, posx + 142.5!, posy + 227.5!)
        e.Graphics.DrawLine(myPen, posx, posy + 169.5!, posx, posy + 227.5!)
        e.Graphics.DrawLine(myPen, posx + 142.5!, posy + 169.5!, posx + 142.5!, posy + 227.5!)

        ' This draws two short rules, at 209.5 and 218.5 mm, in the leftmost and rightmost columns
        ' only. They make the date, number and stamp rows there.
        For i = 0 To 1
            e.Graphics.DrawLine(myPen, posx, posy + 9 * i + 209.5!, posx + 37, posy + 9 * i + 209.5!)
            e.Graphics.DrawLine(myPen, posx + 105.5!, posy + 9 * i + 209.5!, posx + 142.5!, posy + 9 * i + 209.5!)
        Next i
        ' Three vertical rules, at 37, 74 and 105.5 mm, split the lower part of the box into four
        ' columns.
        e.Graphics.DrawLine(myPen, posx + 37, posy + 191.5!, posx + 37, posy + 227.5!)
        e.Graphics.DrawLine(myPen, posx + 74, posy + 191.5!, posx + 74, posy + 227.5!)
        e.Graphics.DrawLine(myPen, posx + 105.5!, posy + 191.5!, posx + 105.5!, posy + 227.5!)

        '①文字列の描画
        DrawStr(e, "第四号様式（第一条の三、第二条、第三条、第三条の三関係）", posx, posy, 9, 1)

        s = "計画変更確認申請書（建築物）"

        DrawPositionStr(e, s, posx, posy + 33, 156, 16, 1)

        s = "（第一面）"

        DrawPositionStr(e, s, posx, posy + 45.5!, 156, 9, 1)

        DrawStr(e, "建築基準法第６条第１項又は第６条の２第１項の規定による計画の変更の確認を申請します。", posx + 3.4!, posy + 60.0!, 9, 1)
        DrawStr(e, "この申請書及び添付図書に記載の事項は、事実に相違ありません。", posx + 0.0!, posy + 65.0!, 9, 1)
        DrawStr(e, "建築主事又は指定確認検査機関", posx + 3.4!, posy + 75.0!, 9, 1)
        DrawStr(e, "様", posx + 98.8!, posy + 75.0!, 9, 1)
        DrawStr(e, "平成", posx + 100.0!, posy + 85, 9, 1)
        DrawStr(e, "年", posx + 114.5!, posy + 85, 9, 1)
        DrawStr(e, "月", posx + 125.5!, posy + 85, 9, 1)
        DrawStr(e, "日", posx + 136.5!, posy + 85, 9, 1)
        DrawStr(e, "申請者氏名", posx + 10.5!, posy + 100.8!, 9, 1)
        DrawStr(e, "印", posx + 138.5!, posy + 100.8!, 9, 1)
        DrawStr(e, "設計者氏名", posx + 10.5!, posy + 124.5!, 9, 1)
        DrawStr(e, "印", posx + 138.5!, posy + 124.5!, 9, 1)
        DrawStr(e, "【計画を変更する建築物の直前の確認】", posx + 0.0!, posy + 141.0!, 9, 1)
        DrawStr(e, "【確認済証番号】", posx + 4.0!, posy + 146, 9, 1)
        DrawStr(e, "第", posx + 51.0!, posy + 146, 9, 1)
        DrawStr(e, "号", posx + 90.0!, posy + 146, 9, 1)
        DrawStr(e, "【確認済証交付年月日】", posx + 4.0!, posy + 151, 9, 1)
        DrawStr(e, "平成", posx + 51.0!, posy + 151, 9, 1)
        DrawStr(e, "年", posx + 66.0!, posy + 151, 9, 1)
        DrawStr(e, "月", posx + 78.0!, posy + 151, 9, 1)
        DrawStr(e, "日", posx + 90.0!, posy + 151, 9, 1)
        DrawStr(e, "【確認済証交付者】", posx + 4.0!, posy + 156, 9, 1)
        DrawStr(e, "【計画変更の概要】", posx + 4.0!, posy + 161.0!, 9, 1)
        DrawStr(e, "※手数料欄", posx + 2.5!, posy + 170.5!, 9, 1)
        DrawStr(e, "※受付欄", posx + 2.5!, posy + 195.0!, 9, 1)
        DrawStr(e, "※消防関係同意欄", posx + 39.5!, posy + 195.0!, 9, 1)
        DrawStr(e, "※決済欄", posx + 76.5!, posy + 195.0!, 9, 1)
        DrawStr(e, "※確認番号欄", posx + 108.0!, posy + 195.0!, 9, 1)
        DrawStr(e, "平成", posx + 1.0!, posy + 204, 9, 1)
        DrawStr(e, "年", posx + 15.0!, posy + 204, 9, 1)
        DrawStr(e, "月", posx + 24.0!, posy + 204, 9, 1)
        DrawStr(e, "日", posx + 33.0!, posy + 204, 9, 1)
        DrawStr(e, "平成", posx + 106.5!, posy + 204, 9, 1)
        DrawStr(e, "年", posx + 120.5!, posy + 204, 9, 1)
        DrawStr(e, "月", posx + 129.5!, posy + 204, 9, 1)
        DrawStr(e, "日", posx + 138.5!, posy + 204, 9, 1)
        DrawStr(e, "第", posx + 2.5!, posy + 213, 9, 1)
        DrawStr(e, "号", posx + 31.0!, posy + 213, 9, 1)
        DrawStr(e, "第", posx + 108.0!, posy + 213, 9, 1)
        DrawStr(e, "号", posx + 136.5!, posy + 213, 9, 1)
        DrawStr(e, "係員印", posx + 2.5!, posy + 222, 9, 1)
        DrawStr(e, "係員印", posx + 108.0!, posy + 222, 9, 1)
        ' The pen is disposed here because it is created anew on every call to this routine.
        myPen.Dispose()

    End Sub

End Class
