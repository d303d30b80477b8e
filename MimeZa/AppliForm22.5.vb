' Drives a two-page data-entry form. Load fills the pick-lists and the ADO.NET datasets, then
' SetPanel shows page 1 or 2 according to the shared PanelNum. EditPage01 and EditPage02 filter
' DataView61 and DataView62 to the record whose HousingID equals SelectIndex, and add a blank row
' when none exists, so the bound controls always have a row to edit. The delete, clear, reference
' and print actions branch on PanelNum, while the list and calendar buttons toggle their pickers
' through the DispFlag slots. Edits reach the database only through the adapters' Update calls, on
' delete or on close when the user agrees, and the close path disposes every view and adapter.
Partial Public Class AppliForm22
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form stays hidden and the cursor busy while lists and tables load; Visible is set back
    ''' to True just before SetPanel, so the first page appears already bound.
    ''' </summary>
    Private Sub AppliForm22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, k As Integer

        'コントロールを見えなくする
        Me.Visible = False
        'マウスカーソルを砂時計にする
        Cursor.Current = Cursors.WaitCursor
        Button13.Enabled = False

        ' Only a RunMode of -1 disables Button12; 1 and every other value leave it enabled, so the
        ' last two branches act alike.
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If

        'パネルの名称を設定
        PanelName(0) = "第一面"
        PanelName(1) = "第二面"

        'タイトルを設定
        Me.Text = "安全上の措置等に関する計画届"

        ' Maps Enter to the NextControl action on each GrapeCity input box, so Enter steps through
        ' the fields like Tab.
        Edit201.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit221.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Mask203.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Mask215.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number229.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number230.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number231.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)

        '数値項目の書式を設定
        '数量
        Number229.DisplayFormat.Digit = NumberFmt(1)
        ' Display and edit formats both take NumberFmt(1), so a value shows the same digits
        ' whether or not the box has focus.
        Number229.Format.Digit = NumberFmt(1)
        '面積
        Number230.DisplayFormat.Digit = NumberFmt(1)
        Number230.Format.Digit = NumberFmt(1)
        '金額
        Number231.DisplayFormat.Digit = NumberFmt(1)
        Number231.Format.Digit = NumberFmt(1)

        'ツールチップメッセージの設定
        Msg(0) = "確認申請書(建築物)のデータを参照する"
        Msg(1) = "現在の面のデータを削除する"
        Msg(2) = "現在の面のデータをクリアして白紙にする"
        Msg(3) = "氏名登録データより選択する"
        Msg(4) = "建築主、設置者登録データより選択する"
        Msg(5) = "代理者登録データより選択する"
        Msg(6) = "住所登録データより選択する"
        Msg(7) = "具体的な構造名登録データより選択する"
        Msg(8) = "カレンダー選択入力"
        ' Msg(8) is shared by every calendar button (Button102 and Button205 to Button210), so
        ' changing that one text changes all their tooltips.
        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")
        ToolTip1.SetToolTip(Button1, Msg(0))
        ToolTip1.SetToolTip(Button3, Msg(1))
        ToolTip1.SetToolTip(Button4, Msg(2))
        ToolTip1.SetToolTip(Button101, Msg(3))
        ToolTip1.SetToolTip(Button102, Msg(8))
        ToolTip1.SetToolTip(Button201, Msg(4))
        ToolTip1.SetToolTip(Button202, Msg(5))
        ToolTip1.SetToolTip(Button203, Msg(6))
        ToolTip1.SetToolTip(Button204, Msg(7))
        ToolTip1.SetToolTip(Button205, Msg(8))
        ToolTip1.SetToolTip(Button206, Msg(8))
        ToolTip1.SetToolTip(Button207, Msg(8))
        ToolTip1.SetToolTip(Button208, Msg(8))
        ToolTip1.SetToolTip(Button209, Msg(8))
        ToolTip1.SetToolTip(Button210, Msg(8))

        '担当課長名のコンボボックスに「大臣」というアイテムを追加
        ComboBox208.Items.Add("大臣")
        ' Indexes 0 to 46 of Kenmei go into all seven lists, with 知事 appended for ComboBox208 and
        ' ComboBox248. Index 47 is then added without a suffix to all seven. ComboBox208 alone
        ' also starts with 大臣, added before the loop.
        For i = 0 To 46
            ComboBox104.Items.Add(Kenmei(i))
            ComboBox204.Items.Add(Kenmei(i))
            ComboBox208.Items.Add(Kenmei(i) & "知事")
            ComboBox212.Items.Add(Kenmei(i))
            ComboBox216.Items.Add(Kenmei(i))
            ComboBox219.Items.Add(Kenmei(i))
            ComboBox248.Items.Add(Kenmei(i) & "知事")
        Next i
        ComboBox104.Items.Add(Kenmei(47))
        ComboBox204.Items.Add(Kenmei(47))
        ComboBox208.Items.Add(Kenmei(47))
        ComboBox212.Items.Add(Kenmei(47))
        ComboBox216.Items.Add(Kenmei(47))
        ComboBox219.Items.Add(Kenmei(47))
        ComboBox248.Items.Add(Kenmei(47))

        '資格名のコンボボックスにアイテムを追加
        For i = 0 To 3
            ' The bounds are fixed here: only Shikakumei entries 0 to 3 and, below, KozoKubun
            ' entries 0 to 8 ever reach these lists.
            ComboBox207.Items.Add(Shikakumei(i))
            ComboBox211.Items.Add(Shikakumei(i))
        Next i

        '建物の構造種別のコンボボックスにアイテムを追加
        For i = 0 To 8
            ComboBox225.Items.Add(KozoKubun(i))
            ComboBox226.Items.Add(KozoKubun(i))
        Next i

        '申請書データベースとのテーブル変換を行う
        '申請書テーブルへのフィル処理
        odaShinseikun2.Fill(Me.dsShinseikun, "Table2")
        ' All fills run before any page is shown, because EditPage01 and EditPage02 filter over
        ' these rows, and Button3 and the close path save Table61 and Table62 through the same
        ' adapters.
        odaShinseikun3.Fill(Me.dsShinseikun, "Table3")
        odaShinseikun61.Fill(Me.dsShinseikun, "Table61")
        odaShinseikun62.Fill(Me.dsShinseikun, "Table62")

        '共有テーブルへのフィル処理
        odaShinsei.Fill(Me.dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(Me.dsShinsei, "ShareTBL2")
        odaShinsei4.Fill(Me.dsShinsei, "ShareTBL5")
        odaShinsei9.Fill(Me.dsShinsei, "ShareTBL10")
        odaShinsei10.Fill(Me.dsShinsei, "ShareTBL11")

        '郵便番号テーブルへのフィル処理
        odaMail.Fill(Me.dsMail, "郵便番号テーブル")

        ' The binding manager's Count over ShareTBL11 is its row count. When it is 0, the address
        ' list stays empty and adrs1/adrs2 keep whatever they held before.
        k = Me.BindingContext(Me.dsShinsei, "ShareTBL11").Count
        If k > 0 Then
            adrs1 = Nothing
            adrs2 = Nothing
            ' ReDim gives each array k+1 slots (indexes 0 to k); the loop fills only 0 to k-1.
            ReDim adrs1(k)
            ReDim adrs2(k)
            For i = 0 To k - 1
                ' DBNull halves become empty strings, so the String arrays never receive DBNull; a
                ' row with only Address1 set yields a list item holding Address1 alone.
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
                ' Item i of ListBox1203 is built from adrs1(i) and adrs2(i), so list index and
                ' array index line up.
                ListBox1203.Items.Add(adrs1(i) & adrs2(i))
            Next i
        End If

        ' The page-step buttons stay hidden until EditPage01 or EditPage02 shows them.
        Button001.Visible = False
        Button002.Visible = False

        ''-----------------------------------------
        'ハウジング関連ディスプレイフラグのクリア
        ''-----------------------------------------
        Call ClearDispFlag()
        'パネル１を表示する
        PanelNum = 1
        BuildingItem = 1
        Label001.Text = CurrentHousingName & " - " & ApplicationName
        Cursor.Current = Cursors.Default
        Me.Visible = True
        ' SetPanel reads PanelNum, set to 1 just above, and so opens the first page.
        Call SetPanel()
    End Sub

    ''' <summary>
    ''' Steps back one page, never below 1; FloorNum is reset to 1 on this path only, not when
    ''' stepping forward.
    ''' </summary>
    Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click
        If PanelNum > 1 Then
            PanelNum = PanelNum - 1
            FloorNum = 1
            Call SetPanel()
        End If
    End Sub

    Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click
        ' Keeps PanelNum within 1 and 2: on page 2 the click does nothing.
        If PanelNum < 2 Then
            PanelNum = PanelNum + 1
            Call SetPanel()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim myAns As Integer
        myAns = MsgBox("確認申請書（建築物）のデータを参照します。", MsgBoxStyle.OKCancel Or MsgBoxStyle.Question, "参照")
        If myAns = MsgBoxResult.Ok Then
            ' Only page 2 has a reference action. EditPage01 hides Button1, and if it were clicked
            ' on page 1, OK would do nothing.
            Select Case PanelNum
                Case 2
                    Call Reference02()
            End Select
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim myMsg1, myMsg2 As String
        Dim myAns As Integer
        Dim myFilter As String
        Dim myCount As Integer
        Dim myRi As Integer

        ' PanelName is 0-based while PanelNum runs 1 to 2, so page 2 reads PanelName(1), 第二面.
        myMsg1 = PanelName(PanelNum - 1)
        myMsg2 = myMsg1 & "のデータを削除します。"
        'マウスカーソルを砂時計にする
        Cursor.Current = Cursors.WaitCursor

        Select Case PanelNum

            Case 1
                myAns = MsgBox(myMsg2, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
                If myAns = MsgBoxResult.Yes Then
                    'データベース更新
                    myFilter = "HousingID = " & SelectIndex
                    ' Filtering by HousingID leaves only the current record's rows. DataView drops
                    ' a deleted row from its visible set, so deleting Item(0) myCount times
                    ' removes them all; with 3 rows, index 0 is deleted three times.
                    Me.DataView61.RowFilter = myFilter
                    myCount = Me.DataView61.Count
                    If myCount > DbZero Then
                        For myRi = 0 To myCount - 1
                            Me.DataView61.Item(0).Delete()
                        Next myRi
                        If Me.dsShinseikun.HasChanges Then
                            ' Only Table61 is written here; pending changes to Table62 stay
                            ' unsaved until the close prompt.
                            Call odaShinseikun61.Update(Me.dsShinseikun, "Table61")
                        End If
                    End If
                    ' EditPage01 now finds no row, so it adds a fresh one holding only HousingID;
                    ' that new row counts as an unsaved change when the form closes.
                    Call EditPage01()
                End If

            Case 2

                myAns = MsgBox(myMsg2, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
                If myAns = MsgBoxResult.Yes Then
                    'データベース更新
                    myFilter = "HousingID = " & SelectIndex
                    ' Same steps as page 1, against DataView62 and Table62, followed by
                    ' EditPage02.
                    Me.DataView62.RowFilter = myFilter
                    myCount = Me.DataView62.Count
                    If myCount > DbZero Then
                        For myRi = 0 To myCount - 1
                            Me.DataView62.Item(0).Delete()
                        Next myRi
                        If Me.dsShinseikun.HasChanges Then
                            Call odaShinseikun62.Update(Me.dsShinseikun, "Table62")
                        End If
                    End If
                    Call EditPage02()
                End If

        End Select

        'マウスカーソルを元に戻す
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim myAns As Integer
        myAns = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "クリア")

        If myAns = MsgBoxResult.Yes Then
            'マウスカーソルを砂時計にする
            Cursor.Current = Cursors.WaitCursor

            ' Only pages 1 and 2 reach ClearPanel; any other PanelNum clears nothing.
            Select Case PanelNum
                Case 1
                    Call ClearPanel(1)
                Case 2
                    Call ClearPanel(2)
            End Select

            'マウスカーソルを元に戻す
            Cursor.Current = Cursors.Default
        End If

    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        ' Dispatch is by the sender's TabIndex, read late-bound, so Button11 to Button15 must keep
        ' TabIndex 11 to 15; any other value makes the click do nothing.
        Select Case sender.tabindex
            Case 11
                ' DbZero prints at once, while DbOne shows the print setup dialog first, because
                ' HousingPrint branches on PrintSwitch.
                Call HousingPrint(DbZero)
            Case 12
                Call HousingPrint(DbOne)
            Case 13
                Call HousingMakeFD()
            Case 14
                Help.ShowHelp(New Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form69.html")
            Case 15
                ' EndCurrentEdit pushes a value still pending in a bound control into its row, so
                ' HasChanges sees it.
                Me.BindingContext(Me.DataView61).EndCurrentEdit()
                Me.BindingContext(Me.DataView62).EndCurrentEdit()
                If Me.dsShinseikun.HasChanges Then
                    Dim myResult As Integer, myRi As Long
                    myResult = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "閉じる")
                    If myResult = MsgBoxResult.Yes Then
                        'マウスカーソルを砂時計にする
                        Cursor.Current = Cursors.WaitCursor
                        Try
                            ' Table61 is saved before Table62, so if the second Update throws, the
                            ' first is already written. Any failure shows its message and exits,
                            ' leaving the form open with nothing disposed.
                            myRi = odaShinseikun61.Update(Me.dsShinseikun, "Table61")
                            myRi = odaShinseikun62.Update(Me.dsShinseikun, "Table62")
                        Catch ex As Exception
                            Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        'マウスカーソルを元に戻す
                        Cursor.Current = Cursors.Default
                    End If
                End If
                'すべて解放
                DataView2.Dispose()
                ' Disposal and Close run on every path that gets past the save step, including
                ' when the user answers No, so unsaved edits are dropped then.
                DataView3.Dispose()
                DataView61.Dispose()
                DataView62.Dispose()
                odaShinseikun2.Dispose()
                odaShinseikun3.Dispose()
                odaShinseikun61.Dispose()
                odaShinseikun62.Dispose()
                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei4.Dispose()
                odaShinsei9.Dispose()
                odaShinsei10.Dispose()
                odaMail.Dispose()
                Me.Close()
        End Select
    End Sub

    Private Sub HousingPrint(ByVal sw As Integer)
        ' Without a printer name the method returns silently, so the print request shows no dialog
        ' at all.
        If CurrentPrinterName = "" Then
            Exit Sub
        End If
        'sw=0(印刷) sw=1(印刷setup有り)
        PrintSwitch = sw

        ' Cancelling the print dialog returns before PrintForm22 is created.
        If PrintSwitch = DbOne Then
            If Me.PrintDialog.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                '中止ボタンがクリックされたとき
                Exit Sub
            End If
        End If
        ' PrintSwitch is already set when this form opens; it is shown modally and disposed as
        ' soon as it closes.
        Dim MyDlg As New PrintForm22
        'プリントダイアログを開く
        MyDlg.ShowDialog()
        MyDlg.Dispose()

        Exit Sub
    End Sub

    Private Sub HousingMakeFD()

    End Sub

    ''' <summary>
    ''' PanelNum values other than 1 and 2 leave the current page as it is.
    ''' </summary>
    Private Sub SetPanel()
        Select Case PanelNum
            Case 1
                Call EditPage01()
            Case 2
                Call EditPage02()
        End Select
    End Sub

    Private Sub EditPage01()
        Dim myKey As String
        Dim myView As System.Data.DataRowView
        Dim myRowCount As Integer

        'マウスカーソルを砂時計にする
        Cursor.Current = Cursors.WaitCursor

        ' LayerEnabled ends True only when a stored row was found; a newly added blank row leaves
        ' it False.
        LayerEnabled = False

        ' With SelectIndex 5, for example, the filter reads HousingID = 5; the value is placed in
        ' the filter text unquoted.
        myKey = "HousingID = " & SelectIndex
        Me.DataView61.RowFilter = myKey
        myRowCount = Me.DataView61.Count
        If myRowCount > DbZero Then
            ' Position 0 binds the controls to the first matching row if several share the
            ' HousingID.
            Me.BindingContext(Me.DataView61).Position = 0
            LayerEnabled = True
        Else
            ' With no row found, AddNew plus EndEdit commits a new row holding only HousingID, so
            ' the page always has a bound row; it is marked as added and is inserted on the next
            ' Update.
            myView = Me.DataView61.AddNew()
            myView("HousingID") = SelectIndex
            myView.EndEdit()
        End If

        'パネルをアクティブにする
        Panel10.BringToFront()

        Button001.Visible = True
        Button002.Visible = True
        ' Button1 is hidden on page 1 because Button1_Click acts only for page 2.
        Button1.Visible = False
        Button3.Visible = True
        Button4.Visible = True
        TextBox001.Text = "第一面"
        TextBox001.Visible = True

        'マウスカーソルを元に戻す
        Cursor.Current = Cursors.Default

        TextBox101.Focus()

    End Sub

    Private Sub EditPage02()
        Dim myKey As String
        Dim myView As System.Data.DataRowView
        Dim myRowCount As Integer

        'マウスカーソルを砂時計にする
        Cursor.Current = Cursors.WaitCursor

        LayerEnabled = False

        myKey = "HousingID = " & SelectIndex
        ' Same lookup as EditPage01, against DataView62; only the panel brought to front, the
        ' caption, Button1's visibility and the first focus differ.
        Me.DataView62.RowFilter = myKey
        myRowCount = Me.DataView62.Count
        If myRowCount > DbZero Then
            Me.BindingContext(Me.DataView62).Position = 0
            LayerEnabled = True
        Else
            myView = Me.DataView62.AddNew()
            myView("HousingID") = SelectIndex
            myView.EndEdit()
        End If

        'パネルをアクティブにする
        Panel20.BringToFront()

        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        TextBox001.Text = "第二面"
        TextBox001.Visible = True

        'マウスカーソルを元に戻す
        Cursor.Current = Cursors.Default

        Edit201.Focus()
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' A nonzero DispFlag(0) means ListBox1101 is open, so this click closes it; otherwise the
        ' list opens below TextBox105 and the page-1 calendar is hidden.
        If DispFlag(0) = DbZero Then
            ListBox1101.Left = TextBox105.Left
            ListBox1101.Top = TextBox105.Top + TextBox105.Height
            ListBox1101.TabIndex = 1101
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1.Visible = False
            Call ClearDispFlag()
            ' The flag is set after ClearDispFlag, so that call does not undo it.
            DispFlag(0) = 1
        Else
            ListBox1101.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        ' Toggles MonthCalendar1 under TextBox101 through DispFlag(1), hiding ListBox1101 so the
        ' two page-1 pickers do not show together.
        If DispFlag(1) = DbZero Then
            MonthCalendar1.Left = TextBox101.Left
            MonthCalendar1.Top = TextBox101.Top + TextBox101.Height
            MonthCalendar1.TabIndex = 7101
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1101.Visible = False
            Call ClearDispFlag()
            DispFlag(1) = 1
        Else
            MonthCalendar1.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        If DispFlag(2) = DbZero Then
            ' ListBox1201 is placed on top of Edit201 at the same Top, not below it, and the other
            ' page-2 pickers are hidden.
            ListBox1201.Left = Edit201.Left
            ListBox1201.Top = Edit201.Top
            ListBox1201.TabIndex = 1201
            ListBox1201.BringToFront()
            ListBox1201.Visible = True
            ListBox1202.Visible = False
            ListBox1203.Visible = False
            ListBox1204.Visible = False
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(2) = 1
        Else
            ListBox1201.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        If DispFlag(3) = DbZero Then
            ' ListBox1202 covers ComboBox207 at the same Top instead of dropping below it.
            ListBox1202.Left = ComboBox207.Left
            ListBox1202.Top = ComboBox207.Top
            ListBox1202.TabIndex = 1202
            ListBox1202.BringToFront()
            ListBox1202.Visible = True
            ListBox1201.Visible = False
            ListBox1203.Visible = False
            ListBox1204.Visible = False
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(3) = 1
        Else
            ListBox1202.Visible = False
            Call ClearDispFlag()
        End If

    End Sub


    Private Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
        If DispFlag(4) = DbZero Then
            ' ListBox1203, filled at load with the joined addresses, opens just under ComboBox219.
            ListBox1203.Left = ComboBox219.Left
            ListBox1203.Top = ComboBox219.Top + ComboBox219.Height
            ListBox1203.TabIndex = 1203
            ListBox1203.BringToFront()
            ListBox1203.Visible = True
            ListBox1201.Visible = False
            ListBox1202.Visible = False
            ListBox1204.Visible = False
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(4) = 1
        Else
            ListBox1203.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button204.Click
        If DispFlag(5) = DbZero Then
            ' ListBox1204 opens just under ComboBox226 and hides the other page-2 pickers.
            ListBox1204.Left = ComboBox226.Left
            ListBox1204.Top = ComboBox226.Top + ComboBox226.Height
            ListBox1204.TabIndex = 1204
            ListBox1204.BringToFront()
            ListBox1204.Visible = True
            ListBox1201.Visible = False
            ListBox1202.Visible = False
            ListBox1203.Visible = False
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
            DispFlag(5) = 1
        Else
            ListBox1204.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button205.Click

        ' Buttons 205 to 209 share MonthCalendar2, and each moves it under its own text box with
        ' its own TabIndex, 7201 to 7205. If the calendar is open from this button (DispFlag(6) =
        ' 1), clicking Button206 finds DispFlag(7) zero, so the calendar moves under TextBox235
        ' instead of closing.
        If DispFlag(6) = DbZero Then
            MonthCalendar2.Left = TextBox232.Left
            MonthCalendar2.Top = TextBox232.Top + TextBox232.Height
            MonthCalendar2.TabIndex = 7201
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1201.Visible = False
            ListBox1202.Visible = False
            ListBox1203.Visible = False
            ListBox1204.Visible = False
            Call ClearDispFlag()
            DispFlag(6) = 1
        Else
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button206.Click

        If DispFlag(7) = DbZero Then
            MonthCalendar2.Left = TextBox235.Left
            MonthCalendar2.Top = TextBox235.Top + TextBox235.Height
            MonthCalendar2.TabIndex = 7202
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1201.Visible = False
            ListBox1202.Visible = False
            ListBox1203.Visible = False
            ListBox1204.Visible = False
            Call ClearDispFlag()
            DispFlag(7) = 1
        Else
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button207.Click

        If DispFlag(8) = DbZero Then
            MonthCalendar2.Left = TextBox238.Left
            MonthCalendar2.Top = TextBox238.Top + TextBox238.Height
            MonthCalendar2.TabIndex = 7203
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1201.Visible = False
            ListBox1202.Visible = False
            ListBox1203.Visible = False
            ListBox1204.Visible = False
            Call ClearDispFlag()
            DispFlag(8) = 1
        Else
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button208.Click

        If DispFlag(9) = DbZero Then
            MonthCalendar2.Left = TextBox241.Left
            MonthCalendar2.Top = TextBox241.Top + TextBox241.Height
            MonthCalendar2.TabIndex = 7204
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1201.Visible = False
            ListBox1202.Visible = False
            ListBox1203.Visible = False
            ListBox1204.Visible = False
            Call ClearDispFlag()
            DispFlag(9) = 1
        Else
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button209_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button209.Click

        ' Last of the shared-calendar toggles: it anchors MonthCalendar2 under TextBox245 with
        ' TabIndex 7205, and a second click closes it.
        If DispFlag(10) = DbZero Then
            MonthCalendar2.Left = TextBox245.Left
            MonthCalendar2.Top = TextBox245.Top + TextBox245.Height
            MonthCalendar2.TabIndex = 7205
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox1201.Visible = False
            ListBox1202.Visible = False
            ListBox1203.Visible = False
            ListBox1204.Visible = False
            Call ClearDispFlag()
            DispFlag(10) = 1
        Else
            MonthCalendar2.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

End Class
