' A two-page entry form for a building demolition notice, tied to the housing record whose ID is
' SelectIndex. Load fills the pick lists from shared arrays and the data adapters, then SetPanel
' shows page 1; the previous and next buttons move PanelNum between 1 and 2, and each EditPage
' filters its DataView to the current HousingID, adding a blank row when none exists. Popup lists
' and calendars share the DispFlag array and report back through handlers that dispatch on the
' sender's TabIndex. Delete, clear, print and close act on the shown page or on both tables, and
' closing offers to save pending edits before the adapters are disposed.
Imports System.Data.OleDb
Partial Public Class AppliForm19
    Inherits System.Windows.Forms.Form

    Private Sub AppliForm19_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden behind a wait cursor while lists and tables load, and becomes
        ' visible again just before SetPanel runs.
        Me.Visible = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Button13.Enabled = False
        ' A RunMode of -1 disables Button12 (preview); the other two branches both enable it.
        ' Button13, whose handler calls the empty HousingMakeFD, is kept disabled.
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If
        PanelName(0) = "第一面"
        PanelName(1) = "第二面"

        Me.Text = "建築物除却届"
        'クイックエントリー用 -------------------------------------------------
        Mask105.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        ' Enter moves focus to the next control in these inputs, as Tab would.
        Number213.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)

        ' The display digits and the edit digits of Number213 both come from NumberFmt(1), so the
        ' two stay in step.
        Number213.DisplayFormat.Digit = NumberFmt(1)
        Number213.Format.Digit = NumberFmt(1)

        Msg(0) = "編集結果が保存されていません。保存しますか？"
        Msg(1) = "現在の面のデータを削除する"
        Msg(2) = "現在の面のデータをクリアして白紙にする"
        Msg(3) = "除却工事施工者登録データより選択する"
        Msg(4) = "設計者登録データより選択する"
        Msg(5) = "氏名登録データより選択する"
        Msg(6) = "住所登録データより選択する"
        Msg(7) = "一覧表から選択する"
        Msg(8) = "カレンダー選択入力"

        'ツールヒント
        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")
        ToolTip1.SetToolTip(Button1, Msg(2))
        ToolTip1.SetToolTip(Button2, Msg(1))
        ToolTip1.SetToolTip(Button101, Msg(3))
        ToolTip1.SetToolTip(Button102, Msg(4))
        ToolTip1.SetToolTip(Button103, Msg(8))
        ToolTip1.SetToolTip(Button201, Msg(6))
        ToolTip1.SetToolTip(Button202, Msg(7))
        ToolTip1.SetToolTip(Button203, Msg(7))
        ToolTip1.SetToolTip(Button204, Msg(8))

        '用途リストをセット(1)
        Dim i As Integer
        For i = 0 To 5
            ' The list position i matches row i of YotoKubun02. Case 311 stores SelectedIndex + 1
            ' in Label2071, and EditPage02 subtracts 1 to read it back.
            ComboBox311.Items.Add(YotoKubun02(i, 0))
        Next

        '用途リストをセット(2)
        For i = 0 To 37
            ' Each of the 38 entries shows column 2 in parentheses followed by columns 0 and 1.
            ' Cases 1221 and 1222 use the selected position directly as the YotoKubun03 row.
            ListBox1221.Items.Add("(" & YotoKubun03(i, 2) & ")" & YotoKubun03(i, 0) & YotoKubun03(i, 1))
        Next

        '件名リストをセット
        For i = 0 To 46
            ComboBox104.Items.Add(Kenmei(i))
            ComboBox106.Items.Add(Kenmei(i))
            ComboBox201.Items.Add(Kenmei(i))
        Next
        ' The loop adds Kenmei 0 to 46 and these lines add 47, so each combo gets all 48 entries
        ' in order.
        ComboBox104.Items.Add(Kenmei(47))
        ComboBox106.Items.Add(Kenmei(47))
        ComboBox201.Items.Add(Kenmei(47))

        'データ読み込み
        odaShinseikun51.Fill(dsShinseikun, "Table51")

        odaShinseikun52.Fill(dsShinseikun, "Table52")

        ' ShareTBL2 and ShareTBL4 are read by row index in ReadCommonData2 and ReadCommonData4,
        ' using the positions selected in ListBox1002 and ListBox1001.
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei3.Fill(dsShinsei, "ShareTBL4")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")
        odaShinsei10.Fill(dsShinsei, "ShareTBL11")
        odaMail.Fill(dsMail, "郵便番号テーブル")

        ' rcnt is the ShareTBL11 row count, taken through the form's currency manager for that
        ' table.
        Dim rcnt As Integer = Me.BindingContext.Item(dsShinsei, "ShareTBL11").Count
        If rcnt > 0 Then
            adrs1 = Nothing
            adrs2 = Nothing
            ' ReDim(rcnt) gives rcnt + 1 slots and only 0 to rcnt - 1 are filled. For example, 3
            ' rows give indices 0 to 3 with the last left empty.
            ReDim adrs1(rcnt)
            ReDim adrs2(rcnt)
            For i = 0 To rcnt - 1
                ' DBNull is turned into "" so that concatenation here and the Text assignments in
                ' case 1211 cannot fail.
                If IsDBNull(dsShinsei.ShareTBL11.Rows(i).Item("Address1")) Then
                    adrs1(i) = ""
                Else
                    adrs1(i) = dsShinsei.ShareTBL11.Rows(i).Item("Address1")
                End If
                If IsDBNull(dsShinsei.ShareTBL11.Rows(i).Item("Address2")) Then
                    adrs2(i) = ""
                Else
                    adrs2(i) = dsShinsei.ShareTBL11.Rows(i).Item("Address2")
                End If
                ' ListBox1211 positions equal the adrs1 and adrs2 indices because both are filled
                ' in the same loop, and case 1211 relies on that.
                ListBox1211.Items.Add(adrs1(i) & adrs2(i))
            Next
        End If

        ' Page navigation and the page caption stay hidden until an EditPage routine shows them.
        Button001.Visible = False
        Button002.Visible = False
        TextBox001.Visible = False

        ClearDispFlag()

        PanelNum = 1
        Label001.Text = CurrentHousingName & " - " & ApplicationName

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Visible = True

        ' This runs after Visible is set to True, because EditPage01 ends with TextBox101.Focus(),
        ' and Focus only takes effect on a visible control.
        SetPanel()
    End Sub

    Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click
        ' PanelNum is kept within 1 to 2. On the first page the click does nothing.
        If PanelNum <= 1 Then
            Return
        End If
        PanelNum -= 1
        SetPanel()
    End Sub

    Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click
        ' Two is the last page, so the click does nothing there.
        If PanelNum >= 2 Then
            Return
        End If
        PanelNum += 1
        SetPanel()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Rtn As Integer
        ' MsgBox returns 6 for Yes. Any other answer leaves the data untouched.
        Rtn = MsgBox("この面のデータを削除します。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
        If Rtn <> 6 Then Exit Sub

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Select Case PanelNum
            Case 1
                Dim selstr As String
                Dim c As Integer
                Dim i As Integer
                Dim hasch As Boolean
                selstr = "HousingID = " & CStr(SelectIndex)
                DataView51.RowFilter = selstr
                c = DataView51.Count
                If c > 0 Then
                    For i = 0 To c - 1
                        ' The code always deletes Item(0): a deleted row drops out of the filtered
                        ' view, so the next row moves to index 0. For example, with 3 matching
                        ' rows Item(0) is deleted three times. Deleting Item(i) instead would skip
                        ' rows and run past the end.
                        DataView51.Item(0).Delete()
                    Next i
                    hasch = dsShinseikun.HasChanges
                    If hasch = True Then
                        ' The deletion is written to the database at once, without the save prompt
                        ' shown on close.
                        i = odaShinseikun51.Update(dsShinseikun, "Table51")
                    End If
                End If
                ' With no matching row left, EditPage01 adds a fresh row holding only HousingID.
                ' That row is itself an unsaved change, so closing will then ask to save.
                EditPage01()
            Case 2
                Dim selstr As String
                Dim c, i As Integer
                Dim hasch As Boolean
                selstr = "HousingID = " & CStr(SelectIndex)
                DataView52.RowFilter = selstr
                c = DataView52.Count
                If c > 0 Then
                    For i = 0 To c - 1
                        DataView52.Item(0).Delete()
                    Next i
                    hasch = dsShinseikun.HasChanges
                    If hasch = True Then
                        i = odaShinseikun52.Update(dsShinseikun, "Table52")
                    End If
                End If
                EditPage02()
        End Select

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Rtn As Integer
        Rtn = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "クリア")
        If Rtn <> 6 Then Exit Sub

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Select Case PanelNum
            Case 1
                ClearPanel(1)
            Case 2
                ClearPanel(2)
        End Select

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, _
            Button12.Click, Button13.Click, Button14.Click, Button15.Click

        ' The sender is late-bound and its TabIndex chooses the action, so Button11 to Button15
        ' must keep the TabIndex values 11 to 15.
        Select Case sender.tabindex
            Case 11     '印刷（仮に印刷）
                HousingPrint(0)
            Case 12     '印刷（プレビュー）
                HousingPrint(1)
            Case 13     'ＦＤ作成
                HousingMakeFD()
            Case 14     'ヘルプ
                Dim th As New System.Windows.Forms.Control
                ' The help file comes from HelpProvider1, opened at the named topic page, with a
                ' new Control as the parent.
                Call Help.ShowHelp(th, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form41.html")
            Case 15     '閉じる
                Dim hasch As Integer
                Dim dbupd As Long
                Dim rtn As Integer
                ' EndCurrentEdit commits any edit still open in a bound control into its row.
                ' Without it, HasChanges could miss the last value typed.
                Me.BindingContext(DataView51).EndCurrentEdit()
                Me.BindingContext(DataView52).EndCurrentEdit()
                ' CInt(True) is -1 in VB, which is why the result is compared with -1.
                hasch = CInt(dsShinseikun.HasChanges())
                If hasch = -1 Then
                    rtn = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "閉じる")
                    If rtn = 6 Then
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                        Try
                            ' Table51 is saved before Table52. If Table51 fails, Table52 is not
                            ' tried. If Table52 fails, Table51 is already written. On either
                            ' failure Exit Sub keeps the form open with its data.
                            dbupd = odaShinseikun51.Update(dsShinseikun, "Table51")
                            dbupd = odaShinseikun52.Update(dsShinseikun, "Table52")
                        Catch ex As Exception
                            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                    End If
                End If

                ' Disposal and closing also run when the user answers No, so the pending edits are
                ' dropped with the form.
                DataView51.Dispose()
                DataView52.Dispose()

                'DataAdapterの開放
                odaShinseikun51.Dispose()
                odaShinseikun52.Dispose()
                odaShinsei1.Dispose()
                odaShinsei3.Dispose()
                odaShinsei4.Dispose()
                odaShinsei10.Dispose()
                odaMail.Dispose()

                Me.Close()
        End Select
    End Sub

    Private Sub HousingPrint(ByVal sw As Integer)
        Dim DialogForm1 As PrintForm19
        '印刷対象の場合

        If CurrentPrinterName = "" Then Exit Sub
        ' PrintSwitch is set before PrintForm19 opens. The callers pass 0 from Button11 and 1 from
        ' Button12, and only 1 shows the print dialog first.
        PrintSwitch = sw
        If PrintSwitch = 1 Then
            Dim dlgRes As DialogResult

            dlgRes = PrintDialog.ShowDialog

            ' Cancelling the print dialog returns before PrintForm19 is created.
            If dlgRes = DialogResult.Cancel Then Exit Sub

        End If

        DialogForm1 = New PrintForm19
        DialogForm1.ShowDialog()
        DialogForm1.Dispose()
    End Sub

    Private Sub HousingMakeFD()
    End Sub

    Private Sub SetPanel()
        ' Any PanelNum other than 1 or 2 shows no page.
        Select Case PanelNum
            Case 1
                EditPage01()
            Case 2
                EditPage02()
        End Select
    End Sub

    Private Sub EditPage01()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' LayerEnabled ends True only when a saved row already exists for this HousingID, and
        ' stays False when a blank row has just been added.
        LayerEnabled = False

        Dim selstr As String
        selstr = "HousingID = " & CStr(SelectIndex)

        '対象データ行数
        Dim c As Integer
        Dim rv As DataRowView

        DataView51.RowFilter = selstr
        c = DataView51.Count
        If c > 0 Then
            ' Position 0 points the bound controls at the first matching row of the filtered view.
            Me.BindingContext(DataView51).Position = 0
            LayerEnabled = True
        Else
            ' AddNew followed by EndEdit commits a row carrying only HousingID, so the view has
            ' one row for the controls to edit. It stays a pending change until an adapter Update.
            rv = DataView51.AddNew()
            rv.Item("HousingID") = SelectIndex
            rv.EndEdit()
        End If

        ' Page 1's panel is brought in front of page 2's, and the navigation and page buttons are
        ' shown now that a page is active.
        Panel10.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button2.Visible = True
        TextBox001.Text = "第一面"
        TextBox001.Visible = True

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        TextBox101.Focus()
    End Sub

    Private Sub EditPage02()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        LayerEnabled = False

        Dim selstr As String
        Dim c As Integer
        Dim rv As DataRowView
        selstr = "HousingID = " & CStr(SelectIndex)

        ' Table52 follows the same find-or-add pattern as page 1, keyed by the same HousingID.
        DataView52.RowFilter = selstr
        c = DataView52.Count
        If c > 0 Then
            Me.BindingContext(DataView52).Position = 0
            LayerEnabled = True
        Else
            rv = DataView52.AddNew()
            rv.Item("HousingID") = SelectIndex
            rv.EndEdit()
        End If

        Panel20.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button2.Visible = True
        TextBox001.Text = "第二面"
        TextBox001.Visible = True

        Dim YotoCode As Integer
        Dim YotoIndex As Integer
        'ラベルの値によるチェックボックスのセット（１）
        If Label206.Text = "" Then
            YotoCode = 0
        Else
            ' An empty label counts as code 0. Any other text must convert with CInt, or an error
            ' is raised here.
            YotoCode = CInt(Label206.Text)
        End If
        SetCheckBox01(YotoCode)

        ' Code 1 restores the category shown from Label2071, and codes 2 and 3 use Label2072 and
        ' Label2073. All of these hold a 1-based position. For example, Label2072 = "5" reads row
        ' 4 of YotoKubun03 into TextBox302 and TextBox312.
        Select Case YotoCode
            Case 1
                ' Exit Select leaves only this Case, so the checkbox steps below still run when
                ' the label is empty.
                If Label2071.Text = "" Then Exit Select
                YotoIndex = CInt(Label2071.Text)
                TextBox301.Text = YotoKubun02(YotoIndex - 1, 1)
                ComboBox311.Text = YotoKubun02(YotoIndex - 1, 0)
            Case 2
                If Label2072.Text = "" Then Exit Select
                YotoIndex = CInt(Label2072.Text)
                TextBox302.Text = YotoKubun03(YotoIndex - 1, 2)
                TextBox312.Text = YotoKubun03(YotoIndex - 1, 1)
            Case 3
                If Label2073.Text = "" Then Exit Select
                YotoIndex = CInt(Label2073.Text)
                TextBox303.Text = YotoKubun03(YotoIndex - 1, 2)
                TextBox313.Text = YotoKubun03(YotoIndex - 1, 1)
        End Select

        'ラベルの値によるチェックボックスのセット（２）
        If Label208.Text = "" Then
            ' The three remaining codes follow the same rule: an empty label passes 0 to its
            ' SetCheckBox routine.
            YotoCode = 0
        Else
            YotoCode = CInt(Label208.Text)
        End If
        SetCheckBox02(YotoCode)

        'ラベルの値によるチェックボックスのセット（３）
        If Label209.Text = "" Then
            YotoCode = 0
        Else
            YotoCode = CInt(Label209.Text)
        End If
        SetCheckBox03(YotoCode)

        'ラベルの値によるチェックボックスのセット（４）
        If Label212.Text = "" Then
            YotoCode = 0
        Else
            YotoCode = CInt(Label212.Text)
        End If
        SetCheckBox04(YotoCode)

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        ComboBox201.Focus()
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' Each popup has a DispFlag slot: 0 and 1 are the two name lists, 2 and 6 the two
        ' calendars, 3 the address list, and 4 and 5 the shared category list. Opening a popup
        ' hides the other popups of its page and clears every flag before setting its own; a
        ' second click on the same button hides it.
        If DispFlag(0) = 0 Then
            ' The list is placed just under Mask105, the first field it fills.
            ListBox1001.Left = Mask105.Left
            ListBox1001.Top = Mask105.Top + Mask105.Height
            ListBox1001.BringToFront()
            ListBox1001.Visible = True
            ListBox1002.Visible = False
            MonthCalendar1.Visible = False
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            ListBox1001.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        If DispFlag(1) = 0 Then
            ListBox1002.Left = Mask105.Left
            ListBox1002.Top = Mask105.Top + Mask105.Height
            ListBox1002.BringToFront()
            ListBox1002.Visible = True
            ListBox1001.Visible = False
            MonthCalendar1.Visible = False
            ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1002.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        If DispFlag(2) = 0 Then
            MonthCalendar1.Left = TextBox101.Left
            MonthCalendar1.Top = TextBox101.Top + TextBox101.Height
            ' TabIndex 7101 tags this calendar so that the DateSelected handler fills the page 1
            ' date boxes.
            MonthCalendar1.TabIndex = 7101
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1001.Visible = False
            ListBox1002.Visible = False
            ClearDispFlag()
            DispFlag(2) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        If DispFlag(3) = 0 Then
            ListBox1211.Left = ComboBox201.Left
            ListBox1211.Top = ComboBox201.Top + ComboBox201.Height
            ' TabIndex 1211 routes a selection from this list to the address case.
            ListBox1211.TabIndex = 1211
            ListBox1211.BringToFront()
            ListBox1211.Visible = True
            ListBox1221.Visible = False
            MonthCalendar2.Visible = False
            ClearDispFlag()
            DispFlag(3) = 1
        Else
            ListBox1211.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        If DispFlag(4) = 0 Then
            ' The list's left edge is set to the right edge of Label228, and its top to just under
            ' TextBox302.
            ListBox1221.Left = Label228.Left + Label228.Width
            ListBox1221.Top = TextBox302.Top + TextBox302.Height
            ' ListBox1221 is shared with Button203. The TabIndex set on each opening, 1221 here or
            ' 1222 there, decides whether a selection fills the second or the third use fields.
            ListBox1221.TabIndex = 1221
            ListBox1221.BringToFront()
            ListBox1221.Visible = True
            ListBox1211.Visible = False
            MonthCalendar2.Visible = False
            ClearDispFlag()
            DispFlag(4) = 1
        Else
            ListBox1221.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
        If DispFlag(5) = 0 Then
            ListBox1221.Left = Label228.Left + Label228.Width
            ListBox1221.Top = TextBox303.Top + TextBox303.Height
            ' The same list opens under TextBox303, and TabIndex 1222 sends its selection to
            ' Label2073, TextBox303 and TextBox313.
            ListBox1221.TabIndex = 1222
            ListBox1221.BringToFront()
            ListBox1221.Visible = True
            ListBox1211.Visible = False
            MonthCalendar2.Visible = False
            ClearDispFlag()
            DispFlag(5) = 1
        Else
            ListBox1221.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button204.Click
        If DispFlag(6) = 0 Then
            MonthCalendar2.Left = TextBox203.Left
            MonthCalendar2.Top = TextBox203.Top + TextBox203.Height
            ' TabIndex 7201 makes the DateSelected handler fill the page 2 date boxes.
            MonthCalendar2.TabIndex = 7201
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1211.Visible = False
            ListBox1221.Visible = False
            ClearDispFlag()
            DispFlag(6) = 1
        Else
            MonthCalendar2.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub MixedControls_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected, MonthCalendar2.DateSelected
        Dim itm1 As Integer
        Dim itm2 As Integer
        Dim itm3 As Integer
        Dim hm As System.DateTime
        Dim TItm As Integer
        hm = e.Start
        itm1 = hm.Year
        itm2 = hm.Month
        itm3 = hm.Day
        ' The TabIndex set by Button103 or Button204 decides which date boxes receive the date.
        TItm = sender.tabindex
        Select Case TItm
            Case 7101
                ' The stored year counts 1989 as 1, so 1988 is subtracted; for example 2005 is
                ' written as 17. Month and day are stored as they are.
                TextBox101.Text = CStr(itm1 - 1988)
                TextBox102.Text = CStr(itm2)
                TextBox103.Text = CStr(itm3)
                MonthCalendar1.Visible = False
                ClearDispFlag()
            Case 7201
                TextBox203.Text = CStr(itm1 - 1988)
                TextBox204.Text = CStr(itm2)
                TextBox205.Text = CStr(itm3)
                MonthCalendar2.Visible = False
                ClearDispFlag()
        End Select
    End Sub

    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ComboBox311.SelectedIndexChanged, _
                    ListBox1001.SelectedIndexChanged, _
                    ListBox1002.SelectedIndexChanged, _
                    ListBox1211.SelectedIndexChanged, _
                    ListBox1221.SelectedIndexChanged

        ' On any error, for example a SelectedIndex of -1 when a selection is cleared, the failing
        ' line is skipped and the lines after it still run, so the popup is still hidden.
        On Error GoTo ErrTrap
        Dim TItm As Integer
        Dim SelItem1 As Integer

        Dim SelIndex As Integer
        TItm = sender.tabindex
        Select Case TItm
            Case 1001
                SelIndex = ListBox1001.SelectedIndex
                ' The ListBox1001 position is taken as the ShareTBL4 row index, and each field is
                ' copied from that row.
                Mask105.Text = ReadCommonData4(SelIndex, "Mail")
                ComboBox106.Text = ReadCommonData4(SelIndex, "Address1")
                TextBox107.Text = ReadCommonData4(SelIndex, "Address2")
                TextBox108.Text = ReadCommonData4(SelIndex, "Name")
                TextBox109.Text = ReadCommonData4(SelIndex, "Tel")
                ListBox1001.Visible = False
                ClearDispFlag()
            Case 1002
                SelIndex = ListBox1002.SelectedIndex
                Mask105.Text = ReadCommonData2(SelIndex, "Mail")
                ComboBox106.Text = ReadCommonData2(SelIndex, "Address1")
                TextBox107.Text = ReadCommonData2(SelIndex, "Address2")
                TextBox108.Text = ReadCommonData2(SelIndex, "Name")
                TextBox109.Text = ReadCommonData2(SelIndex, "Tel")
                ListBox1002.Visible = False
                ClearDispFlag()
            Case 311 '用途１のコンボボックス
                SelItem1 = ComboBox311.SelectedIndex
                ' The position is stored 1-based. EditPage02 subtracts 1 to restore TextBox301 and
                ' ComboBox311.
                Label2071.Text = CStr(SelItem1 + 1)
                TextBox301.Text = YotoKubun02(SelItem1, 1)
            Case 1211
                SelIndex = ListBox1211.SelectedIndex
                ComboBox201.Text = adrs1(SelIndex)
                TextBox202.Text = adrs2(SelIndex)
                ListBox1211.Visible = False
                ClearDispFlag()
            Case 1221
                SelItem1 = ListBox1221.SelectedIndex
                Label2072.Text = CStr(SelItem1 + 1)
                TextBox302.Text = YotoKubun03(SelItem1, 2)
                TextBox312.Text = YotoKubun03(SelItem1, 1)
                ListBox1221.Visible = False
                ClearDispFlag()
            Case 1222
                SelItem1 = ListBox1221.SelectedIndex
                Label2073.Text = CStr(SelItem1 + 1)
                TextBox303.Text = YotoKubun03(SelItem1, 2)
                TextBox313.Text = YotoKubun03(SelItem1, 1)
                ListBox1221.Visible = False
                ClearDispFlag()
        End Select
        Exit Sub
ErrTrap:
        Resume Next
    End Sub

    Private Function ReadCommonData2(ByVal rn As Integer, ByVal itm As String) As String
        ' The function returns column itm of ShareTBL2 row rn as a String, or "" for DBNull. An rn
        ' out of range raises an error, which the caller's On Error handler skips over.
        If IsDBNull(dsShinsei.ShareTBL2.Rows(rn).Item(itm)) Then
            ReadCommonData2 = ""
        Else
            ReadCommonData2 = dsShinsei.ShareTBL2.Rows(rn).Item(itm)
        End If
    End Function

    Private Function ReadCommonData4(ByVal rn As Integer, ByVal itm As String) As String
        ' This works like ReadCommonData2 but reads ShareTBL4, the table behind the ListBox1001
        ' selection.
        If IsDBNull(dsShinsei.ShareTBL4.Rows(rn).Item(itm)) Then
            ReadCommonData4 = ""
        Else
            ReadCommonData4 = dsShinsei.ShareTBL4.Rows(rn).Item(itm)
        End If

    End Function

End Class
