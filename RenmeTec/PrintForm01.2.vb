Partial Public Class PrintForm01
    Inherits System.Windows.Forms.Form

    Private Sub PrintForm01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vFilter As String
        Dim n, p As Integer

        ' The form stays hidden while the seven tables are filled and the page list is built, so
        ' an empty housing or a direct print closes it without it ever appearing.
        Me.Visible = False
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' 簡易 (RunMode -1) cannot print through the printer dialog.
        If RunMode = -1 Then
            Button11.Enabled = False
        Else
            Button11.Enabled = True
        End If

        Me.Text = "印刷プレビュー"
        Me.Height = 600
        Me.Width = 408
        PrintPreviewControl1.UseAntiAlias = True
        PrintDocument1.DefaultPageSettings.Landscape = False

        ' Each adapter fills its own table of the shared data set; the rows of the selected
        ' housing are picked afterwards by each view's RowFilter on HousingID.
        odaShinseikun1.Fill(dsShinseikun, "Table1")
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        odaShinseikun2_1.Fill(dsShinseikun, "Table2-1")
        odaShinseikun2_2.Fill(dsShinseikun, "Table2-2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun4.Fill(dsShinseikun, "Table4")
        odaShinseikun5.Fill(dsShinseikun, "Table5")

        '頁の構成
        pageMax = 0
        ' PageAttr holds one entry per printed page: the layer (面), the sheet or building number,
        ' and the floor. Entries are appended in print order, so the order of these checks is the
        ' order of the document. A table with no row for this housing adds no page.
        vFilter = "HousingID = " & SelectIndex
        DataView1.RowFilter = vFilter
        If DataView1.Count > 0 Then AddPage(1, 0, 0)
        DataView2.RowFilter = vFilter
        If DataView2.Count > 0 Then
            AddPage(2, 1, 0)
            AddPage(2, 2, 0)
        End If
        DataView2_1.RowFilter = vFilter
        If DataView2_1.Count > 0 Then AddPage(2, 3, 0)
        DataView2_2.RowFilter = vFilter
        If DataView2_2.Count > 0 Then AddPage(2, 4, 0)
        DataView3.RowFilter = vFilter
        If DataView3.Count > 0 Then
            AddPage(3, 1, 0)
            AddPage(3, 2, 0)
        End If
        ' Each building's 第四面 is followed by the 第五面 of its floors.
        DataView4.RowFilter = vFilter
        ' Worked order: buildings 1 and 2, where building 1 has floors 1 and 2 and building 2 has
        ' floor 1, give the entries (4,1,0) (5,1,1) (5,1,2) (4,2,0) (5,2,1). Sorting both views
        ' keeps buildings and floors ascending whatever order the table is in.
        DataView4.Sort = "Number"
        For n = 0 To DataView4.Count - 1
            AddPage(4, DataView4(n).Item("Number"), 0)
            ' A building's floors are the Table5 rows whose Numb equals its Number; PrintPage
            ' filters both views again before drawing, so the filters left here are not relied on.
            DataView5.RowFilter = vFilter & " And Numb = " & DataView4(n).Item("Number")
            DataView5.Sort = "Floor"
            For p = 0 To DataView5.Count - 1
                AddPage(5, DataView4(n).Item("Number"), DataView5(p).Item("Floor"))
            Next p
        Next n

        System.Windows.Forms.Cursor.Current = Cursors.Default

        ' With no page at all, the form closes here without being shown.
        If pageMax < 1 Then
            AppliEnd()
            Exit Sub
        End If

        Me.Visible = True
        ' page is the preview page on screen and num is the next entry PrintPage will draw; both
        ' start at the first entry.
        page = 0
        num = 0
        TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
        PrintPreviewControl1.AutoZoom = True
        ' Position 1 is the 自動 zoom item, which matches the AutoZoom setting above.
        SetMenuItem(1)
        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName

        Select Case PrintSwitch
            Case 0 ' 0 = print preview
                PrintPreviewControl1.Show()
                SetForwardReverse()
            Case 1 ' 1 = print
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' Case 1 prints straight to CurrentPrinterName without showing the dialog, then
                ' closes the form.
                PrintDocument1.Print()
                AppliEnd()
        End Select
    End Sub

    ''' <summary>
    ''' Writes the entry at index pageMax and then counts it, so PageAttr must have room for every
    ''' page added.
    ''' </summary>
    Private Sub AddPage(ByVal layer As Integer, ByVal sheet As Integer, ByVal floor As Integer)
        PageAttr(pageMax, 0) = layer
        PageAttr(pageMax, 1) = sheet
        PageAttr(pageMax, 2) = floor
        pageMax = pageMax + 1
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click
        ' The clicked button is identified by its TabIndex, read late-bound from sender, so these
        ' TabIndex values must stay as listed.
        Select Case CInt(sender.tabindex())
            Case 11
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
                ' An earlier print run leaves num at pageMax, and without this reset PrintPage
                ' would draw nothing.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' StandardPrintController prints without the page-progress status dialog that
                ' PrintDocument shows by default.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 13
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    ' StartPage is zero-based, which is why page counts from 0 while TextBox1
                    ' shows page + 1.
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 14
                If page < pageMax - 1 Then
                    page = page + 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                    SetForwardReverse()
                End If
            Case 15
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
            Case 16
                AppliEnd()
        End Select
    End Sub

    Private Sub SetForwardReverse()
        ' With a single page, both buttons end up disabled.
        Button13.Enabled = (page > 0)
        Button14.Enabled = (page < pageMax - 1)
    End Sub

    '拡大率 (自動, 200%, 150%, 100%, 75%, 50%, 25%)
    Private Sub MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click, MenuItem2.Click, MenuItem3.Click, MenuItem4.Click, MenuItem5.Click, MenuItem6.Click, MenuItem7.Click
        Dim zoom() As Double = {0, 2.0, 1.5, 1.0, 0.75, 0.5, 0.25}
        ' Index is the item's position in ContextMenu1 and selects the zoom. Index 0 stands for
        ' 自動, so the 0 in the array is never applied. SetMenuItem takes a 1-based position, hence
        ' n + 1.
        Dim n As Integer = CType(sender, MenuItem).Index
        If n = 0 Then
            PrintPreviewControl1.AutoZoom = True
        Else
            PrintPreviewControl1.AutoZoom = False
            PrintPreviewControl1.Zoom = zoom(n)
        End If
        SetMenuItem(n + 1)
    End Sub

    Private Sub SetMenuItem(ByVal n As Integer)
        Dim m As MenuItem
        For Each m In ContextMenu1.MenuItems
            ' Only the item at position n is checked; an n outside 1 to the item count clears
            ' every check.
            m.Checked = (m.Index = n - 1)
        Next
    End Sub

    ''' <summary>
    ''' Disposes the views and adapters, then closes the form. It is reached after a direct print,
    ''' for an empty housing, and from Button16.
    ''' </summary>
    Private Sub AppliEnd()
        DataView1.Dispose()
        DataView2.Dispose()
        DataView2_1.Dispose()
        DataView2_2.Dispose()
        DataView3.Dispose()
        DataView4.Dispose()
        DataView5.Dispose()
        odaShinseikun1.Dispose()
        odaShinseikun2.Dispose()
        odaShinseikun2_1.Dispose()
        odaShinseikun2_2.Dispose()
        odaShinseikun3.Dispose()
        odaShinseikun4.Dispose()
        odaShinseikun5.Dispose()
        Me.Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim vFilter As String
        ' From here on, coordinates are in millimetres. posx and posy are the top-left of the text
        ' area and xmax is its width of 156 mm; the Layer methods draw relative to them.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        xmax = 156
        posx = 20 + LeftMargin
        posy = 15 + TopMargin

        ' Each call draws the entry at num and advances num. HasMorePages makes PrintDocument call
        ' again for the next entry, so the loop body runs at most once per call. If num has
        ' already reached pageMax, nothing is drawn.
        Do While num <= pageMax - 1
            LayerNum = PageAttr(num, 0)
            page2 = PageAttr(num, 1)
            vFilter = "HousingID = " & SelectIndex
            Select Case LayerNum
                Case 1
                    Layer1 = PushTable(Of HousingTBL1)(DataView1)
                    PrintLayer1(e)
                Case 2
                    Layer2 = PushTable(Of HousingTBL2)(DataView2)
                    Layer2_1 = PushTable(Of HousingTBL2_1)(DataView2_1)
                    Layer2_2 = PushTable(Of HousingTBL2_2)(DataView2_2)
                    PrintLayer2(e, page2)
                Case 3
                    Layer3 = PushTable(Of HousingTBL3)(DataView3)
                    PrintLayer3(e, page2)
                Case 4
                    ' DataView4 and DataView5 are narrowed to this page's building, or building
                    ' and floor, because PushTable reads only the first row of a view.
                    DataView4.RowFilter = vFilter & " And Number = " & page2
                    Layer4 = PushTable(Of HousingTBL4)(DataView4)
                    PrintLayer4(e)
                Case 5
                    DataView5.RowFilter = vFilter & " And Numb = " & page2 & " And Floor = " & PageAttr(num, 2)
                    Layer5 = PushTable(Of HousingTBL5)(DataView5)
                    PrintLayer5(e)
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
    ''' The first row of the view as the Module1 record layout T: each field takes the column of
    ''' the same name, and a null column leaves it empty. With no row, every field is empty.
    ''' </summary>
    Private Function PushTable(Of T As Structure)(ByVal dv As DataView) As T
        ' T is boxed into a ValueType so that FieldInfo.SetValue writes into that one box; setting
        ' a field through an unboxed T would change only a temporary copy. The box is unboxed on
        ' return. Convert.ChangeType turns the column value into the field's type.
        Dim layer As ValueType = New T
        Dim f As System.Reflection.FieldInfo
        If dv.Count > 0 Then
            For Each f In GetType(T).GetFields()
                If Not IsDBNull(dv(0).Item(f.Name)) Then
                    f.SetValue(layer, Convert.ChangeType(dv(0).Item(f.Name), f.FieldType))
                End If
            Next
        End If
        Return CType(layer, T)
    End Function

End Class
