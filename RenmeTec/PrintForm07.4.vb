Option Strict Off
Option Explicit On
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class PrintForm07
    Inherits System.Windows.Forms.Form

    '************************************************************************************************
    '　関数名　：PrintForm07_Load()
    '
    '　機能　　：初期処理
    '
    '　備考　　：
    '
    '************************************************************************************************
    Private Sub PrintForm07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden until the page count is known, so a form with no pages is never
        ' shown.
        Me.Visible = False

        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        '登録か印刷かで病院種別入力選択ボタンを制御する
        If RunMode = -1 Then
            ' Button11 is turned off only when RunMode is -1 and is on for any other value. No
            ' other toolbar button is touched here.
            Button11.Enabled = False
        Else
            Button11.Enabled = True
        End If

        ' pad and kpad are form-level fields holding a half-width and a full-width space. They are
        ' set once here for use by other members of the class.
        pad = " "       '半角スペース
        kpad = "　"     '全角スペース

        '印刷プレビュー画面の設定
        Me.Text = "印刷プレビュー"
        ' These are pixel sizes for the preview window, 408 wide by 600 high. AutoZoom below fits
        ' the page into whatever client area is left.
        Me.Height = 600
        Me.Width = 408

        PrintPreviewControl1.UseAntiAlias = True                        'アンチエリアス（スムージング）
        ' False keeps pages in portrait.
        PrintDocument1.DefaultPageSettings.Landscape = False            '横方向

        '印刷データ抽出
        Me.odaShinseikun31.Fill(dsShinseikun, "Table31")
        ' All eight adapters fill the same dataset, dsShinseikun, each under its own table name.
        ' The DataViews filtered below are then counted to decide which pages exist.
        Me.odaShinseikun32.Fill(dsShinseikun, "Table32")
        Me.odaShinseikun32_1.Fill(dsShinseikun, "Table32-1")
        Me.odaShinseikun32_2.Fill(dsShinseikun, "Table32-2")
        Me.odaShinseikun33.Fill(dsShinseikun, "Table33")
        Me.odaShinseikun34.Fill(dsShinseikun, "Table34")
        Me.odaShinseikun34_1.Fill(dsShinseikun, "Table34-1")
        Me.odaShinseikun34_2.Fill(dsShinseikun, "Table34-2")

        ' wTotalRows is reused for every view. Only whether it is above zero matters, not the
        ' actual count.
        Dim wTotalRows As Integer
        ' One filter string is applied to every view, so every page is limited to the same
        ' HousingID and Item. For example, SelectIndex 5 and BuildingItem 2 give "HousingID = 5
        ' And Item = 2". Both values are joined into the expression as they stand.
        Dim wRowFilter As String

        'ページ数
        pageMax = 0

        'ページに置かれる内容の配列への格納
        wRowFilter = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
        ' The order of these checks fixes the page order. Column 0 holds the layer and column 1
        ' the sub-page used by layer 2. For example, if only Table31 and Table33 have matching
        ' rows, rows 0 and 1 get layers 1 and 3 and pageMax ends at 2.
        DataView31.RowFilter = wRowFilter
        ' After RowFilter is set, Count gives the number of rows that pass the filter, not the
        ' size of the whole table.
        wTotalRows = DataView31.Count
        If wTotalRows > 0 Then
            Me.PageAttr(pageMax, 0) = 1
            pageMax = pageMax + 1
        End If
        ' The three Table32 views all add a layer-2 page, with sub-page 1, 2 or 3 in column 1. One
        ' record can therefore produce up to three consecutive second-face pages.
        DataView32.RowFilter = wRowFilter
        wTotalRows = DataView32.Count
        If wTotalRows > 0 Then
            Me.PageAttr(pageMax, 0) = 2
            Me.PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
        End If
        DataView32_1.RowFilter = wRowFilter
        wTotalRows = DataView32_1.Count
        If wTotalRows > 0 Then
            Me.PageAttr(pageMax, 0) = 2
            Me.PageAttr(pageMax, 1) = 2
            pageMax = pageMax + 1
        End If
        DataView32_2.RowFilter = wRowFilter
        wTotalRows = DataView32_2.Count
        If wTotalRows > 0 Then
            Me.PageAttr(pageMax, 0) = 2
            Me.PageAttr(pageMax, 1) = 3
            pageMax = pageMax + 1
        End If
        DataView33.RowFilter = wRowFilter
        wTotalRows = DataView33.Count
        If wTotalRows > 0 Then
            Me.PageAttr(pageMax, 0) = 3
            pageMax = pageMax + 1
        End If
        ' Layer 4 is the last check, so when its page exists it is always the final one. With all
        ' six views matching, pageMax reaches 6.
        DataView34.RowFilter = wRowFilter
        wTotalRows = DataView34.Count
        If wTotalRows > 0 Then
            Me.PageAttr(pageMax, 0) = 4
            pageMax = pageMax + 1
        End If

        Windows.Forms.Cursor.Current = Cursors.Default

        '印刷確認
        If pageMax < 1 Then
            ' This disposal list mirrors AppliEnd, so keep both in step when adding a table.
            Me.DataView31.Dispose()
            Me.DataView32.Dispose()
            Me.DataView32_1.Dispose()
            Me.DataView32_2.Dispose()
            Me.DataView33.Dispose()
            Me.DataView34.Dispose()
            Me.DataView34_1.Dispose()
            Me.DataView34_2.Dispose()
            Me.odaShinseikun31.Dispose()
            Me.odaShinseikun32.Dispose()
            Me.odaShinseikun32_1.Dispose()
            Me.odaShinseikun32_2.Dispose()
            Me.odaShinseikun33.Dispose()
            Me.odaShinseikun34.Dispose()
            Me.odaShinseikun34_1.Dispose()
            Me.odaShinseikun34_2.Dispose()
            ' Exit Sub right after Close stops the rest of Load from running on the disposed views
            ' and adapters, including the page setup and the PrintSwitch branch.
            Me.Close()
            Exit Sub
        End If

        Me.Visible = True

        'ページカウントの設定
        page = 0
        ' page is the preview's displayed index and is moved by the Back and Next buttons. num is
        ' the separate cursor used by PrintPage. Both start at the first page.
        num = 0
        ' page is zero-based but shown one-based, so page 0 of 3 reads "1/3".
        TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)

        PrintPreviewControl1.AutoZoom = True                            '自動縮尺
        ' Starting with SetMenuItem(1) matches the state that MenuItem1_Click sets, since AutoZoom
        ' was just switched on.
        SetMenuItem(1)

        'プリンタ選択
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName

        ' PrintSwitch 0 shows the preview. 1 prints at once with no dialog and then closes the
        ' form.
        Select Case PrintSwitch
            Case 0  'プレビュー
                PrintPreviewControl1.Show()     '画面表示
                ' SetForwardReverse runs after page is 0. Back therefore starts disabled, and Next
                ' does too when pageMax is 1.
                SetForwardReverse()             '前頁／次頁ボタンの設定

            Case 1  '印刷
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' This path keeps whatever PrintController the document already has. The Button11
                ' path swaps in StandardPrintController before printing.
                PrintDocument1.Print()          '印刷
                ' PrintDocument.Print runs every PrintPage event before returning, so the views
                ' are still open while pages draw. AppliEnd has to stay after it.
                AppliEnd()

        End Select

    End Sub
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click

        ' Dispatch is by TabIndex, not by button name, so changing the tab order in the designer
        ' changes what each button does. With Option Strict Off, tabindex is resolved late on the
        ' sender.
        Select Case sender.tabindex
            Case 11 '印刷設定ボタンクリック
                ' On Cancel nothing is printed. Any other result falls through and prints.
                If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then Return
                ' num is reset because a previous preview or print run leaves it at pageMax, and
                ' PrintPage would then draw nothing.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController sends pages to the printer without the status dialog
                ' that Windows Forms shows by default.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()      '印刷
            Case 13 '前頁ボタンクリック
                ' On the first page the click does nothing, so the text box, StartPage and button
                ' states only change when the index really moves.
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    ' StartPage selects which page index the preview control shows. It is kept
                    ' equal to page, so the text box and the view agree.
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()         '前頁／次頁ボタンの設定
                End If
            Case 14 '次頁ボタンクリック
                ' This keeps page within 0 to pageMax-1.
                If page < pageMax - 1 Then
                    page = page + 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()         '前頁／次頁ボタンの設定
                End If
            Case 15 'ヘルプボタンクリック
                ' This opens the preview topic inside the help file named by HelpProvider1.
                System.Windows.Forms.Help.ShowHelp(New System.Windows.Forms.Control, HelpProvider1.HelpNamespace, System.Windows.Forms.HelpNavigator.Topic, "html\PrintPreview.html")
            Case 16 '閉じるボタンクリック
                ' Close goes through AppliEnd, so the views and adapters are disposed before the
                ' form closes.
                Call AppliEnd()
        End Select

    End Sub
    ''' <summary>
    ''' Back (Button13) is off only on page 0, and Next (Button14) is off only on page pageMax-1.
    ''' For example, with pageMax 3, page 0 gives Back off and Next on, and page 2 gives Back on and
    ''' Next off. With pageMax 1, both are off.
    ''' </summary>
    Private Sub SetForwardReverse()

        '前頁ボタンの制御
        If page = 0 Then
            Button13.Enabled = False
        Else
            Button13.Enabled = True
        End If
        '次頁ボタンの制御
        If page = pageMax - 1 Then
            Button14.Enabled = False
        Else
            Button14.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' AutoZoom lets the control pick the scale that fits the page. No fixed Zoom value is set on
    ''' this path.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        PrintPreviewControl1.AutoZoom = True                '自動縮尺
        SetMenuItem(1)

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        PrintPreviewControl1.AutoZoom = False               '縮尺無効
        ' AutoZoom is switched off first so that the fixed zoom (2 = 200%) stays in effect. The
        ' number passed to SetMenuItem matches the menu item clicked.
        PrintPreviewControl1.Zoom = 2
        SetMenuItem(2)

    End Sub

    ''' <summary>
    ''' Each fixed-zoom handler follows the same order: AutoZoom off, then Zoom, then the matching
    ''' SetMenuItem number. Here 1.5 means 150%.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click

        PrintPreviewControl1.AutoZoom = False               '縮尺無効
        PrintPreviewControl1.Zoom = 1.5
        SetMenuItem(3)

    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click

        PrintPreviewControl1.AutoZoom = False               '縮尺無効
        PrintPreviewControl1.Zoom = 1
        ' A Zoom of 1 shows the page at 100%.
        SetMenuItem(4)

    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click

        PrintPreviewControl1.AutoZoom = False               '縮尺無効
        ' A Zoom of 0.75 shows the page at 75%.
        PrintPreviewControl1.Zoom = 0.75
        SetMenuItem(5)

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click

        PrintPreviewControl1.AutoZoom = False               '縮尺無効
        PrintPreviewControl1.Zoom = 0.5
        SetMenuItem(6)

    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click

        PrintPreviewControl1.AutoZoom = False               '縮尺無効
        ' A Zoom of 0.25 shows the page at 25%, the smallest of the menu choices.
        PrintPreviewControl1.Zoom = 0.25
        SetMenuItem(7)

    End Sub

    ''' <summary>
    ''' AppliEnd disposes all eight DataViews and all eight adapters, then closes the form. It is
    ''' reached from the Close button and after a direct print with PrintSwitch 1.
    ''' </summary>
    Private Sub AppliEnd()

        Me.DataView31.Dispose()
        Me.DataView32.Dispose()
        Me.DataView32_1.Dispose()
        Me.DataView32_2.Dispose()
        Me.DataView33.Dispose()
        Me.DataView34.Dispose()
        Me.DataView34_1.Dispose()
        Me.DataView34_2.Dispose()
        Me.odaShinseikun31.Dispose()
        Me.odaShinseikun32.Dispose()
        Me.odaShinseikun32_1.Dispose()
        Me.odaShinseikun32_2.Dispose()
        Me.odaShinseikun33.Dispose()
        Me.odaShinseikun34.Dispose()
        Me.odaShinseikun34_1.Dispose()
        Me.odaShinseikun34_2.Dispose()

        ' Close comes last, so the disposals above finish before the form's closing events run.
        Me.Close()
    End Sub
    ''' <summary>
    ''' PrintPage draws one page per event, chosen by PageAttr row num. Each layer first loads its
    ''' data with a PushTable call, then draws the fixed frame, then draws the data over it.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        '印刷

        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        ' PageUnit was just set to millimetres, so these are millimetre values. xmax (141 mm) is
        ' the width passed to every DrawKeisen call.
        xmax = 141
        ' posx and posy are reset on every event. Each page therefore starts 20 mm right of and 15
        ' mm below the LeftMargin and TopMargin offsets, whatever a previous page did.
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' num is a page cursor that survives between PrintPage events. Each event draws one page,
        ' sets HasMorePages and exits, so num must be reset to 0 before every Print() call. If num
        ' is already at or past pageMax, nothing is drawn and the run ends on a blank page.
        Do While num <= pageMax - 1
            'ページに表示する内容の取得
            LayerNum = Me.PageAttr(num, 0)
            ' page2 is only read for layer 2. The other layers ignore it.
            page2 = Me.PageAttr(num, 1)

            'レイヤー情報の設定
            'レイヤー割付
            Select Case LayerNum
                ' The frame has to be drawn before the data. PrintLayer31 calls Graphics.Clear,
                ' which would wipe out anything already drawn on the page.
                Case 1
                    '配列にデータを格納
                    PushTable31()
                    '描画処理
                    PrintLayer31(e)
                    PrintDataLayer31(e)
                ' PushTable32 runs for all three layer-2 sub-pages. page2 chooses which frame to
                ' draw and is also passed to PrintDataLayer32, so the data matches that frame. For
                ' example, a row holding (2, 2) draws PrintLayer32_1.
                Case 2
                    '配列にデータを格納
                    PushTable32()
                    '描画処理
                    Select Case page2
                        ' A page2 value outside 1 to 3 draws no frame, but PrintDataLayer32 is
                        ' still called with that value.
                        Case 1
                            PrintLayer32(e)
                        Case 2
                            PrintLayer32_1(e)
                        Case 3
                            PrintLayer32_2(e)
                    End Select
                    PrintDataLayer32(e, page2)
                Case 3
                    '配列にデータを格納
                    PushTable33()
                    '描画処理
                    PrintLayer33(e)
                    PrintDataLayer33(e)
                Case 4
                    '配列にデータを格納
                    PushTable34()
                    '描画処理
                    PrintLayer34(e)
                    PrintDataLayer34(e)
                ' An unknown layer draws nothing but still uses up a page number.
                Case Else
            End Select

            '改ページ処理
            num += 1
            ' The loop returns after one page whenever more remain. It only runs to completion on
            ' the last page.
            If num < pageMax Then
                e.HasMorePages = True
                Exit Do
            Else
                e.HasMorePages = False
            End If
        Loop

    End Sub
    ''' <summary>
    ''' PrintLayer31 draws the fixed frame and wording of the first face (第一面) in millimetres from
    ''' posx and posy. Only this layer clears the page to white first.
    ''' </summary>
    Private Sub PrintLayer31(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '*************************************************
        '印刷レイアウト 第二十六号様式
        '*************************************************
        Dim wPen As New System.Drawing.Pen(System.Drawing.Color.Black, 0.1)
        Dim sText As String
        Dim wSize As New SizeF
        Dim i As Integer
        Dim wPosy As Single

        '描画クリア
        e.Graphics.Clear(System.Drawing.Color.White)

        ' These two DrawKeisen rules at 121 and 148 mm enclose the supervisor statement and seal
        ' row drawn at 126 and 136.
        DrawKeisen(e, posx, posy + 121, 3, xmax)
        DrawKeisen(e, posx, posy + 148, 3, xmax)
        ' The check boxes sit in two columns at x+10 and x+70, on rows 155.5, 160.5 and 165.5. The
        ' third row has only the left box. Each label is drawn 3.6 mm right of its box on the same
        ' row.
        DrawCheckBox(e, posx + 10, posy + 155.5)
        DrawCheckBox(e, posx + 70, posy + 155.5)
        DrawCheckBox(e, posx + 10, posy + 160.5)
        DrawCheckBox(e, posx + 70, posy + 160.5)
        DrawCheckBox(e, posx + 10, posy + 165.5)
        ' The horizontal lines at 174, 196, 205 and 232 mm, with the verticals at x and x+142.5,
        ' make the lower box. Rows 174–196 hold the fee area, 196–205 the column headings, and
        ' 205–232 the entry rows.
        e.Graphics.DrawLine(wPen, posx, posy + 174, posx + 142.5F, posy + 174)
        e.Graphics.DrawLine(wPen, posx, posy + 196, posx + 142.5F, posy + 196)
        e.Graphics.DrawLine(wPen, posx, posy + 205, posx + 142.5F, posy + 205)
        e.Graphics.DrawLine(wPen, posx, posy + 232, posx + 142.5F, posy + 232)
        e.Graphics.DrawLine(wPen, posx, posy + 174, posx, posy + 232)
        e.Graphics.DrawLine(wPen, posx + 142.5F, posy + 174, posx + 142.5F, posy + 232)
        ' This draws two short rules at posy+214 and posy+223 (9 mm apart), only in the left and
        ' right columns. That gives room for the date, number and clerk-seal rows.
        For i = 0 To 1
            wPosy = posy + 9 * i + 214
            e.Graphics.DrawLine(wPen, posx, wPosy, posx + 37, wPosy)
            e.Graphics.DrawLine(wPen, posx + 105.5F, wPosy, posx + 142.5F, wPosy)
        Next
        ' These four dividers split the 196–232 mm box into the five columns labelled below.
        e.Graphics.DrawLine(wPen, posx + 37, posy + 196, posx + 37, posy + 232)
        ' The dividers at 37, 61.5, 84.5 and 105.5 give columns 37, 24.5, 23, 21 and 37 mm wide
        ' across the 142.5 mm box.
        e.Graphics.DrawLine(wPen, posx + 61.5F, posy + 196, posx + 61.5F, posy + 232)
        e.Graphics.DrawLine(wPen, posx + 84.5F, posy + 196, posx + 84.5F, posy + 232)
        e.Graphics.DrawLine(wPen, posx + 105.5F, posy + 196, posx + 105.5F, posy + 232)

        ' The header line sits at posy itself. Every other item on this page is placed relative to
        ' it.
        DrawStr(e, "第二十六号様式（第四条の八、第四条の十一の二関係）（Ａ４）", posx, posy, 9, 1)

        sText = "中間検査申請書"
        DrawPositionStr(e, sText, posx, posy + 33.5, 156, 16, 1)
        sText = "（第一面）"
        DrawPositionStr(e, sText, posx, posy + 45.5, 156, 9, 1)
        ' The three body lines are 5 mm apart, at 60.5, 65.5 and 70.5. Only the first is indented
        ' by 3.5 mm.
        DrawStr(e, "特定工程に係る工事を終えましたので、建築基準法第７条の３第２項又は第７条の４第１項", posx + 3.5, posy + 60.5, 9, 1)
        DrawStr(e, "（これらの規定を同法第８７条の２又は第８８条第１項において準用する場合を含む。）の規定", posx, posy + 65.5, 9, 1)
        DrawStr(e, "により、検査を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 70.5, 9, 1)
        DrawStr(e, "建築主事又は指定確認検査機関", posx + 3.5, posy + 80.6, 9, 1)
        DrawStr(e, "様", posx + 98.5, posy + 80.5, 9, 1)
        ' The date characters at x+100, 114.5, 125.5 and 136.5 leave gaps where the year, month
        ' and day values go.
        DrawStr(e, "平成", posx + 100, posy + 91, 9, 1)
        DrawStr(e, "年", posx + 114.5, posy + 91, 9, 1)
        DrawStr(e, "月", posx + 125.5, posy + 91, 9, 1)
        DrawStr(e, "日", posx + 136.5, posy + 91, 9, 1)
        DrawStr(e, "申請者氏名", posx + 8.5, posy + 106, 9, 1)
        DrawStr(e, "印", posx + 139.5, posy + 106, 9, 1)
        DrawStr(e, "第四面に記載の事項は、事実に相違ありません。", posx + 3.5, posy + 126, 9, 1)
        DrawStr(e, "工事監理者氏名", posx + 8.5, posy + 136, 9, 1)
        DrawStr(e, "印", posx + 139.5, posy + 136, 9, 1)
        DrawStr(e, "【検査を申請する建築物等】", posx, posy + 150.5, 9, 1)
        DrawStr(e, "建築物", posx + 13.6, posy + 155.5, 9, 1)
        DrawStr(e, "建築設備（昇降機）", posx + 73.6, posy + 155.5, 9, 1)
        DrawStr(e, "建築設備（昇降機以外）", posx + 13.6, posy + 160.5, 9, 1)
        DrawStr(e, "工作物（昇降機）", posx + 73.6, posy + 160.5, 9, 1)
        DrawStr(e, "工作物（法第８８条第１項）", posx + 13.6, posy + 165.5, 9, 1)
        ' Each heading is inset from its column's left line: 2.5 from 0, 37.5 from 37, 62.5 from
        ' 61.5, 87 from 84.5, and 108 from 105.5.
        DrawStr(e, "※手数料欄", posx + 2.5, posy + 176, 9, 1)
        DrawStr(e, "※受付欄", posx + 2.5, posy + 199.5, 9, 1)
        DrawStr(e, "※検査の特例欄", posx + 37.5, posy + 199.5, 9, 1)
        DrawStr(e, "※検査欄", posx + 62.5, posy + 199.5, 9, 1)
        DrawStr(e, "※決済欄", posx + 87, posy + 199.5, 9, 1)
        DrawStr(e, "※中間検査合格証欄", posx + 108, posy + 199.5, 9, 1)
        ' The right-column date row repeats the left one shifted by 105.5 mm. For example, 1
        ' becomes 106.5, 15 becomes 120.5, 24 becomes 129.5 and 33 becomes 138.5. Row 208.5 sits
        ' inside the 205–214 band.
        DrawStr(e, "平成", posx + 1, posy + 208.5, 9, 1)
        DrawStr(e, "年", posx + 15, posy + 208.5, 9, 1)
        DrawStr(e, "月", posx + 24, posy + 208.5, 9, 1)
        DrawStr(e, "日", posx + 33, posy + 208.5, 9, 1)
        DrawStr(e, "平成", posx + 106.5, posy + 208.5, 9, 1)
        DrawStr(e, "年", posx + 120.5, posy + 208.5, 9, 1)
        DrawStr(e, "月", posx + 129.5, posy + 208.5, 9, 1)
        DrawStr(e, "日", posx + 138.5, posy + 208.5, 9, 1)
        ' The number row at 217.5 sits in the 214–223 band, and the clerk-seal row at 226.5 sits
        ' in the 223–232 band.
        DrawStr(e, "第", posx + 2.5, posy + 217.5, 9, 1)
        DrawStr(e, "号", posx + 31, posy + 217.5, 9, 1)
        DrawStr(e, "第", posx + 108, posy + 217.5, 9, 1)
        DrawStr(e, "号", posx + 136.5, posy + 217.5, 9, 1)
        DrawStr(e, "係員印", posx + 2.5, posy + 226.5, 9, 1)
        DrawStr(e, "係員印", posx + 108, posy + 226.5, 9, 1)
        wPen.Dispose()
    End Sub
    ''' <summary>
    ''' PrintLayer32 draws the fixed wording of the second face. Unlike PrintLayer31, it does not
    ''' clear the page first.
    ''' </summary>
    Private Sub PrintLayer32(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '*************************************************
        '印刷レイアウト 第二面
        '*************************************************

        DrawKeisen(e, posx, posy + 10, 3, xmax)
        ' Each rule sits 4 mm above the heading that follows it: 10 to 14, 41.5 to 45.5, 81.8 to
        ' 85.8, 130.9 to 134.9, 175.6 to 179.6, and 215.9 to 219.9. The last argument is 3 for the
        ' first three rules and 2 for the rest.
        DrawKeisen(e, posx, posy + 41.5, 3, xmax)
        DrawKeisen(e, posx, posy + 81.8, 3, xmax)
        DrawKeisen(e, posx, posy + 130.9, 2, xmax)
        DrawKeisen(e, posx, posy + 175.6, 2, xmax)
        DrawKeisen(e, posx, posy + 215.9, 2, xmax)

        Dim sText As String

        sText = "（第二面）"
        DrawPositionStr(e, sText, posx, posy, 156, 9, 1)

        DrawStr(e, "建築主、設置者又は築造主等の概要", posx + 2.5, posy + 4.5, 9, 1)

        ' Field rows in every block are 4.4 mm apart. Here they fall at 14, 18.4, 22.8, 27.2, 31.6
        ' and 36.0.
        DrawStr(e, "【1.建築主、設置者又は築造主】", posx, posy + 14, 9, 1)
        DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7, posy + 18.4, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 22.8, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 27.2, 9, 1)
        DrawStr(e, "【ﾆ.住所】", posx + 7, posy + 31.6, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 36.0, 9, 1)

        DrawStr(e, "【2.代理者】", posx, posy + 45.5, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 49.9, 9, 1)
        ' These parenthesis pairs at x+43/55 and x+82/105 leave blanks between them for filled-in
        ' values. Moving them means moving the values too.
        DrawStr(e, "(", posx + 43, posy + 49.9, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 49.9, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 49.9, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 49.9, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 49.9, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 49.9, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 49.9, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 54.3, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 58.7, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 58.7, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 58.7, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 58.7, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 58.7, 9, 1)
        ' On the office-name row the second closing parenthesis is at 98.5, not 105. That leaves
        ' room for the longer label at 102.5 before the closing character at 139.
        DrawStr(e, ")", posx + 98.5, posy + 58.7, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 58.7, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 58.7, 9, 1)
        ' After the office-name row the pitch jumps to 8.8 mm (58.7 to 67.5), leaving one blank
        ' row for a second office line.
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 67.5, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 71.9, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 76.3, 9, 1)

        ' The representative-designer block repeats the agent layout 44.9 mm lower (49.9 to 94.6)
        ' and adds a seventh row at 125.4.
        DrawStr(e, "【3.設計者】", posx, posy + 85.8, 9, 1)
        DrawStr(e, "(代表となる設計者)", posx + 3.5, posy + 90.2, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 94.6, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 94.6, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 94.6, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 94.6, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 94.6, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 94.6, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 94.6, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 94.6, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 99, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 103.4, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 103.4, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 103.4, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 103.4, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 103.4, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 103.4, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 103.4, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 103.4, 9, 1)
        ' As in the agent block, the gap from the office-name row to the postal-code row is 8.8 mm
        ' (103.4 to 112.2) instead of 4.4 mm.
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 112.2, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 116.6, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 121.0, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 125.4, 9, 1)

        ' The first other-designer block starts 44.7 mm below the representative block (94.6 to
        ' 139.3). It has no separate heading of its own, so the headings stay at 85.8 and 134.9.
        DrawStr(e, "(その他の設計者)", posx + 3.5, posy + 134.9, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 139.3, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 139.3, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 139.3, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 139.3, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 139.3, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 139.3, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 139.3, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 139.3, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 143.7, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 148.1, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 148.1, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 148.1, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 148.1, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 148.1, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 148.1, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 148.1, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 148.1, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 156.9, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 161.3, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 165.7, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 170.1, 9, 1)

        ' The third and fourth other-designer blocks repeat the block at 139.3 shifted by 40.3 mm
        ' each (139.3, 179.6, 219.9). A new block would follow at 260.2.
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 179.6, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 179.6, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 179.6, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 179.6, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 179.6, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 179.6, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 179.6, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 179.6, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 184, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 188.4, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 188.4, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 188.4, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 188.4, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 188.4, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 188.4, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 188.4, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 188.4, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 197.2, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 201.6, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 206.0, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 210.4, 9, 1)

        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 219.9, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 219.9, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 219.9, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 219.9, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 219.9, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 219.9, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 219.9, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 219.9, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 224.3, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 228.7, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 228.7, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 228.7, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 228.7, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 228.7, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 228.7, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 228.7, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 228.7, 9, 1)
        ' The fourth block ends at posy+250.7, which is 265.7 mm plus TopMargin below the page
        ' origin. That makes it the lowest item drawn on this face.
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 237.5, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 241.9, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 246.3, 9, 1)
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 250.7, 9, 1)

    End Sub

End Class
