' Builds a print job from three data tables for the selected housing record, then previews it on
' screen or sends it straight to the printer through one PrintDocument. Load fills the tables,
' counts the rows in each view that match SelectIndex, and adds one PageAttr entry for each table
' that has rows. Column 0 of an entry is the layer code and column 1 is the sub-page, and pageMax
' holds the number of entries. PrintPage reads PageAttr from the shared counter num and draws one
' page per event, so num must be 0 before every Print call. The buttons move the preview page
' between 0 and pageMax - 1, the menu items set the zoom, and AppliEnd disposes the views and
' adapters before closing.
Partial Public Class PrintForm02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form stays hidden while the tables load, so a job with no pages closes without ever
    ''' appearing. For example, if Table64 and Table65-1 have matching rows but Table65 has none,
    ''' the entries are PageAttr(0) with layer 1 and PageAttr(1) with layer 2 and sub-page 2, and
    ''' pageMax ends at 2.
    ''' </summary>
    Private Sub PrintForm02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim numTotal As Integer

        Me.Visible = False

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        If RunMode = -1 Then
            Button11.Enabled = False
        Else
            Button11.Enabled = True
        End If

        '印刷プレビューの設定

        Me.Text = "印刷プレビュー"
        ' The size is in pixels. The preview page is set to portrait just below.
        Me.Height = 600
        Me.Width = 408

        PrintPreviewControl1.UseAntiAlias = True

        PrintDocument1.DefaultPageSettings.Landscape = False

        ' All three adapters fill named tables of the same dataset before the views are filtered
        ' and counted.
        odaShinseikun64.Fill(Me.dsShinseikun, "Table64")
        odaShinseikun65.Fill(Me.dsShinseikun, "Table65")
        odaShinseikun65_1.Fill(Me.dsShinseikun, "Table65-1")

        ' While pages are being registered, pageMax is both the page count and the next free row
        ' of PageAttr.
        pageMax = 0

        '1．集計の処理

        DataView64.RowFilter = "HousingID = " & SelectIndex
        ' The filter is built by joining SelectIndex into the expression text, and Count gives the
        ' number of rows that pass it.
        numTotal = DataView64.Count
        If numTotal > 0 Then
            ' Layer 1 entries never set column 1, because PrintPage uses the sub-page only for
            ' layer 2.
            PageAttr(pageMax, 0) = 1
            pageMax = pageMax + 1
        End If

        '第６号様式（昇降機等設置届）　用件数
        DataView65.RowFilter = "HousingID = " & SelectIndex
        numTotal = DataView65.Count
        If numTotal > 0 Then
            ' Sub-page 1 makes PrintPage draw the PrintLayer65 form for this entry.
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
        End If

        '第６号様式（昇降機等設置届）　用件数
        DataView65_1.RowFilter = "HousingID = " & SelectIndex
        numTotal = DataView65_1.Count
        If numTotal > 0 Then
            ' Sub-page 2 makes PrintPage draw PrintLayer65_1 instead. Both entries share layer
            ' code 2.
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 2
            pageMax = pageMax + 1
        End If

        System.Windows.Forms.Cursor.Current = Cursors.Default

        ' A pageMax of 0 means no table had rows. The same teardown that AppliEnd does runs here,
        ' then the form closes while still hidden.
        If pageMax < 1 Then
            DataView64.Dispose()
            DataView65.Dispose()
            DataView65_1.Dispose()

            odaShinseikun64.Dispose()
            odaShinseikun65.Dispose()
            odaShinseikun65_1.Dispose()

            Me.Close()
            Exit Sub
        End If

        Me.Visible = True

        ' page is the preview page shown, counted from 0. num is the print cursor that PrintPage
        ' moves forward.
        page = 0  'Integer
        num = 0  'Integer

        ' The counter is 1-based for display, so the first of three pages shows "1/3".
        TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)

        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)

        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName

        ' With 0 the preview is shown and the navigation buttons are set. With 1 the job prints
        ' directly and the form closes. Any other value leaves the form visible with neither
        ' action taken.
        Select Case PrintSwitch
            Case 0 ' 0 = print preview
                PrintPreviewControl1.Show()
                SetForwardReverse()

            Case 1 ' 1 = print
                num = 0  'Integer
                PrintDialog1.Document = PrintDocument1
                ' Print raises PrintPage again and again until HasMorePages is False. Only after
                ' that does AppliEnd close the form.
                PrintDocument1.Print()
                AppliEnd()

        End Select

    End Sub


    ''' <summary>
    ''' One handler serves five buttons and picks the action from the sender's TabIndex through late
    ''' binding on Object. Changing a button's tab order therefore changes what it does.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click
        Select Case CInt(sender.tabindex())
            Case 11
                ' Cancelling leaves num as it is and prints nothing.
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
                ' A finished print or preview pass leaves num at pageMax. Without this reset the
                ' PrintPage loop would not run, and the job would produce one blank page.
                num = 0 'Integer
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController prints without the progress dialog that WinForms shows
                ' by default.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()

            ' Steps back one page, stopping at page 0. StartPage scrolls the preview control to
            ' the same index.
            Case 13 : If page > 0 Then
                    page = page - 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If

            ' Steps forward one page, stopping at the last index, pageMax - 1.
            Case 14 : If page < pageMax - 1 Then
                    page = page + 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If

            Case 15
                ' A new, unparented Control serves as the owner of the help window.
                System.Windows.Forms.Help.ShowHelp(New Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")

            Case 16
                AppliEnd()

        End Select
    End Sub

    ''' <summary>
    ''' The back button is disabled on the first page and the forward button on the last. With a
    ''' single page both are disabled.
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
    ''' Item 1 restores fit-to-window zoom. Items 2 to 7 set fixed zooms from 2.0 down to 0.25, and
    ''' each item passes its own number to SetMenuItem.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        PrintPreviewControl1.AutoZoom = False
        ' A Zoom of 2.0 shows the page at 200%, 1.0 at actual size and 0.25 at a quarter.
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
        PrintPreviewControl1.Zoom = 1.0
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
    ''' Shared teardown for a direct print and for the close button. It disposes the three views and
    ''' the three adapters before closing the form.
    ''' </summary>
    Private Sub AppliEnd()

        DataView64.Dispose()
        DataView65.Dispose()
        DataView65_1.Dispose()

        odaShinseikun64.Dispose()
        odaShinseikun65.Dispose()
        odaShinseikun65_1.Dispose()

        Me.Close()


    End Sub

    ''' <summary>
    ''' Runs once per printed page. Drawing is in millimetres, xmax (297 - 156 = 141) is the rule
    ''' length passed to DrawKeisen, and the origin is shifted by the shared margins. For example, a
    ''' LeftMargin of 0 gives posx = 20.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        xmax = 297 - 156
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' At most one pass runs per event, because every pass either exits with HasMorePages True
        ' or raises num to pageMax, which ends the loop. With pageMax 2, the first event moves num
        ' from 0 to 1 and asks for another page, and the second moves it to 2 and stops.
        Do While num <= pageMax - 1

            ' The entry at num chooses what to draw. page2 matters only for layer 2, where it
            ' picks the form and is also passed to the data routine.
            LayerNum = PageAttr(num, 0)
            page2 = PageAttr(num, 1)

            Select Case LayerNum

                Case 1
                    PushTable64()
                    PrintLayer64(e)
                    PrintDataLayer64(e)

                Case 2  '第６号様式（昇降機等設置届）
                    ' PushTable65 runs before the form and data are drawn, for both sub-pages.
                    PushTable65()

                    Select Case page2
                        Case 1 : PrintLayer65(e)
                        Case 2 : PrintLayer65_1(e)
                    End Select

                    ' The data is drawn after the form, so the text lies on top of the rules and
                    ' labels.
                    PrintDataLayer65(e, page2)

            End Select

            num = num + 1
            '次ページへ
            If num < pageMax Then
                e.HasMorePages = True
                Exit Do
            Else
                e.HasMorePages = False
            End If

        Loop
    End Sub

    ''' <summary>
    ''' Draws the first face of the form: it clears the page to white, then draws a box 142.5 mm
    ''' wide from y 118.5 to 176.5 with fee, receipt and approval cells, and fixed wording above it.
    ''' </summary>
    Private Sub PrintLayer64(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'e:PrintPageEventArgs
        Dim pen As Pen
        Dim i As Integer, fr As Single
        Dim Msg As String
        Dim size As System.Drawing.SizeF 'SizeF
        pen = New Pen(Color.Black, 0.1F)

        e.Graphics.Clear(Color.White)

        e.Graphics.DrawLine(pen, posx, posy + 118.5F, posx + 142.5F, posy + 118.5F) ' 手数料
        e.Graphics.DrawLine(pen, posx, posy + 140.5F, posx + 142.5F, posy + 140.5F) ' 受付
        e.Graphics.DrawLine(pen, posx, posy + 149.5F, posx + 142.5F, posy + 149.5F)
        e.Graphics.DrawLine(pen, posx, posy + 176.5F, posx + 142.5F, posy + 176.5F)

        e.Graphics.DrawLine(pen, posx, posy + 118.5F, posx, posy + 176.5F)
        e.Graphics.DrawLine(pen, posx + 142.5F, posy + 118.5F, posx + 142.5F, posy + 176.5F)

        ' The loop draws rules at y 158.5 and 167.5 in the left column (0 to 37) and the right
        ' column (105.5 to 142.5) only, so the middle approval cell stays open.
        For i = 0 To 1
            fr = posy + 9 * i + 158.5F
            e.Graphics.DrawLine(pen, posx, fr, posx + 37, fr)
            e.Graphics.DrawLine(pen, posx + 105.5F, fr, posx + 142.5F, fr)
        Next

        ' The column dividers start at the receipt rule (140.5) and run to the bottom of the box
        ' (176.5).
        e.Graphics.DrawLine(pen, posx + 37, posy + 140.5F, posx + 37, posy + 176.5F)
        e.Graphics.DrawLine(pen, posx + 105.5F, posy + 140.5F, posx + 105.5F, posy + 176.5F)

        DrawStr(e, "第八号様式（第一条の三、第二条、第二条の二、第三条の三関係）（昇降機用）（Ａ４）", posx, posy, 9, 1)
        Msg = "確認申請書（昇降機）"
        DrawPositionStr(e, Msg, posx, posy + 33, 156, 16, 1)

        Msg = "（第一面）"
        DrawPositionStr(e, Msg, posx, posy + 45.5F, 156, 9, 1)

        DrawStr(e, "建築基準法第８７条の２において準用する同法第６条第１項又は第６条の２第１項の規定に", posx + 3.4F, posy + 60, 9, 1)
        DrawStr(e, "よる確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 65, 9, 1)
        DrawStr(e, "建築主事又は指定確認検査機関", posx + 3.4F, posy + 75, 9, 1)
        DrawStr(e, "様", posx + 98.8F, posy + 75, 9, 1)

        DrawStr(e, "平成", posx + 100, posy + 85, 9, 1)
        DrawStr(e, "年", posx + 114.5F, posy + 85, 9, 1)
        DrawStr(e, "月", posx + 125.5F, posy + 85, 9, 1)
        DrawStr(e, "日", posx + 136.5F, posy + 85, 9, 1)

        DrawStr(e, "申請者氏名", posx + 10.5F, posy + 100, 9, 1)
        DrawStr(e, "印", posx + 138.5F, posy + 100, 9, 1)

        DrawStr(e, "※手数料欄", posx + 2.5F, posy + 119.5F, 9, 1)

        DrawStr(e, "※受付欄", posx + 2.5F, posy + 144, 9, 1)
        DrawStr(e, "※決済欄", posx + 39.5F, posy + 144, 9, 1)
        DrawStr(e, "※確認番号欄", posx + 108, posy + 144, 9, 1)

        DrawStr(e, "平成", posx + 1, posy + 153, 9, 1)
        DrawStr(e, "年", posx + 15, posy + 153, 9, 1)
        DrawStr(e, "月", posx + 24, posy + 153, 9, 1)
        DrawStr(e, "日", posx + 33, posy + 153, 9, 1)
        DrawStr(e, "平成", posx + 106.5F, posy + 153, 9, 1)
        DrawStr(e, "年", posx + 120.5F, posy + 153, 9, 1)
        DrawStr(e, "月", posx + 129.5F, posy + 153, 9, 1)
        DrawStr(e, "日", posx + 138.5F, posy + 153, 9, 1)

        DrawStr(e, "第", posx + 2.5F, posy + 162, 9, 1)
        DrawStr(e, "号", posx + 31, posy + 162, 9, 1)

        DrawStr(e, "第", posx + 108, posy + 162, 9, 1)
        DrawStr(e, "号", posx + 136.5F, posy + 162, 9, 1)

        DrawStr(e, "係員印", posx + 2.5F, posy + 171, 9, 1)
        DrawStr(e, "係員印", posx + 108, posy + 171, 9, 1)

        ' The pen is disposed only after every line has been drawn.
        pen.Dispose()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Draws the second face without clearing the page first, unlike PrintLayer64. The horizontal
    ''' rules come from DrawKeisen with a style of 3 or 2 across xmax. Each section heading sits 4
    ''' mm below its rule, as with the rule at 37 and the heading at 41.
    ''' </summary>
    Private Sub PrintLayer65(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'e:PrintPageEventArgs
        Dim strText As String

        DrawKeisen(e, posx, posy + 5.5F, 3, xmax)
        DrawKeisen(e, posx, posy + 37, 3, xmax)
        DrawKeisen(e, posx, posy + 77.3F, 3, xmax)
        DrawKeisen(e, posx, posy + 126.4F, 2, xmax)
        DrawKeisen(e, posx, posy + 171.1F, 2, xmax)

        DrawKeisen(e, posx, posy + 211.4F, 2, xmax)
        DrawKeisen(e, posx, posy + 251.7F, 3, xmax)

        strText = "（第二面）"
        DrawPositionStr(e, strText, posx, posy, 156, 9, 1)
        ' Label rows step down by 4.4 mm: 9.5, 13.9, 18.3 and so on.
        DrawStr(e, "【1.設置者】", posx, posy + 9.5F, 9, 1)
        DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7, posy + 13.9F, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 18.3F, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 22.7F, 9, 1)
        DrawStr(e, "【ﾆ.住所】", posx + 7, posy + 27.1F, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 31.5F, 9, 1)

        DrawStr(e, "【2.代理者】", posx, posy + 41, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 45.4F, 9, 1)
        ' The brackets and fixed words sit at the same columns (43, 55, 59, 82, 105, 109.5, 139)
        ' in every qualification row, so the blanks line up from block to block.
        DrawStr(e, "(", posx + 43, posy + 45.4F, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 45.4F, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 45.4F, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 45.4F, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 45.4F, 9, 1)
        DrawStr(e, "登録第", posx + 109.5F, posy + 45.4F, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 45.4F, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 49.8F, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 54.2F, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 54.2F, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 54.2F, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 54.2F, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 54.2F, 9, 1)
        DrawStr(e, ")", posx + 98.5F, posy + 54.2F, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5F, posy + 54.2F, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 54.2F, 9, 1)

        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 63, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 67.4F, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 71.8F, 9, 1)

        DrawStr(e, "【3.設計者】", posx, posy + 81.3F, 9, 1)
        DrawStr(e, "(代表となる設計者)", posx + 3.5F, posy + 85.7F, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 90.1F, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 90.1F, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 90.1F, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 90.1F, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 90.1F, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 90.1F, 9, 1)
        DrawStr(e, "登録第", posx + 109.5F, posy + 90.1F, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 90.1F, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 94.5F, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 98.9F, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 98.9F, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 98.9F, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 98.9F, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 98.9F, 9, 1)
        DrawStr(e, ")", posx + 98.5F, posy + 98.9F, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5F, posy + 98.9F, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 98.9F, 9, 1)

        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 107.7F, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 112.1F, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 116.5F, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 120.9F, 9, 1)

        ' The other-designer block repeats three times with the same layout, each copy 40.3 mm
        ' below the last: 134.8, 175.1 and 215.4. The rules between the copies, at 171.1 and
        ' 211.4, are also 40.3 mm apart.
        DrawStr(e, "(その他の設計者)", posx + 3.5F, posy + 130.4F, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 134.8F, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 134.8F, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 134.8F, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 134.8F, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 134.8F, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 134.8F, 9, 1)
        DrawStr(e, "登録第", posx + 109.5F, posy + 134.8F, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 134.8F, 9, 1)

        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 139.2F, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 143.6F, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 143.6F, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 143.6F, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 143.6F, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 143.6F, 9, 1)
        DrawStr(e, ")", posx + 98.5F, posy + 143.6F, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5F, posy + 143.6F, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 143.6F, 9, 1)

        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 152.4F, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 156.8F, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 161.2F, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 165.6F, 9, 1)

        ' The second and third copies reuse the labels but have no heading line of their own.
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 175.1F, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 175.1F, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 175.1F, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 175.1F, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 175.1F, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 175.1F, 9, 1)
        DrawStr(e, "登録第", posx + 109.5F, posy + 175.1F, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 175.1F, 9, 1)

        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 179.5F, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 183.9F, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 183.9F, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 183.9F, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 183.9F, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 183.9F, 9, 1)
        DrawStr(e, ")", posx + 98.5F, posy + 183.9F, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5F, posy + 183.9F, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 183.9F, 9, 1)

        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 192.7F, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 197.1F, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 201.5F, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 205.9F, 9, 1)

        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 215.4F, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 215.4F, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 215.4F, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 215.4F, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 215.4F, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 215.4F, 9, 1)
        DrawStr(e, "登録第", posx + 109.5F, posy + 215.4F, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 215.4F, 9, 1)

        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 219.8F, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 224.2F, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 224.2F, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 224.2F, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 224.2F, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 224.2F, 9, 1)
        DrawStr(e, ")", posx + 98.5F, posy + 224.2F, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5F, posy + 224.2F, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 224.2F, 9, 1)

        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 233, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 237.4F, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 241.8F, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 246.2F, 9, 1)

    End Sub
End Class
