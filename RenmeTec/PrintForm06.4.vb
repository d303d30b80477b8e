'コメントセクション
'   機能　　：建築計画概要書（第三号様式）の印刷クラス
#Region "インポート"
#End Region
Partial Public Class PrintForm06
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Both the preview control and the Print buttons render through this one document, and its
    ''' PrintPage handler is where every page gets drawn.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    ''' <summary>
    ''' The five views are each filtered to the selected housing record in Load, and their row
    ''' counts decide which pages are produced.
    ''' </summary>
    Friend WithEvents DataView21 As DataView
    Friend WithEvents DataView21_1 As DataView
    Friend WithEvents DataView21_2 As DataView
    Friend WithEvents DataView22 As DataView
    Friend WithEvents DataView23 As DataView
    Friend WithEvents odaShinseikun23 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun21_2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun22 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun21 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun21_1 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The click handler dispatches on TabIndex, not on the control itself, so these buttons must
    ''' keep TabIndex 11, 13 and 14 for print, back and forward.
    ''' </summary>
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' Zero-based index of the page shown in the preview. The back and forward buttons keep it
    ''' between 0 and pageMax - 1.
    ''' </summary>
    Dim page As Integer                           ' 現在のページ
    ''' <summary>
    ''' Number of rows filled in PageAttr in Load. It is also the total page count shown as
    ''' "n/pageMax".
    ''' </summary>
    Dim pageMax As Integer                        ' 最大ページ
    ''' <summary>
    ''' Column 0 of the PageAttr row now being printed: 1 is the main form, 2 is 別紙（１）, 3 is 別紙（２）.
    ''' </summary>
    Dim LayerNum As Integer                       ' レイヤー番号
    ''' <summary>
    ''' page1 and page2 both receive the same column 1 value. Layer 1 reads page1 and layer 2 reads
    ''' page2.
    ''' </summary>
    Dim page1 As Integer                          ' PageAttr()( , 1)
    Dim page2 As Integer                          ' PageAttr()( , 1)
    ''' <summary>
    ''' Six rows by two columns, one row per page in print order. At most 3 + 2 + 1 = 6 rows can be
    ''' filled, which exactly fills rows 0 to 5.
    ''' </summary>
    Dim PageAttr(5, 1) As Integer                 ' 帳票ページ数
    ''' <summary>
    ''' Print cursor into PageAttr, separate from the preview's page. It persists across PrintPage
    ''' calls, so it must be reset to 0 before every Print or preview pass.
    ''' </summary>
    Dim num As Integer
    ''' <summary>
    ''' Unit-suffix strings, each with a leading space, assigned once in Load.
    ''' </summary>
    Dim meter As String
    Dim mmeter As String
    Dim hebe As String
    Dim psnt As String
    Dim tou As String
    Dim kai As String
    Dim pad As String
    Dim kpad As String

    ''' <summary>
    ''' Loads every table, builds the page list for the selected HousingID, and then either previews
    ''' or prints directly, depending on PrintSwitch.
    ''' </summary>
    Private Sub PrintForm06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden until pages are known, so a record with no data can close without
        ' the form ever appearing.
        Me.Visible = False

        Cursor.Current = Cursors.WaitCursor

        ' When RunMode is -1, the print button is disabled, so only preview is possible.
        If RunMode = -1 Then
            Me.Button11.Enabled = False
        Else
            Me.Button11.Enabled = True
        End If

        mmeter = " mm"
        meter = " ｍ"
        hebe = " ㎡"
        psnt = " ％"
        tou = " 棟"
        kai = " 階"
        pad = " "
        ' ChrW(12288) is U+3000, the full-width ideographic space, used as a padding character
        ' alongside the half-width pad.
        kpad = ChrW(12288)

        ' タイトルバー
        Me.Text = "印刷プレビュー"

        ' ウィンドウサイズ
        Me.Height = 600
        Me.Width = 408

        ' 印刷プレビューの設定
        Me.PrintPreviewControl1.UseAntiAlias = True     'スムージング設定

        ' The page is kept portrait; the millimetre layout in the layer routines depends on this.
        PrintDocument1.DefaultPageSettings.Landscape = False

        ' データセット
        Me.odaShinseikun21.Fill(dsShinseikun, "Table21")
        ' Each adapter fills its own named table in the shared dataset. The DataViews filtered
        ' below read those tables.
        Me.odaShinseikun21_1.Fill(dsShinseikun, "Table21-1")
        Me.odaShinseikun21_2.Fill(dsShinseikun, "Table21-2")
        Me.odaShinseikun22.Fill(dsShinseikun, "Table22")
        Me.odaShinseikun23.Fill(dsShinseikun, "Table23")

        ' ページカウンタ
        Dim i As Integer
        ' pageMax doubles as the next free PageAttr row while the list is built, so the order of
        ' these blocks is the printed page order.
        pageMax = 0
        Dim Jyouken As String
        ' One RowFilter expression is shared by all five views. For example, if SelectIndex is 7,
        ' every view keeps only rows with HousingID = 7.
        Jyouken = "HousingID = " & SelectIndex

        ' 建築計画概要書
        DataView21.RowFilter = Jyouken
        ' Each of the three main-form tables adds one layer-1 page, with sub-page 1, 2 or 3, only
        ' if it has matching rows.
        i = DataView21.Count
        If i > 0 Then
            PageAttr(pageMax, 0) = 1
            PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
        End If
        DataView21_1.RowFilter = Jyouken
        i = DataView21_1.Count
        If i > 0 Then
            PageAttr(pageMax, 0) = 1
            PageAttr(pageMax, 1) = 2
            pageMax = pageMax + 1
        End If
        DataView21_2.RowFilter = Jyouken
        i = DataView21_2.Count
        If i > 0 Then
            PageAttr(pageMax, 0) = 1
            PageAttr(pageMax, 1) = 3
            pageMax = pageMax + 1
        End If
        ' 別紙（１）
        DataView22.RowFilter = Jyouken
        ' 別紙（１） always adds two consecutive pages, sub-pages 1 and 2, when it has any rows. For
        ' example, rows in Table21 and Table22 only give PageAttr rows (1,1), (2,1) and (2,2),
        ' with pageMax = 3.
        i = DataView22.Count
        If i > 0 Then
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 2
            pageMax = pageMax + 1
        End If
        ' 別紙（２）
        DataView23.RowFilter = Jyouken
        ' 別紙（２） contributes at most one page and has no sub-page choice.
        i = DataView23.Count
        If i > 0 Then
            PageAttr(pageMax, 0) = 3
            PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
        End If

        ' カーソル標準
        Cursor.Current = Cursors.Default

        ' No view matched, so nothing is printable. The same disposal as AppliEnd runs here, then
        ' the form closes before ever becoming visible.
        If pageMax < 1 Then
            Me.DataView21.Dispose()
            Me.DataView21_1.Dispose()
            Me.DataView21_2.Dispose()
            Me.DataView22.Dispose()
            Me.DataView23.Dispose()
            Me.odaShinseikun21.Dispose()
            Me.odaShinseikun21_1.Dispose()
            Me.odaShinseikun21_2.Dispose()
            Me.odaShinseikun22.Dispose()
            Me.odaShinseikun23.Dispose()
            Close()
            Exit Sub
        End If

        ' From here on, at least one page exists, so pageMax is 1 or more.
        Me.Visible = True

        ' プレビュー走査
        page = 0

        ' 変数初期化
        num = 0

        ' ページカウントテキスト
        TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)

        PrintPreviewControl1.AutoZoom = True
        ' Menu item 1 corresponds to AutoZoom, matching MenuItem1_Click.
        SetMenuItem(1)

        ' プレビューの表示
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' PrintSwitch 0 shows the preview and sets the back and forward buttons for page 0.
        ' PrintSwitch 1 prints straight to CurrentPrinterName without showing the dialog, then
        ' closes the form.
        Select Case PrintSwitch
            Case 0
                PrintPreviewControl1.Show()
                SetForwardReverse()
            Case 1
                ' The cursor is reset because Print starts again from the first PageAttr row.
                num = 0
                PrintDialog1.Document = PrintDocument1
                PrintDocument1.Print()
                AppliEnd()
        End Select

    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click

        ' sender is late-bound, so TabIndex is read at run time. Case 15, help, and case 16,
        ' close, come from buttons not declared among the fields here.
        Select Case CInt(sender.tabindex)

            ' 印刷
            Case 11
                ' Cancelling the printer dialog returns without printing. Otherwise the dialog's
                ' chosen settings apply to PrintDocument1 before Print.
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then
                    Return
                Else
                    num = 0
                    PrintDialog1.Document = PrintDocument1
                    ' StandardPrintController sends pages without the progress dialog that
                    ' WinForms shows by default. The direct-print path in Load does not set it.
                    PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                    PrintDocument1.Print()
                End If

                ' 戻る
            Case (13)
                ' Moving back is ignored at page 0, so page never goes negative.
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    ' StartPage is zero-based like page, so the two can be assigned directly.
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If

                ' 進む
            Case (14)
                ' Moving forward stops at the last index, pageMax - 1.
                If page < pageMax - 1 Then
                    page = page + 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If

            Case 15
                ' A new, unparented Control is passed as the help owner, and the topic path is
                ' relative to HelpNamespace.
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")

                ' 閉じる
            Case 16
                ' Closes through AppliEnd so the views and adapters are disposed first.
                AppliEnd()

        End Select
    End Sub

    ''' <summary>
    ''' Enables or disables the back and forward buttons from the current page. With a single page
    ''' (pageMax = 1), page 0 is both first and last, so both buttons are disabled.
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

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Each zoom item turns AutoZoom off except item 1. It then sets a fixed factor (2 means
        ' 200%) and passes its own number to SetMenuItem.
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        PrintPreviewControl1.AutoZoom = False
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
    ''' Disposes the five views and five adapters, then closes the form. Load's no-data path repeats
    ''' the same steps.
    ''' </summary>
    Private Sub AppliEnd()
        Me.DataView21.Dispose()
        Me.DataView21_1.Dispose()
        Me.DataView21_2.Dispose()
        Me.DataView22.Dispose()
        Me.DataView23.Dispose()
        Me.odaShinseikun21.Dispose()
        Me.odaShinseikun21_1.Dispose()
        Me.odaShinseikun21_2.Dispose()
        Me.odaShinseikun22.Dispose()
        Me.odaShinseikun23.Dispose()
        Close()
    End Sub

    ''' <summary>
    ''' Draws exactly one page per call, choosing the page from PageAttr row num, and tells the
    ''' print system whether more pages follow.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' All coordinates in the layer routines, including posx, posy and the offsets added to
        ' them, are therefore in millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        xmax = 160
        posx = 20.0F + LeftMargin                       ' ２０ミリメートル
        posy = 15.0F + TopMargin                        ' １５ミリメートル

        ' The loop body always reaches Exit Do on its first pass, so each call renders a single
        ' page and num carries the position to the next call.
        Do While num <= pageMax - 1

            LayerNum = PageAttr(num, 0)
            page1 = PageAttr(num, 1)
            ' Both variables read the same sub-page column; only the one that matches LayerNum is
            ' used below.
            page2 = PageAttr(num, 1)

            Select Case LayerNum

                Case 1
                    ' The table push runs before the template layer and the data layer are drawn,
                    ' on every page of this layer.
                    PushTable21()                           ' データテープル
                    Select Case page1                       ' ブレークデータ判定（改頁）
                        Case 1
                            ' Only sub-pages 1 to 3 have templates. Any other value would draw no
                            ' template, but the data layer would still be called.
                            PrintLayer211(e)                ' レイヤー描画処理
                        Case 2
                            PrintLayer212(e)                ' レイヤー描画処理
                        Case 3
                            PrintLayer213(e)                ' レイヤー描画処理
                    End Select
                    ' The data layer receives the same sub-page number, so the printed values line
                    ' up with the template just drawn.
                    PrintDataLayer21(e, page1)              ' データレイヤー印字処理

                Case 2
                    PushTable22()
                    Select Case page2                       ' ブレークデータ判定（改頁）
                        Case 1
                            PrintLayer221(e)
                        Case 2
                            PrintLayer222(e)
                    End Select
                    PrintDataLayer22(e, page2)

                Case 3
                    PushTable23()
                    ' Layer 3 has one page, so the template and data are drawn without a sub-page
                    ' switch.
                    PrintLayer23(e)
                    PrintDataLayer23(e)

            End Select

            ' Advance the cursor before deciding HasMorePages. With pageMax = 3, calls leave num
            ' at 1, 2 and 3, returning True, True and then False.
            num += 1

            If num < pageMax Then
                e.HasMorePages = True
                Exit Do
            Else
                e.HasMorePages = False
                Exit Do
            End If

        Loop
    End Sub

    ''' <summary>
    ''' Draws the fixed template of the main form's first side (第一面): the title, then the owner,
    ''' agent and designer blocks. Each block is positioned as a millimetre offset from posx and
    ''' posy.
    ''' </summary>
    Private Sub PrintLayer211(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        '--------------------------------------------------------------------------------------------------------------
        ' 罫線
        '--------------------------------------------------------------------------------------------------------------
        DrawKeisen(e, posx, posy + 24.5, 3, xmax)
        ' The three horizontal rules separate the sections at 24.5, 51.6 and 91.9 mm below posy.
        DrawKeisen(e, posx, posy + 51.6, 3, xmax)
        DrawKeisen(e, posx, posy + 91.9, 3, xmax)
        '--------------------------------------------------------------------------------------------------------------
        ' タイトル
        '--------------------------------------------------------------------------------------------------------------
        DrawStr(e, "第三号様式（第一条の三、第六条の三、第十一条の四関係）（Ａ４）", posx, posy, 9, 1)
        'タイトル
        Dim s As String
        s = "建築計画概要書"
        ' The title and the side label are passed a width of 156 to DrawPositionStr, unlike the
        ' plain DrawStr calls around them.
        DrawPositionStr(e, s, posx, posy + 8.5, 156, 14, 1)
        s = "（第一面）"
        DrawPositionStr(e, s, posx, posy + 14.5, 156, 9, 1)
        '字句
        DrawStr(e, "建築主等の概要", posx + 2.5, posy + 19, 9, 1)
        DrawStr(e, "【1.建築主】", posx, posy + 28.5, 9, 1)
        ' Sub-item rows are indented 7 mm and step down 4.4 mm each: 32.9, 37.3, 41.7, 46.1.
        DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7, posy + 32.9, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 37.3, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 41.7, 9, 1)
        DrawStr(e, "【ﾆ.住所】", posx + 7, posy + 46.1, 9, 1)
        DrawStr(e, "【2.代理者】", posx, posy + 55.6, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 60, 9, 1)
        ' Each qualification row uses the same columns: brackets at +43/+55 and +82/+105, "登録第" at
        ' +109.5 and "号" at +139. The value gaps between them are left blank for the data layer.
        DrawStr(e, "(", posx + 43, posy + 60, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 60, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 60, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 60, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 60, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 60, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 60, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 64.4, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 68.8, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 68.8, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 68.8, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 68.8, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 68.8, 9, 1)
        ' On office-name rows, the second closing bracket sits at +98.5, and "知事登録第" starts at
        ' +102.5 instead of "登録第" at +109.5.
        DrawStr(e, ")", posx + 98.5, posy + 68.8, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 68.8, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 68.8, 9, 1)

        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 73.2, 9, 1)
        ' The location row sits 8.8 mm below the postcode row, leaving one empty 4.4 mm row
        ' between them.
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 82, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 86.4, 9, 1)
        DrawStr(e, "【3.設計者】", posx, posy + 95.9, 9, 1)
        DrawStr(e, "(代表となる設計者)", posx + 3.5, posy + 100.3, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 104.7, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 104.7, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 104.7, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 104.7, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 104.7, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 104.7, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 104.7, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 104.7, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 109.1, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 113.5, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 113.5, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 113.5, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 113.5, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 113.5, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 113.5, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 113.5, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 113.5, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 122.3, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 126.7, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 131.1, 9, 1)
        DrawStr(e, "【ﾄ.作成又は確認した設計書図書】", posx + 7, posy + 135.5, 9, 1)
        ' The header for the other designers pushes this block 44.7 mm below the representative
        ' designer's 資格 row (104.7 to 149.4). The two unheaded blocks after it repeat at 40.3 mm
        ' steps (189.7 and 230.0).
        DrawStr(e, "(その他の設計者)", posx + 3.5, posy + 145.0, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 149.4, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 149.4, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 149.4, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 149.4, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 149.4, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 149.4, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 149.4, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 149.4, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 153.8, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 158.2, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 158.2, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 158.2, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 158.2, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 158.2, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 158.2, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 158.2, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 158.2, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 167.0, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 171.4, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 175.8, 9, 1)
        DrawStr(e, "【ﾄ.作成又は確認した設計書図書】", posx + 7, posy + 180.2, 9, 1)
        ' This block repeats the other-designer rows without a header, shifted down 40.3 mm.
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 189.7, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 189.7, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 189.7, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 189.7, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 189.7, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 189.7, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 189.7, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 189.7, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 194.1, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 198.5, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 198.5, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 198.5, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 198.5, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 198.5, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 198.5, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 198.5, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 198.5, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 207.3, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 211.7, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 216.1, 9, 1)
        DrawStr(e, "【ﾄ.作成又は確認した設計書図書】", posx + 7, posy + 220.5, 9, 1)
        ' This is the last repeated designer block. Its final row, at 260.8 mm below posy, is the
        ' lowest line on this page.
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 230.0, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 230.0, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 230.0, 9, 1)
        DrawStr(e, "建築士", posx + 59, posy + 230.0, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 230.0, 9, 1)
        DrawStr(e, ")", posx + 105, posy + 230.0, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 230.0, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 230.0, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 234.4, 9, 1)
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 238.8, 9, 1)
        DrawStr(e, "(", posx + 43, posy + 238.8, 9, 1)
        DrawStr(e, ")", posx + 55, posy + 238.8, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59, posy + 238.8, 9, 1)
        DrawStr(e, "(", posx + 82, posy + 238.8, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 238.8, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 238.8, 9, 1)
        DrawStr(e, "号", posx + 139, posy + 238.8, 9, 1)
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 247.6, 9, 1)
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 252, 9, 1)
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 256.4, 9, 1)
        DrawStr(e, "【ﾄ.作成又は確認した設計書図書】", posx + 7, posy + 260.8, 9, 1)

    End Sub
    ' 【　3】第三号様式　レイヤー２―１２

    Private Sub PrintLayer212(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        '--------------------------------------------------------------------------------------------------------------
        ' 罫線
        '--------------------------------------------------------------------------------------------------------------
        DrawKeisen(e, posx, posy + 97.9, 3, xmax)
        ' The rules below the first rule are passed 2 instead of 3 as the fourth argument. They
        ' separate the equipment-consultant blocks at 143.6, 183.9 and 219.8 mm.
        DrawKeisen(e, posx, posy + 143.6, 2, xmax)
        DrawKeisen(e, posx, posy + 183.9, 2, xmax)
        DrawKeisen(e, posx, posy + 219.8, 2, xmax)
        '--------------------------------------------------------------------------------------------------------------
        ' チェックボックス
        '--------------------------------------------------------------------------------------------------------------
        DrawCheckBox(e, posx + 5.5, posy + 8.8)
        ' Each check box sits at +5.5, left of the 建築士法 heading that starts at +8.5 on the same
        ' row (8.8, 22, 35.2 and 66).
        DrawCheckBox(e, posx + 5.5, posy + 22)
        DrawCheckBox(e, posx + 5.5, posy + 35.2)
        DrawCheckBox(e, posx + 5.5, posy + 66)
        '--------------------------------------------------------------------------------------------------------------
        ' タイトル
        '--------------------------------------------------------------------------------------------------------------
        DrawStr(e, "(構造設計一級建築士又は設備設計一級建築士である旨の表示をした者)", posx + 3.5, posy + 0, 9, 1)
        ' The rows here step 4.4 mm from posy + 0, continuing the designer section from the first
        ' side without a title.
        DrawStr(e, "上記の設計者のうち、", posx + 4.8, posy + 4.4, 9, 1)
        DrawStr(e, "建築士法第20条の２第１項の表示をした者", posx + 8.5, posy + 8.8, 9, 1)
        DrawStr(e, "【ｲ. 氏名】", posx + 7, posy + 13.2, 9, 1)
        DrawStr(e, "【ﾛ. 資格】構造設計一級建築士交付第", posx + 7, posy + 17.6, 9, 1)
        ' The "号" for every certificate row is placed at +95, leaving room for the number after
        ' "交付第".
        DrawStr(e, "号", posx + 95, posy + 17.6, 9, 1)
        DrawStr(e, "建築士法第20条の２第３項の表示をした者", posx + 8.5, posy + 22, 9, 1)
        DrawStr(e, "【ｲ. 氏名】", posx + 7, posy + 26.4, 9, 1)
        DrawStr(e, "【ﾛ. 資格】構造設計一級建築士交付第", posx + 7, posy + 30.8, 9, 1)
        DrawStr(e, "号", posx + 95, posy + 30.8, 9, 1)
        DrawStr(e, "建築士法第20条の３第１項の表示をした者", posx + 8.5, posy + 35.2, 9, 1)
        DrawStr(e, "【ｲ. 氏名】", posx + 7, posy + 39.6, 9, 1)
        DrawStr(e, "【ﾛ. 資格】設備設計一級建築士交付第", posx + 7, posy + 44, 9, 1)
        DrawStr(e, "号", posx + 95, posy + 44, 9, 1)
        ' The §20-3(1) heading is followed by three name/qualification pairs, and §20-3(3) also
        ' has three. The §20-2 headings each have only one pair.
        DrawStr(e, "【ｲ. 氏名】", posx + 7, posy + 48.4, 9, 1)
        DrawStr(e, "【ﾛ. 資格】設備設計一級建築士交付第", posx + 7, posy + 52.8, 9, 1)
        DrawStr(e, "号", posx + 95, posy + 52.8, 9, 1)
        DrawStr(e, "【ｲ. 氏名】", posx + 7, posy + 57.2, 9, 1)
        DrawStr(e, "【ﾛ. 資格】設備設計一級建築士交付第", posx + 7, posy + 61.6, 9, 1)
        DrawStr(e, "号", posx + 95, posy + 61.6, 9, 1)
        DrawStr(e, "建築士法第20条の３第３項の表示をした者", posx + 8.5, posy + 66, 9, 1)
        DrawStr(e, "【ｲ. 氏名】", posx + 7, posy + 70.4, 9, 1)
        DrawStr(e, "【ﾛ. 資格】設備設計一級建築士交付第", posx + 7, posy + 74.8, 9, 1)
        DrawStr(e, "号", posx + 95, posy + 74.8, 9, 1)
        DrawStr(e, "【ｲ. 氏名】", posx + 7, posy + 79.2, 9, 1)
        DrawStr(e, "【ﾛ. 資格】設備設計一級建築士交付第", posx + 7, posy + 83.6, 9, 1)
        DrawStr(e, "号", posx + 95, posy + 83.6, 9, 1)
        DrawStr(e, "【ｲ. 氏名】", posx + 7, posy + 88, 9, 1)
        DrawStr(e, "【ﾛ. 資格】設備設計一級建築士交付第", posx + 7, posy + 92.4, 9, 1)
        DrawStr(e, "号", posx + 95, posy + 92.4, 9, 1)
        ' The consultant section starts 4 mm below the rule at 97.9. The section heading sits at
        ' posx with no indent.
        DrawStr(e, "【4.建築設備に関し意見を聴いた者】", posx + 0, posy + 101.9, 9, 1)
        DrawStr(e, "(代表となる建築設備の設計に関し意見を聴いた者)", posx + 3.5, posy + 106.3, 9, 1)
        DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 110.7, 9, 1)
        DrawStr(e, "【ﾛ.勤務先】", posx + 7, posy + 115.1, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 119.5, 9, 1)
        ' The location row is 5.4 mm below the postcode row here, unlike the 4.4 mm step used
        ' elsewhere in these blocks.
        DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 124.9, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 129.3, 9, 1)
        DrawStr(e, "【ﾍ.登録番号】", posx + 7, posy + 133.7, 9, 1)
        DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7, posy + 138.1, 9, 1)
        ' The other-consultants header begins 4 mm below the 143.6 rule. The later blocks start 4
        ' mm below their own rules (187.9 and 223.8).
        DrawStr(e, "(その他の建築設備の設計に関し意見を聴いた者)", posx + 3.5, posy + 147.6, 9, 1)
        DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 152, 9, 1)
        DrawStr(e, "【ﾛ.勤務先】", posx + 7, posy + 156.4, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 160.8, 9, 1)
        DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 165.2, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 169.6, 9, 1)
        DrawStr(e, "【ﾍ.登録番号】", posx + 7, posy + 174.0, 9, 1)
        DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7, posy + 178.4, 9, 1)
        DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 187.9, 9, 1)
        DrawStr(e, "【ﾛ.勤務先】", posx + 7, posy + 192.3, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 196.7, 9, 1)
        DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 201.1, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 205.5, 9, 1)
        DrawStr(e, "【ﾍ.登録番号】", posx + 7, posy + 209.9, 9, 1)
        DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7, posy + 214.3, 9, 1)
        ' The final consultant block ends at 250.2 mm below posy, above the bottom margin used on
        ' the first side.
        DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 223.8, 9, 1)
        DrawStr(e, "【ﾛ.勤務先】", posx + 7, posy + 228.2, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 232.6, 9, 1)
        DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 237, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 241.4, 9, 1)
        DrawStr(e, "【ﾍ.登録番号】", posx + 7, posy + 245.8, 9, 1)
        DrawStr(e, "【ﾄ.意見を聴いた設計図書】", posx + 7, posy + 250.2, 9, 1)

    End Sub

End Class
