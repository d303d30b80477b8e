' Builds a print preview of up to three application-form pages for the record whose HousingID
' equals SelectIndex, and can print them. On load it fills three tables and checks each for
' matching rows, recording one PageAttr entry per table that has data. pageMax counts those
' entries. PrintDocument1_PrintPage renders one entry per call: it draws the fixed form layout,
' and the matching data routine fills it in. The shared counters page (preview position) and num
' (next entry to render) must be reset before each print run.
Option Explicit On

Partial Public Class PrintForm05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs while the form is still hidden, so that a record with no printable pages closes the
    ''' form without it ever being shown.
    ''' </summary>
    Private Sub PrintForm05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False

        ' The wait cursor covers the three table fills and filters, and is reset to the default
        ' after the page list is built.
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' 起動権限で「登録」「修正」を分ける
        If RunMode = -1 Then
            ' When RunMode is -1 the print button is disabled, so the user can only preview.
            Button11.Enabled = False
        Else
            Button11.Enabled = True
        End If

        Me.Text = "印刷プレビュー"

        ' The window is a fixed 408 by 600 size, and the preview control's AutoZoom fits the page
        ' into it.
        Me.Height = 600
        Me.Width = 408

        PrintPreviewControl1.UseAntiAlias = True
        PrintDocument1.DefaultPageSettings.Landscape = False

        ' All three tables must be filled before the views below are filtered, because each view's
        ' Count decides whether its page exists.
        odaShinseikun13.Fill(dsShinseikun, "Table13")
        odaShinseikun14.Fill(dsShinseikun, "Table14")
        odaShinseikun14_1.Fill(dsShinseikun, "Table14-1")

        '依頼したモデルIDのレコードがあるかどうか？？
        pageMax = 0

        ' One filter string serves all three views. For example, with SelectIndex = 5 the filter
        ' becomes "HousingID = 5".
        Dim strFilter As String = "HousingID = " & SelectIndex
        DataView13.RowFilter = strFilter
        Dim dvCount As Integer = DataView13.Count
        ' Each table that has rows appends one PageAttr row: column 0 is the layer (1 or 2) and
        ' column 1 is the sub-page under layer 2. If only Table14 and Table14-1 match, the rows
        ' are (2,1) and (2,2), and pageMax ends at 2.
        If dvCount > 0 Then '１ページ目の必要条件を満たしている
            PageAttr(pageMax, 0) = 1
            pageMax = pageMax + 1
        End If

        DataView14.RowFilter = strFilter
        dvCount = DataView14.Count
        If dvCount > 0 Then '２ページ目の必要条件を満たしている
            ' Pages are added in a fixed order (Table13, then Table14, then Table14-1), so the
            ' printed order follows this order, not the order of the data.
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
        End If

        DataView14_1.RowFilter = strFilter
        dvCount = DataView14_1.Count
        If dvCount > 0 Then '３ページ目の必要条件を満たしている
            ' The Table14-1 page shares layer 2 with the Table14 page. Only column 1 (value 2)
            ' tells PrintPage to use the second layout.
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 2
            pageMax = pageMax + 1
        End If

        Cursor.Current = System.Windows.Forms.Cursors.Default

        ' With no matching rows in any table there is nothing to preview. The views and adapters
        ' are disposed here in the same way as AppliEnd, and the form closes before becoming
        ' visible.
        If pageMax < 1 Then
            DataView13.Dispose()
            DataView14.Dispose()
            DataView14_1.Dispose()
            odaShinseikun13.Dispose()
            odaShinseikun14.Dispose()
            odaShinseikun14_1.Dispose()
            Me.Close()
            Exit Sub
        End If

        ' Made visible only after at least one page has been found.
        Me.Visible = True

        ' page tracks the preview page shown (zero-based), and num is the PageAttr entry PrintPage
        ' will render next. Both must start at 0.
        page = 0
        num = 0
        TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)        ' ページカウント表示
        PrintPreviewControl1.AutoZoom = True                       ' 自動ズーム
        SetMenuItem(1)                                              ' 自動ズームメニューにチェック

        ' CurrentPrinterName is applied before either the preview or the direct print, so both use
        ' the same printer settings.
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName

        ' プレビュー画面あり
        If PrintSwitch = 0 Then
            ' Preview mode shows the control and sets the Previous and Next buttons for page 0.
            ' With pageMax = 1, both buttons end up disabled.
            PrintPreviewControl1.Show()
            SetForwardReverse()

            ' プレビュー画面必要なし
        ElseIf PrintSwitch = 1 Then
            ' Direct-print mode prints every page without showing a preview and then closes the
            ' form through AppliEnd. If PrintSwitch is neither 0 nor 1, the form just stays open
            ' on the page-count display.
            num = 0
            PrintDialog1.Document = PrintDocument1
            PrintDocument1.Print()
            AppliEnd()
        End If
    End Sub
    '******************************************************************************
    '処理概要   ：　　　
    '関数名     ：  Button_Click
    '引数       ：  sender: このイベントを発生したオブジェクト
    '               e:どんなイベントだったのか
    '戻り値     :   なし
    '処理説明   :   
    '******************************************************************************
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click
        ' Dispatch uses each button's TabIndex, not its name: 11 print, 13 previous, 14 next, 15
        ' help, 16 close. Changing a TabIndex in the designer changes which action that button
        ' performs.
        Select Case CInt(sender.tabindex)
            Case 11 ' 印刷実行
                ' Cancelling the print dialog returns without touching num or page, so the preview
                ' is left as it was.
                If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Return
                Else
                    ' num is reset because the preview rendering has already advanced it to
                    ' pageMax. Without the reset, PrintPage's loop would not run, and nothing
                    ' would be drawn.
                    num = 0
                    PrintDialog1.Document = PrintDocument1
                    ' StandardPrintController prints without the progress dialog that the default
                    ' controller shows.
                    PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                    PrintDocument1.Print()
                End If

            Case 13 ' 前へ
                ' A guard keeps page at 0 or above. StartPage then scrolls the already rendered
                ' preview, and SetForwardReverse updates the button states.
                If page > 0 Then
                    page -= 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If

            Case 14 ' 次へ
                ' Upper bound: with pageMax = 3, page may reach 2, and a further Next click does
                ' nothing.
                If page < pageMax - 1 Then
                    page += 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If

            Case 15     ' helpボタンで、ヘルプを表示
                ' A new Control is passed only as the parent the help call requires. The topic
                ' path is relative to HelpProvider1's HelpNamespace.
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")


            Case 16     ' 「終了」ボタン押下
                ' Closing goes through AppliEnd so the data views and adapters are disposed before
                ' the form closes.
                AppliEnd()
        End Select
    End Sub


    ''' <summary>
    ''' Derives both navigation buttons from page and pageMax. It must be called after every change
    ''' to page so the buttons match the page shown.
    ''' </summary>
    Private Sub SetForwardReverse()
        '   最初のページのとき、「前へ」ボタンを押せないようにする
        If page = 0 Then
            Button13.Enabled = False
        Else
            Button13.Enabled = True
        End If

        '   最後のページのとき、「次へ」ボタンを押せないようにする
        If page = pageMax - 1 Then
            ' On a single-page preview, page is 0 and pageMax - 1 is 0, so this and the check
            ' above disable both buttons.
            Button14.Enabled = False
        Else
            Button14.Enabled = True
        End If
    End Sub

    '******************************************************************************
    '処理概要   ：　　　
    '関数名     ：  MenuItem1_Click
    '引数       ：  sender: このイベントを発生したオブジェクト
    '               e:どんなイベントだったのか
    '戻り値     :   なし
    '処理説明   :    自動ズーム
    '******************************************************************************
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Each zoom handler passes SetMenuItem the number of its own menu item (1 to 7). Only this
        ' handler turns AutoZoom back on; the others turn it off and set a fixed factor, for
        ' example 0.75 for 75%.
        PrintPreviewControl1.AutoZoom = True                       ' 自動ズーム
        SetMenuItem(1)                                              ' 自動ズームメニューにチェック
    End Sub
    '******************************************************************************
    '処理概要   ：　　　
    '関数名     ：  MenuItem2_Click
    '引数       ：  sender: このイベントを発生したオブジェクト
    '               e:どんなイベントだったのか
    '戻り値     :   なし
    '処理説明   :    200%
    '******************************************************************************
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' AutoZoom is turned off first so that the fixed Zoom value, not the fit-to-window size,
        ' decides the preview scale.
        PrintPreviewControl1.AutoZoom = False                       ' 自動ズーム解除
        PrintPreviewControl1.Zoom = 2                               ' ズーム倍率
        SetMenuItem(2)                                              ' 200%ズームメニューにチェック
    End Sub
    '******************************************************************************
    '処理概要   ：　　　
    '関数名     ：  MenuItem3_Click
    '引数       ：  sender: このイベントを発生したオブジェクト
    '               e:どんなイベントだったのか
    '戻り値     :   なし
    '処理説明   :    150%
    '******************************************************************************
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        PrintPreviewControl1.AutoZoom = False                       ' 自動ズーム解除
        PrintPreviewControl1.Zoom = 1.5                             ' ズーム倍率
        SetMenuItem(3)                                              ' 150%ズームメニューにチェック
    End Sub
    '******************************************************************************
    '処理概要   ：　　　
    '関数名     ：  MenuItem4_Click
    '引数       ：  sender: このイベントを発生したオブジェクト
    '               e:どんなイベントだったのか
    '戻り値     :   なし
    '処理説明   :    100%
    '******************************************************************************
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        PrintPreviewControl1.AutoZoom = False                       ' 自動ズーム解除
        PrintPreviewControl1.Zoom = 1                               ' ズーム倍率
        SetMenuItem(4)                                              ' 100%ズームメニューにチェック
    End Sub
    '******************************************************************************
    '処理概要   ：　　　
    '関数名     ：  MenuItem5_Click
    '引数       ：  sender: このイベントを発生したオブジェクト
    '               e:どんなイベントだったのか
    '戻り値     :   なし
    '処理説明   :    75%
    '******************************************************************************
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        PrintPreviewControl1.AutoZoom = False                       ' 自動ズーム解除
        PrintPreviewControl1.Zoom = 0.75                            ' ズーム倍率
        SetMenuItem(5)                                              ' 75%ズームメニューにチェック
    End Sub
    '******************************************************************************
    '処理概要   ：　　　
    '関数名     ：  MenuItem6_Click
    '引数       ：  sender: このイベントを発生したオブジェクト
    '               e:どんなイベントだったのか
    '戻り値     :   なし
    '処理説明   :    50%
    '******************************************************************************
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        PrintPreviewControl1.AutoZoom = False                       ' 自動ズーム解除
        PrintPreviewControl1.Zoom = 0.5                             ' ズーム倍率
        SetMenuItem(6)                                              ' 50%ズームメニューにチェック
    End Sub
    '******************************************************************************
    '処理概要   ：　　　
    '関数名     ：  MenuItem7_Click
    '引数       ：  sender: このイベントを発生したオブジェクト
    '               e:どんなイベントだったのか
    '戻り値     :   なし
    '処理説明   :    25%
    '******************************************************************************
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        PrintPreviewControl1.AutoZoom = False                       ' 自動ズーム解除
        PrintPreviewControl1.Zoom = 0.25                            ' ズーム倍率
        SetMenuItem(7)                                              ' 25%ズームメニューにチェック
    End Sub
    '******************************************************************************
    '処理概要   ：　　　
    '関数名     ：  AppliEnd　
    '引数       ：  なし
    '戻り値     :   なし
    '処理説明   :   　アプリケーションの終了
    '******************************************************************************
    Private Sub AppliEnd()
        ' Shared exit path for the close button and for direct print. It releases the same six
        ' objects as the empty-record branch in Load.
        DataView13.Dispose()
        DataView14.Dispose()
        DataView14_1.Dispose()
        odaShinseikun13.Dispose()
        odaShinseikun14.Dispose()
        odaShinseikun14_1.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Called once per printed or previewed page. It renders PageAttr entry num and tells the print
    ''' system whether another page follows.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' All coordinates below are in millimetres, so every offset passed to the draw helpers is
        ' a distance on paper.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' xmax is the ruled width that PrintLayer14 passes to DrawKeisen.
        xmax = 141 '最大印字幅

        ' The origin is a fixed 20 mm by 15 mm inset plus the user margins. All layout offsets are
        ' added to posx and posy, so a margin change moves the whole form.
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' Exit Do at the end means the body runs at most once per event. The loop condition only
        ' acts as a guard that skips drawing when num is already past the last entry.
        Do While num <= pageMax - 1

            ' LayerNum picks the table (1 for Table13, 2 for Table14), and page2 picks the layout
            ' within layer 2.
            LayerNum = PageAttr(num, 0)
            page2 = PageAttr(num, 1)

            Select Case LayerNum
                Case 1
                    PushTable13()
                    PrintLayer13(e)
                    PrintDataLayer13(e)
                Case 2
                    PushTable14()
                    ' page2 = 1 draws the PrintLayer14 layout and page2 = 2 draws PrintLayer14_1.
                    ' Both share PushTable14, and page2 is passed on to PrintDataLayer14.
                    Select Case page2
                        Case 1
                            PrintLayer14(e)
                        Case 2
                            PrintLayer14_1(e)
                    End Select
                    PrintDataLayer14(e, page2)
            End Select

            ' num advances before the check below. With pageMax = 3, the calls leave num at 1, 2
            ' and 3, and HasMorePages is True, True, then False.
            num += 1

            If num < pageMax Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
            End If
            ' Leaves after one page so the next PageAttr entry is drawn in the next PrintPage
            ' event.
            Exit Do
        Loop
    End Sub

    '******************************************************************************
    '処理概要   ：　第11号様式　１ページ目　レイヤ　　　
    '関数名     ：  PrintLayer13
    '引数       ：  なし
    '戻り値     :   なし
    '処理説明   :   　
    '******************************************************************************
    Private Sub PrintLayer13(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The 0.1 pen width is in millimetres because PageUnit was set before this call.
        Dim myPen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Color.Black, 0.1)
        Dim str As String
        Dim i As Integer
        ' Clearing to white comes before any drawing. The box spans 142.5 mm across, from posy +
        ' 118.5 to posy + 176.5, with full-width rules at 140.5 and 149.5 below it.
        e.Graphics.Clear(System.Drawing.Color.White)

        ' 罫線
        e.Graphics.DrawLine(myPen, posx, posy + 118.5F, posx + 142.5F, posy + 118.5F)
        e.Graphics.DrawLine(myPen, posx, posy + 140.5F, posx + 142.5F, posy + 140.5F)
        e.Graphics.DrawLine(myPen, posx, posy + 149.5F, posx + 142.5F, posy + 149.5F)
        e.Graphics.DrawLine(myPen, posx, posy + 176.5F, posx + 142.5F, posy + 176.5F)
        e.Graphics.DrawLine(myPen, posx, posy + 118.5F, posx, posy + 176.5F)
        e.Graphics.DrawLine(myPen, posx + 142.5F, posy + 118.5F, posx + 142.5F, posy + 176.5F)
        ' Two short rules at posy + 158.5 and posy + 167.5 (9 mm apart). Each is drawn only inside
        ' the left column (0 to 37 mm) and the right column (105.5 to 142.5 mm), leaving the
        ' middle cell open.
        For i = 0 To 1
            Dim posy2 As Single = posy + 9 * i + 158.5F
            e.Graphics.DrawLine(myPen, posx, posy2, posx + 37, posy2)
            e.Graphics.DrawLine(myPen, posx + 105.5F, posy2, posx + 142.5F, posy2)
        Next
        ' Vertical dividers at 37 mm and 105.5 mm run from posy + 140.5 to the bottom of the box
        ' and split the lower band into three cells.
        e.Graphics.DrawLine(myPen, posx + 37, posy + 140.5F, posx + 37, posy + 176.5F)
        e.Graphics.DrawLine(myPen, posx + 105.5F, posy + 140.5F, posx + 105.5F, posy + 176.5F)
        ' The pen is disposed once the line drawing is done. The text calls below only use DrawStr
        ' and DrawPositionStr.
        myPen.Dispose()

        ' 帳票番号
        DrawStr(e, "第十一号様式（第三条、第三条の三関係）", posx, posy, 9, 1)

        ' ＊種類
        str = "確認申請書（工作物）"
        ' The title and the face label are placed through DrawPositionStr with a width argument of
        ' 156. The other captions go through DrawStr at explicit x offsets.
        DrawPositionStr(e, str, posx, posy + 33, 156, 16, 1)
        str = "（第一面）"
        DrawPositionStr(e, str, posx, posy + 45.5F, 156, 9, 1)

        ' フッダーデータ
        DrawStr(e, "建築基準法第８８条第２項において準用する同法第６条第１項又は第６条の２第１項の規定による", posx + 3.4F, posy + 60, 9, 1)
        DrawStr(e, "確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 65, 9, 1)

        DrawStr(e, "建築主事又は指定確認検査機関", posx + 3.4F, posy + 75, 9, 1)
        DrawStr(e, "様", posx + 98.8F, posy + 75, 9, 1)

        ' The year, month and day labels sit at 11 mm steps (114.5, 125.5, 136.5), leaving gaps
        ' for values written in later.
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

    End Sub

    '******************************************************************************
    '処理概要   ：　第11号様式　２,3ページ目　レイヤ　　　
    '関数名     ：  PrintLayer14
    '引数       ：  なし
    '戻り値     :   なし
    '処理説明   :   　
    '******************************************************************************
    Private Sub PrintLayer14(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Seven rules split the page into the section bands drawn below. The offsets (5.5, 37,
        ' 77.3, 126.4, 171.1, 211.4, 251.7) must stay in step with the label rows, or the labels
        ' will cross the lines.
        DrawKeisen(e, posx, posy + 5.5F, 3, xmax)
        DrawKeisen(e, posx, posy + 37, 3, xmax)
        DrawKeisen(e, posx, posy + 77.3F, 3, xmax)
        DrawKeisen(e, posx, posy + 126.4F, 2, xmax)
        DrawKeisen(e, posx, posy + 171.1F, 2, xmax)
        DrawKeisen(e, posx, posy + 211.4F, 2, xmax)
        DrawKeisen(e, posx, posy + 251.7F, 3, xmax)

        ' ＊種類
        Dim str3 As String
        str3 = "（第二面）"
        ' The face label is drawn at posy itself, above the first rule at posy + 5.5.
        DrawPositionStr(e, str3, posx, posy, 156, 9, 1)

        DrawStr(e, "【1.築造主】", posx, posy + 9.5F, 9, 1)
        ' Sub-item rows are 4.4 mm apart: 13.9, 18.3, 22.7, 27.1, 31.5 below posy. Each section
        ' heading sits 4 mm below its rule (5.5 to 9.5, 37 to 41).
        DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7, posy + 13.9F, 9, 1)
        DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 18.3F, 9, 1)
        DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 22.7F, 9, 1)
        DrawStr(e, "【ﾆ.住所】", posx + 7, posy + 27.1F, 9, 1)
        DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 31.5F, 9, 1)

        DrawStr(e, "【2.代理者】", posx, posy + 41, 9, 1)
        DrawStr(e, "【ｲ.資格】", posx + 7, posy + 45.4F, 9, 1)
        ' The bracket pairs at x = 43 to 55 and 82 to 105 frame blanks inside the qualification
        ' row. The same x positions repeat in every designer block.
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

        ' The other-designer area holds three blocks of the same layout. Their qualification rows
        ' sit at 134.8, 175.1 and 215.4, 40.3 mm apart, each 4.4 mm below its rule. Only this
        ' first block has a sub-heading, at 4 mm below its rule.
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

        ' The second block repeats the first one's x offsets and 4.4 mm row steps, moved down by
        ' 40.3 mm.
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

        ' The third block is the last band. Its final row at 246.2 sits just above the closing
        ' rule at 251.7.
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
