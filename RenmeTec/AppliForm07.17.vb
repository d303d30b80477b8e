' Drives a four-page editing form whose pages each show filtered data views over tables in
' dsShinseikun, keyed by SelectIndex and BuildingItem. SetPanel picks the page from PanelNum, and
' each EditPage routine filters its views, either positions the binding on the matching row or
' adds a new keyed row, then raises its panel and focuses its first field. Buttons 11 to 15 share
' one handler that previews or prints through PrintForm07, opens help, or commits edits, offers to
' save the page tables and disposes the views and adapters before closing. Buttons 101 to 103
' toggle a calendar or list popup under a text box, with DispFlag recording which one is open.
Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click

        Dim RowCnt As Integer
        Dim lngRtn As Long

        ' The action is chosen by the clicked button's TabIndex rather than by its name, read
        ' late-bound from sender, so each of these buttons must keep TabIndex 11 to 15 or its
        ' click does nothing.
        Select Case CInt(sender.tabindex)
            Case 11
                ' Argument 0 requests a preview and 1 a real print; HousingPrint stores it in
                ' PrintSwitch.
                HousingPrint(0)
            Case 12
                HousingPrint(1)
            Case 13
                HousingMakeFD()
            Case 14
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "html\Form26.html")
            Case 15
                ' Each EndCurrentEdit pushes a value still being edited in a bound control into
                ' its row, so HasChanges below sees it; without these, an edit in progress would
                ' be lost silently on close.
                Me.BindingContext(DataView31).EndCurrentEdit()
                Me.BindingContext(DataView32).EndCurrentEdit()
                Me.BindingContext(DataView32_1).EndCurrentEdit()
                Me.BindingContext(DataView32_2).EndCurrentEdit()
                Me.BindingContext(DataView33).EndCurrentEdit()
                Me.BindingContext(DataView34).EndCurrentEdit()
                Me.BindingContext(DataView34_1).EndCurrentEdit()
                Me.BindingContext(DataView34_2).EndCurrentEdit()
                ' HasChanges returns a Boolean, and converting True to Integer gives -1, so -1
                ' means there are unsaved changes and 0 means none.
                RowCnt = Me.dsShinseikun.HasChanges()
                If RowCnt = -1 Then
                    ' Answering No skips saving and falls through to disposing and closing,
                    ' discarding the edits.
                    Select Case MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "閉じる")
                        Case MsgBoxResult.Yes
                            Cursor.Current = Cursors.WaitCursor
                            ' Only these eight tables are written, one adapter each, in this
                            ' order. An exception from any Update stops the sequence, so later
                            ' tables stay unwritten; the error is shown and the form stays open.
                            Try
                                lngRtn = Me.odaShinseikun31.Update(Me.dsShinseikun, "Table31")
                                lngRtn = Me.odaShinseikun32.Update(Me.dsShinseikun, "Table32")
                                lngRtn = Me.odaShinseikun32_1.Update(Me.dsShinseikun, "Table32-1")
                                lngRtn = Me.odaShinseikun32_2.Update(Me.dsShinseikun, "Table32-2")
                                lngRtn = Me.odaShinseikun33.Update(Me.dsShinseikun, "Table33")
                                lngRtn = Me.odaShinseikun34.Update(Me.dsShinseikun, "Table34")
                                lngRtn = Me.odaShinseikun34_1.Update(Me.dsShinseikun, "Table34-1")
                                lngRtn = Me.odaShinseikun34_2.Update(Me.dsShinseikun, "Table34-2")
                            Catch ex As Exception
                                Cursor.Current = Cursors.Default
                                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                                ' Leaving here skips the disposals and Close, so the form and its
                                ' adapters stay usable and the user can try again.
                                Exit Sub
                            End Try
                            Cursor.Current = Cursors.Default
                        Case MsgBoxResult.No
                    End Select
                End If
                ' Views and adapters are released only after any save finishes, since the Update
                ' calls above need the adapters.
                Me.DataView1.Dispose()
                Me.DataView2.Dispose()
                Me.DataView2_1.Dispose()
                Me.DataView2_2.Dispose()
                Me.DataView3.Dispose()
                Me.DataView31.Dispose()
                Me.DataView32.Dispose()
                Me.DataView32_1.Dispose()
                Me.DataView32_2.Dispose()
                Me.DataView33.Dispose()
                Me.DataView34.Dispose()
                Me.DataView34_1.Dispose()
                Me.DataView34_2.Dispose()
                Me.odaShinseikun1.Dispose()
                Me.odaShinseikun2.Dispose()
                Me.odaShinseikun2_1.Dispose()
                Me.odaShinseikun2_2.Dispose()
                Me.odaShinseikun3.Dispose()
                Me.odaShinseikun31.Dispose()
                Me.odaShinseikun32.Dispose()
                Me.odaShinseikun32_1.Dispose()
                Me.odaShinseikun32_2.Dispose()
                Me.odaShinseikun33.Dispose()
                Me.odaShinseikun34.Dispose()
                Me.odaShinseikun34_1.Dispose()
                Me.odaShinseikun34_2.Dispose()
                Me.odaShinsei.Dispose()
                Me.odaShinsei1.Dispose()
                Me.odaShinsei2.Dispose()
                Me.odaShinsei3.Dispose()
                Me.odaShinsei4.Dispose()
                Me.odaShinsei8.Dispose()
                Me.odaShinsei10.Dispose()

                Me.odaMail.Dispose()

                ' Close runs last, after every view and adapter has been disposed.
                Me.Close()
        End Select

    End Sub

    Private Sub HousingPrint(ByVal sw As Integer)
        '印刷
        'プリンタが選択されていない場合は終了
        If CurrentPrinterName = "" Then Exit Sub

        ' PrintSwitch is assigned before the dialog, so even after a cancel it holds the requested
        ' mode.
        PrintSwitch = sw   '0：ﾌﾟﾚﾋﾞｭｰ 1:印刷

        If PrintSwitch = 1 Then
            'PrintDialog出力
            Select Case PrintDialog.ShowDialog()
                Case DialogResult.OK
                ' Only Cancel stops the print; any other dialog result goes on to open the print
                ' form as if OK were chosen.
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        End If

        'PrintForm07起動
        Dim PrintFm As New PrintForm07
        ' ShowDialog blocks until the print form closes, so Dispose runs only after it is done.
        PrintFm.ShowDialog()
        PrintFm.Dispose()
    End Sub

    Private Sub HousingMakeFD()


    End Sub

    Private Sub SetPanel()
        ' PanelNum values 1 to 4 choose a page; any other value leaves the current panel
        ' unchanged.
        Select Case PanelNum
            Case 1
                EditPage01()
            Case 2
                EditPage02()
            Case 3
                EditPage03()
            Case 4
                EditPage04()
        End Select
    End Sub

    Private Sub EditPage01()

        Dim strFilter As String
        Dim RowCount As Integer
        Dim DRV As DataRowView
        Dim lngCharmistry As Integer

        Cursor.Current = Cursors.WaitCursor

        ' LayerEnabled starts False and becomes True only when a stored row already exists for the
        ' current keys.
        LayerEnabled = False
        'ビューのフィルターを設定し、表示

        strFilter = "HousingID = " & SelectIndex & " And Item = " & BuildingItem

        DataView31.RowFilter = strFilter
        RowCount = DataView31.Count
        If RowCount > 0 Then
            Me.BindingContext(DataView31).Position = 0
            LayerEnabled = True
        Else
            ' With no matching row, a new one is added with the two key columns set; it matches
            ' the filter, so the controls bind to it, and it counts as a change that the close
            ' button will offer to save.
            DRV = DataView31.AddNew()
            DRV("HousingID") = SelectIndex
            DRV("Item") = BuildingItem
            DRV.EndEdit()
        End If

        ' An empty label counts as 0; any other text must convert to an integer or CInt throws.
        If Label100item.Text = "" Then
            lngCharmistry = 0
        Else
            lngCharmistry = CInt(Label100item.Text)
        End If

        ' The checkboxes are set from the number read from the label after the binding position is
        ' fixed, so they reflect the current row.
        SetCheckBox01(lngCharmistry)


        Panel10.BringToFront()


        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        TextBox001.Text = "第一面"
        TextBox001.Visible = True


        Cursor.Current = Cursors.Default

        TextBox101.Focus()

    End Sub

    Private Sub EditPage02()

        Dim strFilter As String
        Dim RowCount As Integer
        Dim DRV As DataRowView


        Cursor.Current = Cursors.WaitCursor

        'ビューのフィルターを設定し、表示
        LayerEnabled = False

        strFilter = "HousingID = " & SelectIndex & " And Item = " & BuildingItem

        ' Page two binds three views with the same filter; each one independently finds its row or
        ' adds one.
        DataView32.RowFilter = strFilter
        RowCount = DataView32.Count
        If RowCount > 0 Then
            Me.BindingContext(DataView32).Position = 0
            ' LayerEnabled ends True if any of the three views already had a row, even if the
            ' others needed new ones.
            LayerEnabled = True
        Else
            DRV = DataView32.AddNew()
            DRV("HousingID") = SelectIndex
            DRV("Item") = BuildingItem
            DRV.EndEdit()
        End If

        DataView32_1.RowFilter = strFilter
        RowCount = DataView32_1.Count
        If RowCount > 0 Then
            Me.BindingContext(DataView32_1).Position = 0
            LayerEnabled = True
        Else
            DRV = DataView32_1.AddNew()
            DRV("HousingID") = SelectIndex
            DRV("Item") = BuildingItem
            DRV.EndEdit()
        End If

        DataView32_2.RowFilter = strFilter
        RowCount = DataView32_2.Count
        If RowCount > 0 Then
            Me.BindingContext(DataView32_2).Position = 0
            LayerEnabled = True
        Else
            DRV = DataView32_2.AddNew()
            DRV("HousingID") = SelectIndex
            DRV("Item") = BuildingItem
            DRV.EndEdit()
        End If

        Panel20.BringToFront()


        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        TextBox001.Text = "第二面"
        TextBox001.Visible = True

        Cursor.Current = Cursors.Default

        Edit2001.Focus()

    End Sub

    Private Sub EditPage03()

        Dim strFilter As String
        Dim RowCount As Integer
        Dim DRV As DataRowView
        Dim lngCharmistry As Integer

        Cursor.Current = Cursors.WaitCursor

        LayerEnabled = False
        'ビューのフィルターを設定し、表示

        strFilter = "HousingID = " & SelectIndex & " And Item = " & BuildingItem

        DataView33.RowFilter = strFilter
        RowCount = DataView33.Count
        If RowCount > 0 Then
            Me.BindingContext(DataView33).Position = 0
            LayerEnabled = True
        Else
            DRV = DataView33.AddNew()
            DRV("HousingID") = SelectIndex
            DRV("Item") = BuildingItem
            DRV.EndEdit()
        End If

        ' Same empty-means-zero rule as page one, here read from Label306 for the checkbox set on
        ' page three.
        If Label306.Text = "" Then
            lngCharmistry = 0
        Else
            lngCharmistry = CInt(Label306.Text)
        End If

        SetCheckBox02Sub(lngCharmistry)

        Panel30.BringToFront()


        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        TextBox001.Text = "第三面"
        TextBox001.Visible = True


        Cursor.Current = Cursors.Default

        ComboBox301.Focus()

    End Sub

    Private Sub EditPage04()

        Dim strFilter As String
        Dim RowCount As Integer
        Dim DRV As DataRowView

        Cursor.Current = Cursors.WaitCursor

        'ビューのフィルターを設定し、表示
        LayerEnabled = False

        ' Same key filter as the other pages, applied to the three views of page four.
        strFilter = "HousingID = " & SelectIndex & " And Item = " & BuildingItem

        DataView34.RowFilter = strFilter
        RowCount = DataView34.Count
        If RowCount > 0 Then
            Me.BindingContext(DataView34).Position = 0
            LayerEnabled = True
        Else
            DRV = DataView34.AddNew()
            DRV("HousingID") = SelectIndex
            DRV("Item") = BuildingItem
            DRV.EndEdit()
        End If

        DataView34_1.RowFilter = strFilter
        RowCount = DataView34_1.Count
        If RowCount > 0 Then
            Me.BindingContext(DataView34_1).Position = 0
            LayerEnabled = True
        Else
            DRV = DataView34_1.AddNew()
            DRV("HousingID") = SelectIndex
            DRV("Item") = BuildingItem
            DRV.EndEdit()
        End If

        DataView34_2.RowFilter = strFilter
        RowCount = DataView34_2.Count
        If RowCount > 0 Then
            Me.BindingContext(DataView34_2).Position = 0
            LayerEnabled = True
        Else
            DRV = DataView34_2.AddNew()
            DRV("HousingID") = SelectIndex
            DRV("Item") = BuildingItem
            DRV.EndEdit()
        End If

        Panel40.BringToFront()


        Button001.Visible = True
        Button002.Visible = True
        ' Page four is the only page that hides Button1; the other pages show it.
        Button1.Visible = False
        Button3.Visible = True
        Button4.Visible = True
        TextBox001.Text = "第四面"
        TextBox001.Visible = True

        Cursor.Current = Cursors.Default

        TextBox401.Focus()

    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' A flag of 0 means this button's popup is closed, so the click opens it; otherwise the
        ' click closes it.
        If DispFlag(0) = 0 Then
            MonthCalendar1.Left = TextBox102.Left
            ' The popup is placed just below the text box; a box at Top 40 with Height 19 puts it
            ' at 59.
            MonthCalendar1.Top = TextBox102.Top + TextBox102.Height
            ' Each opener gives the popup its own TabIndex (7101, 1102, 1103), so the value tells
            ' which button opened it.
            MonthCalendar1.TabIndex = 7101
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1101.Visible = False

            ' Clearing every flag before setting this one keeps at most one flag set, matching the
            ' single visible popup.
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        ' If the list was opened by Button103, this flag is 0 after the clear, so a click here
        ' moves the open list under TextBox105 instead of closing it.
        If DispFlag(1) = 0 Then
            ListBox1101.Left = TextBox105.Left
            ListBox1101.Top = TextBox105.Top + TextBox105.Height
            ListBox1101.TabIndex = 1102
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            ' The calendar is hidden so it cannot overlap the list; Button101 likewise hides the
            ' list.
            MonthCalendar1.Visible = False

            ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1101.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        If DispFlag(2) = 0 Then
            ' Same toggle as Button102, but the shared list is anchored under TextBox107 and its
            ' flag is slot 2.
            ListBox1101.Left = TextBox107.Left
            ListBox1101.Top = TextBox107.Top + TextBox107.Height
            ListBox1101.TabIndex = 1103
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1.Visible = False

            ClearDispFlag()
            DispFlag(2) = 1
        Else
            ListBox1101.Visible = False
            ClearDispFlag()
        End If
    End Sub

End Class
