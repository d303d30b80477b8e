Partial Public Class PrintForm23
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zero-based index of the preview page being shown. It is compared against pageMax to enable
    ''' or disable the previous and next buttons.
    ''' </summary>
    Private page As Integer
    ''' <summary>
    ''' The number of pages in a job. Load sets it to 1 only when PageNum points at an existing row,
    ''' and to 0 otherwise.
    ''' </summary>
    Private pageMax As Integer
    ''' <summary>
    ''' Drawing origin in millimetres. PrintPage recomputes it from the margins for each page, and
    ''' both drawing passes offset from it.
    ''' </summary>
    Private posx As Single
    Private posy As Single
    ''' <summary>
    ''' Pages printed so far in the current job. PrintPage uses it to decide HasMorePages.
    ''' </summary>
    Private num As Integer

    ''' <summary>
    ''' The form stays hidden until it is known that a row exists. If none does, it closes without
    ''' ever appearing. PrintSwitch 0 shows the preview and PrintSwitch 1 prints straight away and
    ''' closes. No other value is handled.
    ''' </summary>
    Private Sub PrintForm23_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        ' The print button is disabled when RunMode is -1, so the preview can still be viewed but
        ' not printed from here.
        If RunMode = -1 Then Button11.Enabled = False Else Button11.Enabled = True

        Me.Text = "印刷プレビュー"
        Me.Height = 600
        Me.Width = 408

        PrintPreviewControl1.UseAntiAlias = True
        PrintDocument1.DefaultPageSettings.Landscape = False

        ' The fill happens before DataView90.Count is checked below.
        odaShinseikun90.Fill(dsShinseikun, "Table90")

        ' 委任状の画面で表示中の委任状（PageNum 番目）を１枚印刷する
        pageMax = 0
        ' PageNum is one-based. For example, PageNum 3 with 5 rows gives pageMax 1, while PageNum
        ' 0 or 6 gives 0.
        If PageNum > 0 And PageNum <= DataView90.Count Then
            pageMax = 1
        End If

        Cursor.Current = Cursors.Default
        If pageMax < 1 Then
            AppliEnd()
            Exit Sub
        End If
        Me.Visible = True
        page = 0
        num = 0

        ' With page 0 and pageMax 1 this shows "1/1".
        TextBox1.Text = page + 1 & "/" & pageMax
        PrintPreviewControl1.AutoZoom = True
        ' The first menu item is checked to match AutoZoom being True just above.
        SetMenuItem(1)

        ' The printer is set before either branch, so the preview and direct printing use the same
        ' printer.
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        Select Case PrintSwitch
            Case 0
                PrintPreviewControl1.Show()
                SetForwardReverse()
            Case 1
                ' The counter is reset so that HasMorePages is worked out from zero for this job.
                num = 0
                PrintDocument1.Print()
                AppliEnd()
        End Select
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click
        ' The action is chosen by the sender's TabIndex, 11, 13, 14, 15 or 16. Changing the tab
        ' order of these buttons changes what they do.
        Select Case sender.tabindex
            Case 11
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then
                    Exit Sub
                End If
                num = 0
                ' StandardPrintController prints without the progress dialog that PrintDocument
                ' shows by default.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 13
                ' With pageMax 1, page never leaves 0, so neither previous nor next changes the
                ' page.
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = page + 1 & "/" & pageMax
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 14
                If page < pageMax - 1 Then
                    page = page + 1
                    TextBox1.Text = page + 1 & "/" & pageMax
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 15
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
            Case 16
                AppliEnd()
        End Select
    End Sub

    ''' <summary>
    ''' Each navigation button is enabled only when a move in its direction stays within 0 to
    ''' pageMax - 1.
    ''' </summary>
    Private Sub SetForwardReverse()
        Button13.Enabled = (page > 0)
        Button14.Enabled = (page < pageMax - 1)
    End Sub

    Private Sub MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click, MenuItem2.Click, _
            MenuItem3.Click, MenuItem4.Click, MenuItem5.Click, MenuItem6.Click, MenuItem7.Click
        ' Entry 0 is never read as a zoom, because n = 1 selects AutoZoom. For example, the item
        ' at Index 3 gives n = 4 and Zoom = zoom(3) = 1.0.
        Dim zoom() As Double = {0, 2.0, 1.5, 1.0, 0.75, 0.5, 0.25}
        ' Index is the item's position in its menu, so menu order must match the zoom table.
        Dim n As Integer = sender.Index + 1
        If n = 1 Then
            PrintPreviewControl1.AutoZoom = True
        Else
            PrintPreviewControl1.AutoZoom = False
            PrintPreviewControl1.Zoom = zoom(n - 1)
        End If
        SetMenuItem(n)
    End Sub

    ''' <summary>
    ''' メニューのチェック付け
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)
        Dim m As MenuItem
        For Each m In ContextMenu1.MenuItems
            ' Only the item at Index n - 1 stays checked, because every other item is unchecked in
            ' the same pass. n is one-based.
            m.Checked = (m.Index = n - 1)
        Next
    End Sub

    Private Sub AppliEnd()
        ' The view and adapter are disposed before Close, so nothing may use them after this call.
        DataView90.Dispose()
        odaShinseikun90.Dispose()
        Me.Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Millimetre units make every offset in both drawing passes a length in millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' Layer90 must be filled before both drawing passes, since PrintDataLayer90 reads it.
        ' Every page prints row PageNum - 1.
        PushTable90(PageNum - 1)
        PrintLayer90(e)
        PrintDataLayer90(e)
        num = num + 1
        ' With pageMax 1 the first page gives num 1, so HasMorePages is False. num then goes back
        ' to 0, so a later Print or preview starts counting afresh.
        e.HasMorePages = (num < pageMax)
        If Not e.HasMorePages Then num = 0
    End Sub

    ''' <summary>
    ''' 委任状の書式
    ''' </summary>
    Private Sub PrintLayer90(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim i As Integer
        Dim items() As String = {"建築確認申請に関する一切の件", "計画変更確認申請に関する一切の件", "中間検査申請に関する一切の件", _
            "完了検査申請に関する一切の件", "許可申請に関する一切の件", "工事届・除却届に関する一切の件", "上記に係る書類の受領及び補正に関する一切の件"}
        ' The page is cleared to white first, so the labels and the data overlay are drawn on a
        ' blank sheet.
        e.Graphics.Clear(Color.White)

        DrawPositionStr(e, "委　任　状", posx, posy + 10.0, 156, 18, 1)

        DrawStr(e, "（代理者）", posx, posy + 30.0, 9, 1)
        DrawStr(e, "【氏名】", posx + 7.0, posy + 36.0, 9, 1)
        DrawStr(e, "【資格】", posx + 7.0, posy + 42.0, 9, 1)
        DrawStr(e, "(", posx + 43.0, posy + 42.0, 9, 1)
        DrawStr(e, ")", posx + 55.0, posy + 42.0, 9, 1)
        DrawStr(e, "建築士", posx + 59.0, posy + 42.0, 9, 1)
        DrawStr(e, "(", posx + 82.0, posy + 42.0, 9, 1)
        DrawStr(e, ")", posx + 105.0, posy + 42.0, 9, 1)
        DrawStr(e, "登録第", posx + 109.5, posy + 42.0, 9, 1)
        DrawStr(e, "号", posx + 139.0, posy + 42.0, 9, 1)
        DrawStr(e, "【建築士事務所名】", posx + 7.0, posy + 48.0, 9, 1)
        DrawStr(e, "(", posx + 43.0, posy + 48.0, 9, 1)
        DrawStr(e, ")", posx + 55.0, posy + 48.0, 9, 1)
        DrawStr(e, "建築士事務所", posx + 59.0, posy + 48.0, 9, 1)
        DrawStr(e, "(", posx + 82.0, posy + 48.0, 9, 1)
        DrawStr(e, ")", posx + 98.5, posy + 48.0, 9, 1)
        DrawStr(e, "知事登録第", posx + 102.5, posy + 48.0, 9, 1)
        DrawStr(e, "号", posx + 139.0, posy + 48.0, 9, 1)
        DrawStr(e, "【郵便番号】", posx + 7.0, posy + 60.0, 9, 1)
        DrawStr(e, "【所在地】", posx + 7.0, posy + 66.0, 9, 1)
        DrawStr(e, "【電話番号】", posx + 7.0, posy + 72.0, 9, 1)

        DrawStr(e, "　私は、上記の者を代理人と定め、下記の建築物等に関する次の事項を委任します。", posx, posy + 84.0, 9, 1)
        DrawPositionStr(e, "記", posx, posy + 94.0, 156, 9, 1)
        DrawStr(e, "【建築物等の所在地】", posx + 7.0, posy + 104.0, 9, 1)
        DrawStr(e, "【委任事項】", posx + 7.0, posy + 114.0, 9, 1)
        ' The seven items are spaced 6 mm apart, with each box 0.5 mm below its text line. For
        ' example, i = 2 puts the box at posy + 126.5.
        For i = 0 To 6
            DrawCheckBox(e, posx + 43.0, posy + 114.5 + i * 6.0)
            DrawStr(e, items(i), posx + 48.0, posy + 114.0 + i * 6.0, 9, 1)
        Next

        DrawStr(e, "平成", posx + 100.0, posy + 164.0, 9, 1)
        DrawStr(e, "年", posx + 114.5, posy + 164.0, 9, 1)
        DrawStr(e, "月", posx + 125.5, posy + 164.0, 9, 1)
        DrawStr(e, "日", posx + 136.5, posy + 164.0, 9, 1)

        DrawStr(e, "（委任者）", posx, posy + 176.0, 9, 1)
        DrawCheckBox(e, posx + 43.0, posy + 176.5)
        DrawStr(e, "建築主", posx + 48.0, posy + 176.0, 9, 1)
        DrawCheckBox(e, posx + 68.0, posy + 176.5)
        DrawStr(e, "設置者", posx + 73.0, posy + 176.0, 9, 1)
        DrawStr(e, "【住所】", posx + 7.0, posy + 184.0, 9, 1)
        DrawStr(e, "【氏名】", posx + 7.0, posy + 192.0, 9, 1)
        DrawStr(e, "印", posx + 138.5, posy + 192.0, 9, 1)
    End Sub

    Private Sub PrintDataLayer90(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The data column starts at posx + 43, just right of the bracketed labels drawn by
        ' PrintLayer90.
        Dim x As Single = posx + 43.0
        ' The order matches items in PrintLayer90, so Consignment(i + 1) ticks box i. Only the
        ' value 1 draws a tick.
        Dim chk() As Integer = {Layer90.Consignment1, Layer90.Consignment2, Layer90.Consignment3, Layer90.Consignment4, _
            Layer90.Consignment5, Layer90.Consignment6, Layer90.Consignment7}
        Dim i As Integer

        DrawStr(e, "No." & Layer90.Number, posx + 120.0, posy, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer90.RepreName, x, posy + 36.0, PrintFontSize, PrintFontBold)
        ' Bracketed values are fitted between the printed parentheses. Here 44 + 11 = 55 is the
        ' ")" at 55, RepreRegist1 gives 83.5 + 21.5 = 105, and RepreRegist2 gives 83.5 + 15 =
        ' 98.5.
        DrawPositionStr(e, Layer90.RepreQuolification, posx + 44.0, posy + 42.0, 11, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer90.RepreRegist1, posx + 83.5, posy + 42.0, 21.5, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer90.RepreNum1, posx + 122.5, posy + 42.0, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer90.RepreOffice, posx + 44.0, posy + 48.0, 11, PrintFontSize, PrintFontBold)
        DrawPositionStr(e, Layer90.RepreRegist2, posx + 83.5, posy + 48.0, 15, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer90.RepreNum2, posx + 122.5, posy + 48.0, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer90.RepreOfficeName, x, posy + 54.0, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer90.RepreMail, x, posy + 60.0, PrintFontSize, PrintFontBold)
        ' The two address parts are joined into one line. ReadDataView90 returns "" for nulls, so
        ' a missing part just shortens the text.
        DrawStr(e, Layer90.RepreAddress1 + Layer90.RepreAddress2, x, posy + 66.0, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer90.RepreTel, x, posy + 72.0, PrintFontSize, PrintFontBold)

        DrawStr(e, Layer90.Address0101 + Layer90.Address0102, posx + 48.0, posy + 104.0, PrintFontSize, PrintFontBold)
        For i = 0 To 6
            If chk(i) = 1 Then DrawCheckMark(e, posx + 43.0, posy + 114.5 + i * 6.0)
        Next

        ' Each date part is right-aligned to end 1 mm before its year, month or day label, for
        ' example 113.5 against 114.5. Empty parts are skipped.
        If Layer90.CreateYear <> "" Then DrawRightStr(e, Layer90.CreateYear, posx + 113.5, posy + 164.0, PrintFontSize, PrintFontBold)
        If Layer90.CreateMonth <> "" Then DrawRightStr(e, Layer90.CreateMonth, posx + 124.5, posy + 164.0, PrintFontSize, PrintFontBold)
        If Layer90.CreateDay <> "" Then DrawRightStr(e, Layer90.CreateDay, posx + 135.5, posy + 164.0, PrintFontSize, PrintFontBold)

        ' PrintFlag 1 ticks the box at posx + 43 and 2 ticks the box at posx + 68. Any other value
        ' leaves both boxes blank.
        Select Case Layer90.PrintFlag
            Case 1
                DrawCheckMark(e, posx + 43.0, posy + 176.5)
            Case 2
                DrawCheckMark(e, posx + 68.0, posy + 176.5)
        End Select
        DrawStr(e, Layer90.ConsignmentAddress1 + Layer90.ConsignmentAddress2, x, posy + 184.0, PrintFontSize, PrintFontBold)
        DrawStr(e, Layer90.ConsignmentName, x, posy + 192.0, PrintFontSize, PrintFontBold)
    End Sub

    ''' <summary>
    ''' Row rn is copied field by field into Layer90. Flags go through Val, so an empty or null
    ''' column becomes 0 and draws no tick.
    ''' </summary>
    Private Sub PushTable90(ByVal rn As Integer)
        Layer90.Number = ReadDataView90(rn, "Number")
        Layer90.RepreName = ReadDataView90(rn, "RepreName")
        Layer90.RepreQuolification = ReadDataView90(rn, "RepreQuolification")
        Layer90.RepreRegist1 = ReadDataView90(rn, "RepreRegist1")
        Layer90.RepreNum1 = ReadDataView90(rn, "RepreNum1")
        Layer90.RepreOffice = ReadDataView90(rn, "RepreOffice")
        Layer90.RepreRegist2 = ReadDataView90(rn, "RepreRegist2")
        Layer90.RepreNum2 = ReadDataView90(rn, "RepreNum2")
        Layer90.RepreOfficeName = ReadDataView90(rn, "RepreOfficeName")
        Layer90.RepreMail = ReadDataView90(rn, "RepreMail")
        Layer90.RepreAddress1 = ReadDataView90(rn, "RepreAddress1")
        Layer90.RepreAddress2 = ReadDataView90(rn, "RepreAddress2")
        Layer90.RepreTel = ReadDataView90(rn, "RepreTel")
        Layer90.Address0101 = ReadDataView90(rn, "Address0101")
        Layer90.Address0102 = ReadDataView90(rn, "Address0102")
        Layer90.Consignment1 = Val(ReadDataView90(rn, "Consignment1"))
        Layer90.Consignment2 = Val(ReadDataView90(rn, "Consignment2"))
        Layer90.Consignment3 = Val(ReadDataView90(rn, "Consignment3"))
        Layer90.Consignment4 = Val(ReadDataView90(rn, "Consignment4"))
        Layer90.Consignment5 = Val(ReadDataView90(rn, "Consignment5"))
        Layer90.Consignment6 = Val(ReadDataView90(rn, "Consignment6"))
        Layer90.Consignment7 = Val(ReadDataView90(rn, "Consignment7"))
        Layer90.CreateYear = ReadDataView90(rn, "CreateYear")
        Layer90.CreateMonth = ReadDataView90(rn, "CreateMonth")
        Layer90.CreateDay = ReadDataView90(rn, "CreateDay")
        Layer90.ConsignmentAddress1 = ReadDataView90(rn, "ConsignmentAddress1")
        Layer90.ConsignmentAddress2 = ReadDataView90(rn, "ConsignmentAddress2")
        Layer90.ConsignmentName = ReadDataView90(rn, "ConsignmentName")
        Layer90.PrintFlag = Val(ReadDataView90(rn, "PrintFlag"))
    End Sub

    Private Function ReadDataView90(ByVal rn As Integer, ByVal itm As String) As String
        ' DBNull is turned into "", so every field reaches Layer90 as a string. The row index must
        ' be valid, which Load ensures before anything is printed.
        If IsDBNull(DataView90.Item(rn).Item(itm)) Then
            ReadDataView90 = ""
        Else
            ReadDataView90 = DataView90.Item(rn).Item(itm)
        End If
    End Function

End Class
