' Runs a five-page editing form for one housing record, the record picked by SelectIndex; pages 4
' and 5 also step through buildings (RidgeNum) and floors (FloorNum, with CurrentFloorNum as the
' floor number itself). The navigation buttons change these counters and then redraw through
' SetPanel or an EditPageNN routine, and the routine points the matching DataViews at the record's
' rows. The copy, delete, clear, print and close buttons act on whichever page PanelNum names.
' Delete writes to the database at once through the data adapters, while close saves all seven
' tables only if the dataset has pending changes and the user agrees. Each DataView's RowFilter is
' shared state that the last caller rewrites, so every routine sets its filter before reading
' Count or Item(0).
Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

#Region " フォーム固有コード "

#Region "パネル移動ボタン"

    ''' <summary>
    ''' Goes back one page and does nothing on page 1. FloorNum returns to 1 so page 5 always opens
    ''' on its first floor, but RidgeNum is kept, so going back from page 5 shows the same building
    ''' on page 4.
    ''' </summary>
    Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click   '-'
        If PanelNum > 1 Then
            PanelNum = PanelNum - 1
            FloorNum = 1
            SetPanel()
        End If
    End Sub

    Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click   '+'
        ' Page 5 is the last page, so the button does nothing there.
        If PanelNum < 5 Then
            PanelNum = PanelNum + 1
            ' On page 4 the first building is selected and MaxFloor is recomputed for it. On page
            ' 5 the building chosen on page 4 carries over, and its floors are those given on page
            ' 4: ｲ.地階を除く階数 (TextBox4022) and ﾛ.地階の階数 (TextBox4023).
            If PanelNum = 4 Then
                RidgeNum = 1
                FloorNum = 1
                SetMaxFloor()
            ElseIf PanelNum = 5 Then
                FloorNum = 1
                ' MaxFloorNum is indexed by RidgeNum - 1, so it is zero-based by building; column
                ' 0 holds the above-ground count and column 1 the basement count. Val gives 0 for
                ' empty text and reads leading digits only, so "" stores 0 and "3F" stores 3.
                MaxFloorNum(RidgeNum - 1, 0) = Val(TextBox4022.Text)
                MaxFloorNum(RidgeNum - 1, 1) = Val(TextBox4023.Text)
                ' The two counts are stored before this call, so SetMaxFloor runs with the values
                ' just typed on page 4.
                SetMaxFloor()
            End If
            ' SetPanel runs last so the page is drawn with the counters already updated.
            SetPanel()
        End If
    End Sub

#End Region

#Region "棟移動ボタン"

    Private Sub Button003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button003.Click    'Previous Ridge
        ' Building numbers start at 1. FloorNum is reset and SetMaxFloor runs before EditPage04,
        ' so the floor bound matches the building that is about to be shown.
        If RidgeNum > 1 Then
            RidgeNum -= 1
            FloorNum = 1
            SetMaxFloor()
            EditPage04()
        End If
    End Sub

    Private Sub Button004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button004.Click    'Next Ridge
        ' MaxRidgeNum is the upper bound on the building number.
        If RidgeNum < MaxRidgeNum Then
            RidgeNum += 1
            FloorNum = 1
            SetMaxFloor()
            EditPage04()
        End If
    End Sub

#End Region

#Region "階移動ボタン"

    Private Sub Button005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button005.Click    'Previous Floor
        ' Only page 5 redraws here, because these floor buttons are hidden by EditPage01 and
        ' EditPage02.
        If FloorNum > 1 Then
            FloorNum -= 1
            EditPage05()
        End If
    End Sub

    Private Sub Button006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button006.Click    'Next Floor
        ' MaxFloor is the upper bound. It is set by SetMaxFloor when page 5 opens for a building.
        If FloorNum < MaxFloor Then
            FloorNum += 1
            EditPage05()
        End If

    End Sub

#End Region

#Region "複製"
    ''' <summary>
    ''' Copies the current building (page 4) or floor (page 5) to a number the user types. Any
    ''' runtime error goes to err_htn, and that includes CInt failing on text that is not a number.
    ''' The handler then shows a message and resumes at retry, which builds the prompt again and
    ''' asks again. The loop ends only when the user enters an empty string or 0, or when the copy
    ''' finishes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click    '複製
        On Error GoTo err_htn
retry:
        Dim Msgs, vFilter As String
        Dim msgcode As Integer
        If PanelNum = 4 Then
            ' The prompt names the source: the building number on page 4, or on page 5 the floor
            ' label taken from FloorTBL at the zero-based position FloorNum - 1.
            Msgs = "第" & RidgeNum & "棟のデータを複写して何棟のデータを作成しますか？(半角数字で)"
        Else
            Msgs = FloorTBL(FloorNum - 1) & "階のデータを複写して何階のデータを作成しますか？(半角数字で)"
        End If

        Cursor.Current = Cursors.WaitCursor
        Select Case PanelNum
            Case 4
                Dim wsta As String
                wsta = InputBox(Msgs, "複製")
                ' InputBox returns an empty string on Cancel or blank input, and a value of 0 also
                ' leaves without copying. Both exits happen before any row is touched.
                If wsta = "" Then
                    Exit Sub
                ElseIf CInt(wsta) = 0 Then
                    Exit Sub
                End If
                RidgeEnabled = False
                ' Table4 keys a building by the column Number, while Table5 uses Numb. The source
                ' building must already have a row, or the copy stops here.
                vFilter = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
                DataView4.RowFilter = vFilter
                Dim i As Integer
                i = DataView4.Count
                If i > 0 Then
                    RidgeEnabled = True
                    ' PushTable4 runs while the filtered view holds only the source row at index
                    ' 0. The filter is rebuilt for the target before PopTable4 runs, so the
                    ' push-then-pop order follows the order of the filters.
                    PushTable4(0)
                Else
                    Exit Sub
                End If
                ' From here RidgeNum is the target building, so EditPage04 later shows the copy.
                ' For example, on building 1 entering 3 makes building 3 current.
                RidgeNum = CInt(wsta)
                RidgeEnabled = False
                vFilter = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
                DataView4.RowFilter = vFilter
                i = DataView4.Count
                If i > 0 Then
                    RidgeEnabled = True
                End If
                If RidgeEnabled = False Then
                    ' The filtered view was empty, so the new row is its only item and Item(0) is
                    ' that row. Its key columns are filled so that it matches the filter and
                    ' belongs to this record and building.
                    DataView4.AddNew()
                    DataView4.Item(0).Item("HousingID") = SelectIndex
                    DataView4.Item(0).Item("Number") = RidgeNum
                End If
                BindingContext(DataView4).Position = 0
                PopTable4(0)
                ' EndEdit commits the target row, whether it is new or already existed, into the
                ' table. The database is not written until a later Update.
                DataView4(0).EndEdit()
                EditPage04()
            Case 5
                Dim wsta As String
                wsta = InputBox(Msgs, "複製")
                If wsta = "" Then
                    Exit Sub
                ElseIf CInt(wsta) = 0 Then
                    Exit Sub
                End If
                Dim TF As Boolean
                ' CheckRealFloor screens the target floor number first. When it returns False, an
                ' error box is shown and nothing is copied.
                TF = CheckRealFloor(CInt(wsta))
                If Not TF Then
                    msgcode = MsgBox("入力に誤りがあります。", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "複製")
                    Exit Sub
                End If
                FloorEnabled = False
                ' The source floor is found by the record, the building (Numb) and
                ' CurrentFloorNum, the actual floor number and not its position.
                vFilter = "HousingID = " & SelectIndex & " And Numb = " & RidgeNum & " And Floor = " & CurrentFloorNum
                DataView5.RowFilter = vFilter
                Dim i As Integer
                i = DataView5.Count
                If i > 0 Then
                    FloorEnabled = True
                Else
                    Exit Sub
                End If
                BindingContext(DataView5).Position = 0
                PushTable5(0)
                ' The target floor becomes the current floor, and FloorNum its place in FloorTBL,
                ' so the page shows the copy after EditPage05.
                CurrentFloorNum = CInt(wsta)
                ' IndexOf returns the zero-based slot, so adding 1 gives the one-based FloorNum.
                ' For example, if FloorTBL holds 1, 2, 3 and the target is 2, IndexOf gives 1 and
                ' FloorNum becomes 2. A number missing from the table gives -1, and FloorNum
                ' becomes 0.
                FloorNum = Array.IndexOf(FloorTBL, CurrentFloorNum) + 1
                ' Layer5.Floor is set to the target before the target row is looked up and before
                ' PopTable5 runs.
                Layer5.Floor = CurrentFloorNum
                FloorEnabled = False
                vFilter = "HousingID = " & SelectIndex & " And Numb = " & RidgeNum & " And Floor = " & CurrentFloorNum
                DataView5.RowFilter = vFilter
                i = DataView5.Count
                If i > 0 Then
                    FloorEnabled = True
                End If
                If FloorEnabled = False Then
                    ' The view is empty when AddNew is called, so the new row is the one at
                    ' position 0 that PopTable5 and EndEdit then act on.
                    DataView5.AddNew()
                End If
                BindingContext(DataView5).Position = 0
                PopTable5(0)
                DataView5(0).EndEdit()
                EditPage05()
        End Select
        Cursor.Current = Cursors.Default
        Exit Sub
err_htn:
        ' The handler comes here on any runtime error in the handler, including a bad number from
        ' CInt. Resume retry sends control back to the prompt.
        msgcode = MsgBox("入力に誤りがあります。(半角数字で)", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "")
        Resume retry
    End Sub

#End Region

#Region "削除"

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click    'ボタン「Dete」
        Dim Msgs, PanelTitle As String
        ' PanelName is zero-based, so page n uses entry n - 1.
        PanelTitle = PanelName(PanelNum - 1)
        If PanelNum < 4 Then
            Msgs = PanelTitle & "のデータを削除します。"
        ElseIf PanelNum = 4 Then
            Msgs = "第" & RidgeNum & "棟のデータを削除します。"
        Else
            Msgs = "第" & RidgeNum & "棟" & CurrentFloorNum & "階のデータを削除します。"
        End If
        Dim vFilter As String
        Dim I, J, Msgcode As Integer
        Dim TF As Boolean
        Cursor.Current = Cursors.WaitCursor
        Select Case PanelNum
            Case 1
                Msgcode = MsgBox(Msgs, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "削除")
                If Msgcode = MsgBoxResult.Yes Then
                    vFilter = "HousingID = " & SelectIndex
                    DataView1.RowFilter = vFilter
                    J = DataView1.Count
                    If J > 0 Then
                        For I = 0 To J - 1
                            DataView1.Item(0).Delete()
                        Next
                    End If
                    ' HasChanges covers the whole dataset. Update with the table name writes only
                    ' Table1's pending rows, so the deletions reach the database here.
                    TF = Me.dsShinseikun.HasChanges
                    If TF = True Then
                        I = Me.odaShinseikun1.Update(Me.dsShinseikun, "Table1")
                    End If
                    EditPage01()
                End If
            Case 2
                Msgcode = MsgBox(Msgs, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "削除")
                If Msgcode = MsgBoxResult.Yes Then
                    vFilter = "HousingID = " & SelectIndex
                    DataView2.RowFilter = vFilter
                    J = DataView2.Count
                    If J > 0 Then
                        For I = 0 To J - 1
                            DataView2.Item(0).Delete()
                        Next
                    End If
                    ' Page 2 spans three tables. Each one is filtered, cleared and updated in turn
                    ' before the next, and each HasChanges check sees whatever is still pending in
                    ' the dataset.
                    TF = Me.dsShinseikun.HasChanges
                    If TF = True Then
                        I = Me.odaShinseikun2.Update(Me.dsShinseikun, "Table2")
                    End If
                    DataView2_1.RowFilter = vFilter
                    J = DataView2_1.Count
                    If J > 0 Then
                        For I = 0 To J - 1
                            DataView2_1.Item(0).Delete()
                        Next
                    End If
                    TF = Me.dsShinseikun.HasChanges
                    If TF = True Then
                        I = Me.odaShinseikun2_1.Update(Me.dsShinseikun, "Table2-1")
                    End If
                    DataView2_2.RowFilter = vFilter
                    J = DataView2_2.Count
                    If J > 0 Then
                        For I = 0 To J - 1
                            DataView2_2.Item(0).Delete()
                        Next
                    End If
                    TF = Me.dsShinseikun.HasChanges
                    If TF = True Then
                        I = Me.odaShinseikun2_2.Update(Me.dsShinseikun, "Table2-2")
                    End If
                    EditPage02()
                End If
            Case 3
                Msgcode = MsgBox(Msgs, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "削除")
                If Msgcode = MsgBoxResult.Yes Then
                    vFilter = "HousingID = " & SelectIndex
                    DataView3.RowFilter = vFilter
                    J = DataView3.Count
                    If J > 0 Then
                        For I = 0 To J - 1
                            DataView3.Item(0).Delete()
                        Next
                    End If
                    TF = Me.dsShinseikun.HasChanges
                    If TF = True Then
                        I = Me.odaShinseikun3.Update(Me.dsShinseikun, "Table3")
                    End If
                    EditPage03()
                End If
            Case 4
                Msgcode = MsgBox(Msgs, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "削除")
                If Msgcode = MsgBoxResult.Yes Then
                    ' A building's floor rows in Table5 are deleted and saved before its own row
                    ' in Table4, so no floor rows are left behind that point to a building with no
                    ' row.
                    vFilter = "HousingID = " & SelectIndex & " And Numb = " & RidgeNum
                    DataView5.RowFilter = vFilter
                    J = DataView5.Count
                    If J > 0 Then
                        For I = 0 To J - 1
                            DataView5.Item(0).Delete()
                        Next
                    End If
                    TF = Me.dsShinseikun.HasChanges
                    If TF = True Then
                        I = Me.odaShinseikun5.Update(Me.dsShinseikun, "Table5")
                    End If
                    vFilter = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
                    DataView4.RowFilter = vFilter
                    J = DataView4.Count
                    If J > 0 Then
                        For I = 0 To J - 1
                            DataView4.Item(0).Delete()
                        Next
                    End If
                    TF = Me.dsShinseikun.HasChanges
                    If TF = True Then
                        I = Me.odaShinseikun4.Update(Me.dsShinseikun, "Table4")
                    End If
                    ' The filter is widened to the whole record to count the buildings left. If
                    ' any remain, the view steps back one building; otherwise it goes to building
                    ' 1. For example, deleting building 3 of 3 gives 2, and deleting building 1
                    ' while others remain gives 0, which the next line raises to 1.
                    vFilter = "HousingID = " & SelectIndex
                    DataView4.RowFilter = vFilter
                    J = DataView4.Count
                    If J > 0 Then
                        RidgeNum = RidgeNum - 1
                    Else
                        RidgeNum = 1
                    End If
                    If RidgeNum < 1 Then RidgeNum = 1
                    EditPage04()
                End If
            Case 5
                Msgcode = MsgBox(Msgs, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "削除")
                If Msgcode = MsgBoxResult.Yes Then
                    vFilter = "HousingID = " & SelectIndex & " And Numb = " & RidgeNum & " And Floor = " & CurrentFloorNum
                    DataView5.RowFilter = vFilter
                    J = DataView5.Count
                    If J > 0 Then
                        For I = 0 To J - 1
                            DataView5.Item(0).Delete()
                        Next
                    End If
                    TF = Me.dsShinseikun.HasChanges
                    If TF = True Then
                        I = Me.odaShinseikun5.Update(Me.dsShinseikun, "Table5")
                    End If
                    ' This counts the floors left in the current building. FloorNum steps back one
                    ' if any remain, otherwise it returns to 1, and it is never lower than 1.
                    vFilter = "HousingID = " & SelectIndex & " And Numb = " & RidgeNum
                    DataView5.RowFilter = vFilter
                    J = DataView5.Count
                    If J > 0 Then
                        FloorNum = FloorNum - 1
                    Else
                        FloorNum = 1
                    End If
                    If FloorNum < 1 Then FloorNum = 1
                    EditPage05()
                End If
        End Select
        Cursor.Current = Cursors.Default
    End Sub

#End Region

#Region "クリア"
    ''' <summary>
    ''' Asks before clearing, then passes the page number 1 to 5 to ClearPanel. Nothing is written
    ''' to the database here.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click    'ボタン「Clear」
        Dim Msgcode As Integer
        Msgcode = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "クリア")
        If Msgcode = MsgBoxResult.Yes Then
            Cursor.Current = Cursors.WaitCursor
            Select Case PanelNum
                Case 1
                    ClearPanel(1)
                Case 2
                    ClearPanel(2)
                Case 3
                    ClearPanel(3)
                Case 4
                    ClearPanel(4)
                Case 5
                    ClearPanel(5)
            End Select
            Cursor.Current = Cursors.Default
        End If
    End Sub
#End Region

#Region "閉じる"

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, _
            Button13.Click, Button14.Click, Button15.Click                      '「印刷」
        ' The action is chosen by the late-bound TabIndex of the sender, not by which control it
        ' is. Changing the tab order of Button11 to Button15 therefore changes what each button
        ' does.
        Select Case sender.tabindex
            Case 11
                HousingPrint(0)
            Case 12
                HousingPrint(1)
            Case 13
                HousingMakeFD()
            Case 14
                ' A new Control is passed as the help parent, and the topic path inside the help
                ' file is fixed.
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form02.html")
            Case 15
                ' EndCurrentEdit pushes any value still being typed in a bound control into the
                ' dataset. Without it, that last edit would not count toward HasChanges and would
                ' not be saved.
                BindingContext(DataView1).EndCurrentEdit()
                BindingContext(DataView2).EndCurrentEdit()
                BindingContext(DataView2_1).EndCurrentEdit()
                BindingContext(DataView2_2).EndCurrentEdit()
                BindingContext(DataView3).EndCurrentEdit()
                BindingContext(DataView4).EndCurrentEdit()
                BindingContext(DataView5).EndCurrentEdit()
                Dim i As Integer
                Dim TF As Boolean
                TF = Me.dsShinseikun.HasChanges
                ' In VB, CInt(True) is -1 and CInt(False) is 0, so -1 means there are unsaved
                ' changes.
                i = CInt(TF)
                If i = -1 Then
                    Dim Msgs As String
                    Dim Msgcode As Integer
                    Msgs = "編集結果が保存されていません。保存しますか？"
                    Msgcode = MsgBox(Msgs, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "閉じる")
                    If Msgcode = MsgBoxResult.Yes Then
                        Cursor.Current = Cursors.WaitCursor
                        Dim Cnt As Long
                        Try
                            ' The tables are saved in a fixed order. If one fails, the tables
                            ' before it are already written, the rest are skipped, and Exit Sub
                            ' leaves the form open with nothing disposed. Answering No skips
                            ' saving and the form closes without the edits.
                            Cnt = Me.odaShinseikun1.Update(Me.dsShinseikun, "Table1")
                            Cnt = Me.odaShinseikun2.Update(Me.dsShinseikun, "Table2")
                            Cnt = Me.odaShinseikun2_1.Update(Me.dsShinseikun, "Table2-1")
                            Cnt = Me.odaShinseikun2_2.Update(Me.dsShinseikun, "Table2-2")
                            Cnt = Me.odaShinseikun3.Update(Me.dsShinseikun, "Table3")
                            Cnt = Me.odaShinseikun4.Update(Me.dsShinseikun, "Table4")
                            Cnt = Me.odaShinseikun5.Update(Me.dsShinseikun, "Table5")
                        Catch ex As Exception
                            Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        Cursor.Current = Cursors.Default
                    End If
                End If
                ' The views and adapters are disposed just before Close.
                DataView1.Dispose()
                DataView2.Dispose()
                DataView2_1.Dispose()
                DataView2_2.Dispose()
                DataView3.Dispose()
                DataView4.Dispose()
                DataView5.Dispose()
                Me.odaShinseikun1.Dispose()
                Me.odaShinseikun2.Dispose()
                Me.odaShinseikun2_1.Dispose()
                Me.odaShinseikun2_2.Dispose()
                Me.odaShinseikun3.Dispose()
                Me.odaShinseikun4.Dispose()
                Me.odaShinseikun5.Dispose()
                Me.odaShinsei.Dispose()
                Me.odaShinsei1.Dispose()
                Me.odaShinsei2.Dispose()
                Me.odaShinsei3.Dispose()
                Me.odaShinsei4.Dispose()
                Me.odaShinsei5.Dispose()
                Me.odaShinsei6.Dispose()
                Me.odaShinsei7.Dispose()
                Me.odaShinsei8.Dispose()
                Me.odaShinsei9.Dispose()
                Me.odaShinsei10.Dispose()
                Me.odaShinsei11.Dispose()
                Me.odaMail.Dispose()
                Me.Close()
        End Select
    End Sub

#End Region

#Region "印刷"

    ''' <summary>
    ''' sw is 0 for Button11 and 1 for Button12. With no printer name set, nothing happens. The
    ''' handler counts how many of the five page views hold rows for this record and opens
    ''' PrintForm01 only if at least one does. When sw is 1, the print dialog is shown first and
    ''' Cancel stops the print. sw is kept in PrintSwitch before the print form opens.
    ''' </summary>
    Private Sub HousingPrint(ByVal sw As Integer)
        Dim vFilter As String
        If CurrentPrinterName = "" Then Exit Sub
        Dim PCnt As Integer = 0
        Dim i As Integer
        vFilter = "HousingID = " & SelectIndex
        DataView1.RowFilter = vFilter
        i = DataView1.Count
        If i > 0 Then
            PCnt += 1
        End If
        DataView2.RowFilter = vFilter
        i = DataView2.Count
        If i > 0 Then
            PCnt += 1
        End If
        DataView3.RowFilter = vFilter
        i = DataView3.Count
        If i > 0 Then
            PCnt += 1
        End If
        DataView4.RowFilter = vFilter
        i = DataView4.Count
        If i > 0 Then
            PCnt += 1
        End If
        ' The DataView5 filter here covers every building and floor of the record, and it is left
        ' in place when the method returns.
        DataView5.RowFilter = vFilter
        i = DataView5.Count
        If i > 0 Then
            PCnt += 1
        End If
        If PCnt > 0 Then
            PrintSwitch = sw
            If PrintSwitch = 1 Then
                If PrintDialog.ShowDialog = DialogResult.Cancel Then
                    Exit Sub
                End If
            End If
            Dim Dlg As PrintForm01
            Dlg = New PrintForm01
            Dlg.ShowDialog()
            Dlg.Dispose()
        End If
    End Sub

    Private Sub HousingMakeFD()

    End Sub

#End Region

#Region "パネル切替"

#Region "SetPanel"
    '-------------------------------------------------------------------------------
    '　機能：パネルを設定する
    '　引数：なし
    '　戻値：なし
    '-------------------------------------------------------------------------------
    Private Sub SetPanel()
        ' PanelNum is expected to be 1 to 5; any other value redraws nothing.
        Select Case PanelNum
            Case 1
                EditPage01()
            Case 2
                EditPage02()
            Case 3
                EditPage03()
            Case 4
                EditPage04()
            Case 5
                EditPage05()
        End Select
    End Sub
#End Region

#Region "EditPage01"
    '-------------------------------------------------------------------------------
    '　機能：第一面を表示する
    '　引数：なし
    '　戻値：なし
    '-------------------------------------------------------------------------------
    Private Sub EditPage01()
        Cursor.Current = Cursors.WaitCursor

        ' LayerEnabled ends up True only when the record already had a page-1 row. Otherwise a
        ' blank row carrying HousingID is added and committed, so the bound controls always have a
        ' row to show and edit.
        LayerEnabled = False
        Dim vFilter As String
        vFilter = "HousingID = " & SelectIndex
        DataView1.RowFilter = vFilter
        Dim i As Integer
        Dim row As DataRowView
        i = DataView1.Count
        If i > 0 Then
            BindingContext(DataView1).Position = 0
            LayerEnabled = True
        Else
            row = DataView1.AddNew()
            row.Item("HousingID") = SelectIndex
            row.EndEdit()
        End If
        Panel10.BringToFront()
        ' Page 1 shows only the page-step buttons. The building and floor buttons (003 to 006) and
        ' the copy button (Button1) are hidden, while delete and clear stay visible.
        Button001.Visible = True
        Button002.Visible = True
        Button003.Visible = False
        Button004.Visible = False
        Button005.Visible = False
        Button006.Visible = False

        ToolTip1.SetToolTip(Button2, Msg(2))
        ToolTip1.SetToolTip(Button3, Msg(5))

        Button1.Visible = False
        Button2.Visible = True
        Button3.Visible = True
        TextBox001.Text = "第一面"
        TextBox001.Visible = True
        TextBox002.Visible = False
        TextBox003.Visible = False
        Cursor.Current = Cursors.Default
        ' Focus goes to the first input box after the cursor is restored.
        TextBox1001.Focus()
    End Sub
#End Region

#Region "EditPage02"

    '-------------------------------------------------------------------------------
    '　機能：第二面の構造を表示する
    '　引数：なし
    '　戻値：なし
    '-------------------------------------------------------------------------------
    Private Sub EditPage02()
        Cursor.Current = Cursors.WaitCursor

        ' Each of the three page-2 views is pointed at its first row for the record, or gets a new
        ' blank row with HousingID. LayerEnabled is True if any of the three already had a row.
        LayerEnabled = False
        Dim vFilter As String
        vFilter = "HousingID = " & SelectIndex
        DataView2.RowFilter = vFilter
        Dim i As Integer
        Dim row As DataRowView
        Dim j As Integer
        i = DataView2.Count
        If i > 0 Then
            BindingContext(DataView2).Position = 0
            LayerEnabled = True
        Else
            row = DataView2.AddNew()
            row.Item("HousingID") = SelectIndex
            row.EndEdit()
        End If
        DataView2_1.RowFilter = vFilter
        i = DataView2_1.Count
        If i > 0 Then
            BindingContext(DataView2_1).Position = 0
            LayerEnabled = True
        Else
            row = DataView2_1.AddNew()
            row.Item("HousingID") = SelectIndex
            row.EndEdit()
        End If
        DataView2_2.RowFilter = vFilter
        i = DataView2_2.Count
        If i > 0 Then
            BindingContext(DataView2_2).Position = 0
            LayerEnabled = True
        Else
            row = DataView2_2.AddNew()
            row.Item("HousingID") = SelectIndex
            row.EndEdit()
        End If
        ' The LabelKozo labels are read after the views are positioned, so they hold this record's
        ' values. Empty text becomes 0, while other text that is not a number makes CInt throw.
        ' Each value then goes to its SetCheckBox2n routine.
        If LabelKozo1.Text = "" Then
            j = 0
        Else
            j = CInt(LabelKozo1.Text)
        End If
        SetCheckBox21(j)
        If LabelKozo2.Text = "" Then
            j = 0
        Else
            j = CInt(LabelKozo2.Text)
        End If
        SetCheckBox22(j)
        If LabelKozo3.Text = "" Then
            j = 0
        Else
            j = CInt(LabelKozo3.Text)
        End If
        SetCheckBox23(j)
        If LabelKozo4.Text = "" Then
            j = 0
        Else
            j = CInt(LabelKozo4.Text)
        End If
        SetCheckBox24(j)

        ' Page 2 sets the same buttons and tooltips as page 1. Only the panel brought to the
        ' front, the title text and the control given focus differ.
        Panel20.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        Button003.Visible = False
        Button004.Visible = False
        Button005.Visible = False
        Button006.Visible = False

        ToolTip1.SetToolTip(Button2, Msg(2))
        ToolTip1.SetToolTip(Button3, Msg(5))

        Button1.Visible = False
        Button2.Visible = True
        Button3.Visible = True
        TextBox001.Text = "第二面"
        TextBox001.Visible = True
        TextBox002.Visible = False
        TextBox003.Visible = False
        Cursor.Current = Cursors.Default
        Edit2001.Focus()
    End Sub

#End Region

#End Region

#End Region
End Class
