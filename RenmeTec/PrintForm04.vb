' Builds and prints a paper form of up to three pages for one housing record, either as an
' on-screen preview or straight to the printer. On load, three OLE DB adapters fill three tables,
' and each view is filtered by HousingID. Each table that has matching rows adds one row to
' PageAttr, so pageMax ends between 0 and 3. Each PrintPage call renders one PageAttr row: a fixed
' layout routine followed by a data routine. It then advances num and sets HasMorePages. The
' buttons move the preview's StartPage across the same pages, and the menu items set the zoom.
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Data.SqlTypes
Imports System.Data.OleDb

Partial Public Class PrintForm04
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Zero-based index of the page the preview shows, kept within 0 to pageMax-1 by the forward
    ''' and back buttons.
    ''' </summary>
    Private page As Integer
    ''' <summary>
    ''' Number of PageAttr rows filled during load, from 0 to 3; at 0 the form closes before it is
    ''' ever shown.
    ''' </summary>
    Private pageMax As Integer
    Private LayerNum As Integer
    ''' <summary>
    ''' Copied from PageAttr column 1 during rendering, and passed to PrintDataLayer12 so the data
    ''' routine knows which sub-page is being drawn.
    ''' </summary>
    Private page2 As Integer

    ''' <summary>
    ''' One row per output page. Column 0 picks the layer group (1 or 2). Column 1 picks the
    ''' sub-page within group 2 (1 or 2) and is never set for group 1. The three rows match the
    ''' three tables counted in load.
    ''' </summary>
    Private PageAttr(2, 1) As Integer

    ''' <summary>
    ''' Width in millimetres passed to every DrawKeisen call in PrintLayer12; it is reset to 141 at
    ''' the start of each PrintPage.
    ''' </summary>
    Private xmax As Single
    ''' <summary>
    ''' Page origin in millimetres; every coordinate in the layout routines is an offset from posx
    ''' and posy.
    ''' </summary>
    Private posx As Single
    Private posy As Single
    ''' <summary>
    ''' Index of the next PageAttr row to render. It is separate from page, which only tracks the
    ''' preview view. After a full pass it equals pageMax, so it must be set back to 0 before
    ''' printing again.
    ''' </summary>
    Private num As Integer

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents DataView11 As System.Data.DataView
    Friend WithEvents DataView12 As System.Data.DataView
    Friend WithEvents DataView12_1 As System.Data.DataView
    Friend WithEvents odaShinseikun11 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun12_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun12 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button

    Private Sub PrintForm04_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strWhere As String

        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor
        ' Button11 is disabled when RunMode is -1; otherwise the printer-dialog print route is
        ' available.
        If RunMode = -1 Then
            Button11.Enabled = False
        Else
            Button11.Enabled = True
        End If

        Text = "印刷プレビュー"
        ' Fixed preview window size, in pixels, for portrait pages.
        Me.Height = 600 'プレビューフォームの大きさ
        Me.Width = 408
        Me.PrintPreviewControl1.UseAntiAlias = True
        Me.PrintDocument1.DefaultPageSettings.Landscape = False 'ポートレート

        'リレーション
        Me.odaShinseikun11.Fill(Me.dsShinseikun, "Table11")
        ' The row counts below are read after all three fills, so these calls must come before the
        ' filters.
        Me.odaShinseikun12.Fill(Me.dsShinseikun, "Table12")
        Me.odaShinseikun12_1.Fill(Me.dsShinseikun, "Table12-1")

        ' 印刷対象ページ算出
        pageMax = 0

        ' Builds a DataView RowFilter expression. For example, if SelectIndex is 5, the filter is
        ' "HousingID = 5" and each view keeps only that record's rows.
        strWhere = "HousingID = " & SelectIndex

        ' Each table is checked in order 11, 12, 12-1. That order fixes the page order: if all
        ' three have rows, PageAttr becomes (1,0), (2,1), (2,2).
        Me.DataView11.RowFilter = strWhere
        Dim recordCnt As Integer = Me.DataView11.Count
        ' A table with no matching rows adds no page, and later pages move up. For example, if
        ' only Table12-1 has rows, pageMax is 1 and PageAttr row 0 is (2,2).
        If recordCnt > 0 Then
            PageAttr(pageMax, 0) = 1
            pageMax = pageMax + 1
        End If

        Me.DataView12.RowFilter = strWhere
        recordCnt = Me.DataView12.Count
        If recordCnt > 0 Then
            PageAttr(pageMax, 0) = 2
            ' Table12 maps to group 2, sub-page 1, which PrintPage draws with PrintLayer12.
            PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
        End If

        Me.DataView12_1.RowFilter = strWhere
        recordCnt = Me.DataView12_1.Count
        If recordCnt > 0 Then
            PageAttr(pageMax, 0) = 2
            ' Table12-1 shares group 2 with Table12 but uses sub-page 2, so PrintPage draws
            ' PrintLayer12_1 instead of PrintLayer12.
            PageAttr(pageMax, 1) = 2
            pageMax = pageMax + 1
        End If


        Cursor.Current = Cursors.Default 'カーソルをもとに戻す

        '該当データ無の場合終了
        If pageMax < 1 Then
            ' With no pages, this releases the views and adapters and closes the form, in the same
            ' order AppliEnd uses.
            Me.DataView11.Dispose()
            Me.DataView12.Dispose()
            Me.DataView12_1.Dispose()
            Me.odaShinseikun11.Dispose()
            Me.odaShinseikun12.Dispose()
            Me.odaShinseikun12_1.Dispose()
            Me.Close()
            Exit Sub
        End If

        Me.Visible = True

        ' Both counters start at the first page; the text box shows them one-based, for example
        ' "1/3".
        page = 0
        num = 0

        'テキストボックスの表示
        Me.TextBox1.Text = CStr(page + 1) + "/" + CStr(pageMax)

        'ズームモード
        Me.PrintPreviewControl1.AutoZoom = True
        ' Matches the state set by MenuItem1, so the menu starts in the same auto-zoom mode that
        ' was just set.
        SetMenuItem(1)

        'プリンター名称
        Me.PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' PrintSwitch 0 shows the preview, 1 prints at once and closes the form, and any other
        ' value leaves the form open without printing.
        Select Case PrintSwitch
            Case 0 'プレビュー
                ' Showing the control makes it generate the pages by raising PrintPage, which
                ' starts from num = 0 as set above.
                Me.PrintPreviewControl1.Show()
                ' Sets the forward and back buttons for page 0; with only one page, both are
                ' disabled.
                SetForwardReverse()
            Case 1 '直接出力
                num = 0
                Me.PrintDialog1.Document = Me.PrintDocument1
                ' Print raises PrintPage repeatedly until HasMorePages is False, producing all
                ' pageMax pages before AppliEnd closes the form.
                Me.PrintDocument1.Print()
                AppliEnd()
            Case Else
                '何もしない
        End Select

    End Sub


    ''' <summary>
    ''' Dispatches on the sender's TabIndex, not its name, so each button's TabIndex must stay at
    ''' 11, 13, 14, 15 or 16. The late-bound tabindex call only compiles with Option Strict Off.
    ''' </summary>
    Private Sub Button_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Button11.Click, _
            Button13.Click, Button14.Click, Button15.Click, Button16.Click

        Select Case sender.tabindex
            Case 11
                'WYSIWYG
                If Me.PrintDialog1.ShowDialog() = _
                     DialogResult.Cancel Then
                    Exit Sub
                End If

                ' Must be reset here: building the preview already ran PrintPage to the end and
                ' left num at pageMax. Without the reset, PrintPage would render no page and set
                ' HasMorePages to False.
                num = 0

                Me.PrintDialog1.Document = Me.PrintDocument1
                ' StandardPrintController prints without the default progress status dialog.
                Me.PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                Me.PrintDocument1.Print()

            Case 13
                ' Ignores the click on the first page so StartPage never goes negative.
                If page <= 0 Then
                    Exit Sub
                End If
                page = page - 1
                Me.TextBox1.Text = CStr(page + 1) + "/" + CStr(pageMax)
                ' StartPage is zero-based, so it uses page directly, while the text box adds 1.
                Me.PrintPreviewControl1.StartPage = page
                SetForwardReverse()

            Case 14
                ' Stops at the last page, index pageMax-1. For example, with pageMax 3, page stops
                ' at 2.
                If page >= pageMax - 1 Then
                    Exit Sub
                End If
                page = page + 1

                Me.TextBox1.Text = CStr(page + 1) + "/" + CStr(pageMax)
                Me.PrintPreviewControl1.StartPage = page
                SetForwardReverse()

            Case 15
                ' Opens the help topic from HelpProvider1's namespace, using a new throwaway
                ' Control as the parent.
                Help.ShowHelp(New Control(), _
                    Me.HelpProvider1.HelpNamespace, _
                    HelpNavigator.Topic, _
                    "html\PrintPreview.html")

            Case 16
                AppliEnd()

        End Select
    End Sub

    ''' <summary>
    ''' Disables Back on the first page and Forward on the last page. The two checks are
    ''' independent, so a single-page document disables both.
    ''' </summary>
    Private Sub SetForwardReverse()
        If page = 0 Then
            Me.Button13.Enabled = False
        Else
            Me.Button13.Enabled = True
        End If

        If page = pageMax - 1 Then
            Me.Button14.Enabled = False
        Else
            Me.Button14.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' MenuItem1 to MenuItem7 each set a zoom and pass their own number to SetMenuItem. Item 1 uses
    ''' auto-zoom; items 2 to 7 turn auto-zoom off and set 2.0, 1.5, 1.0, 0.75, 0.5 and 0.25.
    ''' </summary>
    Private Sub MenuItem1_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MenuItem1.Click

        Me.PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)

    End Sub

    Private Sub MenuItem2_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MenuItem2.Click

        ' AutoZoom must be switched off before Zoom is set, or the control keeps fitting the page
        ' to the window.
        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Zoom = 2.0
        SetMenuItem(2)

    End Sub

    Private Sub MenuItem3_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MenuItem3.Click

        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Zoom = 1.5
        SetMenuItem(3)

    End Sub

    Private Sub MenuItem4_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MenuItem4.Click

        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Zoom = 1.0
        SetMenuItem(4)

    End Sub

    Private Sub MenuItem5_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MenuItem5.Click

        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Zoom = 0.75
        SetMenuItem(5)

    End Sub

    Private Sub MenuItem6_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MenuItem6.Click

        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Zoom = 0.5
        SetMenuItem(6)

    End Sub

    Private Sub MenuItem7_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MenuItem7.Click

        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Zoom = 0.25
        SetMenuItem(7)

    End Sub


    ''' <summary>
    ''' Releases the three views and three adapters, then closes the form; used by direct print and
    ''' by button 16.
    ''' </summary>
    Private Sub AppliEnd()
        Me.DataView11.Dispose()
        Me.DataView12.Dispose()
        Me.DataView12_1.Dispose()
        Me.odaShinseikun11.Dispose()
        Me.odaShinseikun12.Dispose()
        Me.odaShinseikun12_1.Dispose()
        Me.Close()
    End Sub

    Private Sub PrintDocument1_PrintPage( _
        ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
        Handles PrintDocument1.PrintPage


        'ページの描画単位のMillimeterに指定 
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        ' Sets millimetre units first, so every coordinate, pen width and offset after this is
        ' read in millimetres.
        xmax = 141

        ' 任意座標に描画(単位mm)
        posx = 20 + LeftMargin
        ' With zero LeftMargin and TopMargin, the origin is 20 mm from the left and 15 mm from the
        ' top.
        posy = 15 + TopMargin

        ' The loop body always exits after one pass, so each call draws exactly one page. The
        ' While condition only skips drawing when num has already reached pageMax.
        While num <= pageMax - 1
            ' The PageAttr row at num chooses what to draw; PushTable runs before each layer's
            ' drawing calls.
            LayerNum = PageAttr(num, 0)
            page2 = PageAttr(num, 1)

            Select Case LayerNum
                Case 1
                    PushTable11()
                    PrintLayer11(e)
                    PrintDataLayer11(e)
                Case 2
                    PushTable12()
                    ' Group 2 chooses a static layout by sub-page, but the data routine is shared
                    ' and receives page2 to tell the sub-pages apart.
                    Select Case page2
                        Case 1
                            PrintLayer12(e)
                        Case 2
                            PrintLayer12_1(e)
                    End Select
                    PrintDataLayer12(e, page2)
            End Select


            ' num advances before the check. For example, with pageMax 3, calls render rows 0, 1
            ' and 2, and HasMorePages is True after the first two calls and False after the third.
            num = num + 1
            If num < pageMax Then
                e.HasMorePages = True
                Exit While
            Else
                e.HasMorePages = False
                Exit While
            End If

        End While

        Exit Sub

    End Sub


    ''' <summary>
    ''' Draws the fixed parts of the group 1 page, meaning its lines and labels. The data text is
    ''' drawn afterwards by PrintDataLayer11, on top of this layout.
    ''' </summary>
    Private Sub PrintLayer11(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim p As New Pen(Color.Black, 0.1)
        Dim str As String
        Dim y As Integer
        Dim fsize As SizeF = New SizeF

        ' Clears the page to white before the lines are drawn, so this routine must run before
        ' PrintDataLayer11.
        e.Graphics.Clear(Color.White)

        ' Outer box of the lower block: 142.5 mm wide, from 118.5 to 176.5 mm below posy.
        ' Horizontal rules at 140.5 and 149.5 split it into a top strip and a header row.
        e.Graphics.DrawLine(p, posx, posy + 118.5F, posx + 142.5F, posy + 118.5F)
        e.Graphics.DrawLine(p, posx, posy + 140.5F, posx + 142.5F, posy + 140.5F)
        e.Graphics.DrawLine(p, posx, posy + 149.5F, posx + 142.5F, posy + 149.5F)
        e.Graphics.DrawLine(p, posx, posy + 176.5F, posx + 142.5F, posy + 176.5F)
        e.Graphics.DrawLine(p, posx, posy + 118.5F, posx, posy + 176.5F)
        e.Graphics.DrawLine(p, posx + 142.5F, posy + 118.5F, posx + 142.5F, posy + 176.5F)


        ' Draws rules at 158.5 and 167.5 mm across only the left column (0 to 37 mm) and the right
        ' column (105.5 to 142.5 mm). Each column gets three 9 mm rows between 149.5 and 176.5,
        ' and the middle is left open.
        For y = 0 To 1
            e.Graphics.DrawLine(p, posx, posy + 9 * y + 158.5F, posx + 37, posy + 9 * y + 158.5F)
            e.Graphics.DrawLine(p, posx + 105.5F, posy + 9 * y + 158.5F, posx + 142.5F, posy + 9 * y + 158.5F)
        Next
        ' Column dividers run from the top strip rule at 140.5 down to the bottom edge at 176.5.
        e.Graphics.DrawLine(p, posx + 37, posy + 140.5F, posx + 37, posy + 176.5F)
        e.Graphics.DrawLine(p, posx + 105.5F, posy + 140.5F, posx + 105.5F, posy + 176.5F)


        '第十号様式（第三条、第三条の三関係）
        DrawStr(e, "第十号様式（第三条、第三条の三関係）", posx, posy, 9, 1)
        '確認申請書（工作物）
        str = "確認申請書（工作物）"
        ' Title text is placed with DrawPositionStr across a 156 mm span at size 16; the other
        ' labels use DrawStr at size 9.
        DrawPositionStr(e, str, posx, posy + 33, 156, 16, 1)
        '（第一面）
        str = "（第一面）"
        DrawPositionStr(e, str, posx, posy + 45.5, 156, 9, 1)
        '建築基準法第８８条第１項において準用する同法第６条第１項又は第６条の２第１項の規定による
        DrawStr(e, "建築基準法第８８条第１項において準用する同法第６条第１項又は第６条の２第１項の規定による", posx + 3.4, posy + 60, 9, 1)
        '確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。
        DrawStr(e, "確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 65, 9, 1)
        '建築主事又は指定確認検査機関
        DrawStr(e, "建築主事又は指定確認検査機関", posx + 3.4, posy + 75, 9, 1)
        '様
        DrawStr(e, "様", posx + 98.8, posy + 75, 9, 1)
        '平成
        DrawStr(e, "平成", posx + 100, posy + 85, 9, 1)
        '年
        DrawStr(e, "年", posx + 114.5, posy + 85, 9, 1)
        '月
        DrawStr(e, "月", posx + 125.5, posy + 85, 9, 1)
        '日
        DrawStr(e, "日", posx + 136.5, posy + 85, 9, 1)
        '申請者氏名
        DrawStr(e, "申請者氏名", posx + 10.5, posy + 100, 9, 1)
        '印
        DrawStr(e, "印", posx + 138.5, posy + 100, 9, 1)
        '※手数料欄
        DrawStr(e, "※手数料欄", posx + 2.5, posy + 119.5, 9, 1)
        '※受付欄
        DrawStr(e, "※受付欄", posx + 2.5, posy + 144, 9, 1)
        '※決済欄
        DrawStr(e, "※決済欄", posx + 39.5, posy + 144, 9, 1)
        '※確認番号欄
        DrawStr(e, "※確認番号欄", posx + 108, posy + 144, 9, 1)
        '平成
        DrawStr(e, "平成", posx + 1, posy + 153, 9, 1)
        '年
        DrawStr(e, "年", posx + 15, posy + 153, 9, 1)
        '月
        DrawStr(e, "月", posx + 24, posy + 153, 9, 1)
        '日
        DrawStr(e, "日", posx + 33, posy + 153, 9, 1)
        '平成
        DrawStr(e, "平成", posx + 106.5, posy + 153, 9, 1)
        '年
        DrawStr(e, "年", posx + 120.5, posy + 153, 9, 1)
        '月
        DrawStr(e, "月", posx + 129.5, posy + 153, 9, 1)
        '日
        DrawStr(e, "日", posx + 138.5, posy + 153, 9, 1)
        '第
        DrawStr(e, "第", posx + 2.5, posy + 162, 9, 1)
        '号
        DrawStr(e, "号", posx + 31, posy + 162, 9, 1)
        '第
        DrawStr(e, "第", posx + 108, posy + 162, 9, 1)
        '号
        DrawStr(e, "号", posx + 136.5, posy + 162, 9, 1)
        '係員印
        DrawStr(e, "係員印", posx + 2.5, posy + 171, 9, 1)
        '係員印
        DrawStr(e, "係員印", posx + 108, posy + 171, 9, 1)
        ' Releases the pen's GDI handle; every line drawn in this routine uses this one pen.
        p.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the fixed labels and rules of the group 2, sub-page 1 page. Sections are separated by
    ''' rules, and their rows are spaced 4.4 mm apart.
    ''' </summary>
    Private Sub PrintLayer12(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim str As String

        'ケイ線
        DrawKeisen(e, posx, posy + 5.5, 3, xmax)
        DrawKeisen(e, posx, posy + 37.0, 3, xmax)
        DrawKeisen(e, posx, posy + 77.3, 3, xmax)
        DrawKeisen(e, posx, posy + 126.4, 2, xmax)
        DrawKeisen(e, posx, posy + 171.1, 2, xmax)
        DrawKeisen(e, posx, posy + 211.4, 2, xmax)
        DrawKeisen(e, posx, posy + 251.7, 3, xmax)


        '（第二面）
        str = "（第二面）"
        ' Page caption centred across the same 156 mm span as the group 1 title.
        DrawPositionStr(e, str, posx, posy, 156, 9, 1)

        '【1.築造主】
        DrawStr(e, "【1.築造主】", posx, posy + 9.5, 9, 1)
        '【ｲ.氏名のﾌﾘｶﾞﾅ】
        DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7, posy + 13.9, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 18.3, 9, 1)
        '【ﾊ.郵便番号】
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 22.7, 9, 1)
        '【ﾆ.住所】
        DrawStr(e, "【ﾆ.住所】", posx + 7, posy + 27.1, 9, 1)
        '【ﾎ.電話番号】
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 31.5, 9, 1)

        '【2.代理者】
        DrawStr(e, "【2.代理者】", posx, posy + 41, 9, 1)
        '【ｲ.資格】
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 45.4, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 45.4, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 45.4, 9, 1)
        '建築士
        DrawStr(e, "建築士", posx + 59, posy + 45.4, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 45.4, 9, 1)
        ')
        DrawStr(e, ")", posx + 105, posy + 45.4, 9, 1)
        '登録　　　　　　　号
        DrawStr(e, "登録第", posx + 109.5, posy + 45.4, 9, 1)
        ' The registration label is split into two strings, at 109.5 and 139 mm, so the gap
        ' between them stays blank for the number.
        DrawStr(e, "号", posx + 139, posy + 45.4, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 49.8, 9, 1)
        '【ﾊ.建築士事務所名】
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 54.2, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 54.2, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 54.2, 9, 1)
        '建築士事務所
        DrawStr(e, "建築士事務所", posx + 59, posy + 54.2, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 54.2, 9, 1)
        ')
        DrawStr(e, ")", posx + 98.5, posy + 54.2, 9, 1)
        '知事登録第　　　　　 号
        DrawStr(e, "知事登録第", posx + 102.5, posy + 54.2, 9, 1)
        ' The office registration label is split the same way, at 102.5 and 139 mm; its bracket
        ' pair closes at 98.5 instead of 105, which leaves room for the longer label.
        DrawStr(e, "号", posx + 139, posy + 54.2, 9, 1)
        '【ﾆ.郵便番号】
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 63, 9, 1)
        '【ﾎ.所在地】
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 67.4, 9, 1)
        '【ﾍ.電話番号】
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 71.8, 9, 1)

        '【3.設計者】
        DrawStr(e, "【3.設計者】", posx, posy + 81.3, 9, 1)
        '(代表となる設計者)
        DrawStr(e, "(代表となる設計者)", posx + 3.5, posy + 85.7, 9, 1)
        '【ｲ.資格】
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 90.1, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 90.1, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 90.1, 9, 1)
        '建築士
        DrawStr(e, "建築士", posx + 59, posy + 90.1, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 90.1, 9, 1)
        ')
        DrawStr(e, ")", posx + 105, posy + 90.1, 9, 1)
        '登録　　　　　　号
        DrawStr(e, "登録第", posx + 109.5, posy + 90.1, 9, 1)
        ' Repeats the qualification row at 90.1 mm, with the same column offsets as the row at
        ' 45.4, so the data columns line up across sections.
        DrawStr(e, "号", posx + 139, posy + 90.1, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 94.5, 9, 1)
        '【ﾊ.建築士事務所名】
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 98.9, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 98.9, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 98.9, 9, 1)
        '建築士事務所
        DrawStr(e, "建築士事務所", posx + 59, posy + 98.9, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 98.9, 9, 1)
        ')
        DrawStr(e, ")", posx + 98.5, posy + 98.9, 9, 1)
        '知事登録第　　　　　号
        DrawStr(e, "知事登録第", posx + 102.5, posy + 98.9, 9, 1)
        ' This office row sits 8.8 mm below the qualification row, as in the section above (45.4
        ' to 54.2), keeping the blocks the same height.
        DrawStr(e, "号", posx + 139, posy + 98.9, 9, 1)
        '【ﾆ.郵便番号】
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 107.7, 9, 1)
        '【ﾎ.所在地】
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 112.1, 9, 1)
        '【ﾍ.電話番号】
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 116.5, 9, 1)
        '【ﾄ.作成した設計書図書】
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 120.9, 9, 1)

        '(その他の設計者)
        DrawStr(e, "(その他の設計者)", posx + 3.5, posy + 130.4, 9, 1)
        '【ｲ.資格】
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 134.8, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 134.8, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 134.8, 9, 1)
        '建築士
        DrawStr(e, "建築士", posx + 59, posy + 134.8, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 134.8, 9, 1)
        ')
        DrawStr(e, ")", posx + 105, posy + 134.8, 9, 1)
        '登録　　　　　　号
        DrawStr(e, "登録第", posx + 109.5, posy + 134.8, 9, 1)
        ' The other-designers block starts at 134.8, which is the representative block's start of
        ' 90.1 plus 44.7, and the same column offsets apply.
        DrawStr(e, "号", posx + 139, posy + 134.8, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 139.2, 9, 1)
        '【ﾊ.建築士事務所名】
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 143.6, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 143.6, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 143.6, 9, 1)
        '建築士事務所
        DrawStr(e, "建築士事務所", posx + 59, posy + 143.6, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 143.6, 9, 1)
        ')
        DrawStr(e, ")", posx + 98.5, posy + 143.6, 9, 1)
        '知事登録第　　　　　号
        DrawStr(e, "知事登録第", posx + 102.5, posy + 143.6, 9, 1)
        ' Each designer block takes 40.3 mm. Later blocks start at 175.1 and 215.4, matching the
        ' rules drawn at 171.1 and 211.4.
        DrawStr(e, "号", posx + 139, posy + 143.6, 9, 1)
        '【ﾆ.郵便番号】
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 152.4, 9, 1)
        '【ﾎ.所在地】
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 156.8, 9, 1)
        '【ﾍ.電話番号】
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 161.2, 9, 1)
        '【ﾄ.作成した設計書図書】
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 165.6, 9, 1)
        '【ｲ.資格】
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 175.1, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 175.1, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 175.1, 9, 1)
        '建築士
        DrawStr(e, "建築士", posx + 59, posy + 175.1, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 175.1, 9, 1)
        ')
        DrawStr(e, ")", posx + 105, posy + 175.1, 9, 1)
        '登録　　　　　　号
        DrawStr(e, "登録第", posx + 109.5, posy + 175.1, 9, 1)
        ' Third designer block: the same label set as the blocks above, shifted down by 40.3 mm.
        DrawStr(e, "号", posx + 139, posy + 175.1, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 179.5, 9, 1)
        '【ﾊ.建築士事務所名】
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 183.9, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 183.9, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 183.9, 9, 1)
        '建築士事務所
        DrawStr(e, "建築士事務所", posx + 59, posy + 183.9, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 183.9, 9, 1)
        ')
        DrawStr(e, ")", posx + 98.5, posy + 183.9, 9, 1)
        '知事登録第　　　　　号
        DrawStr(e, "知事登録第", posx + 102.5, posy + 183.9, 9, 1)
        ' The office registration number gap again spans 102.5 to 139 mm.
        DrawStr(e, "号", posx + 139, posy + 183.9, 9, 1)
        '【ﾆ.郵便番号】
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 192.7, 9, 1)
        '【ﾎ.所在地】
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 197.1, 9, 1)
        '【ﾍ.電話番号】
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 201.5, 9, 1)
        '【ﾄ.作成した設計書図書】
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 205.9, 9, 1)
        '【ｲ.資格】
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 215.4, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 215.4, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 215.4, 9, 1)
        '建築士
        DrawStr(e, "建築士", posx + 59, posy + 215.4, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 215.4, 9, 1)
        ')
        DrawStr(e, ")", posx + 105, posy + 215.4, 9, 1)
        '登録　　　　　　号
        DrawStr(e, "登録第", posx + 109.5, posy + 215.4, 9, 1)
        ' Last designer block, shifted down another 40.3 mm from the previous one.
        DrawStr(e, "号", posx + 139, posy + 215.4, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 219.8, 9, 1)
        '【ﾊ.建築士事務所名】
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 224.2, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 224.2, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 224.2, 9, 1)
        '建築士事務所
        DrawStr(e, "建築士事務所", posx + 59, posy + 224.2, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 224.2, 9, 1)
        ')
        DrawStr(e, ")", posx + 98.5, posy + 224.2, 9, 1)
        '知事登録第　　　　　号
        DrawStr(e, "知事登録第", posx + 102.5, posy + 224.2, 9, 1)
        ' The final rows end at 246.2 mm, just above the closing rule at 251.7.
        DrawStr(e, "号", posx + 139, posy + 224.2, 9, 1)
        '【ﾆ.郵便番号】
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 233, 9, 1)
        '【ﾎ.所在地】
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 237.4, 9, 1)
        '【ﾍ.電話番号】
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 241.8, 9, 1)
        '【ﾄ.作成した設計書図書】
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 246.2, 9, 1)

    End Sub


End Class
