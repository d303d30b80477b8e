' Builds a print preview, or a direct print, of an application form for the record whose HousingID
' equals SelectIndex. On load, three data adapters fill tables of the dsShinseikun dataset. Each
' view that still has rows after filtering adds one entry to the PageAttr page list, so a job has
' one to three pages. The PrintPage handler renders one listed page per call: it draws the fixed
' form layout and then calls the matching data routine, using num as the cursor shared across
' calls. Buttons step the preview between pages, print, show help or close, and menu items set the
' zoom.
Imports System.Drawing.Printing


Partial Public Class PrintForm11
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' Receives the Table20, Table67 and Table67-1 tables that Load fills, and the three views
    ''' below read from them.
    ''' </summary>
    Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
    Friend WithEvents odaShinseikun20 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView20 As System.Data.DataView
    Friend WithEvents odaShinseikun67_1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaShinseikun67 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView67 As System.Data.DataView
    Friend WithEvents DataView67_1 As System.Data.DataView
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button

    ''' <summary>
    ''' Zero-based index of the page shown in the preview. The back and forward buttons keep it
    ''' within 0 to PageMax - 1.
    ''' </summary>
    Dim page As Integer


    ''' <summary>
    ''' Number of pages listed in PageAttr for the current record, from 0 to 3. A value of zero
    ''' makes Load close the form.
    ''' </summary>
    Dim PageMax As Integer
    ''' <summary>
    ''' Layer code of the page being printed, copied from column 0 of PageAttr: 1 for the first
    ''' sheet, 2 for the second.
    ''' </summary>
    Dim LayerNum As Integer
    ''' <summary>
    ''' page2 holds column 1 of the current PageAttr row, which picks the second-sheet layout.
    ''' PageAttr has three rows of two columns, exactly enough because Load adds at most one row per
    ''' view. For example, if only Table67-1 has rows, row 0 gets layer 2 with layout 2 and PageMax
    ''' is 1.
    ''' </summary>
    Dim page2 As Integer, PageAttr(2, 1) As Integer
    ''' <summary>
    ''' Index into PageAttr of the next page to render. It carries over between PrintPage calls and
    ''' must be 0 when each print or preview run starts, or the loop renders nothing.
    ''' </summary>
    Dim num As Integer
    ''' <summary>
    ''' Drawing origin and width in millimetres. They are set at the start of every PrintPage call
    ''' and read by the layout routines, which therefore depend on PrintPage having run first.
    ''' </summary>
    Dim xmax As Single, posx As Single, posy As Single

    Private Sub PrintForm11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Hidden until pages are known, so the early Close for a record with no rows never shows
        ' an empty window.
        Me.Visible = False

        Cursor.Current = Cursors.WaitCursor

        Dim RowFilter As String

        ' Button11 is the print button handled as case 11 in Button_Click; a RunMode of -1 leaves
        ' only preview and navigation.
        If RunMode = -1 Then
            Button11.Enabled = False
        Else
            Button11.Enabled = True
        End If
        Me.Text = "印刷プレビュー"
        Me.Height = 600
        Me.Width = 408


        PrintPreviewControl1.UseAntiAlias = True

        ' Every page is drawn in portrait orientation.
        PrintDocument1.DefaultPageSettings.Landscape = False

        ' The tables are filled first; the restriction to one record is applied afterwards through
        ' each view's RowFilter.
        odaShinseikun20.Fill(dsShinseikun, "Table20")
        odaShinseikun67.Fill(dsShinseikun, "Table67")
        odaShinseikun67_1.Fill(dsShinseikun, "Table67-1")

        PageMax = 0
        ' The same filter text, for example "HousingID = 12", is applied to all three views.
        RowFilter = "HousingID = " & SelectIndex

        ' Pages are appended in a fixed order: first sheet, then second-sheet layout 1, then
        ' layout 2. PageMax therefore doubles as the next free PageAttr row. For example, rows
        ' only in Table20 and Table67-1 give row 0 layer 1, row 1 layer 2 with layout 2, and
        ' PageMax = 2.
        DataView20.RowFilter = RowFilter
        If DataView20.Count > 0 Then
            PageAttr(PageMax, 0) = 1
            PageMax = PageMax + 1
        End If
        DataView67.RowFilter = RowFilter
        If DataView67.Count > 0 Then
            PageAttr(PageMax, 0) = 2 : PageAttr(PageMax, 1) = 1
            PageMax = PageMax + 1
        End If
        DataView67_1.RowFilter = RowFilter
        If DataView67_1.Count > 0 Then
            PageAttr(PageMax, 0) = 2 : PageAttr(PageMax, 1) = 2
            PageMax = PageMax + 1
        End If

        Cursor.Current = Cursors.Default

        ' With no matching rows anywhere, this releases the views and adapters as AppliEnd does
        ' and closes before the form is shown.
        If PageMax < 1 Then
            DataView20.Dispose()
            DataView67.Dispose()
            DataView67_1.Dispose()

            odaShinseikun20.Dispose()
            odaShinseikun67.Dispose()
            odaShinseikun67_1.Dispose()

            Me.Close()
            Exit Sub

        End If

        Me.Visible = True

        ' page and num start at 0, so the counter reads "1/PageMax" and rendering begins at the
        ' first listed page. For example, PageMax 3 shows "1/3".
        page = 0
        num = 0
        TextBox1.Text = (page + 1).ToString & "/" & Me.PageMax.ToString

        PrintPreviewControl1.AutoZoom = True
        ' Passes 1, the same number the automatic-scale menu handler uses, so the menu state
        ' matches AutoZoom.
        Call SetMenuItem(1)

        ' プリンタ設定の取得
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName

        ' PrintSwitch 0 shows the preview and sets the page buttons. A value of 1 prints straight
        ' to the printer named by CurrentPrinterName without showing the dialog, then closes the
        ' form. Any other value does neither.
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

    ' ************************************************************************************************
    '　機能：ボタンクリックイベント
    '　引数：Object - イベントソース
    '　　　：EventArgs - イベントハンドラデータ
    '　戻値：なし
    ' ************************************************************************************************
    Private Sub Button_Click( _
                    ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) _
            Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click
        ' Dispatches on the clicked button's TabIndex, so changing a button's tab order changes
        ' what it does.
        Select Case sender.tabindex
            Case 11
                ' Cancel leaves the preview and num unchanged.
                If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If

                ' num must go back to 0 because the preview run left it at PageMax; without this
                ' the print job would render no page.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController prints without the default progress dialog.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()

            Case 13
                ' Steps back one page. For example, with PageMax 3 and page 1, page becomes 0 and
                ' the counter becomes "1/3".
                If page > 0 Then
                    page -= 1
                    Me.TextBox1.Text = (page + 1).ToString & "/" & Me.PageMax.ToString
                    ' StartPage is zero-based like page, while the counter adds 1 for display.
                    PrintPreviewControl1.StartPage = page
                    Call SetForwardReverse()
                End If

            Case 14
                ' Forward movement is bounded by PageMax - 1, the last PageAttr row in use.
                If page < PageMax - 1 Then
                    page += 1
                    Me.TextBox1.Text = (page + 1).ToString & "/" & Me.PageMax.ToString
                    PrintPreviewControl1.StartPage = page
                    Call SetForwardReverse()
                End If

            Case 15
                ' Opens the PrintPreview.html topic inside the help file named by
                ' HelpProvider1.HelpNamespace.
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")


            Case 16
                Call AppliEnd()

        End Select

    End Sub

    ''' <summary>
    ''' Enables the back and forward buttons from the current page. With a single page both are
    ''' disabled, since page 0 is also PageMax - 1.
    ''' </summary>
    Private Sub SetForwardReverse()
        If page = 0 Then
            Button13.Enabled = False
        Else
            Button13.Enabled = True
        End If

        If page = PageMax - 1 Then
            Button14.Enabled = False
        Else
            Button14.Enabled = True
        End If
    End Sub

    ' ************************************************************************************************
    '　機能：縮尺（自動）　メニュークリックイベント
    '　引数：Object - イベントソース
    '　　　：EventArgs - イベントハンドラデータ
    '　戻値：なし
    ' ************************************************************************************************
    Private Sub MenuItem1_Click( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles MenuItem1.Click

        ' Automatic zoom scales the page to fit the control; menu number 1 goes to SetMenuItem.
        PrintPreviewControl1.AutoZoom = True
        Call SetMenuItem(1)

    End Sub

    ' ************************************************************************************************
    '　機能：縮尺（２倍）　メニュークリックイベント
    '　引数：Object - イベントソース
    '　　　：EventArgs - イベントハンドラデータ
    '　戻値：なし
    ' ************************************************************************************************
    Private Sub MenuItem2_Click( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles MenuItem2.Click

        ' Each fixed-scale handler clears AutoZoom, sets Zoom and passes its own menu number, 2 to
        ' 7, to SetMenuItem, following the same pattern as the automatic handler.
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 2
        Call SetMenuItem(2)

    End Sub

    ' ************************************************************************************************
    '　機能：縮尺（１．５倍）　メニュークリックイベント
    '　引数：Object - イベントソース
    '　　　：EventArgs - イベントハンドラデータ
    '　戻値：なし
    ' ************************************************************************************************
    Private Sub MenuItem3_Click( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles MenuItem3.Click

        PrintPreviewControl1.AutoZoom = False
        ' A Zoom of 1.0 is full size, so 1.5 is one and a half times the page size.
        PrintPreviewControl1.Zoom = 1.5
        Call SetMenuItem(3)

    End Sub

    ' ************************************************************************************************
    '　機能：縮尺（１倍）　メニュークリックイベント
    '　引数：Object - イベントソース
    '　　　：EventArgs - イベントハンドラデータ
    '　戻値：なし
    ' ************************************************************************************************
    Private Sub MenuItem4_Click( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles MenuItem4.Click

        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1
        Call SetMenuItem(4)

    End Sub

    ' ************************************************************************************************
    '　機能：縮尺（３／４倍）　メニュークリックイベント
    '　引数：Object - イベントソース
    '　　　：EventArgs - イベントハンドラデータ
    '　戻値：なし
    ' ************************************************************************************************
    Private Sub MenuItem5_Click( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles MenuItem5.Click

        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.75
        Call SetMenuItem(5)

    End Sub

    ' ************************************************************************************************
    '　機能：縮尺（１／２倍）　メニュークリックイベント
    '　引数：Object - イベントソース
    '　　　：EventArgs - イベントハンドラデータ
    '　戻値：なし
    ' ************************************************************************************************
    Private Sub MenuItem6_Click( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles MenuItem6.Click

        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.5
        Call SetMenuItem(6)

    End Sub

    ' ************************************************************************************************
    '　機能：縮尺（１／４倍）　メニュークリックイベント
    '　引数：Object - イベントソース
    '　　　：EventArgs - イベントハンドラデータ
    '　戻値：なし
    ' ************************************************************************************************
    Private Sub MenuItem7_Click( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles MenuItem7.Click

        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.25
        Call SetMenuItem(7)

    End Sub

    ''' <summary>
    ''' Disposes the three views and three adapters, then closes the form. Load repeats these steps
    ''' inline when there are no pages.
    ''' </summary>
    Private Sub AppliEnd()

        DataView20.Dispose()
        DataView67.Dispose()
        DataView67_1.Dispose()

        odaShinseikun20.Dispose()
        odaShinseikun67.Dispose()
        odaShinseikun67_1.Dispose()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Renders exactly one PageAttr entry per call and tells the print system through HasMorePages
    ''' whether another call is needed.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Millimetre units make every coordinate, and the 0.1F pen width in the layout routines,
        ' millimetres on the page.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        xmax = 141
        ' The origin sits 20 mm right of LeftMargin and 15 mm below TopMargin; xmax is the width
        ' passed to DrawKeisen.
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' The body runs once per call. After one page it either requests another page and exits,
        ' or sets HasMorePages False, which also ends the loop because num has reached PageMax.
        ' For example, with PageMax 3 the three calls render rows 0, 1 and 2, and only the third
        ' sets False.
        Do While num <= PageMax - 1
            LayerNum = PageAttr(num, 0)
            page2 = PageAttr(num, 1)
            Select Case LayerNum
                Case 1 ''第一面

                    ' For layer 1, the fixed first-sheet layout is drawn before PrintDataLayer20
                    ' is called.
                    Call PushTable20()

                    Call PrintLayer20(e)
                    Call PrintDataLayer20(e)

                ' For layer 2, page2 chooses between the two second-sheet layouts, and the same
                ' value is passed on to PrintDataLayer67.
                Case 2
                    Call PushTable67()

                    Select Case page2
                        Case 1 ''第二面 
                            Call PrintLayer67(e)

                        Case 2 ''第二面 
                            Call PrintLayer67_1(e)
                    End Select

                    Call PrintDataLayer67(e, page2)

            End Select
            num += 1




            If num < PageMax Then
                e.HasMorePages = True
                Exit Do
            Else
                e.HasMorePages = False
            End If

        Loop

    End Sub


    ''' <summary>
    ''' Draws the fixed frame and text of the first sheet. Clear paints the page white first.
    ''' </summary>
    Private Sub PrintLayer20(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim pn As System.Drawing.Pen
        pn = New System.Drawing.Pen(Color.Black, 0.1F)
        Dim str As String

        e.Graphics.Clear(Color.White)

        'print area
        Call DrawKeisen(e, posx, posy + 126, 3, xmax)

        ' The lower box spans 142.5 mm across, from 159.5 to 217.5 mm below posy. The rule at
        ' 181.5 mm separates the fee area from the three columns beneath.
        e.Graphics.DrawLine(pn, posx, posy + 159.5F, posx + 142.5F, posy + 159.5F)
        e.Graphics.DrawLine(pn, posx, posy + 181.5F, posx + 142.5F, posy + 181.5F)
        e.Graphics.DrawLine(pn, posx, posy + 190.5F, posx + 142.5F, posy + 190.5F)
        e.Graphics.DrawLine(pn, posx, posy + 217.5F, posx + 142.5F, posy + 217.5F)

        e.Graphics.DrawLine(pn, posx, posy + 159.5F, posx, posy + 217.5F)
        e.Graphics.DrawLine(pn, posx + 142.5F, posy + 159.5F, posx + 142.5F, posy + 217.5F)

        ' i = 0 and 1 give rules at 199.5 and 208.5 mm in the left column (0 to 37 mm) and the
        ' right column (105.5 to 142.5 mm). These split the area from 190.5 to 217.5 mm into three
        ' 9 mm rows, while the middle column stays undivided.
        For i As Integer = 0 To 1
            e.Graphics.DrawLine(pn, posx, posy + (9.0F * i) + 199.5F, posx + 37, posy + (9.0F * i) + 199.5F)
            e.Graphics.DrawLine(pn, posx + 105.5F, posy + (9.0F * i) + 199.5F, posx + 142.5F, posy + (9.0F * i) + 199.5F)
        Next

        ' Vertical dividers at 37 and 105.5 mm form the three columns whose labels are drawn at
        ' 2.5, 39.5 and 108 mm.
        e.Graphics.DrawLine(pn, posx + 37, posy + 181.5F, posx + 37, posy + 217.5F)
        e.Graphics.DrawLine(pn, posx + 105.5F, posy + 181.5F, posx + 105.5F, posy + 217.5F)


        ' All positions below are offsets in millimetres from posx and posy.
        Call DrawStr(e, "第九号様式（第二条、第二条の二、第三条の三関係）（昇降機以外の建築設備用）（Ａ４）", posx, posy, 9, 1)

        str = "計画変更確認申請書（昇降機以外の建築設備）"
        Call DrawPositionStr(e, str, posx, posy + 33, 156, 14, 1)

        str = "（第一面）"
        Call DrawPositionStr(e, str, posx, posy + 45.5F, 156, 9, 1)

        ' The declaration sentence is split over two lines, with only the first indented 3.4 mm.
        Call DrawStr(e, "建築基準法第８７条の２において準用する同法第６条第１項又は第６条の２第１項の規定による", posx + 3.4F, posy + 60, 9, 1)
        Call DrawStr(e, "計画の変更の確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 65, 9, 1)

        Call DrawStr(e, "建築主事又は指定確認検査機関", posx + 3.4F, posy + 80, 9, 1)

        Call DrawStr(e, "様", posx + 98.8F, posy + 80, 9, 1)

        Call DrawStr(e, "第", posx + 100, posy + 93, 9, 1)
        Call DrawStr(e, "号", posx + 136.5F, posy + 93, 9, 1)
        Call DrawStr(e, "平成", posx + 100, posy + 100, 9, 1)
        Call DrawStr(e, "年", posx + 114.5F, posy + 100, 9, 1)
        Call DrawStr(e, "月", posx + 125.5F, posy + 100, 9, 1)
        Call DrawStr(e, "日", posx + 136.5F, posy + 100, 9, 1)
        Call DrawStr(e, "申請者氏名", posx + 10.5F, posy + 110.8F, 9, 1)
        Call DrawStr(e, "印", posx + 138.5F, posy + 110.8F, 9, 1)

        Call DrawStr(e, "【計画を変更する建築設備の直前の確認】", posx, posy + 131, 9, 1)

        Call DrawStr(e, "【確認済証番号】", posx + 4, posy + 136, 9, 1)
        Call DrawStr(e, "第", posx + 51, posy + 136, 9, 1)
        Call DrawStr(e, "号", posx + 90, posy + 136, 9, 1)
        Call DrawStr(e, "【確認済証交付年月日】", posx + 4, posy + 141, 9, 1)
        Call DrawStr(e, "平成", posx + 51, posy + 141, 9, 1)
        Call DrawStr(e, "年", posx + 66, posy + 141, 9, 1)
        Call DrawStr(e, "月", posx + 78, posy + 141, 9, 1)
        Call DrawStr(e, "日", posx + 90, posy + 141, 9, 1)
        Call DrawStr(e, "【確認済証交付者】", posx + 4, posy + 146, 9, 1)

        Call DrawStr(e, "【計画変更の概要】", posx + 4, posy + 151, 9, 1)

        Call DrawStr(e, "※手数料欄", posx + 2.5F, posy + 162.5F, 9, 1)

        Call DrawStr(e, "※受付欄", posx + 2.5F, posy + 185, 9, 1)
        Call DrawStr(e, "※決済欄", posx + 39.5F, posy + 185, 9, 1)
        Call DrawStr(e, "※確認番号欄", posx + 108, posy + 185, 9, 1)

        ' Text at 194, 203 and 212 mm falls inside the three 9 mm rows drawn above; for example,
        ' 194 lies in the 190.5 to 199.5 mm row.
        Call DrawStr(e, "平成", posx + 1, posy + 194, 9, 1)
        Call DrawStr(e, "年", posx + 15, posy + 194, 9, 1)
        Call DrawStr(e, "月", posx + 24, posy + 194, 9, 1)
        Call DrawStr(e, "日", posx + 33, posy + 194, 9, 1)

        Call DrawStr(e, "平成", posx + 106.5F, posy + 194, 9, 1)
        Call DrawStr(e, "年", posx + 120.5F, posy + 194, 9, 1)
        Call DrawStr(e, "月", posx + 129.5F, posy + 194, 9, 1)
        Call DrawStr(e, "日", posx + 138.5F, posy + 194, 9, 1)

        Call DrawStr(e, "第", posx + 2.5F, posy + 203, 9, 1)
        Call DrawStr(e, "号", posx + 31, posy + 203, 9, 1)
        Call DrawStr(e, "第", posx + 108, posy + 203, 9, 1)
        Call DrawStr(e, "号", posx + 136.5F, posy + 203, 9, 1)

        Call DrawStr(e, "係員印", posx + 2.5F, posy + 212, 9, 1)
        Call DrawStr(e, "係員印", posx + 108, posy + 212, 9, 1)

        ' The notes start at 221.5 mm, 4 mm below the box bottom at 217.5 mm, and continue in 5 mm
        ' steps.
        Call DrawStr(e, "（注意）", posx, posy + 221.5F, 9, 1)
        Call DrawStr(e, "①　申請者の氏名の記載を自署で行う場合においては、押印を省略することができます。", posx + 3.4F, posy + 226.5F, 9, 1)
        Call DrawStr(e, "②　数字は算用数字を用いてください。", posx + 3.4F, posy + 231.5F, 9, 1)
        Call DrawStr(e, "③　※印のある欄は記入しないでください。", posx + 3.4F, posy + 236.5F, 9, 1)

        pn.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the second sheet. Each DrawKeisen rule sits 4 mm above the first text row of its
    ''' section, for example 5.5 above 9.5 and 37 above 41. Unlike PrintLayer20, this routine does
    ''' not clear the page first.
    ''' </summary>
    Private Sub PrintLayer67(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'print area
        Call DrawKeisen(e, posx, posy + 5.5F, 3, xmax)

        Call DrawKeisen(e, posx, posy + 37, 3, xmax)
        Call DrawKeisen(e, posx, posy + 77.3F, 3, xmax)
        ' The rules at 126.4, 171.1 and 211.4 mm, passed 2 instead of 3, each sit 4 mm above a
        ' designer block.
        Call DrawKeisen(e, posx, posy + 126.4F, 2, xmax)
        Call DrawKeisen(e, posx, posy + 171.1F, 2, xmax)
        Call DrawKeisen(e, posx, posy + 211.4F, 2, xmax)

        Call DrawKeisen(e, posx, posy + 251.7F, 3, xmax)



        Dim str As String
        str = "（第二面）"
        Call DrawPositionStr(e, str, posx, posy, 156, 9, 1)

        ' Field rows step by 4.4 mm: 9.5, 13.9, 18.3, 22.7, 27.1 and 31.5.
        Call DrawStr(e, "【1.設置者】", posx, posy + 9.5F, 9, 1)
        Call DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7, posy + 13.9F, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 18.3F, 9, 1)
        Call DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 22.7F, 9, 1)
        Call DrawStr(e, "【ﾆ.住所】", posx + 7, posy + 27.1F, 9, 1)
        Call DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 31.5F, 9, 1)

        Call DrawStr(e, "【2.代理者】", posx, posy + 41, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 45.4F, 9, 1)
        ' Every qualification row uses the same offsets. Brackets at 43 and 55 mm and at 82 and
        ' 105 mm enclose blanks, the fixed word sits at 59 mm, and the registration text and
        ' closing character sit at 109.5 and 139 mm. Office-name rows close the second bracket at
        ' 98.5 mm to fit a longer label at 102.5 mm.
        Call DrawStr(e, "(", posx + 43, posy + 45.4F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 45.4F, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 45.4F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 45.4F, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 45.4F, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5F, posy + 45.4F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 45.4F, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 49.8F, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 54.2F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 54.2F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 54.2F, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 54.2F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 54.2F, 9, 1)
        Call DrawStr(e, ")", posx + 98.5F, posy + 54.2F, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5F, posy + 54.2F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 54.2F, 9, 1)
        ' The postcode row at 63 mm lies 8.8 mm, two row steps, below the office-name row at 54.2
        ' mm, leaving one row free.
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 63, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 67.4F, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 71.8F, 9, 1)

        Call DrawStr(e, "【3.設計者】", posx, posy + 81.3F, 9, 1)
        ' The representative designer block uses the same 4.4 mm row step, starting from 90.1 mm.
        Call DrawStr(e, "(代表となる設計者)", posx + 3.5F, posy + 85.7F, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 90.1F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 90.1F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 90.1F, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 90.1F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 90.1F, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 90.1F, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5F, posy + 90.1F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 90.1F, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 94.5F, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 98.9F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 98.9F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 98.9F, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 98.9F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 98.9F, 9, 1)
        Call DrawStr(e, ")", posx + 98.5F, posy + 98.9F, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5F, posy + 98.9F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 98.9F, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 107.7F, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 112.1F, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 116.5F, 9, 1)

        Call DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 120.9F, 9, 1)
        ' The three following blocks start at 134.8, 175.1 and 215.4 mm, 40.3 mm apart, and repeat
        ' the offsets of the representative block.
        Call DrawStr(e, "(その他の設計者)", posx + 3.5F, posy + 130.4F, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 134.8F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 134.8F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 134.8F, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 134.8F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 134.8F, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 134.8F, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5F, posy + 134.8F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 134.8F, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 139.2F, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 143.6F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 143.6F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 143.6F, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 143.6F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 143.6F, 9, 1)
        Call DrawStr(e, ")", posx + 98.5F, posy + 143.6F, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5F, posy + 143.6F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 143.6F, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 152.4F, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 156.8F, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 161.2F, 9, 1)

        Call DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 165.6F, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 175.1F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 175.1F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 175.1F, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 175.1F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 175.1F, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 175.1F, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5F, posy + 175.1F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 175.1F, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 179.5F, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 183.9F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 183.9F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 183.9F, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 183.9F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 183.9F, 9, 1)
        Call DrawStr(e, ")", posx + 98.5F, posy + 183.9F, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5F, posy + 183.9F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 183.9F, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 192.7F, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 197.1F, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 201.5F, 9, 1)

        Call DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 205.9F, 9, 1)
        Call DrawStr(e, "【ｲ.資格】", posx + 7, posy + 215.4F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 215.4F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 215.4F, 9, 1)
        Call DrawStr(e, "建築士", posx + 59, posy + 215.4F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 215.4F, 9, 1)
        Call DrawStr(e, ")", posx + 105, posy + 215.4F, 9, 1)
        Call DrawStr(e, "登録第", posx + 109.5F, posy + 215.4F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 215.4F, 9, 1)
        Call DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 219.8F, 9, 1)
        Call DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 224.2F, 9, 1)
        Call DrawStr(e, "(", posx + 43, posy + 224.2F, 9, 1)
        Call DrawStr(e, ")", posx + 55, posy + 224.2F, 9, 1)
        Call DrawStr(e, "建築士事務所", posx + 59, posy + 224.2F, 9, 1)
        Call DrawStr(e, "(", posx + 82, posy + 224.2F, 9, 1)
        Call DrawStr(e, ")", posx + 98.5F, posy + 224.2F, 9, 1)
        Call DrawStr(e, "知事登録第", posx + 102.5F, posy + 224.2F, 9, 1)
        Call DrawStr(e, "号", posx + 139, posy + 224.2F, 9, 1)
        Call DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 233, 9, 1)
        Call DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 237.4F, 9, 1)
        Call DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 241.8F, 9, 1)

        ' The last row sits at 246.2 mm; the rule at 251.7 mm drawn above closes the section below
        ' it.
        Call DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 246.2F, 9, 1)

    End Sub

End Class
