Partial Public Class AppliForm21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens. It fills the lookup arrays, combo boxes and datasets, and
    ''' then shows the first face. The form stays hidden until the data is loaded, and SetPanel is
    ''' called only after Me.Visible is True so that EditPage's Focus call lands on a shown control.
    ''' </summary>
    Private Sub AppliForm21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, k As Integer

        'コントロールを見えなくする
        Me.Visible = False
        'マウスカーソルを砂時計にする
        Cursor.Current = Cursors.WaitCursor
        ' Button13 starts disabled, and nothing in this file enables it again.
        Button13.Enabled = False

        ' PanelName has two slots, one for each face, and is indexed by PanelNum - 1. ItemName is
        ' indexed by BuildingItem - 1. DispFlag has one slot for each ShowPopup flag from 0 to 9.
        ReDim PanelName(1)
        ReDim ItemName(5)
        ReDim DispFlag(9)
        ReDim Msg(8)

        'パネルの名称を設定
        PanelName(0) = "第一面"
        PanelName(1) = "第二面"

        '申請する建築物等の名称を設定
        ItemName(0) = "建築物"
        ItemName(1) = "建築設備（昇降機）"
        ItemName(2) = "建築設備（昇降機以外）"
        ItemName(3) = "工作物（昇降機）"
        ItemName(4) = "工作物（法第８８条第１項）"
        ItemName(5) = "工作物（法第８８条第２項）"

        'タイトルを設定
        Me.Text = "仮使用承認申請書(建築主事)"

        ' These four controls are GrapeCity inputs and are not in the MixedControl_KeyPress list.
        ' Enter is therefore mapped here so that it moves focus to the next control like the other
        ' fields.
        Edit201.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit230.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Mask203.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Mask215.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)

        'ツールチップメッセージの設定
        Msg(0) = "確認申請書(建築物)のデータを参照する"
        Msg(1) = "現在の面のデータを削除する"
        Msg(2) = "現在の面のデータをクリアして白紙にする"
        Msg(3) = "氏名登録データより選択する"
        Msg(4) = "建築主、設置者登録データより選択する"
        Msg(5) = "代理者登録データより選択する"
        Msg(6) = "住所登録データより選択する"
        Msg(8) = "カレンダー選択入力"
        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")
        ToolTip1.SetToolTip(Button1, Msg(0))
        ToolTip1.SetToolTip(Button3, Msg(1))
        ToolTip1.SetToolTip(Button4, Msg(2))
        ToolTip1.SetToolTip(Button101, Msg(8))
        ToolTip1.SetToolTip(Button102, Msg(3))
        ToolTip1.SetToolTip(Button201, Msg(4))
        ToolTip1.SetToolTip(Button202, Msg(5))
        ToolTip1.SetToolTip(Button203, Msg(6))
        ToolTip1.SetToolTip(Button204, Msg(6))
        ToolTip1.SetToolTip(Button205, Msg(6))
        ' Button206, Button207 and Button208 are looked up by name inside Panel20, so those
        ' buttons must stay direct children of that panel.
        For i = 206 To 208
            ToolTip1.SetToolTip(Panel20.Controls("Button" & i), Msg(8))
        Next i

        ' The list order must match ItemName. SelectedIndexChanged turns the selected index back
        ' into BuildingItem as index + 1.
        For i = 0 To 5
            ComboBox1000.Items.Add(ItemName(i))
        Next i

        '担当課長名のコンボボックスに「大臣」というアイテムを追加
        ComboBox208.Items.Add("大臣")
        ' Entries 0 to 46 go to every combo box, and ComboBox208 gets each entry with 知事 appended.
        ' Entry 47 is added below without that suffix, so ComboBox208 ends up with 大臣 plus 48
        ' entries.
        For i = 0 To 46
            ComboBox204.Items.Add(Kenmei(i))
            ComboBox208.Items.Add(Kenmei(i) & "知事")
            ComboBox212.Items.Add(Kenmei(i))
            ComboBox216.Items.Add(Kenmei(i))
            ComboBox224.Items.Add(Kenmei(i))
            ComboBox226.Items.Add(Kenmei(i))
            ComboBox228.Items.Add(Kenmei(i))
        Next i
        ComboBox204.Items.Add(Kenmei(47))
        ComboBox208.Items.Add(Kenmei(47))
        ComboBox212.Items.Add(Kenmei(47))
        ComboBox216.Items.Add(Kenmei(47))
        ComboBox224.Items.Add(Kenmei(47))
        ComboBox226.Items.Add(Kenmei(47))
        ComboBox228.Items.Add(Kenmei(47))

        '資格名のコンボボックスにアイテムを追加
        For i = 0 To 3
            ComboBox207.Items.Add(Shikakumei(i))
            ComboBox211.Items.Add(Shikakumei(i))
        Next i

        '申請書テーブルへのフィル処理
        odaShinseikun1.Fill(Me.dsShinseikun, "Table1")
        odaShinseikun2.Fill(Me.dsShinseikun, "Table2")
        odaShinseikun3.Fill(Me.dsShinseikun, "Table3")
        odaShinseikun55.Fill(Me.dsShinseikun, "Table55")
        odaShinseikun56.Fill(Me.dsShinseikun, "Table56")

        '共有テーブルへのフィル処理
        odaShinsei.Fill(Me.dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(Me.dsShinsei, "ShareTBL2")
        odaShinsei4.Fill(Me.dsShinsei, "ShareTBL5")
        odaShinsei10.Fill(Me.dsShinsei, "ShareTBL11")

        '郵便番号テーブルへのフィル処理
        odaMail.Fill(Me.dsMail, "郵便番号テーブル")

        ' k is the row count of ShareTBL11. Each row becomes one ListBox1203 entry in the same
        ' order, so ListBox1203.SelectedIndex can index adrs1 and adrs2 directly. The arrays are
        ' sized k, which leaves one unused top slot.
        k = Me.BindingContext(Me.dsShinsei, "ShareTBL11").Count
        If k > 0 Then
            ReDim adrs1(k)
            ReDim adrs2(k)
            For i = 0 To k - 1
                ' DBNull address parts become empty strings, so the concatenated list text and
                ' later assignments never see DBNull.
                If IsDBNull(Me.dsShinsei.ShareTBL11.Rows(i).Item("Address1")) Then
                    adrs1(i) = ""
                Else
                    adrs1(i) = Me.dsShinsei.ShareTBL11.Rows(i).Item("Address1")
                End If
                If IsDBNull(Me.dsShinsei.ShareTBL11.Rows(i).Item("Address2")) Then
                    adrs2(i) = ""
                Else
                    adrs2(i) = Me.dsShinsei.ShareTBL11.Rows(i).Item("Address2")
                End If
                ListBox1203.Items.Add(adrs1(i) & adrs2(i))
            Next i
        End If

        ' The face navigation buttons stay hidden until EditPage shows them for the first face.
        Button001.Visible = False
        Button002.Visible = False

        ' All popup flags start at 0, so the first click on any popup button shows its popup.
        Call ClearDispFlag()
        'パネル１を表示する
        PanelNum = 1
        BuildingItem = 1
        ' The combo box starts on ItemName(0) because BuildingItem is 1.
        ComboBox1000.Text = ItemName(BuildingItem - 1)
        ComboBox1000.TabIndex = 1000
        Label001.Text = CurrentHousingName & " - " & ApplicationName
        Cursor.Current = Cursors.Default
        Me.Visible = True
        Call SetPanel()
    End Sub

    Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click
        ' PanelNum is kept in the range 1 to 2. Clicking at either end does nothing and does not
        ' reload the face.
        If PanelNum > 1 Then
            PanelNum = PanelNum - 1
            Call SetPanel()
        End If
    End Sub

    Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click
        If PanelNum < 2 Then
            PanelNum = PanelNum + 1
            Call SetPanel()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim myAns As Integer
        myAns = MsgBox("確認申請書（建築物）のデータを参照します。", MsgBoxStyle.OKCancel Or MsgBoxStyle.Question, "参照")
        ' Copies data into the controls of the current face only. The copied values reach Table55
        ' or Table56 only when they are saved on close.
        If myAns = MsgBoxResult.Ok Then
            Select Case PanelNum
                Case 1
                    Call Reference01()
                Case 2
                    Call Reference02()
            End Select
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim myAns As Integer
        Dim myView As System.Data.DataView
        Dim myRi As Integer

        ' PanelName is indexed by PanelNum - 1, so face 2 shows 第二面 in the prompt.
        myAns = MsgBox(PanelName(PanelNum - 1) & "のデータを削除します。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
        If myAns = MsgBoxResult.Yes Then
            Cursor.Current = Cursors.WaitCursor
            If PanelNum = 1 Then
                myView = Me.DataView55
            Else
                myView = Me.DataView56
            End If
            ' Uses the same filter as EditPage, so only the current housing's row for the current
            ' building item is removed.
            myView.RowFilter = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
            ' The loop always deletes Item(0). A deleted row drops out of the filtered view, so
            ' the next row moves to index 0, and the count taken at the start of the loop is the
            ' number of deletions. For example, with 2 matching rows the loop runs twice on index
            ' 0.
            For myRi = 0 To myView.Count - 1
                myView.Item(0).Delete()
            Next myRi
            If PanelNum = 1 Then
                ' The deletion is written to the database at once, not on close.
                odaShinseikun55.Update(Me.dsShinseikun, "Table55")
            Else
                odaShinseikun56.Update(Me.dsShinseikun, "Table56")
            End If
            Cursor.Current = Cursors.Default
            ' SetPanel finds no row left for this filter, so EditPage adds a fresh blank row, and
            ' the face shows empty.
            Call SetPanel()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim myAns As Integer
        myAns = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "クリア")
        If myAns = MsgBoxResult.Yes Then
            ' Only clears control text; the bound row is not deleted. ClearPanel(1) targets
            ' Panel10 and ClearPanel(2) targets Panel20.
            Call ClearPanel(PanelNum)
        End If
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click, Button15.Click
        ' Button14 and Button15 are told apart by their TabIndex, 14 or 15, so changing either tab
        ' order breaks this dispatch.
        Select Case sender.tabindex
            Case 14
                Help.ShowHelp(New Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form34.html")
            Case 15
                ' EndCurrentEdit pushes any value still pending in a bound control into its row.
                ' Without it, the last field edited might not count toward HasChanges and would
                ' not be saved.
                Me.BindingContext(Me.DataView55).EndCurrentEdit()
                Me.BindingContext(Me.DataView56).EndCurrentEdit()
                If Me.dsShinseikun.HasChanges Then
                    Dim myResult As Integer
                    myResult = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "閉じる")
                    ' Answering No closes the form without writing anything.
                    If myResult = MsgBoxResult.Yes Then
                        Cursor.Current = Cursors.WaitCursor
                        Try
                            odaShinseikun55.Update(Me.dsShinseikun, "Table55")
                            odaShinseikun56.Update(Me.dsShinseikun, "Table56")
                        Catch ex As Exception
                            Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        Cursor.Current = Cursors.Default
                    End If
                End If
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Maps PanelNum to its view, panel and first focus control. A PanelNum outside 1 and 2 does
    ''' nothing.
    ''' </summary>
    Private Sub SetPanel()
        Select Case PanelNum
            Case 1
                Call EditPage(Me.DataView55, Panel10, TextBox101)
            Case 2
                Call EditPage(Me.DataView56, Panel20, Edit201)
        End Select
    End Sub

    ' 面のデータ（物件と申請する建築物等ごとに１件）を表示する。なければ空の行を追加する
    Private Sub EditPage(ByVal myView As System.Data.DataView, ByVal myPanel As Panel, ByVal myFirst As Control)
        ' There is one row per HousingID and Item pair. The filter narrows the view to that row,
        ' and the BindingContext position ties the panel's bound controls to it.
        Dim myRow As System.Data.DataRowView

        Cursor.Current = Cursors.WaitCursor
        ' LayerEnabled is True only when an existing row was found. It stays False when a blank
        ' row had to be created.
        LayerEnabled = False
        myView.RowFilter = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
        If myView.Count > 0 Then
            Me.BindingContext(myView).Position = 0
            LayerEnabled = True
        Else
            ' AddNew followed by EndEdit commits a new row that already carries both key values.
            ' Because of that, the row matches the filter and stays visible in the view for the
            ' bound controls, and it is saved as an insert on the next Update.
            myRow = myView.AddNew()
            myRow("HousingID") = SelectIndex
            myRow("Item") = BuildingItem
            myRow.EndEdit()
        End If
        ' This runs for either face, but it always updates the check boxes in Panel10.
        Call SetCheckBox01(BuildingItem)

        ' Both face panels share the same area, and bringing one to the front is what switches the
        ' displayed face.
        myPanel.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        ' Shows the face name, for example 第一面 when PanelNum is 1.
        TextBox001.Text = PanelName(PanelNum - 1)
        TextBox001.Visible = True
        Cursor.Current = Cursors.Default
        myFirst.Focus()
    End Sub

    ''' <summary>
    ''' Marks only the check box for the current building item. With n = 3, only CheckBox1103 is
    ''' checked. An n outside 1 to 6 clears all six.
    ''' </summary>
    Private Sub SetCheckBox01(ByVal n As Integer)
        Dim i As Integer
        For i = 1 To 6
            ' The name is built as "CheckBox110" & i, giving CheckBox1101 to CheckBox1106.
            CType(Panel10.Controls("CheckBox110" & i), CheckBox).Checked = (i = n)
        Next i
    End Sub

    ''' <summary>
    ''' DispFlag(flag) records whether this button's popup is open, so a second click on the same
    ''' button closes it. Handlers that hide a popup without calling ClearDispFlag leave the flag at
    ''' 1, so the next click of its button only hides it again.
    ''' </summary>
    Private Sub ShowPopup(ByVal flag As Integer, ByVal popup As Control, ByVal under As Control, ByVal tab As Integer)
        Dim c As Control
        If DispFlag(flag) = 0 Then
            ' Any other list box or calendar in the same container is hidden first, so only one
            ' popup shows at a time.
            For Each c In popup.Parent.Controls
                If TypeOf c Is ListBox Or TypeOf c Is MonthCalendar Then c.Visible = False
            Next
            popup.Left = under.Left
            popup.Top = under.Top + under.Height
            ' The popup's TabIndex is used as the key in DateSelected and SelectedIndexChanged to
            ' decide which fields to fill. This matters because ListBox1203 and MonthCalendar4 are
            ' shared by three buttons each.
            popup.TabIndex = tab
            popup.BringToFront()
            popup.Visible = True
            ' All flags are cleared before this one is set, so opening a popup from another button
            ' resets any earlier open state.
            Call ClearDispFlag()
            DispFlag(flag) = 1
        Else
            popup.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' The flag numbers 0 to 9 give each button its own slot in DispFlag. The last argument is
        ' the key the result handler looks for.
        Call ShowPopup(0, MonthCalendar1, TextBox102, 7101)
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        Call ShowPopup(1, ListBox1101, TextBox105, 1101)
    End Sub

    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        Call ShowPopup(2, ListBox1201, Edit201, 1201)
    End Sub

    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        Call ShowPopup(3, ListBox1202, ComboBox207, 1202)
    End Sub

    Private Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
        ' Buttons 203, 204 and 205 share ListBox1203. The keys 1203, 1204 and 1205 select which
        ' address pair is filled.
        Call ShowPopup(4, ListBox1203, ComboBox224, 1203)
    End Sub

    Private Sub Button204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button204.Click
        Call ShowPopup(5, ListBox1203, ComboBox226, 1204)
    End Sub

    Private Sub Button205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button205.Click
        Call ShowPopup(6, ListBox1203, ComboBox228, 1205)
    End Sub

    Private Sub Button206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button206.Click
        ' Buttons 206, 207 and 208 share MonthCalendar4. The keys 7201, 7204 and 7205 choose the
        ' three date boxes that receive the date.
        Call ShowPopup(7, MonthCalendar4, TextBox220, 7201)
    End Sub

    Private Sub Button207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button207.Click
        Call ShowPopup(8, MonthCalendar4, TextBox239, 7204)
    End Sub

    Private Sub Button208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button208.Click
        Call ShowPopup(9, MonthCalendar4, TextBox242, 7205)
    End Sub

    ''' <summary>
    ''' カレンダーで選択された日付を和暦の年・月・日として入力欄に設定します。
    ''' </summary>
    Private Sub MixedControls_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles _
    MonthCalendar1.DateSelected, MonthCalendar4.DateSelected
        ' first is the number of the year text box. Month and day go into the next two numbers.
        ' For example, key 7204 fills TextBox239, TextBox240 and TextBox241.
        Dim first As Integer
        Select Case sender.tabindex
            Case 7101
                first = 102
            Case 7201
                first = 220
            Case 7204
                first = 239
            Case 7205
                first = 242
            ' Any other TabIndex means the calendar was not opened through ShowPopup, so nothing
            ' is written.
            Case Else
                Exit Sub
        End Select
        ' The year is stored as Year - 1988, so a date in 2005 is entered as 17. The boxes are
        ' found through the calendar's own parent, so they must sit in the same container as the
        ' calendar.
        sender.Parent.Controls("TextBox" & first).Text = e.Start.Year - 1988
        sender.Parent.Controls("TextBox" & (first + 1)).Text = e.Start.Month
        sender.Parent.Controls("TextBox" & (first + 2)).Text = e.Start.Day
        sender.Visible = False
        Call ClearDispFlag()
    End Sub

    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                ComboBox1000.SelectedIndexChanged, ListBox1101.SelectedIndexChanged, ListBox1201.SelectedIndexChanged, _
                ListBox1202.SelectedIndexChanged, ListBox1203.SelectedIndexChanged

        ' With Resume Next, a failing statement is skipped and the next one runs. If SelectedIndex
        ' is -1, each failing ReadCommonData or array read is skipped, and the remaining fields
        ' and the hiding steps still run.
        On Error GoTo ErrHandler
        Dim rn As Integer

        Select Case sender.tabindex
            Case 1000
                ' SelectedIndex 0 gives BuildingItem 1, matching ItemName(0). The face is then
                ' reloaded for the new item.
                BuildingItem = ComboBox1000.SelectedIndex + 1
                Call SetPanel()

            Case 1101
                rn = ListBox1101.SelectedIndex
                ' The list box index is used directly as a row index into ShareTBL5, so the list
                ' entries must be in the same order as that table's rows.
                TextBox105.Text = ReadCommonData(dsShinsei.ShareTBL5, rn, "Name")
                TextBox106.Text = ReadCommonData(dsShinsei.ShareTBL5, rn, "Name2")
                ListBox1101.Visible = False
                Call ClearDispFlag()

            Case 1201
                rn = ListBox1201.SelectedIndex
                Edit201.Text = ReadCommonData(dsShinsei.ShareTBL1, rn, "Name")
                TextBox202.Text = ReadCommonData(dsShinsei.ShareTBL1, rn, "Kana")
                Mask203.Text = ReadCommonData(dsShinsei.ShareTBL1, rn, "Mail")
                ComboBox204.Text = ReadCommonData(dsShinsei.ShareTBL1, rn, "Address1")
                TextBox205.Text = ReadCommonData(dsShinsei.ShareTBL1, rn, "Address2")
                TextBox206.Text = ReadCommonData(dsShinsei.ShareTBL1, rn, "Tel")
                ListBox1201.Visible = False
                Call ClearDispFlag()

            Case 1202
                rn = ListBox1202.SelectedIndex
                ComboBox207.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "Qualification")
                ComboBox208.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "RegistClass1")
                TextBox209.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "RegistNum1")
                TextBox210.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "Name")
                ComboBox211.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "Office")
                ComboBox212.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "RegistClass2")
                TextBox213.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "RegistNum2")
                TextBox214.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "OfficeName")
                Mask215.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "Mail")
                ComboBox216.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "Address1")
                TextBox217.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "Address2")
                TextBox218.Text = ReadCommonData(dsShinsei.ShareTBL2, rn, "Tel")
                ListBox1202.Visible = False
                Call ClearDispFlag()

            Case 1203, 1204, 1205
                ' 敷地の地名地番・住居表示、設置する建築物等の所在地
                rn = ListBox1203.SelectedIndex
                ' The offset (TabIndex - 1203) * 2 picks the target pair. Key 1203 fills
                ' ComboBox224 and TextBox225, 1204 fills ComboBox226 and TextBox227, and 1205
                ' fills ComboBox228 and TextBox229.
                Panel20.Controls("ComboBox" & (224 + (sender.tabindex - 1203) * 2)).Text = adrs1(rn)
                Panel20.Controls("TextBox" & (225 + (sender.tabindex - 1203) * 2)).Text = adrs2(rn)
                ListBox1203.Visible = False
                Call ClearDispFlag()
        End Select
        Exit Sub
ErrHandler:
        Resume Next
    End Sub

    ''' <summary>
    ''' rn must be a valid row index for tbl. DBNull values come back as an empty string so they can
    ''' be assigned straight to Text.
    ''' </summary>
    Private Function ReadCommonData(ByVal tbl As DataTable, ByVal rn As Integer, ByVal itm As String) As String
        'データを返す関数
        If IsDBNull(tbl.Rows(rn).Item(itm)) Then
            ReadCommonData = ""
        Else
            ReadCommonData = tbl.Rows(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Window上をクリックしたらリストボックスやカレンダーを非表示になる
    ''' </summary>
    Private Sub MixedControls_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            Panel10.Click, Panel20.Click, ListBox1101.Click, ListBox1201.Click, ListBox1202.Click, ListBox1203.Click

        ' A sender with TabIndex 10000 hides the first face's popups, and 20000 hides the second
        ' face's. Any other sender, such as a list box being clicked, hides only itself. DispFlag
        ' is not reset here.
        Select Case sender.tabindex
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1.Visible = False
            Case 20000
                ListBox1201.Visible = False
                ListBox1202.Visible = False
                ListBox1203.Visible = False
                MonthCalendar4.Visible = False
            Case Else
                sender.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' 日付を入力したらカレンダーを非表示にする
    ''' </summary>
    Private Sub MixedControls_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                TextBox102.TextChanged, TextBox103.TextChanged, TextBox104.TextChanged, TextBox220.TextChanged, TextBox221.TextChanged, _
                TextBox222.TextChanged, TextBox239.TextChanged, TextBox240.TextChanged, TextBox241.TextChanged, _
                TextBox242.TextChanged, TextBox243.TextChanged, TextBox244.TextChanged

        ' Any date box with a TabIndex below 200 closes MonthCalendar1, and every other listed box
        ' closes MonthCalendar4. This also runs when DateSelected fills the boxes, after the
        ' calendar has already hidden itself.
        If sender.tabindex < 200 Then
            MonthCalendar1.Visible = False
        Else
            MonthCalendar4.Visible = False
        End If
    End Sub

    '入力コントロールをクリアする
    Private Sub ClearPanel(ByVal n As Integer)
        Dim c As Control
        ' The panel name is built from n, so n = 1 gives Panel10 and n = 2 gives Panel20. Only
        ' direct children are visited.
        For Each c In Me.Controls("Panel" & n & "0").Controls
            ' Controls with a TabIndex of 100 or less are kept, so popups and controls in the low
            ' tab range are left untouched.
            If (TypeOf c Is TextBox Or TypeOf c Is ComboBox Or TypeOf c Is GrapeCity.Win.Input.EditBase) And c.TabIndex > 100 Then
                c.Text = ""
            End If
        Next
    End Sub

    Private Sub Reference01()
        '確認申請書の第一面から入力する
        DataView1.RowFilter = "HousingID = " & SelectIndex
        If DataView1.Count > 0 Then
            TextBox101.Text = ReadDataView(DataView1, "Director")
            TextBox102.Text = ReadDataView(DataView1, "PassesYear")
            TextBox103.Text = ReadDataView(DataView1, "PassesMonth")
            TextBox104.Text = ReadDataView(DataView1, "PassesDay")
            TextBox105.Text = ReadDataView(DataView1, "Applicant")
            TextBox106.Text = ReadDataView(DataView1, "Applicant2")
        End If
    End Sub

    Private Sub Reference02()
        '確認申請書の第二面、第三面から入力する
        DataView2.RowFilter = "HousingID = " & SelectIndex
        If DataView2.Count > 0 Then
            Edit201.Text = ReadDataView(DataView2, "OwnerName")
            TextBox202.Text = ReadDataView(DataView2, "OwnerKana")
            Mask203.Text = ReadDataView(DataView2, "OwnerMail")
            ComboBox204.Text = ReadDataView(DataView2, "OwnerAddress1")
            TextBox205.Text = ReadDataView(DataView2, "OwnerAddress2")
            TextBox206.Text = ReadDataView(DataView2, "OwnerTel")
            ComboBox207.Text = ReadDataView(DataView2, "RepreQuolification")
            ComboBox208.Text = ReadDataView(DataView2, "RepreRegist1")
            TextBox209.Text = ReadDataView(DataView2, "RepreNum1")
            TextBox210.Text = ReadDataView(DataView2, "RepreName")
            ComboBox211.Text = ReadDataView(DataView2, "RepreOffice")
            ComboBox212.Text = ReadDataView(DataView2, "RepreRegist2")
            TextBox213.Text = ReadDataView(DataView2, "RepreNum2")
            TextBox214.Text = ReadDataView(DataView2, "RepreOfficeName")
            Mask215.Text = ReadDataView(DataView2, "RepreMail")
            ComboBox216.Text = ReadDataView(DataView2, "RepreAddress1")
            TextBox217.Text = ReadDataView(DataView2, "RepreAddress2")
            TextBox218.Text = ReadDataView(DataView2, "RepreTel")
        End If

        ' Only the first two address pairs are copied; ComboBox228 and TextBox229 keep their
        ' current text.
        DataView3.RowFilter = "HousingID = " & SelectIndex
        If DataView3.Count > 0 Then
            ComboBox224.Text = ReadDataView(DataView3, "Address0101")
            TextBox225.Text = ReadDataView(DataView3, "Address0102")
            ComboBox226.Text = ReadDataView(DataView3, "Address0201")
            TextBox227.Text = ReadDataView(DataView3, "Address0202")
        End If
    End Sub

    ''' <summary>
    ''' Always reads row 0, so callers must check Count &gt; 0 first, as both Reference routines do.
    ''' </summary>
    Private Function ReadDataView(ByVal myView As System.Data.DataView, ByVal itm As String) As String
        'データを返す関数
        If IsDBNull(myView.Item(0).Item(itm)) Then
            ReadDataView = ""
        Else
            ReadDataView = myView.Item(0).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' 「カレンダー」を閉じる関数・リストBoxを閉じる関数
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Hides the four list boxes; the calendars and DispFlag keep their current state.
        ListBox1101.Visible = False
        ListBox1201.Visible = False
        ListBox1202.Visible = False
        ListBox1203.Visible = False
    End Sub

    ''' <summary>
    ''' フリガナ変換機能　入力された値のフリガナを追加する
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        ' Each converted reading is appended to TextBox202 rather than replacing it, so the kana
        ' field builds up as the name is entered.
        TextBox202.Text += e.ReadString
    End Sub

    ''' <summary>
    ''' フリガナ変換機能　漢字入力されているEdit230から読みを取得し、TextBox231に代入する
    ''' </summary>
    Private Sub MixedControl_Leave2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit230.Leave
        Dim kakomi() As String
        ' Asks the IME for readings of the whole Edit230 text and uses the first candidate. That
        ' candidate is converted to katakana and then to half-width. When there are no candidates,
        ' TextBox231 is left as it was.
        kakomi = Edit230.Ime.GetReverseConversionList(Edit230.Text)
        If kakomi.Length > 0 Then
            TextBox231.Text = StrConv(StrConv(kakomi(0), VbStrConv.Katakana), VbStrConv.Narrow)
        End If
    End Sub

    ''' <summary>
    ''' 郵便番号機能
    ''' </summary>
    ''' <remarks>郵便番号マスタより、住所を取得</remarks>
    Private Sub MixedControl_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Mask203.Leave, Mask215.Leave

        On Error GoTo ErrHandler
        Dim row As DataRow
        Dim pref As ComboBox
        Dim adrs As TextBox
        ' Mask203 pairs with ComboBox204 and TextBox205; any other sender uses ComboBox216 and
        ' TextBox217.
        If sender Is Mask203 Then
            pref = ComboBox204
            adrs = TextBox205
        Else
            pref = ComboBox216
            adrs = TextBox217
        End If
        ' The lookup runs only when the address box is empty and the masked text is exactly 8
        ' characters long, so an address the user has already typed is never overwritten.
        If adrs.TextLength = 0 And sender.TextLength = 8 Then
            ' Rows.Find searches on the table's primary key. If no row matches, row is Nothing,
            ' the next line raises an error, and ErrHandler skips to the end with both fields
            ' unchanged.
            row = dsMail.郵便番号テーブル.Rows.Find(sender.Value)
            If Not IsDBNull(row.Item("都道府県")) Then
                pref.Text = row.Item("都道府県")
            End If
            If Not IsDBNull(row.Item("住所")) Then
                adrs.Text = row.Item("住所")
            End If
        End If
ErrHandler:
    End Sub

    ''' <summary>
    ''' 補助入力画面（ListBoxやCalender）の表示フラグをすべてクリアします
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim vcnt As Integer
        ' Clears all ten slots, 0 to 9, matching the flags that ShowPopup uses.
        For vcnt = 0 To 9
            DispFlag(vcnt) = 0
        Next vcnt
    End Sub

    ''' <summary>
    ''' Enterキーを押したらカーソルを次のコントロールへ移動
    ''' ただし、最後のコントロールでEnterキーを押したときは一番最初のコントロールにカーソルを移動
    ''' </summary>
    Private Sub MixedControl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
            Handles TextBox101.KeyPress, TextBox102.KeyPress, TextBox103.KeyPress, TextBox104.KeyPress, TextBox105.KeyPress, TextBox106.KeyPress, _
            TextBox202.KeyPress, ComboBox204.KeyPress, TextBox205.KeyPress, TextBox206.KeyPress, _
            ComboBox207.KeyPress, ComboBox208.KeyPress, TextBox209.KeyPress, TextBox210.KeyPress, _
            ComboBox211.KeyPress, ComboBox212.KeyPress, TextBox213.KeyPress, TextBox214.KeyPress, _
            ComboBox216.KeyPress, TextBox217.KeyPress, TextBox218.KeyPress, TextBox219.KeyPress, _
            TextBox220.KeyPress, TextBox221.KeyPress, TextBox222.KeyPress, ComboBox223.KeyPress, _
            ComboBox224.KeyPress, TextBox225.KeyPress, ComboBox226.KeyPress, TextBox227.KeyPress, _
            ComboBox228.KeyPress, TextBox229.KeyPress, TextBox231.KeyPress, TextBox232.KeyPress, _
            TextBox239.KeyPress, TextBox240.KeyPress, TextBox241.KeyPress, TextBox242.KeyPress, _
            TextBox243.KeyPress, TextBox244.KeyPress, TextBox245.KeyPress, TextBox246.KeyPress

        ' Chr(13) is Enter. Marking it handled stops the key from reaching the control.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            ' TabIndex 106 is the last field of the first face and 246 is the last field of the
            ' second face. Each wraps back to that face's first control. All other fields move
            ' forward in tab order with wrap-around.
            Select Case sender.tabindex
                Case 106
                    TextBox101.Focus()
                Case 246
                    Edit201.Focus()
                Case Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
        End If
    End Sub
End Class
