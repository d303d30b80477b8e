' Builds and shows a print preview of a construction-work notification form for the housing record
' whose HousingID equals SelectIndex, or prints it directly. The Load handler fills four tables,
' filters a DataView over each, and records one page kind (1 to 4) per page in PageAttr, counting
' pages in pageMax. Each PrintPage event then draws the page at index num through that kind's
' Push/PrintLayer/PrintDataLayer trio and advances num. Preview navigation moves the page counter
' and PrintPreviewControl1.StartPage together. num must be reset to 0 before every Print call,
' because PrintPage resumes from wherever num was left.
Partial Public Class PrintForm17
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナによって生成されたコード "

    'この呼び出しは Windows フォーム デザイナで必要です。
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Dialog whose settings are applied to PrintDocument1 when the print button is pressed; Load
    ''' assigns it the document but does not show it.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' Dataset that receives Table26 to Table29 from the four adapters during Load, before any
    ''' DataView filter is applied.
    ''' </summary>
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents odaShinseikun28 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun29 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun27 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun26 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Each of DataView26 to DataView29 is filtered to the selected HousingID in Load; its Count
    ''' decides whether, and how many times, that page kind goes into PageAttr.
    ''' </summary>
    Friend WithEvents DataView26 As System.Data.DataView
    Friend WithEvents DataView27 As System.Data.DataView
    Friend WithEvents DataView28 As System.Data.DataView
    Friend WithEvents DataView29 As System.Data.DataView
    ''' <summary>
    ''' Button_Click chooses the action by the button's TabIndex rather than by its name, so
    ''' Button11 must keep TabIndex 11, Button13 13 and Button14 14.
    ''' </summary>
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' page is the zero-based page shown in the preview; pageMax is the number of entries filled in
    ''' PageAttr.
    ''' </summary>
    Private page As Integer, pageMax As Integer
    ''' <summary>
    ''' Page kind of the page being drawn, copied from PageAttr(num) in PrintPage.
    ''' </summary>
    Private LayerNum As Integer
    ''' <summary>
    ''' Takes the RemovelApplication value of the first Table26 row, with DBNull read as 0; only the
    ''' value 1 lets Table29 add a page.
    ''' </summary>
    Private RemovelApplicationFlag As Integer
    ''' <summary>
    ''' Page kind per page index: 1 = Table26, 2 = Table27, 3 = one Table28 row, 4 = Table29.
    ''' Indices run from 0 to 200, so a record needing more than 201 pages would throw when Load
    ''' writes past the end.
    ''' </summary>
    Private PageAttr(200) As Integer
    ''' <summary>
    ''' Width in millimetres passed to every DrawKeisen call; PrintPage resets it on each page.
    ''' </summary>
    Private xmax As Single
    ''' <summary>
    ''' Top-left origin of the form in millimetres; PrintPage recomputes it for each page from the
    ''' fixed offsets and LeftMargin/TopMargin.
    ''' </summary>
    Private posx As Single, posy As Single
    ''' <summary>
    ''' Index into PageAttr of the next page PrintPage will draw; it is shared across PrintPage
    ''' events and reset to 0 before each print run.
    ''' </summary>
    Private num As Integer
    ''' <summary>
    ''' Set in Load to a half-width space (pad) and a full-width space (kpad).
    ''' </summary>
    Private pad As String, kpad As String
    ''' <summary>
    ''' Count of Table28 pages added so far; it becomes the running number stored in wRidgeNum.
    ''' </summary>
    Private wMaxRidgeNum As Integer
    ''' <summary>
    ''' For each Table28 page index, its 1-based order among the Table28 pages. For example, with
    ''' two Table26/Table27 pages first and three Table28 rows, wRidgeNum(2..4) = 1, 2, 3.
    ''' </summary>
    Private wRidgeNum(200) As Integer

    '施工者情報各コントロールの設定
    Private Sub PrintForm17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while the page list is built, so a record with no pages can close
        ' without ever appearing.
        Me.Visible = False	'非表示
        ' The wait cursor stays until the four fills and filters finish, where the cursor is reset
        ' to Default.
        Cursor.Current = Cursors.WaitCursor
        'モードが閲覧時、印刷は無効にする。
        If RunMode = -1 Then 'RunMode=-1閲覧モード、2修正モード、1新規モード
            ' In viewing mode (RunMode -1) the print button is disabled; new (1) and edit (2)
            ' modes enable it.
            Button11.Enabled = False 'Button11は印刷ボタン
        Else
            Button11.Enabled = True
        End If

        ' Half-width and full-width space strings used as padding.
        pad = " "
        kpad = "　"

        Me.Text = "印刷プレビュー"
        ' The preview window has a fixed 408×600 size; AutoZoom below fits the page to it.
        Me.Height = 600 			   'フォーム高さ決定
        Me.Width = 408						   'フォーム幅決定

        PrintPreviewControl1.UseAntiAlias = True
        ' The form is laid out for portrait A4, so landscape is turned off before any page is
        ' drawn.
        PrintDocument1.DefaultPageSettings.Landscape = False
        ' データセットの DataTable にデータをロードする
        odaShinseikun26.Fill(dsShinseikun, "Table26")
        odaShinseikun27.Fill(dsShinseikun, "Table27")
        odaShinseikun28.Fill(dsShinseikun, "Table28")
        odaShinseikun29.Fill(dsShinseikun, "Table29")

        Dim intI As Integer
        Dim intNo As Integer

        'ページ１枚に付き２つの処理が行われる。
        pageMax = 0
        RemovelApplicationFlag = 0	'初期化

        Dim strRowFilter As String
        ' The row filter is a numeric comparison; with SelectIndex 12 it reads "HousingID = 12",
        ' and the same filter is reused for all four views.
        strRowFilter = "HousingID = " & SelectIndex
        '基本情報ビューに設定する。
        DataView26.RowFilter = strRowFilter	'データを抽出

        ' Pages are appended in a fixed order (Table26, Table27, each Table28 row, then Table29),
        ' and that order becomes the page order in preview and print.
        intNo = DataView26.Count
        If intNo > 0 Then
            PageAttr(pageMax) = 1         '基本情報
            pageMax += 1
            ' Only the first matching Table26 row is read. The flag decides later whether the
            ' Table29 page is included.
            If IsDBNull(DataView26(0).Item("RemovelApplication")) Then
                RemovelApplicationFlag = 0
            Else
                RemovelApplicationFlag = DataView26(0).Item("RemovelApplication")	'除却工事の記入の有無
            End If
        End If

        DataView27.RowFilter = strRowFilter

        ' However many Table27 rows match, at most one Table27 page is added.
        intNo = DataView27.Count
        If intNo > 0 Then
            PageAttr(pageMax) = 2          '敷地の面積
            pageMax += 1
        End If

        DataView28.RowFilter = strRowFilter

        intNo = DataView28.Count
        ' Reset before counting, so the Table28 running numbers always start at 1 for this record.
        wMaxRidgeNum = 0
        If intNo > 0 Then
            'ページ上部の処理に必要な印刷情報
            For intI = 0 To intNo - 1       'その他選択数を取得
                PageAttr(pageMax) = 3         '工作物
                wRidgeNum(pageMax) = wMaxRidgeNum + 1   'その他一覧の表示順No末尾に付与
                pageMax += 1
                wMaxRidgeNum += 1
            Next intI
        End If

        '除却工事が「有り」の場合に表示する。
        If RemovelApplicationFlag = 1 Then
            ' The Table29 view is filtered and counted only when the first Table26 row has
            ' RemovelApplication = 1; otherwise that table never adds a page.
            DataView29.RowFilter = strRowFilter

            intNo = DataView29.Count
            If intNo > 0 Then
                PageAttr(pageMax) = 4         '除却工事
                pageMax += 1
            End If
        End If

        Cursor.Current = Cursors.Default
        ' No matching rows in any table gives pageMax 0, and the form closes before it is shown.
        If pageMax < 1 Then	'サーファイルレコード処理'増築などで追加
            Me.Close()
            Exit Sub
        End If
        Me.Visible = True

        page = 0	 'ページ
        num = 0		'レイヤー数
        ' The counter is 1-based for display; for example, the first of six pages shows "1/6".
        TextBox1.Text = page + 1 & "/" & pageMax

        ' The preview opens in fit-to-window mode, and SetMenuItem(1) marks the matching menu
        ' entry.
        PrintPreviewControl1.AutoZoom = True	'サイズに合わせる
        SetMenuItem(1)				'表示サイズ初期値セット

        ' The document prints to the printer name held in CurrentPrinterName, both in preview and
        ' in direct printing.
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' PrintSwitch 0 shows the preview; 1 prints every page at once with no dialog and then
        ' closes the form. Any other value only leaves the form visible.
        Select Case PrintSwitch
            Case 0		'プレビューの場合
                PrintPreviewControl1.Show()
                SetForwardReverse()
            Case 1      'プリンタの場合
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' Print raises PrintPage once per page until HasMorePages is False; num was just
                ' reset to 0, so it starts at the first page.
                PrintDocument1.Print()
                ' In direct-print mode the form disposes its views and adapters and closes right
                ' after printing, from inside Load.
                AppliEnd()
        End Select
    End Sub

    'キャプション「前へ」「次へ」閉じるのクリック-------------------------------
    'キャプション「印刷」「印刷ボタンをクリック
    '---------------------------------------------------------------------------
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click

        ' Late-bound read of the sender's TabIndex; 11 prints, 13 and 14 page backward and
        ' forward, 15 opens help and 16 closes.
        Select Case CInt(sender.tabindex)
            Case 11			'印刷ボタン処理
                '助成金一覧印刷処理で、然るべきコードの流用
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub

                ' num is reset after the dialog returns OK, so each print run walks PageAttr from
                ' the first page even after a preview.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController prints without the status dialog that Windows Forms
                ' shows by default.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()

            Case 13			'１ページ前へボタン処理
                ' Already on the first page, so the click does nothing; SetForwardReverse normally
                ' keeps this button disabled there anyway.
                If page <= 0 Then	'２ページ以上ある場合
                    Exit Sub
                End If

                page -= 1
                TextBox1.Text = page + 1 & "/" & pageMax
                ' StartPage is zero-based like page, so the preview and the counter text stay in
                ' step.
                PrintPreviewControl1.StartPage = page
                SetForwardReverse()				'前へ「次へのボタン操作

            Case 14			'１ページ次へボタン処理
                ' Stops at the last index, pageMax - 1; with pageMax 6, page stops at 5 and the
                ' text shows "6/6".
                If page >= pageMax - 1 Then	'２ページ以上ある場合
                    Exit Sub
                End If
                page += 1
                TextBox1.Text = page + 1 & "/" & pageMax
                PrintPreviewControl1.StartPage = page
                SetForwardReverse()				'前へ「次へのボタン操作

            Case 15			'ヘルプ表示

                ' Opens the PrintPreview topic from the help file named by
                ' HelpProvider1.HelpNamespace, using a new control as the parent.
                Help.ShowHelp(New Windows.Forms.Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")

            Case 16			'画面を閉じる
                ' Disposes the data objects and closes the form.
                AppliEnd()

        End Select
    End Sub

    '前へ、次へボタンの操作------------------------------------------------------
    '印刷プレビュー対応
    '---------------------------------------------------------------------------
    Private Sub SetForwardReverse()
        '１ページ目の場合は前へボタン使用不可
        If page = 0 Then
            ' Previous is disabled on page 0; with a single page, both Previous and Next end up
            ' disabled.
            Button13.Enabled = False
        Else
            Button13.Enabled = True
        End If

        '最終ページの場合は次へボタン使用不可
        If page = pageMax - 1 Then
            ' Next is disabled on the last index; for example, with pageMax 6, page 5 disables it.
            Button14.Enabled = False
        Else
            Button14.Enabled = True
        End If
    End Sub

    Private Sub MenuItem1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem1.Click
        ' Fit-to-window mode; the other menu items turn AutoZoom off before setting a fixed Zoom.
        PrintPreviewControl1.AutoZoom = True	'メニュー　サイズに合わせる

        SetMenuItem(1)				'表示サイズ選択内部処理
    End Sub

    Private Sub MenuItem2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem2.Click
        PrintPreviewControl1.AutoZoom = False
        ' Zoom is a scale factor, so 2 gives 200%; SetMenuItem(2) updates the checked menu entry.
        PrintPreviewControl1.Zoom = 2 				 'メニュー　200%

        SetMenuItem(2)				'表示サイズ選択内部処理

    End Sub

    Private Sub MenuItem3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem3.Click
        PrintPreviewControl1.AutoZoom = False
        ' 1.5 gives 150%.
        PrintPreviewControl1.Zoom = 1.5 			'メニュー　150%

        SetMenuItem(3)				'表示サイズ選択内部処理

    End Sub

    Private Sub MenuItem4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem4.Click
        PrintPreviewControl1.AutoZoom = False
        ' 1.0 gives 100%.
        PrintPreviewControl1.Zoom = 1.0 				 'メニュー　100%

        SetMenuItem(4)				'表示サイズ選択内部処理

    End Sub

    Private Sub MenuItem5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem5.Click
        PrintPreviewControl1.AutoZoom = False
        ' 0.75 gives 75%.
        PrintPreviewControl1.Zoom = 0.75 				'メニュー　75%

        SetMenuItem(5)				'表示サイズ選択内部処理

    End Sub

    Private Sub MenuItem6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem6.Click
        PrintPreviewControl1.AutoZoom = False
        ' 0.5 gives 50%.
        PrintPreviewControl1.Zoom = 0.5 				'メニュー　50%

        SetMenuItem(6)				'表示サイズ選択内部処理

    End Sub

    Private Sub MenuItem7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem7.Click
        PrintPreviewControl1.AutoZoom = False
        ' 0.25 gives 25%.
        PrintPreviewControl1.Zoom = 0.25 				'メニュー　25%

        SetMenuItem(7)				'表示サイズ選択内部処理

    End Sub

    Private Sub AppliEnd()	'終了処理
        'データビューの停止、解放
        DataView26.Dispose()
        DataView27.Dispose()
        DataView28.Dispose()
        DataView29.Dispose()
        'OLEﾃﾞｰﾀｱﾀﾞﾌﾟﾀの停止、解放
        odaShinseikun26.Dispose()
        odaShinseikun27.Dispose()
        odaShinseikun28.Dispose()
        odaShinseikun29.Dispose()
        '組込関数Closeで終了処理をきめ細やかに
        Me.Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' All coordinates and lengths below are read as millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' xmax, posx and posy are reset on every page, so each layer draws from the same origin.
        xmax = 141 'A4
        ' The page origin is a fixed 20 mm left and 15 mm top offset plus LeftMargin and
        ' TopMargin.
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' Both branches at the end of the loop exit it, so each PrintPage call draws exactly one
        ' page: PageAttr(num). If num is already at or past pageMax, nothing is drawn and
        ' HasMorePages stays at its default.
        While num <= pageMax - 1


            ' The page kind selects which trio of calls draws this page. A value outside 1 to 4
            ' draws nothing but still uses up a page.
            LayerNum = PageAttr(num)

            'デーブル情報の事前プッシュ
            Select Case LayerNum		 '選択情報項目
                Case 1
                    ' For each kind, the table's data is prepared first, then the fixed form layer
                    ' is drawn, then the data layer is drawn over it; this order must be kept.
                    PushTable26()  '建築物毎データ（住込）
                    PrintLayer26(e) 'レイヤー処理
                    PrintDataLayer26(e) 'データレイヤー処理
                Case 2
                    PushTable27()  '建築物毎データ（その他）
                    PrintLayer27(e) 'レイヤー処理
                    PrintDataLayer27(e) 'データレイヤー処理
                Case 3
                    PushTable28()  '法定該当工作物
                    PrintLayer28(e) 'レイヤー処理
                    PrintDataLayer28(e) 'データレイヤー処理
                Case 4
                    PushTable29()  '除却工事
                    PrintLayer29(e) 'レイヤー処理
                    PrintDataLayer29(e) 'データレイヤー処理
            End Select

            ' num moves forward once per page; with pageMax 6, drawing index 5 makes num 6 and
            ' ends the job.
            num = num + 1					'選択した住込一連の処理終了
            If num >= pageMax Then		   'レイヤー数以降に達した場合を処理
                ' No further PrintPage event will follow; num stays at pageMax until it is reset
                ' before the next print.
                e.HasMorePages = False 'プリンタ用
                Exit While
            End If
            ' Asks the print engine for another PrintPage event, which will draw PageAttr(num).
            e.HasMorePages = True 'プリンタ用
            Exit While
        End While

    End Sub

    ''' <summary>
    ''' Draws the fixed layout of the first side: it clears the page to white, draws six horizontal
    ''' rules that split it into the applicant, contractor, supervisor, building-confirmation and
    ''' demolition-contractor blocks, then places the title and the labels of each block at
    ''' millimetre offsets from posx/posy.
    ''' </summary>
    Private Sub PrintLayer26(ByVal e As System.Drawing.Printing.PrintPageEventArgs)	'※台帳写の場合使用不可

        Dim peng As Pen

        peng = New Pen(Color.Black, 0.1)
        ' Clearing to white before anything else gives the page a white background under every
        ' later line and label.
        e.Graphics.Clear(Color.White)
        'データ以外のレイヤー処理

        DrawKeisen(e, posx, posy + 56.5, 3, xmax)
        ' The rules follow the label groups: each block's heading sits about 3.5 mm below its
        ' rule, for example the rule at 56.5 mm and the applicant heading at 60 mm.
        DrawKeisen(e, posx, posy + 82.5, 3, xmax)
        DrawKeisen(e, posx, posy + 112.5, 3, xmax)
        DrawKeisen(e, posx, posy + 142.5, 3, xmax)
        DrawKeisen(e, posx, posy + 164.5, 3, xmax)
        DrawKeisen(e, posx, posy + 194.5, 3, xmax)

        ' Form number label at the top-left origin.
        DrawStr(e, "第四十号様式（第八条関係）（Ａ４）", posx, posy, 9, 1)

        Dim strItem As String = "建築基準法第１５条第１項の規定による"
        ' The next three headings go through DrawPositionStr with 156 as an extra argument, unlike
        ' the plain DrawStr labels; the title at size 16 sits between two size-9 lines.
        DrawPositionStr(e, strItem, posx, posy + 13.5, 156, 9, 1)

        strItem = "建築工事届"
        DrawPositionStr(e, strItem, posx, posy + 21, 156, 16, 1)

        strItem = "（第一面）"
        DrawPositionStr(e, strItem, posx, posy + 30, 156, 9, 1)

        ' Blank date fields: the year, month and day marks are spaced 11 mm apart (114.5, 125.5,
        ' 136.5), leaving room for the digits that the data layer fills in.
        DrawStr(e, "平成", posx + 100, posy + 42.5, 9, 1)
        DrawStr(e, "年", posx + 114.5, posy + 42.5, 9, 1)
        DrawStr(e, "月", posx + 125.5, posy + 42.5, 9, 1)
        DrawStr(e, "日", posx + 136.5, posy + 42.5, 9, 1)
        DrawStr(e, "知事　様", posx + 50, posy + 46, 9, 1)

        ' Inside each block the heading sits at x + 4 and the field labels at x + 14.5, spaced 4
        ' mm apart down the page.
        DrawStr(e, "建築主", posx + 4, posy + 60, 9, 1)
        DrawStr(e, "氏名", posx + 14.5, posy + 64, 9, 1)
        DrawStr(e, "印", posx + 136.5, posy + 64, 9, 1)
        DrawStr(e, "郵便番号", posx + 14.5, posy + 68, 9, 1)
        DrawStr(e, "住所", posx + 14.5, posy + 72, 9, 1)
        DrawStr(e, "電話番号", posx + 14.5, posy + 76, 9, 1)

        DrawStr(e, "工事施工者（設計者又は代理人）", posx + 4, posy + 86, 9, 1)
        DrawStr(e, "氏名", posx + 14.5, posy + 90, 9, 1)
        DrawStr(e, "営業所名（建築士事務所名）", posx + 14.5, posy + 94, 9, 1)
        DrawStr(e, "郵便番号", posx + 14.5, posy + 98, 9, 1)
        DrawStr(e, "所在地", posx + 14.5, posy + 102, 9, 1)
        DrawStr(e, "電話番号", posx + 14.5, posy + 106, 9, 1)

        DrawStr(e, "工事監理者", posx + 4, posy + 116, 9, 1)
        DrawStr(e, "氏名", posx + 14.5, posy + 120, 9, 1)
        DrawStr(e, "営業所名（建築士事務所名）", posx + 14.5, posy + 124, 9, 1)
        DrawStr(e, "郵便番号", posx + 14.5, posy + 128, 9, 1)
        DrawStr(e, "所在地", posx + 14.5, posy + 132, 9, 1)
        DrawStr(e, "電話番号", posx + 14.5, posy + 136, 9, 1)

        DrawStr(e, "建築確認", posx + 4, posy + 146, 9, 1)
        DrawStr(e, "確認済証番号", posx + 14.5, posy + 150, 9, 1)
        ' The number field is framed by the two characters at 57 mm and 93.5 mm; the issue-date
        ' row below uses the same x positions for its era and day marks.
        DrawStr(e, "第", posx + 57, posy + 150, 9, 1)
        DrawStr(e, "号", posx + 93.5, posy + 150, 9, 1)
        DrawStr(e, "確認済証交付年月日", posx + 14.5, posy + 154, 9, 1)
        DrawStr(e, "平成", posx + 57, posy + 154, 9, 1)
        DrawStr(e, "年", posx + 71.5, posy + 154, 9, 1)
        DrawStr(e, "月", posx + 82.5, posy + 154, 9, 1)
        DrawStr(e, "日", posx + 93.5, posy + 154, 9, 1)
        DrawStr(e, "確認済証交付者", posx + 14.5, posy + 158, 9, 1)

        DrawStr(e, "除却工事施工者", posx + 4, posy + 168, 9, 1)
        DrawStr(e, "氏名", posx + 14.5, posy + 172, 9, 1)
        DrawStr(e, "印", posx + 136.5, posy + 172, 9, 1)
        DrawStr(e, "営業所名", posx + 14.5, posy + 176, 9, 1)
        DrawStr(e, "郵便番号", posx + 14.5, posy + 180, 9, 1)
        DrawStr(e, "所在地", posx + 14.5, posy + 184, 9, 1)
        DrawStr(e, "電話番号", posx + 14.5, posy + 188, 9, 1)

        ' This label sits 3 mm below the last rule, at 194.5 mm.
        DrawStr(e, "※受付経由機関記載欄", posx, posy + 197.5, 9, 1)
        ' The pen is created at the start of the method and disposed here.
        peng.Dispose()
    End Sub

    'レイヤー処理 ''2007/06/06 背表紙の複数記載
    Private Sub PrintLayer27(ByVal e As System.Drawing.Printing.PrintPageEventArgs)	'※台帳写の場合使用不可

        'データ以外のレイヤー処理

        DrawKeisen(e, posx, posy + 6.5, 3, xmax)
        ' Draws the fixed layout of the second side: eight horizontal rules, starting with one at
        ' 6.5 mm, separate sections 1 to 7, and each section heading sits 2.5 mm below its rule.
        DrawKeisen(e, posx, posy + 59.5, 3, xmax)
        DrawKeisen(e, posx, posy + 85.5, 3, xmax)
        DrawKeisen(e, posx, posy + 107, 3, xmax)
        DrawKeisen(e, posx, posy + 115, 3, xmax)
        DrawKeisen(e, posx, posy + 132, 3, xmax)
        DrawKeisen(e, posx, posy + 234.5, 3, xmax)
        DrawKeisen(e, posx, posy + 242.5, 3, xmax)

        Dim strItem As String = "（第二面）"
        ' The "second side" heading goes through DrawPositionStr with 156 as an extra argument.
        DrawPositionStr(e, strItem, posx, posy, 156, 9, 1)

        ' Section headings sit at posx, sub-item headings at posx + 7, and numbered choices from
        ' posx + 23 onward, so a choice's x position shows which sub-item it belongs to.
        DrawStr(e, "【1.建築主】", posx, posy + 9, 9, 1)
        DrawStr(e, "【ｲ.種別】", posx + 7, posy + 13.5, 9, 1)
        DrawStr(e, "(1) 国", posx + 23, posy + 13.5, 9, 1)
        DrawStr(e, "(2) 都道府県", posx + 36, posy + 13.5, 9, 1)
        DrawStr(e, "(3) 市区町村", posx + 60, posy + 13.5, 9, 1)
        DrawStr(e, "(4) 会社", posx + 23, posy + 18, 9, 1)
        DrawStr(e, "(5) 会社でない団体", posx + 40, posy + 18, 9, 1)
        DrawStr(e, "(6) 個人", posx + 74, posy + 18, 9, 1)
        DrawStr(e, "【ﾛ.業種】", posx + 7, posy + 22.5, 9, 1)
        ' The industry choices wrap across rows 4.5 mm apart (22.5 to 49.5), each row holding as
        ' many choices as fit.
        DrawStr(e, "(1) 農林水産業", posx + 23, posy + 22.5, 9, 1)
        DrawStr(e, "(2) 鉱業、砕石業、砂利採取業、建設業", posx + 50.5, posy + 22.5, 9, 1)
        DrawStr(e, "(3) 製造業", posx + 114, posy + 22.5, 9, 1)
        DrawStr(e, "(4) 電気・ガス・熱供給・水道業", posx + 23, posy + 27, 9, 1)
        DrawStr(e, "(5) 情報通信業", posx + 76.5, posy + 27, 9, 1)
        DrawStr(e, "(6) 運輸業", posx + 102.5, posy + 27, 9, 1)
        DrawStr(e, "(7) 卸売業・小売業", posx + 23, posy + 31.5, 9, 1)
        DrawStr(e, "(8) 金融・保険業", posx + 57, posy + 31.5, 9, 1)
        DrawStr(e, "(9) 不動産業", posx + 86, posy + 31.5, 9, 1)
        DrawStr(e, "(10) 宿泊業、飲食サービス業", posx + 23, posy + 36, 9, 1)
        DrawStr(e, "(11) 医療、福祉", posx + 72, posy + 36, 9, 1)
        DrawStr(e, "(12) 教育、学習支援業", posx + 23, posy + 40.5, 9, 1)
        DrawStr(e, "(13) その他のサービス業", posx + 23, posy + 45, 9, 1)
        DrawStr(e, "(14) 国家公務、地方公務", posx + 66, posy + 45, 9, 1)
        DrawStr(e, "(15) 他に分類されないもの", posx + 23, posy + 49.5, 9, 1)
        DrawStr(e, "【ﾊ.資本の額又は出資の総額】", posx + 7, posy + 54, 9, 1)

        DrawStr(e, "【2.敷地の位置】", posx, posy + 62, 9, 1)
        DrawStr(e, "【ｲ.地名地番】", posx + 7, posy + 66.5, 9, 1)
        DrawStr(e, "【ﾛ.都市計画】", posx + 7, posy + 71, 9, 1)
        DrawStr(e, "(1) 市街化区域", posx + 32, posy + 71, 9, 1)
        DrawStr(e, "(2) 市街化調整区域", posx + 59.5, posy + 71, 9, 1)
        DrawStr(e, "(3) 区域区分非設定都市計画区域", posx + 32, posy + 75.5, 9, 1)
        DrawStr(e, "(4) 準都市計画区域", posx + 88, posy + 75.5, 9, 1)
        DrawStr(e, "(5) 都市計画区域及び準都市計画区域外", posx + 32, posy + 80, 9, 1)

        DrawStr(e, "【3.工事予定期間】", posx, posy + 88, 9, 1)
        ' Start and end date rows are 4.5 mm apart, with the duration in months on a third row
        ' that reuses the month column at 46/57 mm.
        DrawStr(e, "平成", posx + 32, posy + 92.5, 9, 1)
        DrawStr(e, "年", posx + 46, posy + 92.5, 9, 1)
        DrawStr(e, "月", posx + 57, posy + 92.5, 9, 1)
        DrawStr(e, "日 から", posx + 68, posy + 92.5, 9, 1)
        DrawStr(e, "平成", posx + 32, posy + 97, 9, 1)
        DrawStr(e, "年", posx + 46, posy + 97, 9, 1)
        DrawStr(e, "月", posx + 57, posy + 97, 9, 1)
        DrawStr(e, "日 まで", posx + 68, posy + 97, 9, 1)
        DrawStr(e, "年", posx + 46, posy + 101.5, 9, 1)
        DrawStr(e, "月間", posx + 57, posy + 101.5, 9, 1)

        DrawStr(e, "【4.工事種別】", posx, posy + 109.5, 9, 1)
        DrawStr(e, "(1) 新築", posx + 32, posy + 109.5, 9, 1)
        DrawStr(e, "(2) 増築", posx + 48.5, posy + 109.5, 9, 1)
        DrawStr(e, "(3) 改築", posx + 65.5, posy + 109.5, 9, 1)
        DrawStr(e, "(4) 移転", posx + 82, posy + 109.5, 9, 1)

        DrawStr(e, "【5.主要用途】", posx, posy + 117.5, 9, 1)
        DrawStr(e, "(1) 居住専用建築物", posx + 32, posy + 117.5, 9, 1)
        ' Each purpose line has a bracket pair at 73 and 88 mm, leaving a 15 mm gap.
        DrawStr(e, "(", posx + 73, posy + 117.5, 9, 1)
        DrawStr(e, ")", posx + 88, posy + 117.5, 9, 1)
        DrawStr(e, "(2) 居住産業併用建築物", posx + 32, posy + 122, 9, 1)
        DrawStr(e, "(", posx + 73, posy + 122, 9, 1)
        DrawStr(e, ")", posx + 88, posy + 122, 9, 1)
        DrawStr(e, "(3) 産業専用建築物", posx + 32, posy + 126.5, 9, 1)
        DrawStr(e, "(", posx + 73, posy + 126.5, 9, 1)
        DrawStr(e, ")", posx + 88, posy + 126.5, 9, 1)

        ' Section 6 is laid out in three parallel columns, one per building, starting at x + 43, x
        ' + 77.5 and x + 111.5; every choice label is repeated once per column.
        DrawStr(e, "【6.一の建築物ごとの内容】", posx, posy + 134.5, 9, 1)
        DrawStr(e, "【ｲ.番号】", posx + 7, posy + 139, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 139, 9, 1)
        DrawStr(e, ")", posx + 75, posy + 139, 9, 1)
        DrawStr(e, "(", posx + 77.5, posy + 139, 9, 1)
        DrawStr(e, ")", posx + 109.5, posy + 139, 9, 1)
        DrawStr(e, "(", posx + 111.5, posy + 139, 9, 1)
        DrawStr(e, ")", posx + 143.5, posy + 139, 9, 1)

        DrawStr(e, "【ﾛ.用途】", posx + 7, posy + 143.5, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 143.5, 9, 1)
        DrawStr(e, ")", posx + 75, posy + 143.5, 9, 1)
        DrawStr(e, "(", posx + 77.5, posy + 143.5, 9, 1)
        DrawStr(e, ")", posx + 109.5, posy + 143.5, 9, 1)
        DrawStr(e, "(", posx + 111.5, posy + 143.5, 9, 1)
        DrawStr(e, ")", posx + 143.5, posy + 143.5, 9, 1)
        DrawStr(e, "(1) 事務所等", posx + 43, posy + 148, 9, 1)
        DrawStr(e, "(1) 事務所等", posx + 77.5, posy + 148, 9, 1)
        DrawStr(e, "(1) 事務所等", posx + 111.5, posy + 148, 9, 1)
        DrawStr(e, "(2) 物品販売業を", posx + 43, posy + 152.5, 9, 1)
        DrawStr(e, "(2) 物品販売業を", posx + 77.5, posy + 152.5, 9, 1)
        DrawStr(e, "(2) 物品販売業を", posx + 111.5, posy + 152.5, 9, 1)
        DrawStr(e, "営む店舗等", posx + 48, posy + 157, 9, 1)
        DrawStr(e, "営む店舗等", posx + 82.5, posy + 157, 9, 1)
        DrawStr(e, "営む店舗等", posx + 116.5, posy + 157, 9, 1)
        DrawStr(e, "(3) 工場、作業場", posx + 43, posy + 161.5, 9, 1)
        DrawStr(e, "(3) 工場、作業場", posx + 77.5, posy + 161.5, 9, 1)
        DrawStr(e, "(3) 工場、作業場", posx + 111.5, posy + 161.5, 9, 1)
        DrawStr(e, "(4) 倉庫", posx + 43, posy + 166, 9, 1)
        DrawStr(e, "(4) 倉庫", posx + 77.5, posy + 166, 9, 1)
        DrawStr(e, "(4) 倉庫", posx + 111.5, posy + 166, 9, 1)
        DrawStr(e, "(5) 学校", posx + 43, posy + 170.5, 9, 1)
        DrawStr(e, "(5) 学校", posx + 77.5, posy + 170.5, 9, 1)
        DrawStr(e, "(5) 学校", posx + 111.5, posy + 170.5, 9, 1)
        DrawStr(e, "(6) 病院、診療所", posx + 43, posy + 175, 9, 1)
        DrawStr(e, "(6) 病院、診療所", posx + 77.5, posy + 175, 9, 1)
        DrawStr(e, "(6) 病院、診療所", posx + 111.5, posy + 175, 9, 1)
        DrawStr(e, "(9) その他", posx + 43, posy + 179.5, 9, 1)
        DrawStr(e, "(9) その他", posx + 77.5, posy + 179.5, 9, 1)
        DrawStr(e, "(9) その他", posx + 111.5, posy + 179.5, 9, 1)
        DrawStr(e, "【ﾊ.工事部分の構造】", posx + 7, posy + 184, 9, 1)
        DrawStr(e, "(1) 木造", posx + 43, posy + 184, 9, 1)
        DrawStr(e, "(1) 木造", posx + 77.5, posy + 184, 9, 1)
        DrawStr(e, "(1) 木造", posx + 111.5, posy + 184, 9, 1)
        DrawStr(e, "(2) 鉄骨鉄筋ｺﾝｸﾘｰﾄ造", posx + 43, posy + 188.5, 9, 1)
        DrawStr(e, "(2) 鉄骨鉄筋ｺﾝｸﾘｰﾄ造", posx + 77.5, posy + 188.5, 9, 1)
        DrawStr(e, "(2) 鉄骨鉄筋ｺﾝｸﾘｰﾄ造", posx + 111.5, posy + 188.5, 9, 1)
        DrawStr(e, "(3) 鉄筋ｺﾝｸﾘｰﾄ造", posx + 43, posy + 193, 9, 1)
        DrawStr(e, "(3) 鉄筋ｺﾝｸﾘｰﾄ造", posx + 77.5, posy + 193, 9, 1)
        DrawStr(e, "(3) 鉄筋ｺﾝｸﾘｰﾄ造", posx + 111.5, posy + 193, 9, 1)
        DrawStr(e, "(4) 鉄骨造", posx + 43, posy + 197.5, 9, 1)
        DrawStr(e, "(4) 鉄骨造", posx + 77.5, posy + 197.5, 9, 1)
        DrawStr(e, "(4) 鉄骨造", posx + 111.5, posy + 197.5, 9, 1)
        DrawStr(e, "(5) ｺﾝｸﾘｰﾄﾌﾞﾛｯｸ造", posx + 43, posy + 202, 9, 1)
        DrawStr(e, "(5) ｺﾝｸﾘｰﾄﾌﾞﾛｯｸ造", posx + 77.5, posy + 202, 9, 1)
        DrawStr(e, "(5) ｺﾝｸﾘｰﾄﾌﾞﾛｯｸ造", posx + 111.5, posy + 202, 9, 1)
        DrawStr(e, "(6) その他", posx + 43, posy + 206.5, 9, 1)
        DrawStr(e, "(6) その他", posx + 77.5, posy + 206.5, 9, 1)
        DrawStr(e, "(6) その他", posx + 111.5, posy + 206.5, 9, 1)
        DrawStr(e, "【ﾆ.工事部分の床面積", posx + 7, posy + 211, 9, 1)
        DrawStr(e, "の合計】", posx + 12.5, posy + 215.5, 9, 1)
        ' The closing brackets sit 31 mm after the opening ones in every column (43 to 74, 76.5 to
        ' 107.5, 110 to 141), so the value columns have equal widths.
        DrawStr(e, "(", posx + 43, posy + 215.5, 9, 1)
        DrawStr(e, ")", posx + 74, posy + 215.5, 9, 1)
        DrawStr(e, "(", posx + 76.5, posy + 215.5, 9, 1)
        DrawStr(e, ")", posx + 107.5, posy + 215.5, 9, 1)
        DrawStr(e, "(", posx + 110, posy + 215.5, 9, 1)
        DrawStr(e, ")", posx + 141, posy + 215.5, 9, 1)
        DrawStr(e, "【ﾎ.建築工事費予定額】", posx + 7, posy + 220, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 220, 9, 1)
        DrawStr(e, ")", posx + 74, posy + 220, 9, 1)
        DrawStr(e, "(", posx + 76.5, posy + 220, 9, 1)
        DrawStr(e, ")", posx + 107.5, posy + 220, 9, 1)
        DrawStr(e, "(", posx + 110, posy + 220, 9, 1)
        DrawStr(e, ")", posx + 141, posy + 220, 9, 1)
        DrawStr(e, "【ﾍ.地上の階数】", posx + 7, posy + 224.5, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 224.5, 9, 1)
        DrawStr(e, ")", posx + 74, posy + 224.5, 9, 1)
        DrawStr(e, "(", posx + 76.5, posy + 224.5, 9, 1)
        DrawStr(e, ")", posx + 107.5, posy + 224.5, 9, 1)
        DrawStr(e, "(", posx + 110, posy + 224.5, 9, 1)
        DrawStr(e, ")", posx + 141, posy + 224.5, 9, 1)
        DrawStr(e, "【ﾄ.地下の階数】", posx + 7, posy + 229, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 229, 9, 1)
        DrawStr(e, ")", posx + 74, posy + 229, 9, 1)
        DrawStr(e, "(", posx + 76.5, posy + 229, 9, 1)
        DrawStr(e, ")", posx + 107.5, posy + 229, 9, 1)
        DrawStr(e, "(", posx + 110, posy + 229, 9, 1)
        DrawStr(e, ")", posx + 141, posy + 229, 9, 1)

        ' The last section heading sits 2.5 mm below the rule at 234.5 mm, inside the band closed
        ' by the rule at 242.5 mm.
        DrawStr(e, "【7.新築工事の場合における敷地面積】", posx, posy + 237, 9, 1)

    End Sub

End Class
