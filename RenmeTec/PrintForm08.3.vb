' Builds a print preview for a multi-sheet form and prints it. On load it fills eight tables into
' a shared dataset, filters the views by HousingID and Item, and records one PageAttr entry for
' each sheet view that has rows, counting them in pageMax. Depending on PrintSwitch it then either
' shows the preview with page-navigation buttons or prints at once and closes.
' PrintDocument1_PrintPage reads the PageAttr entry at num and calls that sheet's PushTable,
' layout and data routines, one sheet per call. The routines share page, num, pageMax, PageAttr,
' posx, posy and xmax, so these must be set before any drawing runs.
Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class PrintForm08
    Inherits System.Windows.Forms.Form

#Region " プレビュー画面のロード処理 "
    ''' <summary>
    ''' Hides the form while data loads, so a run with nothing to print closes without ever
    ''' appearing. Visibility is restored only after at least one sheet has been found.
    ''' </summary>
    Private Sub PrintForm08_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '印刷プレビュー画面を非表示にする
        Me.Visible = False

        'カーソルを砂時計にする
        Cursor.Current = Cursors.WaitCursor

        '始めは[プレビュー]ボタンを非表示にする
        If RunMode = -1 Then
            ' Button11 is the print button that Button_Click handles under tab index 11. It stays
            ' disabled only when RunMode is -1.
            Button11.Enabled = False
        Else
            Button11.Enabled = True
        End If

        ' pad holds a half-width space and kpad an ideographic full-width space. They are form
        ' fields, set here before any drawing routine can run.
        pad = " "
        kpad = "　"

        '印刷プレビュー画面のタイトルをセットする
        Me.Text = "印刷プレビュー"

        '印刷プレビュー画面の初期の大きさをセットする
        Me.Height = 600
        ' Starting size only; the preview control uses AutoZoom further down, so the page image
        ' scales to whatever size the window has.
        Me.Width = 408

        '印刷イメージをスムーズにする（文字列を美しく拡大表示する）
        PrintPreviewControl1.UseAntiAlias = True
        ' The layout routines assume a portrait page: every coordinate is measured down from posy
        ' and across from posx in millimetres.
        PrintDocument1.DefaultPageSettings.Landscape = False   '縦向き

        'データベースのレコードを読み込む
        odaShinseikun41.Fill(dsShinseikun, "Table41")
        ' Each adapter fills its own named table in the shared dataset. All fills complete before
        ' the row filters below are applied and counted.
        odaShinseikun42.Fill(dsShinseikun, "Table42")
        odaShinseikun42_1.Fill(dsShinseikun, "Table42-1")
        odaShinseikun42_2.Fill(dsShinseikun, "Table42-2")
        odaShinseikun43.Fill(dsShinseikun, "Table43")
        odaShinseikun44.Fill(dsShinseikun, "Table44")
        odaShinseikun44_1.Fill(dsShinseikun, "Table44-1")
        odaShinseikun44_2.Fill(dsShinseikun, "Table44-2")

        ' The brackets escape the name, because CStr is also a built-in conversion function in
        ' Visual Basic.
        Dim [cStr] As String

        ' pageMax is both the count of sheets found so far and the next free row of PageAttr.
        pageMax = 0
        '第四面（その1）
        [cStr] = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
        ' The filter concatenates the values without quotes, so they are compared as numbers. For
        ' example, SelectIndex 5 and BuildingItem 2 give "HousingID = 5 And Item = 2". The same
        ' expression is reused for every view that follows.
        DataView41.RowFilter = [cStr]
        ' Column 0 of PageAttr holds the layer number that PrintPage dispatches on. Sheets are
        ' appended in a fixed order, so if only views 41 and 43 have rows, PageAttr(0,0)=1,
        ' PageAttr(1,0)=3 and pageMax=2.
        If (DataView41.Count > 0) Then
            PageAttr(pageMax, 0) = 1
            pageMax = pageMax + 1
        End If
        '第五面（その1-1）
        DataView42.RowFilter = [cStr]
        ' Layer 2 has three sub-sheets, which share one layer number. Column 1 (1, 2 or 3) tells
        ' PrintPage which layout routine to draw and is passed on to PrintDataLayer42.
        If (DataView42.Count > 0) Then
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 1
            pageMax = pageMax + 1
        End If
        '第五面（その1-2）
        DataView42_1.RowFilter = [cStr]
        If (DataView42_1.Count > 0) Then
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 2
            pageMax = pageMax + 1
        End If
        '第五面（その1-3）
        DataView42_2.RowFilter = [cStr]
        If (DataView42_2.Count > 0) Then
            PageAttr(pageMax, 0) = 2
            PageAttr(pageMax, 1) = 3
            pageMax = pageMax + 1
        End If
        '第六面（その1）
        DataView43.RowFilter = [cStr]
        ' Layers 1, 3 and 4 set only column 0. PrintPage reads column 1 for every entry, but uses
        ' it only in the layer 2 branch.
        If (DataView43.Count > 0) Then
            PageAttr(pageMax, 0) = 3
            pageMax = pageMax + 1
        End If
        '第六面（その2）
        DataView44.RowFilter = [cStr]
        ' Only six views take part in building the page list. Views 44_1 and 44_2 receive no
        ' filter here; they are only disposed.
        If (DataView44.Count > 0) Then
            PageAttr(pageMax, 0) = 4
            pageMax = pageMax + 1
        End If

        'カーソルをもとに戻す
        Cursor.Current = Cursors.Default

        'ページ数が０の場合、レコード無しなので処理を抜ける
        If (pageMax < 1) Then
            ' With no sheets there is nothing to preview or print, so every view and adapter is
            ' released and the form closes. The same release sequence appears in AppliEnd.
            DataView41.Dispose()
            DataView42.Dispose()
            DataView42_1.Dispose()
            DataView42_2.Dispose()
            DataView43.Dispose()
            DataView44.Dispose()
            DataView44_1.Dispose()
            DataView44_2.Dispose()

            odaShinseikun41.Dispose()
            odaShinseikun42.Dispose()
            odaShinseikun42_1.Dispose()
            odaShinseikun42_2.Dispose()
            odaShinseikun43.Dispose()
            odaShinseikun44.Dispose()
            odaShinseikun44_1.Dispose()
            odaShinseikun44_2.Dispose()

            Me.Close()
            ' Exit Sub is required after Close; otherwise the preview and print setup below would
            ' still run on a form that has no pages.
            Exit Sub

        End If

        'プレビュー画面を表示
        Me.Visible = True

        '印刷頁
        page = 0
        'レコード位置
        num = 0

        'ページ表示
        TextBox1.Text = CType(page + 1, String) & "/" & CType(pageMax, String)

        ' Index 1 matches the one MenuItem1_Click passes, so the menu shows the automatic zoom as
        ' the current choice.
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)

        'プリンター名取得
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName

        '印刷
        Select Case PrintSwitch
            ' Preview mode shows the first sheet and sets the navigation buttons for page 0.
            Case 0 'プレビュー
                PrintPreviewControl1.Show()
                'プレビューボタン表示時に印刷ページの表示
                SetForwardReverse()
            ' Direct print mode prints on the printer named in CurrentPrinterName without showing
            ' a dialog, then releases resources and closes the form through AppliEnd.
            Case 1 '印刷
                ' num is the cursor that PrintPage advances through PageAttr. It must be 0 before
                ' Print, or output would start part-way through the sheets.
                num = 0
                PrintDialog1.Document = PrintDocument1
                PrintDocument1.Print()
                'アプリケーション終了処理
                AppliEnd()
        End Select

    End Sub
#End Region

#Region " ボタン制御 "
    ''' <summary>
    ''' One handler serves five buttons and tells them apart by TabIndex, read through late binding
    ''' (allowed by Option Strict Off). Changing a button's tab order changes which branch it runs.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click

        Select Case CType(sender.tabindex, Integer)
            Case 11
                'プレビュー
                If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
                ' num is reset because an earlier preview or print pass leaves it at pageMax,
                ' where PrintPage would draw nothing.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController prints without the default progress dialog.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 13
                '前頁
                If page > 0 Then
                    ' page is zero-based, like PrintPreviewControl.StartPage, so it is copied
                    ' across unchanged while the text box shows page + 1. For example, moving from
                    ' page 1 of 3 to page 0 displays "1/3".
                    page = page - 1
                    TextBox1.Text = CType(page + 1, String) & "/" & CType(pageMax, String)
                    '印刷プレビューコントロールにページ開始番号をセットする
                    PrintPreviewControl1.StartPage = page
                    'プレビューボタン表示時に印刷ページの表示
                    SetForwardReverse()
                End If
            Case 14
                '次頁
                If page < pageMax - 1 Then
                    ' The guard keeps page no higher than pageMax - 1. With three sheets, the
                    ' button does nothing once page is 2.
                    page = page + 1
                    TextBox1.Text = CType(page + 1, String) & "/" & CType(pageMax, String)
                    '印刷プレビューコントロールにページ開始番号をセットする
                    PrintPreviewControl1.StartPage = page
                    'プレビューボタン表示時に印刷ページの表示
                    SetForwardReverse()
                End If
            Case 15
                'ヘルプ
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
            Case 16
                '終了
                AppliEnd()
        End Select

    End Sub

    ''' <summary>
    ''' Disables Previous on the first sheet and Next on the last. With a single sheet (pageMax =
    ''' 1), page 0 is both, so both buttons are disabled.
    ''' </summary>
    Private Sub SetForwardReverse()

        'プレビューボタン表示時に印刷ページの表示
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

#End Region

#Region " メニュー制御 "
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click '拡大率AUTO
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)
    End Sub

    ''' <summary>
    ''' Zoom is a scale factor, so 2 shows the page at 200% and 0.25 below at 25%. AutoZoom must be
    ''' switched off first, or the control would keep fitting the page to the window. Each handler
    ''' passes its own index to SetMenuItem.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click '拡大率200
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 2
        SetMenuItem(2)
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click '拡大率150
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1.5
        SetMenuItem(3)
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click '拡大率100
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1
        SetMenuItem(4)
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click '拡大率75
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.75
        SetMenuItem(5)
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click '拡大率50
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.5
        SetMenuItem(6)
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click '拡大率25
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.25
        SetMenuItem(7)
    End Sub

#End Region

#Region " アプリケーション終了処理 "
    '終了処理
    Private Sub AppliEnd()
        ' Reached from the exit button and after a direct print. It disposes every view and
        ' adapter and then closes the form, so nothing may use them after this call.
        DataView41.Dispose()
        DataView42.Dispose()
        DataView42_1.Dispose()
        DataView42_2.Dispose()
        DataView43.Dispose()
        DataView44.Dispose()
        DataView44_1.Dispose()
        DataView44_2.Dispose()

        odaShinseikun41.Dispose()
        odaShinseikun42.Dispose()
        odaShinseikun42_1.Dispose()
        odaShinseikun42_2.Dispose()
        odaShinseikun43.Dispose()
        odaShinseikun44.Dispose()
        odaShinseikun44_1.Dispose()
        odaShinseikun44_2.Dispose()

        Me.Close()

    End Sub
#End Region

#Region " 印刷イベントプロシージャー "
    ''' <summary>
    ''' Draws one sheet per call. The PageAttr entry at num selects the sheet, and HasMorePages asks
    ''' for another call while entries remain.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' All coordinates, pen widths and offsets in the drawing routines are therefore in
        ' millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        'X座標最大値
        xmax = 141.0

        '余白
        posx = 20.0F + LeftMargin
        ' The origin adds the fixed 20 mm and 15 mm offsets to the shared margins. For example,
        ' LeftMargin 5 gives posx = 25 mm.
        posy = 15.0F + TopMargin

        ' Despite the loop, each call draws only one sheet. With pageMax 3, the first call draws
        ' entry 0, sets num to 1, sets HasMorePages to True and returns. The third call draws
        ' entry 2, sets num to 3 and HasMorePages to False, and the loop condition then ends the
        ' call.
        While (num <= pageMax - 1)

            'レイヤー番号取得
            LayerNum = PageAttr(num, 0)
            ' page2 is read for every entry but affects only layer 2.
            page2 = PageAttr(num, 1)

            ' The order inside each branch matters. The PushTable call runs before the data
            ' routine, and the layout comes first because PrintLayer41 clears the page, which
            ' would erase anything drawn earlier.
            Select Case LayerNum
                Case 1
                    Call PushTable41()      '第四面（その1）書込み項目を取得()
                    Call PrintLayer41(e)    'レイアウトの印字
                    Call PrintDataLayer41(e)    'データの印字
                ' All three layer 2 sub-sheets share one PushTable42 and one PrintDataLayer42.
                ' page2 selects the layout here and is also passed to the data routine.
                Case 2
                    Call PushTable42()      '第五面（その1-1）書込み項目を取得()
                    Select Case page2
                        Case 1
                            Call PrintLayer42(e)    'レイアウトの印字
                        Case 2
                            Call PrintLayer42_1(e)    'レイアウトの印字
                        Case 3
                            Call PrintLayer42_2(e)    'レイアウトの印字
                    End Select
                    Call PrintDataLayer42(e, page2)    'データの印字
                Case 3
                    Call PushTable43()      '第六面（その1）書込み項目を取得()
                    Call PrintLayer43(e)    'レイアウトの印字
                    Call PrintDataLayer43(e)    'データの印字
                Case 4
                    Call PushTable44()      '第六面（その2）書込み項目を取得()
                    Call PrintLayer44(e)    'レイアウトの印字
                    Call PrintDataLayer44(e)    'データの印字
            End Select

            num = num + 1

            If (num < pageMax) Then
                e.HasMorePages = True
                Return
            Else
                e.HasMorePages = False
            End If

        End While

    End Sub
#End Region

#Region " 印字処理 "

#Region " 第四面（その１） "
    ''' <summary>
    ''' Draws the fixed frame and labels of the first sheet, using lines, check boxes and text
    ''' placed at millimetre offsets from posx and posy. It clears the page to white before drawing.
    ''' </summary>
    Private Sub PrintLayer41(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'ペン作成
        Dim pen As New Pen(Color.Black, 0.1)

        'ループカウンタ
        Dim i As Integer

        'フォントサイズ
        Dim MojiSize As SizeF
        MojiSize = New SizeF(0, 0)

        '描画クリア
        e.Graphics.Clear(Color.White)

        '罫線
        DrawKeisen(e, posx, posy + 121.0, 3, xmax)  '横線太线
        ' Heavy rules at 121 mm and 148 mm below the origin bound the signature area labelled by
        ' the texts at 126 mm and 136 mm.
        DrawKeisen(e, posx, posy + 148.0, 3, xmax)  '横線太线

        'チェックボックス
        DrawCheckBox(e, posx + 10.0, posy + 155.5) '建築物
        ' Five check boxes sit in two columns at x offsets 10 and 70 mm and rows 5 mm apart. Each
        ' label below is drawn 3.6 mm to the right of its box.
        DrawCheckBox(e, posx + 70.0, posy + 155.5) '建築設備(昇降機)
        DrawCheckBox(e, posx + 10.0, posy + 160.5) '建築設備(昇降機以外)
        DrawCheckBox(e, posx + 70.0, posy + 160.5) '築造物(昇降機)
        DrawCheckBox(e, posx + 10.0, posy + 165.5) '築造物(法第88条第1項)

        '罫線
        e.Graphics.DrawLine(pen, posx, posy + 174.0F, posx + 142.5F, posy + 174.0F) '* 手数料欄
        ' The lines at 174, 196, 205 and 232 mm, joined by verticals at 0 and 142.5 mm, form the
        ' bottom box whose cells are labelled below.
        e.Graphics.DrawLine(pen, posx, posy + 196.0F, posx + 142.5F, posy + 196.0F) '* 検査の特例欄
        e.Graphics.DrawLine(pen, posx, posy + 205.0F, posx + 142.5F, posy + 205.0F)
        e.Graphics.DrawLine(pen, posx, posy + 232.0F, posx + 142.5F, posy + 232.0F)
        e.Graphics.DrawLine(pen, posx, posy + 174.0F, posx, posy + 232.0F)
        e.Graphics.DrawLine(pen, posx + 142.5F, posy + 174.0F, posx + 142.5F, posy + 232.0F)

        ' i = 0 and i = 1 place the short rules at 214 mm and 223 mm, 9 mm apart. They appear only
        ' in the leftmost and rightmost cells.
        For i = 0 To 1
            e.Graphics.DrawLine(pen, posx, posy + 9.0F * i + 214.0F, posx + 37.0F, posy + 9.0F * i + 214.0F) '受付・第検査の特例・検査
            e.Graphics.DrawLine(pen, posx + 105.5F, posy + 9.0F * i + 214.0F, posx + 142.5F, posy + 9.0F * i + 214.0F) '決済・第中間検査合格証
        Next

        ' Verticals at 37, 61.5, 84.5 and 105.5 mm split the bottom box into five cells. The
        ' headings at x 2.5, 37.5, 62.5, 87.0 and 108.0 sit just inside them.
        e.Graphics.DrawLine(pen, posx + 37.0F, posy + 196.0F, posx + 37.0F, posy + 232.0F)
        e.Graphics.DrawLine(pen, posx + 61.5F, posy + 196.0F, posx + 61.5F, posy + 232.0F)
        e.Graphics.DrawLine(pen, posx + 84.5F, posy + 196.0F, posx + 84.5F, posy + 232.0F)
        e.Graphics.DrawLine(pen, posx + 105.5F, posy + 196.0F, posx + 105.5F, posy + 232.0F)


        '第十九号様式（第四条、第四条の四の二関係）（Ａ４）
        DrawStr(e, "第十九号様式（第四条、第四条の四の二関係）（Ａ４）", posx, posy, 9, 1)

        'Ａ－１－（２）
        Dim VBstr = "完了検査申請書"
        ' The heading passes 16 where every other text call on this sheet passes 9.
        DrawPositionStr(e, VBstr, posx, posy + 33.5, 156, 16, 1)

        'Ａ－１－（２）
        VBstr = "（第一面）"
        DrawPositionStr(e, VBstr, posx, posy + 45.5, 156, 9, 1)

        '申請に係る建築，建築設備，工作物
#Region " 申請に係る建築，建築設備，工作物 "

        VBstr = "工事を完了しましたので、建築基準法第７条第１項又は第７条の２第１項（これらの規定を"
        DrawStr(e, VBstr, posx + 3.5, posy + 60.5, 9, 1)
        VBstr = "同法第８７条の２又は第８８条第１項若しくは第２項において準用する場合を含む。）の規定"
        DrawStr(e, VBstr, posx, posy + 65.5, 9, 1)
        VBstr = "により、検査を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。"
        DrawStr(e, VBstr, posx, posy + 70.5, 9, 1)

        VBstr = "建築主事又は指定確認検査機関"
        DrawStr(e, VBstr, posx + 3.5, posy + 80.6, 9, 1)
        VBstr = "様"
        DrawStr(e, VBstr, posx + 98.5, posy + 80.5, 9, 1)

        ' The date labels are spaced so the year, month and day numbers can be written by hand
        ' between them.
        VBstr = "平成"
        DrawStr(e, VBstr, posx + 100.0, posy + 91.0, 9, 1)
        VBstr = "年"
        DrawStr(e, VBstr, posx + 114.5, posy + 91.0, 9, 1)
        VBstr = "月"
        DrawStr(e, VBstr, posx + 125.5, posy + 91.0, 9, 1)
        VBstr = "日"
        DrawStr(e, VBstr, posx + 136.5, posy + 91.0, 9, 1)

        ' The "印" mark at 139.5 mm sits at the far right of the applicant line; the same position
        ' is used for the supervisor line.
        VBstr = "申請者氏名"
        DrawStr(e, VBstr, posx + 8.5, posy + 106.0, 9, 1)
        VBstr = "印"
        DrawStr(e, VBstr, posx + 139.5, posy + 106.0, 9, 1)

        VBstr = "第四面に記載の事項は、事実に相違ありません。"
        DrawStr(e, VBstr, posx + 3.5, posy + 126.0, 9, 1)

        VBstr = "工事監理者氏名"
        DrawStr(e, VBstr, posx + 8.5, posy + 136.0, 9, 1)
        VBstr = "印"
        DrawStr(e, VBstr, posx + 139.5, posy + 136.0, 9, 1)
#End Region

        '【検査を申請する建築物等】
#Region " 【検査を申請する建築物等】 "

        ' This section sits between the heavy rule at 148 mm and the bottom box at 174 mm.
        VBstr = "【検査を申請する建築物等】"
        DrawStr(e, VBstr, posx, posy + 150.5, 9, 1)

        VBstr = "建築物"
        DrawStr(e, VBstr, posx + 13.6, posy + 155.5, 9, 1)
        VBstr = "建築設備（昇降機）"
        DrawStr(e, VBstr, posx + 73.6, posy + 155.5, 9, 1)
        VBstr = "建築設備（昇降機以外）"
        DrawStr(e, VBstr, posx + 13.6, posy + 160.5, 9, 1)
        VBstr = "工作物（昇降機）"
        DrawStr(e, VBstr, posx + 73.6, posy + 160.5, 9, 1)
        VBstr = "工作物（法第８８条第１項）"
        DrawStr(e, VBstr, posx + 13.6, posy + 165.5, 9, 1)
#End Region

        '[手数料欄]
#Region " [手数料欄] "
        VBstr = "※手数料欄"
        DrawStr(e, VBstr, posx + 2.5, posy + 176.0, 9, 1)

#End Region
        '[その他欄]
#Region " [その他欄] "
        VBstr = "※受付欄"
        DrawStr(e, VBstr, posx + 2.5, posy + 199.5, 9, 1)

        VBstr = "※検査の特例欄"
        DrawStr(e, VBstr, posx + 37.5, posy + 199.5, 9, 1)

        VBstr = "※検査欄"
        DrawStr(e, VBstr, posx + 62.5, posy + 199.5, 9, 1)

        VBstr = "※決済欄"
        DrawStr(e, VBstr, posx + 87.0, posy + 199.5, 9, 1)

        VBstr = "※中間検査合格証欄"
        DrawStr(e, VBstr, posx + 108.0, posy + 199.5, 9, 1)

        VBstr = "平成"
        DrawStr(e, VBstr, posx + 1.0, posy + 208.5, 9, 1)

        VBstr = "年"
        DrawStr(e, VBstr, posx + 15.0, posy + 208.5, 9, 1)

        VBstr = "月"
        DrawStr(e, VBstr, posx + 24.0, posy + 208.5, 9, 1)

        VBstr = "日"
        DrawStr(e, VBstr, posx + 33.0, posy + 208.5, 9, 1)

        VBstr = "平成"
        DrawStr(e, VBstr, posx + 106.5, posy + 208.5, 9, 1)

        VBstr = "年"
        DrawStr(e, VBstr, posx + 120.5, posy + 208.5, 9, 1)

        VBstr = "月"
        DrawStr(e, VBstr, posx + 129.5, posy + 208.5, 9, 1)

        VBstr = "日"
        DrawStr(e, VBstr, posx + 138.5, posy + 208.5, 9, 1)

        VBstr = "第"
        DrawStr(e, VBstr, posx + 2.5, posy + 217.5, 9, 1)

        VBstr = "号"
        DrawStr(e, VBstr, posx + 31.0, posy + 217.5, 9, 1)

        VBstr = "第"
        DrawStr(e, VBstr, posx + 108.0, posy + 217.5, 9, 1)

        VBstr = "号"
        DrawStr(e, VBstr, posx + 136.5, posy + 217.5, 9, 1)

        VBstr = "係員印"
        DrawStr(e, VBstr, posx + 2.5, posy + 226.5, 9, 1)

        VBstr = "係員印"
        DrawStr(e, VBstr, posx + 108.0, posy + 226.5, 9, 1)
#End Region

        'ペン解放
        pen.Dispose()

    End Sub

#End Region

#Region " 第五面（その１－１） "
    ''' <summary>
    ''' Draws the labels of layer 2 sub-sheet 1 in blocks. Each block begins 4 mm below its
    ''' separator rule, and its rows then step down by 4.4 mm. For example, the rule at 10.0 gives a
    ''' heading at 14.0 followed by rows at 18.4, 22.8 and 27.2.
    ''' </summary>
    Private Sub PrintLayer42(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        '罫線
        DrawKeisen(e, posx, posy + 10.0, 3, xmax) '建築主、設置者又は築造主等の概要
        DrawKeisen(e, posx, posy + 41.5, 3, xmax) '2 代理者
        DrawKeisen(e, posx, posy + 81.8, 3, xmax) '3 設計者・'(代表となる設計者)
        ' Weight 2 is passed for the three other-designer separators and 3 for the main section
        ' rules.
        DrawKeisen(e, posx, posy + 130.9, 2, xmax) '*その他の設計者(1名目)
        DrawKeisen(e, posx, posy + 175.6, 2, xmax) '*その他の設計者(2名目)
        DrawKeisen(e, posx, posy + 215.9, 2, xmax) '*その他の設計者(3名目)

        '第五面（その１－１）
        Dim VBstr = "（第二面）"
        ' Unlike the other labels, the sheet title is placed through DrawPositionStr at the
        ' origin, using the same arguments as the first sheet's smaller heading.
        DrawPositionStr(e, VBstr, posx, posy, 156, 9, 1)

        '建築主、設置者又は築造主等の概要
        VBstr = "建築主、設置者又は築造主等の概要"
        DrawStr(e, VBstr, posx + 2.5, posy + 4.5, 9, 1)

        '１　建築主、設置者又は築造主
#Region " 1.建築主、設置者又は築造主 "
        '1.建築主、設置者又は築造主
        VBstr = "【1.建築主、設置者又は築造主】"
        DrawStr(e, VBstr, posx, posy + 14.0, 9, 1)

        'ｲ.氏名のﾌﾘｶﾞﾅ
        VBstr = "【ｲ.氏名のﾌﾘｶﾞﾅ】"
        DrawStr(e, VBstr, posx + 7.0, posy + 18.4, 9, 1)

        'ﾛ.氏名
        VBstr = "【ﾛ.氏名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 22.8, 9, 1)

        'ﾊ.郵便番号
        VBstr = "【ﾊ.郵便番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 27.2, 9, 1)

        'ﾆ.住所
        VBstr = "【ﾆ.住所】"
        DrawStr(e, VBstr, posx + 7.0, posy + 31.6, 9, 1)

        'ﾎ.電話番号
        VBstr = "【ﾎ.電話番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 36.0, 9, 1)
#End Region

        '２　代理者
#Region " 2.代理者 "
        '2.代理者
        VBstr = "【2.代理者】"
        ' 41.5 + 4 gives this heading's 45.5, following the same rule-plus-4 mm pattern.
        DrawStr(e, VBstr, posx, posy + 45.5, 9, 1)

        'ｲ.資格
        VBstr = "【ｲ.資格】"
        DrawStr(e, VBstr, posx + 7.0, posy + 49.9, 9, 1)
        VBstr = "("
        ' The qualification row always puts brackets at 43/55 and 82/105 mm, with fixed words
        ' between and after them. The office-name row uses the same layout but closes its second
        ' bracket at 98.5 mm.
        DrawStr(e, VBstr, posx + 43.0, posy + 49.9, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 55.0, posy + 49.9, 9, 1)
        VBstr = "建築士"
        DrawStr(e, VBstr, posx + 59.0, posy + 49.9, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 82.0, posy + 49.9, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 105.0, posy + 49.9, 9, 1)
        VBstr = "登録第"
        DrawStr(e, VBstr, posx + 109.5, posy + 49.9, 9, 1)
        VBstr = "号"
        DrawStr(e, VBstr, posx + 139.0, posy + 49.9, 9, 1)

        'ﾛ.氏名
        VBstr = "【ﾛ.氏名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 54.3, 9, 1)

        'ﾊ.建築士事務所名
        VBstr = "【ﾊ.建築士事務所名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 58.7, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 43.0, posy + 58.7, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 55.0, posy + 58.7, 9, 1)
        VBstr = "建築士事務所"
        DrawStr(e, VBstr, posx + 59.0, posy + 58.7, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 82.0, posy + 58.7, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 98.5, posy + 58.7, 9, 1)
        VBstr = "知事登録第"
        DrawStr(e, VBstr, posx + 102.5, posy + 58.7, 9, 1)
        VBstr = "号"
        DrawStr(e, VBstr, posx + 139.0, posy + 58.7, 9, 1)

        'ﾆ.郵便番号
        VBstr = "【ﾆ.郵便番号】"
        ' The rows jump 8.8 mm, two steps of 4.4, from the office name to the postal code, leaving
        ' one empty row.
        DrawStr(e, VBstr, posx + 7.0, posy + 67.5, 9, 1)

        'ﾎ.所在地
        VBstr = "【ﾎ.所在地】"
        DrawStr(e, VBstr, posx + 7.0, posy + 71.9, 9, 1)

        'ﾍ.電話番号
        VBstr = "【ﾍ.電話番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 76.3, 9, 1)
#End Region

        '３　設計者
#Region " 3.設計者 "
        '3.設計者
        VBstr = "【3.設計者】"
        ' 81.8 + 4 gives 85.8, and the representative designer's rows then run from 90.2 down to
        ' 125.4 mm.
        DrawStr(e, VBstr, posx, posy + 85.8, 9, 1)

        '(代表となる設計者)
        VBstr = "(代表となる設計者)"
        DrawStr(e, VBstr, posx + 3.5, posy + 90.2, 9, 1)

        'ｲ.資格
        VBstr = "【ｲ.資格】"
        DrawStr(e, VBstr, posx + 7.0, posy + 94.6, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 43.0, posy + 94.6, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 55.0, posy + 94.6, 9, 1)
        VBstr = "建築士"
        DrawStr(e, VBstr, posx + 59.0, posy + 94.6, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 82.0, posy + 94.6, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 105.0, posy + 94.6, 9, 1)
        VBstr = "登録第"
        DrawStr(e, VBstr, posx + 109.5, posy + 94.6, 9, 1)
        VBstr = "号"
        DrawStr(e, VBstr, posx + 139.0, posy + 94.6, 9, 1)

        'ﾛ.氏名
        VBstr = "【ﾛ.氏名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 99.0, 9, 1)

        'ﾊ.建築士事務所名
        VBstr = "【ﾊ.建築士事務所名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 103.4, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 43.0, posy + 103.4, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 55.0, posy + 103.4, 9, 1)
        VBstr = "建築士事務所"
        DrawStr(e, VBstr, posx + 59.0, posy + 103.4, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 82.0, posy + 103.4, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 98.5, posy + 103.4, 9, 1)
        VBstr = "知事登録第"
        DrawStr(e, VBstr, posx + 102.5, posy + 103.4, 9, 1)
        VBstr = "号"
        DrawStr(e, VBstr, posx + 139.0, posy + 103.4, 9, 1)

        'ﾆ.郵便番号
        VBstr = "【ﾆ.郵便番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 112.2, 9, 1)

        'ﾎ.所在地
        VBstr = "【ﾎ.所在地】"
        DrawStr(e, VBstr, posx + 7.0, posy + 116.6, 9, 1)

        'ﾍ.電話番号
        VBstr = "【ﾍ.電話番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 121.0, 9, 1)

        'ﾄ.作成した設計書図書
        VBstr = "【ﾄ.作成した設計書図書】"
        DrawStr(e, VBstr, posx + 7.0, posy + 125.4, 9, 1)
#End Region

        '*その他の設計者
#Region " *その他の設計者 "
        '*その他の設計者(1名目)
        '(その他の設計者)
        VBstr = "(その他の設計者)"
        ' Only the first other-designer block has this heading. Its first row starts at 134.9,
        ' which is 130.9 + 4.
        DrawStr(e, VBstr, posx + 3.5, posy + 134.9, 9, 1)

        'ｲ.資格
        VBstr = "【ｲ.資格】"
        DrawStr(e, VBstr, posx + 7.0, posy + 139.3, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 43.0, posy + 139.3, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 55.0, posy + 139.3, 9, 1)
        VBstr = "建築士"
        DrawStr(e, VBstr, posx + 59.0, posy + 139.3, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 82.0, posy + 139.3, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 105.0, posy + 139.3, 9, 1)
        VBstr = "登録第"
        DrawStr(e, VBstr, posx + 109.5, posy + 139.3, 9, 1)
        VBstr = "号"
        DrawStr(e, VBstr, posx + 139.0, posy + 139.3, 9, 1)

        'ﾛ.氏名
        VBstr = "【ﾛ.氏名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 143.7, 9, 1)

        'ﾊ.建築士事務所名
        VBstr = "【ﾊ.建築士事務所名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 148.1, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 43.0, posy + 148.1, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 55.0, posy + 148.1, 9, 1)
        VBstr = "建築士事務所"
        DrawStr(e, VBstr, posx + 59.0, posy + 148.1, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 82.0, posy + 148.1, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 98.5, posy + 148.1, 9, 1)
        VBstr = "知事登録第"
        DrawStr(e, VBstr, posx + 102.5, posy + 148.1, 9, 1)
        VBstr = "号"
        DrawStr(e, VBstr, posx + 139.0, posy + 148.1, 9, 1)

        'ﾆ.郵便番号
        VBstr = "【ﾆ.郵便番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 156.9, 9, 1)

        'ﾎ.所在地
        VBstr = "【ﾎ.所在地】"
        DrawStr(e, VBstr, posx + 7.0, posy + 161.3, 9, 1)

        'ﾍ.電話番号
        VBstr = "【ﾍ.電話番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 165.7, 9, 1)

        'ﾄ.作成した設計書図書
        VBstr = "【ﾄ.作成した設計書図書】"
        DrawStr(e, VBstr, posx + 7.0, posy + 170.1, 9, 1)

        '*その他の設計者(2名目)

        'ｲ.資格
        VBstr = "【ｲ.資格】"
        ' The second and third other-designer blocks have no heading. Their qualification rows
        ' start at 179.6 (175.6 + 4) and 219.9 (215.9 + 4).
        DrawStr(e, VBstr, posx + 7.0, posy + 179.6, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 43.0, posy + 179.6, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 55.0, posy + 179.6, 9, 1)
        VBstr = "建築士"
        DrawStr(e, VBstr, posx + 59.0, posy + 179.6, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 82.0, posy + 179.6, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 105.0, posy + 179.6, 9, 1)
        VBstr = "登録第"
        DrawStr(e, VBstr, posx + 109.5, posy + 179.6, 9, 1)
        VBstr = "号"
        DrawStr(e, VBstr, posx + 139.0, posy + 179.6, 9, 1)

        'ﾛ.氏名
        VBstr = "【ﾛ.氏名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 184.0, 9, 1)

        'ﾊ.建築士事務所名
        VBstr = "【ﾊ.建築士事務所名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 188.4, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 43.0, posy + 188.4, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 55.0, posy + 188.4, 9, 1)
        VBstr = "建築士事務所"
        DrawStr(e, VBstr, posx + 59.0, posy + 188.4, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 82.0, posy + 188.4, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 98.5, posy + 188.4, 9, 1)
        VBstr = "知事登録第"
        DrawStr(e, VBstr, posx + 102.5, posy + 188.4, 9, 1)
        VBstr = "号"
        DrawStr(e, VBstr, posx + 139.0, posy + 188.4, 9, 1)

        'ﾆ.郵便番号
        VBstr = "【ﾆ.郵便番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 197.2, 9, 1)

        'ﾎ.所在地
        VBstr = "【ﾎ.所在地】"
        DrawStr(e, VBstr, posx + 7.0, posy + 201.6, 9, 1)

        'ﾍ.電話番号
        VBstr = "【ﾍ.電話番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 206.0, 9, 1)

        'ﾄ.作成した設計書図書
        VBstr = "【ﾄ.作成した設計書図書】"
        DrawStr(e, VBstr, posx + 7.0, posy + 210.4, 9, 1)

        '*その他の設計者(3名目)

        'ｲ.資格
        VBstr = "【ｲ.資格】"
        DrawStr(e, VBstr, posx + 7.0, posy + 219.9, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 43.0, posy + 219.9, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 55.0, posy + 219.9, 9, 1)
        VBstr = "建築士"
        DrawStr(e, VBstr, posx + 59.0, posy + 219.9, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 82.0, posy + 219.9, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 105.0, posy + 219.9, 9, 1)
        VBstr = "登録第"
        DrawStr(e, VBstr, posx + 109.5, posy + 219.9, 9, 1)
        VBstr = "号"
        DrawStr(e, VBstr, posx + 139.0, posy + 219.9, 9, 1)

        'ﾛ.氏名
        VBstr = "【ﾛ.氏名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 224.3, 9, 1)

        'ﾊ.建築士事務所名
        VBstr = "【ﾊ.建築士事務所名】"
        DrawStr(e, VBstr, posx + 7.0, posy + 228.7, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 43.0, posy + 228.7, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 55.0, posy + 228.7, 9, 1)
        VBstr = "建築士事務所"
        DrawStr(e, VBstr, posx + 59.0, posy + 228.7, 9, 1)
        VBstr = "("
        DrawStr(e, VBstr, posx + 82.0, posy + 228.7, 9, 1)
        VBstr = ")"
        DrawStr(e, VBstr, posx + 98.5, posy + 228.7, 9, 1)
        VBstr = "知事登録第"
        DrawStr(e, VBstr, posx + 102.5, posy + 228.7, 9, 1)
        VBstr = "号"
        DrawStr(e, VBstr, posx + 139.0, posy + 228.7, 9, 1)

        'ﾆ.郵便番号
        VBstr = "【ﾆ.郵便番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 237.5, 9, 1)

        'ﾎ.所在地
        VBstr = "【ﾎ.所在地】"
        DrawStr(e, VBstr, posx + 7.0, posy + 241.9, 9, 1)

        'ﾍ.電話番号
        VBstr = "【ﾍ.電話番号】"
        DrawStr(e, VBstr, posx + 7.0, posy + 246.3, 9, 1)

        'ﾄ.作成した設計書図書
        VBstr = "【ﾄ.作成した設計書図書】"
        ' This last row lands 250.7 mm below posy, the lowest label on the sheet.
        DrawStr(e, VBstr, posx + 7.0, posy + 250.7, 9, 1)

#End Region

    End Sub

#End Region

#End Region

End Class
