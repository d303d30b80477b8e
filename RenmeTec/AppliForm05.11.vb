' Drives the two-face application form (第一面 and 第二面) for the record chosen by SelectIndex. Load
' fills the lookup lists and datasets, sets PanelNum to 1 and calls SetPanel, which hands off to
' EditPage01 or EditPage02. Those filter DataView13, DataView14 and DataView14_1 to the current
' HousingID and add a blank row when none exists, so the bound controls always have a row to edit.
' The delete, clear, reference and navigation buttons all branch on PanelNum, which only ranges
' over 1 and 2. The close button commits pending edits, offers to save Table13, Table14 and
' Table14-1, disposes the views and adapters, then closes.
Option Strict Off
Option Explicit On

Partial Public Class AppliForm05
    Inherits System.Windows.Forms.Form

    '****************************************************
    '　フォームロード
    '****************************************************
    Private Sub AppliForm05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' i drives the list-filling loops; j and MCnt are used only for the address list built
        ' from ShareTBL11.
        Dim i, j As Integer
        Dim MCnt As Integer

        ' The form stays hidden while dozens of combo items and several table fills run, and is
        ' shown again just before SetPanel.
        Visible = False
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Button13 always starts disabled here; Button12 is disabled only when RunMode is -1, and
        ' both remaining branches enable it.
        Button13.Enabled = False
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If

        PanelName(0) = "第一面"
        PanelName(1) = "第二面"

        Me.Text = "確認申請書（工作物11号）"

        ' Binding Enter to NextControl on these input controls moves focus to the next field
        ' instead of leaving it in place.
        Edit2001.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Mask2003.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)      '2003
        Mask2015.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)      '2015
        Mask2027.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)      '2027
        Mask2040.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)      '2040
        Mask2053.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)      '2053
        Mask2066.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)      '2066
        Mask2075.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)      '2075
        Number2087.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)    '2087
        Number2093.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)    '2093
        Number2094.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)    '2094
        Number2095.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)    '2095
        Number2096.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)    '2096
        Number2097.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)    '2097
        Number2098.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)    '2098

        ' Number2087 takes its digit setting from NumberFmt(0), and the three fields below take
        ' NumberFmt(1); display and edit formats are set to the same value.
        Number2087.DisplayFormat.Digit = NumberFmt(0)
        Number2087.Format.Digit = NumberFmt(0)          '2087
        Number2093.DisplayFormat.Digit = NumberFmt(1)
        Number2093.Format.Digit = NumberFmt(1)          '2093
        Number2094.DisplayFormat.Digit = NumberFmt(1)
        Number2094.Format.Digit = NumberFmt(1)          '2094
        Number2095.DisplayFormat.Digit = NumberFmt(1)
        Number2095.Format.Digit = NumberFmt(1)          '2095

        ' Msg entries are reused by index for the tooltips below, so changing a text here changes
        ' every button that points at that index.
        Msg(0) = "編集結果が保存されていません。保存しますか？"
        Msg(1) = "登録された物件がありません。"
        Msg(2) = "現在の面のデータを削除する"
        Msg(3) = "現在の面のデータをクリアして白紙にする"
        Msg(4) = "確認申請書(建築物)のデータを参照する"
        Msg(5) = "設置者登録データより選択する"
        Msg(6) = "氏名登録データより選択する"
        Msg(7) = "築造主登録データより選択する"
        Msg(8) = "代理者登録データより選択する"
        Msg(9) = "設計者登録データより選択する"
        Msg(10) = "工事施工者登録データより選択する"
        Msg(11) = "住所登録データより選択する"
        Msg(12) = "特定工程名登録データより選択する"
        Msg(13) = "工事施工者が未定の場合"
        Msg(14) = "カレンダー選択入力"

        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")
        ToolTip1.SetToolTip(Button1, Msg(2))
        ToolTip1.SetToolTip(Button2, Msg(3))
        ToolTip1.SetToolTip(Button4, Msg(4))
        ToolTip1.SetToolTip(Button1001, Msg(14))
        ToolTip1.SetToolTip(Button1002, Msg(6))
        ToolTip1.SetToolTip(Button2301, Msg(7))
        ToolTip1.SetToolTip(Button2302, Msg(8))
        ToolTip1.SetToolTip(Button2303, Msg(9))
        ToolTip1.SetToolTip(Button2304, Msg(9))
        ToolTip1.SetToolTip(Button2305, Msg(9))
        ToolTip1.SetToolTip(Button2306, Msg(9))
        ToolTip1.SetToolTip(Button2307, Msg(10))
        ToolTip1.SetToolTip(Button2308, Msg(10))
        ToolTip1.SetToolTip(Button2309, Msg(11))
        ToolTip1.SetToolTip(Button2310, Msg(11))
        ToolTip1.SetToolTip(Button2311, Msg(14))
        ToolTip1.SetToolTip(Button2312, Msg(14))
        ToolTip1.SetToolTip(Button2313, Msg(14))
        ToolTip1.SetToolTip(Button2314, Msg(12))
        ToolTip1.SetToolTip(Button2315, Msg(14))
        ToolTip1.SetToolTip(Button2316, Msg(12))

        ' Only these five combos get "大臣" as their first item, ahead of the prefecture entries the
        ' loop appends.
        ComboBox2008.Items.Add("大臣")
        ComboBox2020.Items.Add("大臣")
        ComboBox2033.Items.Add("大臣")
        ComboBox2046.Items.Add("大臣")
        ComboBox2059.Items.Add("大臣")

        ' Kenmei(0) through Kenmei(46) give 47 entries; the combos paired with "知事" get the
        ' suffixed form. ComboBox2008, for example, ends up with "大臣", 47 suffixed entries and
        ' then Kenmei(47) bare, for 49 items.
        For i = 0 To 46
            ComboBox2004.Items.Add(Kenmei(i))
            ComboBox2008.Items.Add(Kenmei(i) + "知事")
            ComboBox2012.Items.Add(Kenmei(i))
            ComboBox2016.Items.Add(Kenmei(i))
            ComboBox2020.Items.Add(Kenmei(i) + "知事")
            ComboBox2024.Items.Add(Kenmei(i))
            ComboBox2028.Items.Add(Kenmei(i))
            ComboBox2033.Items.Add(Kenmei(i) + "知事")
            ComboBox2037.Items.Add(Kenmei(i))
            ComboBox2041.Items.Add(Kenmei(i))
            ComboBox2046.Items.Add(Kenmei(i) + "知事")
            ComboBox2050.Items.Add(Kenmei(i))
            ComboBox2054.Items.Add(Kenmei(i))
            ComboBox2059.Items.Add(Kenmei(i) + "知事")
            ComboBox2063.Items.Add(Kenmei(i))
            ComboBox2067.Items.Add(Kenmei(i))
            ComboBox2072.Items.Add(Kenmei(i) + "知事")
            ComboBox2076.Items.Add(Kenmei(i))
            ComboBox2079.Items.Add(Kenmei(i))
            ComboBox2081.Items.Add(Kenmei(i))
        Next i
        ' Kenmei(47) is added to every prefecture combo without the "知事" suffix, including the
        ' ones filled with suffixed entries above.
        ComboBox2004.Items.Add(Kenmei(47))
        ComboBox2008.Items.Add(Kenmei(47))
        ComboBox2012.Items.Add(Kenmei(47))
        ComboBox2016.Items.Add(Kenmei(47))
        ComboBox2020.Items.Add(Kenmei(47))
        ComboBox2024.Items.Add(Kenmei(47))
        ComboBox2028.Items.Add(Kenmei(47))
        ComboBox2033.Items.Add(Kenmei(47))
        ComboBox2037.Items.Add(Kenmei(47))
        ComboBox2041.Items.Add(Kenmei(47))
        ComboBox2046.Items.Add(Kenmei(47))
        ComboBox2050.Items.Add(Kenmei(47))
        ComboBox2054.Items.Add(Kenmei(47))
        ComboBox2059.Items.Add(Kenmei(47))
        ComboBox2063.Items.Add(Kenmei(47))
        ComboBox2067.Items.Add(Kenmei(47))
        ComboBox2072.Items.Add(Kenmei(47))
        ComboBox2076.Items.Add(Kenmei(47))
        ComboBox2079.Items.Add(Kenmei(47))
        ComboBox2081.Items.Add(Kenmei(47))

        For i = 0 To 3
            ComboBox2007.Items.Add(Shikakumei(i))
            ComboBox2011.Items.Add(Shikakumei(i))
            ComboBox2019.Items.Add(Shikakumei(i))
            ComboBox2023.Items.Add(Shikakumei(i))
            ComboBox2032.Items.Add(Shikakumei(i))
            ComboBox2036.Items.Add(Shikakumei(i))
            ComboBox2045.Items.Add(Shikakumei(i))
            ComboBox2049.Items.Add(Shikakumei(i))
            ComboBox2058.Items.Add(Shikakumei(i))
            ComboBox2062.Items.Add(Shikakumei(i))
        Next i

        For i = 0 To 14
            ComboBox2083.Items.Add(YotoChiiki(i))
        Next i

        For i = 0 To 7
            ComboBox2086.Items.Add(StructureClassification(i, 0))
        Next

        ' Items run "1" to "20" at indexes 0 to 19, and the empty string added next sits at index
        ' 20 as the blank choice.
        For i = 1 To 20
            ComboBox2106.Items.Add(CStr(i))
            ComboBox2111.Items.Add(CStr(i))
        Next i
        ComboBox2106.Items.Add("")
        ComboBox2111.Items.Add("")

        ' Every table is loaded here, but the delete and close code writes back through only the
        ' Table13, Table14 and Table14-1 adapters.
        odaShinseikun1.Fill(dsShinseikun, "Table1")
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        odaShinseikun2_2.Fill(dsShinseikun, "Table2-2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun13.Fill(dsShinseikun, "Table13")
        odaShinseikun14.Fill(dsShinseikun, "Table14")
        odaShinseikun14_1.Fill(dsShinseikun, "Table14-1")

        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei2.Fill(dsShinsei, "ShareTBL3")
        odaShinsei3.Fill(dsShinsei, "ShareTBL4")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")
        odaShinsei8.Fill(dsShinsei, "ShareTBL9")
        odaShinsei10.Fill(dsShinsei, "ShareTBL11")

        odaMail.Fill(dsMail, "郵便番号テーブル")

        ' The binding context count equals the number of rows in ShareTBL11, so MCnt is the row
        ' count. When it is zero the arrays are not resized and ListBox2261 stays empty.
        MCnt = BindingContext(dsShinsei, "ShareTBL11").Count
        If MCnt > 0 Then
            ' Bounds 0 To MCnt give MCnt + 1 slots, and the loop fills indexes 0 to MCnt - 1, so
            ' the last slot stays unset.
            ReDim adrs1(0 To MCnt)
            ReDim adrs2(0 To MCnt)
            For j = 0 To MCnt - 1
                ' DBNull parts become "", so a row with only Address1 still shows that part in the
                ' list.
                If IsDBNull(dsShinsei.ShareTBL11.Rows(j).Item("Address1")) = True Then
                    adrs1(j) = ""
                Else
                    adrs1(j) = dsShinsei.ShareTBL11.Rows(j).Item("Address1")
                End If
                If IsDBNull(dsShinsei.ShareTBL11.Rows(j).Item("Address2")) = True Then
                    adrs2(j) = ""
                Else
                    adrs2(j) = dsShinsei.ShareTBL11.Rows(j).Item("Address2")
                End If
                ListBox2261.Items.Add(adrs1(j) + adrs2(j))
            Next j
        End If

        ' Navigation and the face label stay hidden until an EditPage routine shows them.
        Button001.Visible = False
        Button002.Visible = False
        TextBox001.Visible = False

        ' Resetting DispFlag before the first face is shown makes the calendar and name-list
        ' toggles start in the closed state.
        ClearDispFlag()

        ' PanelNum must be set before SetPanel runs, because SetPanel does nothing for values
        ' other than 1 and 2.
        PanelNum = 1

        Label001.Text = CurrentHousingName + " - " + ApplicationName

        '***************************

        System.Windows.Forms.Cursor.Current = Cursors.Default
        ' SetPanel runs after the form is visible, so the Focus calls at the end of the EditPage
        ' routines act on shown controls.
        Visible = True

        SetPanel()

    End Sub

    Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click

        ' The guard keeps PanelNum at 1 or above; the matching handler below caps it at 2.
        If PanelNum > 1 Then
            PanelNum = PanelNum - 1
            SetPanel()
        End If

    End Sub

    Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click

        If PanelNum < 2 Then
            PanelNum = PanelNum + 1
            SetPanel()
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Const msg As String = "確認申請書（建築物）のデータを参照します。"
        Const caption As String = "参照（確認申請書・建築物）"

        Dim objAnswer As Object
        ' MsgBox returns a MsgBoxResult held in an Object, and the comparison below works through
        ' late binding under Option Strict Off.
        objAnswer = MsgBox(msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, caption)

        If objAnswer = MsgBoxResult.Ok Then
            ' Reference01 or Reference02 is chosen by the face that is currently shown.
            Select Case PanelNum
                Case 1
                    Call Reference01()
                Case 2
                    Call Reference02()
            End Select
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Const msg As String = "この面のデータを削除します。"
        Const caption As String = "削除"

        Dim i, l, Result As Integer
        Dim HasData As Boolean
        Dim wString As String

        Dim objAnswer As Object
        objAnswer = MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, caption)
        If objAnswer = MsgBoxResult.Yes Then

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Select Case PanelNum
                Case 1

                    ' The filter is built from SelectIndex, so only rows of the current record are
                    ' deleted.
                    wString = "HousingID = " & SelectIndex
                    DataView13.RowFilter = wString

                    ' The count is read once before the loop. Deleting a row drops it from the
                    ' view and shifts the others down, so Item(0) is deleted each time; with 3
                    ' rows, l is 3 and the three passes each remove the current first row.
                    l = DataView13.Count
                    If l > 0 Then
                        For i = 0 To l - 1
                            DataView13.Item(0).Delete()
                        Next i
                        ' HasChanges checks the whole dataset, so Update is also called when only
                        ' other tables have pending changes; it writes just Table13.
                        HasData = dsShinseikun.HasChanges
                        If HasData = True Then
                            Result = odaShinseikun13.Update(dsShinseikun, "Table13")
                        End If
                    End If
                    ' EditPage01 runs even when nothing was deleted. With the view now empty, it
                    ' adds a fresh blank row, so the face is left empty rather than rowless.
                    Call EditPage01()
                Case 2
                    wString = "HousingID = " & SelectIndex
                    DataView14.RowFilter = wString

                    l = DataView14.Count
                    If l > 0 Then
                        For i = 0 To l - 1
                            DataView14.Item(0).Delete()
                        Next i
                        HasData = dsShinseikun.HasChanges
                        If HasData = True Then
                            Result = odaShinseikun14.Update(dsShinseikun, "Table14")
                        End If
                    End If

                    ' The same HousingID filter is reused for the second table of this face, and
                    ' its deletions are saved through their own adapter.
                    DataView14_1.RowFilter = wString

                    l = DataView14_1.Count
                    If l > 0 Then
                        For i = 0 To l - 1
                            DataView14_1.Item(0).Delete()
                        Next i
                        HasData = dsShinseikun.HasChanges
                        If HasData = True Then
                            Result = odaShinseikun14_1.Update(dsShinseikun, "Table14-1")
                        End If
                    End If

                    ' Like the first face, EditPage02 re-adds blank rows to both emptied views.
                    Call EditPage02()

            End Select

            System.Windows.Forms.Cursor.Current = Cursors.Default

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Const msg As String = "この画面のデータをクリアします。"
        Const caption As String = "クリア"

        Dim objAnswer As Object
        objAnswer = MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, caption)
        If objAnswer = MsgBoxResult.Yes Then

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Select Case PanelNum
                Case 1
                    ' ClearPanel gets the face number directly, so no rows are deleted here; only
                    ' the data shown on that face is cleared.
                    Call ClearPanel(1)
                Case 2
                    Call ClearPanel(2)
            End Select

            System.Windows.Forms.Cursor.Current = Cursors.Default

        End If

    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        ' The handler tells the five buttons apart by TabIndex, read through late binding.
        ' Reordering the tab indexes of Button11 to Button15 changes which action each button
        ' runs.
        Select Case CType(sender.tabindex, Integer)
            Case 11
                ' Button11 prints with PrintSwitch 0 and no dialog; Button12 passes 1, which shows
                ' the printer dialog first.
                Call HousingPrint(0)
            Case 12
                Call HousingPrint(1)
            Case 13
                Call HousingMakeFD()
            Case 14
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form11.html")
            Case 15

                ' EndCurrentEdit pushes pending edits from bound controls into the rows, so
                ' HasChanges below also sees a field still being typed in.
                Me.BindingContext(DataView13).EndCurrentEdit()
                Me.BindingContext(DataView14).EndCurrentEdit()
                Me.BindingContext(DataView14_1).EndCurrentEdit()

                Dim Result As Long
                Dim Msgresult As Integer
                Dim HasData As Boolean
                ' A blank row added by EditPage01 or EditPage02 counts as a change, so the save
                ' prompt can appear even when the user typed nothing.
                HasData = dsShinseikun.HasChanges
                If HasData = True Then
                    Msgresult = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "閉じる")
                    If Msgresult = MsgBoxResult.Yes Then
                        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                        ' If one Update throws, the tables written before it stay saved, and Exit
                        ' Sub leaves the form open with the remaining changes still in the
                        ' dataset.
                        Try
                            Result = odaShinseikun13.Update(dsShinseikun, "Table13")
                            Result = odaShinseikun14.Update(dsShinseikun, "Table14")
                            Result = odaShinseikun14_1.Update(dsShinseikun, "Table14-1")
                        Catch ex As Exception
                            System.Windows.Forms.Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        System.Windows.Forms.Cursor.Current = Cursors.Default
                    End If
                End If

                ' Disposal is reached only after a successful save or a "No" answer, and it comes
                ' before Close, so nothing may use these views or adapters after this point.
                DataView1.Dispose()
                DataView2.Dispose()
                DataView2_2.Dispose()
                DataView3.Dispose()
                DataView13.Dispose()
                DataView14.Dispose()
                DataView14_1.Dispose()

                odaShinseikun1.Dispose()
                odaShinseikun2.Dispose()
                odaShinseikun2_2.Dispose()
                odaShinseikun3.Dispose()
                odaShinseikun13.Dispose()
                odaShinseikun14.Dispose()
                odaShinseikun14_1.Dispose()
                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei2.Dispose()
                odaShinsei3.Dispose()
                odaShinsei4.Dispose()
                odaShinsei8.Dispose()
                odaShinsei10.Dispose()
                odaMail.Dispose()

                Me.Close()

        End Select

    End Sub

    Private Sub HousingPrint(ByVal sw As Integer)

        Dim userResponse As Integer
        Dim MyPrint As PrintForm05

        ' An empty CurrentPrinterName ends printing silently, with no dialog and no message.
        If CurrentPrinterName = "" Then
            Exit Sub
        End If
        ' PrintSwitch is set before PrintForm05 is created, and with 1 a cancelled printer dialog
        ' stops before the print form opens.
        PrintSwitch = sw
        If PrintSwitch = 1 Then
            userResponse = PrintDialog.ShowDialog()
            If userResponse = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        ' The print form is shown modally and disposed as soon as it closes.
        MyPrint = New PrintForm05
        MyPrint.ShowDialog()
        MyPrint.Dispose()

    End Sub

    Private Sub HousingMakeFD()

    End Sub

    Private Sub SetPanel()

        Select Case PanelNum
            Case 1
                Call EditPage01()
            Case 2
                Call EditPage02()
        End Select

    End Sub

    '****************************************************
    '　第一面表示
    '****************************************************
    Private Sub EditPage01()
        Dim wString As String
        Dim dRowView As DataRowView
        Dim l As Integer

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' LayerEnabled ends True only when a stored row for this record already exists; a newly
        ' added blank row leaves it False.
        LayerEnabled = False

        '****************************

        wString = "HousingID = " & SelectIndex
        DataView13.RowFilter = wString

        l = DataView13.Count
        If l > 0 Then
            ' Moving to position 0 binds the controls to the first matching row when the filter
            ' returns several.
            BindingContext(DataView13).Position = 0
            LayerEnabled = True
        Else
            '申請データ（第一面テーブル）に新しい行を追加
            dRowView = DataView13.AddNew()
            ' HousingID is written before EndEdit, so the committed row already matches the filter
            ' and stays visible in the view.
            dRowView.Item("HousingID") = SelectIndex
            dRowView.EndEdit()
        End If

        '****************************

        Panel10.BringToFront()

        Button001.Visible = True
        Button002.Visible = True

        Button1.Visible = True
        Button2.Visible = True
        Button4.Visible = True

        TextBox001.Text = "第一面"
        TextBox001.Visible = True

        System.Windows.Forms.Cursor.Current = Cursors.Default

        ' Focus goes to TextBox1001 on the first face and to Edit2001 on the second.
        TextBox1001.Focus()

    End Sub

    '****************************************************
    '　第二面表示
    '****************************************************
    Private Sub EditPage02()
        Dim wString As String
        Dim dRowView As DataRowView
        Dim l As Integer

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        LayerEnabled = False

        '****************************

        wString = "HousingID = " & SelectIndex
        ' The second face keeps data in two tables, and each gets its own existing-row or
        ' blank-row check with the same filter.
        DataView14.RowFilter = wString

        l = DataView14.Count
        If l > 0 Then
            BindingContext(DataView14).Position = 0
            LayerEnabled = True
        Else
            '申請データ（第二面テーブル）に新しい行を追加
            dRowView = DataView14.AddNew()
            dRowView.Item("HousingID") = SelectIndex
            dRowView.EndEdit()
        End If

        DataView14_1.RowFilter = wString

        l = DataView14_1.Count
        If l > 0 Then
            BindingContext(DataView14_1).Position = 0
            ' LayerEnabled becomes True if either second-face table already had a row for this
            ' record.
            LayerEnabled = True
        Else
            '申請データ（第二面テーブル）に新しい行を追加
            dRowView = DataView14_1.AddNew()
            dRowView.Item("HousingID") = SelectIndex
            dRowView.EndEdit()
        End If

        ' An empty Label2088 is treated as 0; any other text goes through CInt, so it must be
        ' numeric or the conversion throws.
        If Label2088.Text = "" Then
            l = 0
        Else
            l = CInt(Label2088.Text)
        End If

        Call SetCheckBoxSub1(l)

        '****************************

        Panel20.BringToFront()

        ' The totals are refreshed after the bound rows are positioned, so they match the current
        ' record.
        Call DispAreaTotal()
        Call DispConstTotal()

        Button001.Visible = True
        Button002.Visible = True

        Button1.Visible = True
        Button2.Visible = True
        Button4.Visible = True

        TextBox001.Text = "第二面"
        TextBox001.Visible = True

        System.Windows.Forms.Cursor.Current = Cursors.Default

        Edit2001.Focus()

    End Sub

    Private Sub Button1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1001.Click

        ' DispFlag(0) records whether the calendar is open. Opening it hides ListBox1101 and
        ' resets the other flags, so only one popup is open at a time.
        If DispFlag(0) = 0 Then
            MonthCalendar1001.Left = TextBox1002.Left
            ' The calendar is placed just below TextBox1002, at that box's top plus its height.
            MonthCalendar1001.Top = TextBox1002.Top + TextBox1002.Height
            MonthCalendar1001.TabIndex = 1201
            MonthCalendar1001.BringToFront()
            MonthCalendar1001.Visible = True
            ListBox1101.Visible = False
            Call ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1001.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

    Private Sub Button1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1002.Click

        ' The name list toggles the same way, using DispFlag(1), sits just below TextBox1005, and
        ' hides the calendar when it opens.
        If DispFlag(1) = 0 Then
            ListBox1101.Left = TextBox1005.Left
            ListBox1101.Top = TextBox1005.Top + TextBox1005.Height
            ListBox1101.TabIndex = 1101
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1001.Visible = False
            Call ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1101.Visible = False
            Call ClearDispFlag()
        End If

    End Sub

End Class
