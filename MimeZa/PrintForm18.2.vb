' Builds and prints a multi-page completion notice for the record selected by SelectIndex. On load
' it fills four tables through the OleDb adapters and filters a DataView over each by HousingID.
' Each view that has rows adds one entry to the PageAttr page plan. The form then either shows a
' preview or prints straight away, depending on PrintSwitch. During printing, the PrintPage
' handler walks the plan through the shared num counter and hands each entry to the matching
' PushTable, PrintLayer and PrintDataLayer routines. The views and adapters are disposed before
' the form closes, both on the no-data path and in AppliEnd.
Option Strict Off
Option Explicit On

Partial Public Class PrintForm18
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' Shared target of all four adapter Fill calls; the four DataViews filter its tables.
    ''' </summary>
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents odaShinseikun83 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView82_1 As System.Data.DataView
    Friend WithEvents DataView82 As System.Data.DataView
    Friend WithEvents odaShinseikun82_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun81 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun82 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView83 As System.Data.DataView
    Friend WithEvents DataView81 As System.Data.DataView
    ''' <summary>
    ''' Button11 prints, Button13 and Button14 page backwards and forwards through the preview;
    ''' Button_Click tells them apart by TabIndex.
    ''' </summary>
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button

    '----- プリンタ関連 ------
    '★帳票によって異なる
    Dim page As Integer         '印刷中ページ数
    ''' <summary>
    ''' Number of entries in PageAttr, 0 to 4; a view with no matching rows adds no page.
    ''' </summary>
    Dim pageMax As Integer      '最大ページ数
    Dim LayerNum As Integer     '印刷中レイヤー
    ''' <summary>
    ''' Second column of the current PageAttr entry; for layer 2 it selects which sheet layout is
    ''' drawn.
    ''' </summary>
    Dim page2 As Integer         '印刷中レイヤーページ
    ''' <summary>
    ''' Dimensioned (3, 1), so rows 0 to 3 give room for the four possible pages; column 0 holds the
    ''' layer number, column 1 the page within that layer.
    ''' </summary>
    Dim PageAttr(3, 1) As Integer      'ページ属性{レイヤー番号,レイヤー内ページ数}
    ''' <summary>
    ''' Value passed to every DrawKeisen call; set to 141 on each PrintPage event.
    ''' </summary>
    Dim xmax As Single          '旗揚げの線の長さ
    ''' <summary>
    ''' Both origins are millimetres, because PrintPage switches the page unit; every layout offset
    ''' is added to them.
    ''' </summary>
    Dim posx As Single          '印字開始位置 Ｘ軸
    Dim posy As Single          '印字開始位置 Ｙ軸
    ''' <summary>
    ''' Index of the next PageAttr entry to render; it survives between PrintPage events, so it must
    ''' be reset to 0 before every print run.
    ''' </summary>
    Dim num As Integer          '印刷中帳簿番号

    '変更不要
    '印刷初期処理
    Private Sub PrintForm18_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Holds the row count of each filtered view in turn while the page plan is built.
        Dim cnt As Integer
        Dim str As String

        '最初に非表示にし、カーソルを砂時計にする
        Me.Visible = False
        ' The form stays hidden while the tables load, so no empty form is shown if there turns
        ' out to be nothing to print.
        Cursor.Current = Cursors.WaitCursor

        ' A RunMode of -1 disables printing and leaves only preview and navigation.
        If RunMode = -1 Then
            Me.Button11.Enabled = False
        Else
            Me.Button11.Enabled = True
        End If

        Me.Text = "印刷プレビュー"
        ' Size in pixels of the preview window.
        Me.Height = 600
        Me.Width = 408
        'アンチエイリアスをオンとする
        PrintPreviewControl1.UseAntiAlias = True

        '縦向き指定
        PrintDocument1.DefaultPageSettings.Landscape = False

        '印刷データの読み込み
        odaShinseikun81.Fill(dsShinseikun, "Table81")
        ' All four tables are filled before any filter is applied, because the page count below
        ' depends on every view.
        odaShinseikun82.Fill(dsShinseikun, "Table82")
        odaShinseikun82_1.Fill(dsShinseikun, "Table82-1")
        odaShinseikun83.Fill(dsShinseikun, "Table83")

        'ページ数カウント
        pageMax = 0
        ' With SelectIndex 5 the filter reads "HousingID = 5", and the same filter goes on all
        ' four views.
        str = "HousingID = " & SelectIndex
        DataView81.RowFilter = str
        cnt = DataView81.Count
        ' Entries are added in the fixed order 81, 82, 82-1, 83, so pages always print in that
        ' order. For example, if only tables 81 and 83 have rows, row 0 becomes layer 1 and row 1
        ' becomes layer 3, and pageMax is 2.
        If cnt > 0 Then
            PageAttr(pageMax, 0) = 1
            pageMax = pageMax + 1
        End If
        DataView82.RowFilter = str
        cnt = DataView82.Count
        ' Both Table82 and Table82-1 map to layer 2; column 1 (1 or 2) later picks PrintLayer82 or
        ' PrintLayer82_1.
        If cnt > 0 Then
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
        End If
        DataView82_1.RowFilter = str
        cnt = DataView82_1.Count
        If cnt > 0 Then
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 2
            pageMax = pageMax + 1
        End If
        DataView83.RowFilter = str
        cnt = DataView83.Count
        If cnt > 0 Then
            ' Column 1 is not set for layers 1 and 3, and PrintPage only reads it for layer 2.
            PageAttr(pageMax, 0) = 3
            pageMax = pageMax + 1
        End If

        ' The wait cursor is restored before the no-data exit, so it is not left on after the form
        ' closes.
        Cursor.Current = Cursors.Default

        'データが無い時は終了
        If pageMax < 1 Then
            ' Same clean-up sequence as AppliEnd, repeated here because nothing would be printed.
            DataView81.Dispose()
            DataView82.Dispose()
            DataView82_1.Dispose()
            DataView83.Dispose()
            odaShinseikun81.Dispose()
            odaShinseikun82.Dispose()
            odaShinseikun82_1.Dispose()
            odaShinseikun83.Dispose()
            Me.Close()
            Exit Sub
        End If
        '再表示
        Me.Visible = True

        ' page is the zero-based preview page, so the box shows page + 1; one page of three reads
        ' "1/3".
        page = 0
        num = 0
        TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
        PrintPreviewControl1.AutoZoom = True
        ' Passes 1 to SetMenuItem, matching the automatic-zoom menu item.
        Call SetMenuItem(1)

        ' The printer is chosen from CurrentPrinterName before either branch, so preview and
        ' direct print use the same printer settings.
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName

        Select Case PrintSwitch
            Case 0      'プレビュー
                ' The preview control renders the document itself through PrintPage, starting from
                ' num = 0 as set above.
                Me.PrintPreviewControl1.Show()
                SetForwardReverse()
            Case 1      '印刷
                ' In direct-print mode the form prints without user interaction and then closes
                ' itself through AppliEnd.
                num = 0
                PrintDialog1.Document = PrintDocument1
                PrintDocument1.Print()
                AppliEnd()
        End Select
    End Sub

    'ボタンクリック
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click

        Dim di As DialogResult

        ' Late-bound access, allowed by Option Strict Off; the action depends on each button's
        ' TabIndex value, so changing the tab order changes what a button does.
        Select Case sender.tabindex
            Case 11         '印刷ボタン
                di = PrintDialog1.ShowDialog
                ' Cancelling the dialog leaves num and the document untouched.
                If di = DialogResult.Cancel Then Exit Sub

                ' num is reset because an earlier preview rendering left it at pageMax, and
                ' PrintPage would otherwise produce nothing.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController replaces the default controller, so no printing-progress
                ' dialog appears.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 13         '前ページへ
                ' The guard keeps page at 0 or above; StartPage uses the same zero-based number,
                ' so the preview and the "n/total" text stay in step.
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 14         '次ページへ
                ' The upper bound is pageMax - 1, the last zero-based page.
                If page < pageMax - 1 Then
                    page = page + 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 15
                ' Opens the PrintPreview topic from the help file named by HelpProvider1.
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
            Case 16         '終了ボタン
                AppliEnd()
        End Select
    End Sub

    '変更不要
    Private Sub SetForwardReverse()
        ' With a single page, page is 0 and pageMax - 1 is 0, so both navigation buttons are
        ' disabled.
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

    '表示サイズメニュー
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MenuItem1.Click
        ' Automatic zoom fits the whole page into the control; the other items set fixed factors.
        PrintPreviewControl1.AutoZoom = True
        Call SetMenuItem(1)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MenuItem2.Click
        ' A Zoom of 2.0 shows the page at 200 percent; the following items step down through 1.5,
        ' 1.0, 0.75, 0.5 and 0.25.
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 2.0
        ' The index passed to SetMenuItem matches the menu item's number.
        Call SetMenuItem(2)
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MenuItem3.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1.5
        Call SetMenuItem(3)
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MenuItem4.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1.0
        Call SetMenuItem(4)
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MenuItem5.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.75
        Call SetMenuItem(5)
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MenuItem6.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.5
        Call SetMenuItem(6)
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MenuItem7.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.25
        Call SetMenuItem(7)
    End Sub

    ''' <summary>
    ''' Common exit path; it disposes the filtered views and the adapters, then closes the form.
    ''' </summary>
    Private Sub AppliEnd()
        DataView81.Dispose()
        DataView82.Dispose()
        DataView82_1.Dispose()
        DataView83.Dispose()
        odaShinseikun81.Dispose()
        odaShinseikun82.Dispose()
        odaShinseikun82_1.Dispose()
        odaShinseikun83.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The PrintPage event is raised once per sheet. The loop draws the entry at num, advances num,
    ''' and exits with HasMorePages set while entries remain, so each event produces exactly one
    ''' page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' All coordinates below are in millimetres, so a 0.1 pen width and offsets such as 116.5
        ' are physical sizes on the sheet.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        xmax = 141      '旗揚げの線の長さ
        ' LeftMargin and TopMargin shift the whole layout; with both at 0, the form starts 20 mm
        ' from the left and 15 mm from the top.
        posx = 20 + LeftMargin       '印字開始位置
        posy = 15 + TopMargin

        Do While num <= pageMax - 1
            ' Reads the plan row prepared in Load; num never exceeds pageMax - 1 inside the loop.
            LayerNum = PageAttr(num, 0)
            page2 = PageAttr(num, 1)

            Select Case LayerNum            '帳票によって異なる
                Case 1
                    ' For each layer the table data is pushed first, then the fixed form is drawn,
                    ' then the data is drawn over it.
                    PushTable81()
                    PrintLayer81(e)     '帳票内容
                    PrintDataLayer81(e) '帳票に記載するデータ
                Case 2
                    PushTable82()
                    '枚数で場合分けが必要
                    Select Case page2
                        Case 1
                            PrintLayer82(e)     '帳票内容
                        Case 2
                            PrintLayer82_1(e)   '帳票内容
                    End Select
                    ' Unlike the other layers, the data routine receives page2, so one routine
                    ' serves both layer-2 layouts.
                    Call PrintDataLayer82(e, page2) '帳票に記載するデータ
                Case 3
                    PushTable83()
                    PrintLayer83(e)     '帳票内容
                    PrintDataLayer83(e) '帳票に記載するデータ
            End Select

            num = num + 1
            ' When the last entry is done, HasMorePages is False and the loop condition ends the
            ' handler; num then equals pageMax until it is reset.
            If num < pageMax Then
                e.HasMorePages = True
                Exit Sub
            Else
                e.HasMorePages = False
            End If
        Loop
    End Sub


    '第二十号様式（第四の二関係）
    Private Sub PrintLayer81(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' With the page unit in millimetres, the 0.1 width gives 0.1 mm rules.
        Dim penThin As New Pen(System.Drawing.Color.Black, 0.1) '罫線（細）
        Dim font As Font
        Dim text As String
        Dim i As Integer
        Dim sz As New SizeF()

        ' Nine-point Mincho is used for this sheet's labels.
        font = New Font("ＭＳ 明朝", 9, FontStyle.Regular)

        ' The sheet is cleared to white before drawing, so the preview renders each page on a
        ' blank background.
        e.Graphics.Clear(System.Drawing.Color.White)

        ' Five horizontal rules at 116.5, 125.5, 134.5, 143.5 and 152.5 mm below posy, spanning 98
        ' to 136.5 mm, form a four-row box of 9 mm rows. Its rows hold the reception labels drawn
        ' at 120, 129, 138 and 147.
        For i = 0 To 4
            Dim y As Single = posy + 9 * i + 116.5
            e.Graphics.DrawLine(penThin, posx + 98, y, posx + 136.5F, y)     ' 線分(x1,y1,x2,y2)を描く
        Next
        '縦線
        e.Graphics.DrawLine(penThin, posx + 98, posy + 116.5F, posx + 98, posy + 152.5F)
        ' Together with the left rule, this closes the box vertically over the same 116.5 to 152.5
        ' mm span as the horizontal rules.
        e.Graphics.DrawLine(penThin, posx + 136.5F, posy + 116.5F, posx + 136.5F, posy + 152.5F)

        '第二十号様式（第四の二関係）（Ａ４）
        DrawStr(e, "第二十号様式（第四の二関係）（Ａ４）", posx, posy, 9, 1)
        '工事完了届
        text = "工事完了届"
        ' The title and the page label use DrawPositionStr with a 156 mm width, unlike the plain
        ' DrawStr labels.
        DrawPositionStr(e, text, posx, posy + 33, 156, 16, 1)
        '（第一面）
        text = "（第一面）"
        ' Placed 12.5 mm below the title line.
        DrawPositionStr(e, text, posx, posy + 45.5, 156, 9, 1)
        '工事を完了しましたので、建築基準法第８７条第１項において読み替えて準用する同法第７条
        DrawStr(e, "工事を完了しましたので、建築基準法第８７条第１項において読み替えて準用する同法第７条", posx + 3.4, posy + 60, 9, 1)
        '第１項の規定により、届け出ます。
        DrawStr(e, "第１項の規定により、届け出ます。", posx, posy + 65, 9, 1)
        '建築主事
        DrawStr(e, "建築主事", posx + 3.4, posy + 80, 9, 1)
        '様
        DrawStr(e, "様", posx + 54.4, posy + 80, 9, 1)
        '平成
        DrawStr(e, "平成", posx + 100, posy + 90, 9, 1)
        '年
        DrawStr(e, "年", posx + 114.5, posy + 90, 9, 1)
        '月
        DrawStr(e, "月", posx + 125.5, posy + 90, 9, 1)
        '日
        DrawStr(e, "日", posx + 136.5, posy + 90, 9, 1)
        '届出者氏名
        DrawStr(e, "届出者氏名", posx + 10.5, posy + 100.8, 9, 1)
        '印
        DrawStr(e, "印", posx + 138.5, posy + 100.8, 9, 1)
        '※受付欄
        DrawStr(e, "※受付欄", posx + 100.5, posy + 120, 9, 1)
        '平成
        DrawStr(e, "平成", posx + 99.7, posy + 129, 9, 1)
        '年
        DrawStr(e, "年", posx + 113.7, posy + 129, 9, 1)
        '月
        DrawStr(e, "月", posx + 122.7, posy + 129, 9, 1)
        '日
        DrawStr(e, "日", posx + 131.7, posy + 129, 9, 1)
        '第
        DrawStr(e, "第", posx + 100.5, posy + 138, 9, 1)
        '号
        DrawStr(e, "号", posx + 131.7, posy + 138, 9, 1)
        '係員印
        DrawStr(e, "係員印", posx + 100.5, posy + 147, 9, 1)
        ' Only the pen is disposed here.
        penThin.Dispose()
    End Sub

    '工事完了届　第二面
    Private Sub PrintLayer82(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The rules separate the sheet's sections, and each section's first label sits 4 mm below
        ' its rule. For example, the rule at 41.5 is followed by the agent heading at 45.5, and
        ' the rule at 81.8 by the designer heading at 85.8.
        DrawKeisen(e, posx, posy + 10, 3, xmax)
        DrawKeisen(e, posx, posy + 41.5, 3, xmax)
        DrawKeisen(e, posx, posy + 81.8, 3, xmax)
        ' The three rules at 130.9, 175.6 and 215.9 mm start the three further designer blocks,
        ' whose first labels follow at 134.9, 179.6 and 219.9 mm.
        DrawKeisen(e, posx, posy + 130.9, 2, xmax)
        DrawKeisen(e, posx, posy + 175.6, 2, xmax)
        DrawKeisen(e, posx, posy + 215.9, 2, xmax)
        ' The final rule at 256.2 mm closes the sheet below the last label row at 250.7 mm.
        DrawKeisen(e, posx, posy + 256.2, 3, xmax)

        'ページ数
        Dim text As String
        ' Within each section, label rows step down 4.4 mm; the owner block, for example, runs 14,
        ' 18.4, 22.8, 27.2, 31.6 and 36.
        text = "（第二面）"
        ' The page label is drawn at the top origin, above the first rule at posy + 10.
        DrawPositionStr(e, text, posx, posy, 156, 9, 1)

        '建築主の概要
        DrawStr(e, "建築主の概要", posx + 2.5, posy + 4.5, 9, 1)
        '【1.建築主】
        DrawStr(e, "【1.建築主】", posx, posy + 14, 9, 1)
        '【ｲ.氏名のﾌﾘｶﾞﾅ】
        DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7, posy + 18.4, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 22.8, 9, 1)
        '【ﾊ.郵便番号】
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 27.2, 9, 1)
        '【ﾆ.住所】
        DrawStr(e, "【ﾆ.住所】", posx + 7, posy + 31.6, 9, 1)
        '【ﾎ.電話番号】
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 36, 9, 1)

        '【2.代理者】
        DrawStr(e, "【2.代理者】", posx, posy + 45.5, 9, 1)
        '【ｲ.資格】
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 49.9, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 49.9, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 49.9, 9, 1)
        '建築士
        DrawStr(e, "建築士", posx + 59, posy + 49.9, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 49.9, 9, 1)
        ')
        DrawStr(e, ")", posx + 105, posy + 49.9, 9, 1)
        '登録第
        DrawStr(e, "登録第", posx + 109.5, posy + 49.9, 9, 1)
        '号
        DrawStr(e, "号", posx + 139, posy + 49.9, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 54.3, 9, 1)
        '【ﾊ.建築士事務所名】
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 58.7, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 58.7, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 58.7, 9, 1)
        '建築士事務所
        DrawStr(e, "建築士事務所", posx + 59, posy + 58.7, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 58.7, 9, 1)
        ')
        DrawStr(e, ")", posx + 98.5, posy + 58.7, 9, 1)
        '知事登録第
        DrawStr(e, "知事登録第", posx + 102.5, posy + 58.7, 9, 1)
        '号
        DrawStr(e, "号", posx + 139, posy + 58.7, 9, 1)
        '【ﾆ.郵便番号】
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 67.5, 9, 1)
        '【ﾎ.所在地】
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 71.9, 9, 1)
        '【ﾍ.電話番号】
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 76.3, 9, 1)

        '【3.設計者】
        DrawStr(e, "【3.設計者】", posx, posy + 85.8, 9, 1)
        '(代表となる設計者)
        DrawStr(e, "(代表となる設計者)", posx + 3.5, posy + 90.2, 9, 1)
        '【ｲ.資格】
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 94.6, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 94.6, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 94.6, 9, 1)
        '建築士
        DrawStr(e, "建築士", posx + 59, posy + 94.6, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 94.6, 9, 1)
        ')
        DrawStr(e, ")", posx + 105, posy + 94.6, 9, 1)
        '登録第
        DrawStr(e, "登録第", posx + 109.5, posy + 94.6, 9, 1)
        '号
        DrawStr(e, "号", posx + 139, posy + 94.6, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 99, 9, 1)
        '【ﾊ.建築士事務所名】
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 103.4, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 103.4, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 103.4, 9, 1)
        '建築士事務所
        DrawStr(e, "建築士事務所", posx + 59, posy + 103.4, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 103.4, 9, 1)
        ')
        DrawStr(e, ")", posx + 98.5, posy + 103.4, 9, 1)
        '知事登録第
        DrawStr(e, "知事登録第", posx + 102.5, posy + 103.4, 9, 1)
        '号
        DrawStr(e, "号", posx + 139, posy + 103.4, 9, 1)
        '【ﾆ.郵便番号】
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 112.2, 9, 1)
        '【ﾎ.所在地】
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 116.6, 9, 1)
        '【ﾍ.電話番号】
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 121, 9, 1)
        '【ﾄ.作成した設計書図書】
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 125.4, 9, 1)
        '(その他の設計者)
        DrawStr(e, "(その他の設計者)", posx + 3.5, posy + 134.9, 9, 1)
        '【ｲ.資格】
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 139.3, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 139.3, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 139.3, 9, 1)
        '建築士
        DrawStr(e, "建築士", posx + 59, posy + 139.3, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 139.3, 9, 1)
        ')
        DrawStr(e, ")", posx + 105, posy + 139.3, 9, 1)
        '登録第
        DrawStr(e, "登録第", posx + 109.5, posy + 139.3, 9, 1)
        '号
        DrawStr(e, "号", posx + 139, posy + 139.3, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 143.7, 9, 1)
        '【ﾊ.建築士事務所名】
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 148.1, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 148.1, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 148.1, 9, 1)
        '建築士事務所
        DrawStr(e, "建築士事務所", posx + 59, posy + 148.1, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 148.1, 9, 1)
        ')
        DrawStr(e, ")", posx + 98.5, posy + 148.1, 9, 1)
        '知事登録第
        DrawStr(e, "知事登録第", posx + 102.5, posy + 148.1, 9, 1)
        '号
        DrawStr(e, "号", posx + 139, posy + 148.1, 9, 1)
        '【ﾆ.郵便番号】
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 156.9, 9, 1)
        '【ﾎ.所在地】
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 161.3, 9, 1)
        '【ﾍ.電話番号】
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 165.7, 9, 1)
        '【ﾄ.作成した設計書図書】
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 170.1, 9, 1)
        '【ｲ.資格】
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 179.6, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 179.6, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 179.6, 9, 1)
        '建築士
        DrawStr(e, "建築士", posx + 59, posy + 179.6, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 179.6, 9, 1)
        ')
        DrawStr(e, ")", posx + 105, posy + 179.6, 9, 1)
        '登録第
        DrawStr(e, "登録第", posx + 109.5, posy + 179.6, 9, 1)
        '号
        DrawStr(e, "号", posx + 139, posy + 179.6, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 184, 9, 1)
        '【ﾊ.建築士事務所名】
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 188.4, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 188.4, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 188.4, 9, 1)
        '建築士事務所
        DrawStr(e, "建築士事務所", posx + 59, posy + 188.4, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 188.4, 9, 1)
        ')
        DrawStr(e, ")", posx + 98.5, posy + 188.4, 9, 1)
        '知事登録第
        DrawStr(e, "知事登録第", posx + 102.5, posy + 188.4, 9, 1)
        '号
        DrawStr(e, "号", posx + 139, posy + 188.4, 9, 1)
        '【ﾆ.郵便番号】
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 197.2, 9, 1)
        '【ﾎ.所在地】
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 201.6, 9, 1)
        '【ﾍ.電話番号】
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 206, 9, 1)
        '【ﾄ.作成した設計書図書】
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 210.4, 9, 1)
        '【ｲ.資格】
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 219.9, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 219.9, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 219.9, 9, 1)
        '建築士
        DrawStr(e, "建築士", posx + 59, posy + 219.9, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 219.9, 9, 1)
        ')
        DrawStr(e, ")", posx + 105, posy + 219.9, 9, 1)
        '登録第
        DrawStr(e, "登録第", posx + 109.5, posy + 219.9, 9, 1)
        '号
        DrawStr(e, "号", posx + 139, posy + 219.9, 9, 1)
        '【ﾛ.氏名】
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 224.3, 9, 1)
        '【ﾊ.建築士事務所名】
        DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 228.7, 9, 1)
        '(
        DrawStr(e, "(", posx + 43, posy + 228.7, 9, 1)
        ')
        DrawStr(e, ")", posx + 55, posy + 228.7, 9, 1)
        '建築士事務所
        DrawStr(e, "建築士事務所", posx + 59, posy + 228.7, 9, 1)
        '(
        DrawStr(e, "(", posx + 82, posy + 228.7, 9, 1)
        ')
        DrawStr(e, ")", posx + 98.5, posy + 228.7, 9, 1)
        '知事登録第
        DrawStr(e, "知事登録第", posx + 102.5, posy + 228.7, 9, 1)
        '号
        DrawStr(e, "号", posx + 139, posy + 228.7, 9, 1)
        '【ﾆ.郵便番号】
        DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 237.5, 9, 1)
        '【ﾎ.所在地】
        DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 241.9, 9, 1)
        '【ﾍ.電話番号】
        DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 246.3, 9, 1)
        '【ﾄ.作成した設計書図書】
        DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 250.7, 9, 1)
    End Sub

End Class
