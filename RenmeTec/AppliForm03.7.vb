' A data-entry form for a two-page application ("第一面" and "第二面") whose controls are bound to rows
' keyed by HousingID = SelectIndex. Load fills the lookup lists and tooltips, fills every data
' adapter, builds an address list, and then calls SetPanel. SetPanel uses PanelNum (1 or 2) to run
' EditPage01 or EditPage02; each filters its DataViews to the current HousingID and adds a blank
' row when none exists. The delete, clear and reference buttons also act on the current PanelNum.
' Closing saves pending edits through the Table66, Table67 and Table67-1 adapters, then disposes
' the views and adapters.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.SqlClient
Imports GrapeCity.Win.Input


Partial Public Class AppliForm03
    Inherits System.Windows.Forms.Form

    Private Sub AppliForm03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ADRcount As Integer
        Dim i As Integer

        ' The form stays hidden with a wait cursor during the long setup and is shown again only
        ' just before SetPanel runs.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        ' Button13 is disabled whatever the mode. Button12 is disabled only when RunMode is -1;
        ' RunMode 1 and every other value enable it the same way.
        Button13.Enabled = False
        '訂正申請機能　編集モードの場合は入力不能にする
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If

        ' PanelName(0) and PanelName(1) match PanelNum values 1 and 2.
        PanelName(0) = "第一面"
        PanelName(1) = "第二面"

        Me.Text = "確認申請書（昇降機以外の建築設備）"

        ' エンターキーでタブする対象
        Edit2001.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextField)

        ' With the GrapeCity input shortcut, Enter moves focus to the next field in these controls
        ' instead of being taken as input.
        Mask2003.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextField)
        Mask2015.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextField)
        Mask2027.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextField)
        Mask2040.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextField)
        Mask2053.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextField)
        Mask2066.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextField)
        Mask2075.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextField)

        Edit2081.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextField)

        ' The tooltips below look up their texts here by index, so changing an index changes which
        ' button shows which text.
        Msg(0) = "編集結果が保存されていません。保存しますか？"
        Msg(1) = "登録された物件がありません。"

        Msg(2) = "現在の面のデータを削除する"
        Msg(3) = "現在の面のデータをクリアして白紙にする"
        Msg(4) = "確認申請書(建築物)のデータを参照する"

        Msg(5) = "設置者登録データより選択する"
        Msg(6) = "氏名登録データより選択する"
        Msg(7) = "代理者登録データより選択する"
        Msg(8) = "設計者登録データより選択する"
        Msg(9) = "工事施工者登録データより選択する"
        Msg(10) = "住所登録データより選択する"
        Msg(11) = "特定工程名登録データより選択する"
        Msg(12) = "工事施工者が未定の場合"
        Msg(13) = "カレンダー選択入力"

        ' ﾂｰﾙﾁｯﾌﾟを表示する
        ToolTip1.SetToolTip(Button001, "前の面")       '前の面
        ToolTip1.SetToolTip(Button002, "次の面")       '次の面
        ToolTip1.SetToolTip(Button1, Msg(2))        '削除
        ToolTip1.SetToolTip(Button2, Msg(3))        'クリア
        ToolTip1.SetToolTip(Button4, Msg(4))        '参照
        ' カレンダーコントロール参照キー
        ToolTip1.SetToolTip(Button1001, Msg(13))
        ToolTip1.SetToolTip(Button1002, Msg(6))

        ToolTip1.SetToolTip(Button2301, Msg(5))
        ToolTip1.SetToolTip(Button2302, Msg(7))

        ToolTip1.SetToolTip(Button2303, Msg(8))
        ToolTip1.SetToolTip(Button2304, Msg(8))
        ToolTip1.SetToolTip(Button2305, Msg(8))
        ToolTip1.SetToolTip(Button2306, Msg(8))

        ToolTip1.SetToolTip(Button2307, Msg(9))
        ToolTip1.SetToolTip(Button2308, Msg(12)) '工事施工者が未定
        ToolTip1.SetToolTip(Button2309, Msg(10))

        ' カレンダーコントロール参照キー
        ToolTip1.SetToolTip(Button2310, Msg(13))
        ToolTip1.SetToolTip(Button2311, Msg(13))
        ToolTip1.SetToolTip(Button2312, Msg(13))

        ' 特定工程名コントロール参照キー
        ToolTip1.SetToolTip(Button2313, Msg(11))

        ' カレンダーコントロール参照キー
        ToolTip1.SetToolTip(Button2314, Msg(13))

        ' 特定工程名コントロール参照キー
        ToolTip1.SetToolTip(Button2315, Msg(11))

        '部門名
        ComboBox2008.Items.Add("大臣")
        ' These combos get "大臣" first, so their prefecture entries start at index 1.
        ComboBox2020.Items.Add("大臣")
        ComboBox2033.Items.Add("大臣")
        ComboBox2046.Items.Add("大臣")
        ComboBox2059.Items.Add("大臣")

        ' Kenmei(0) to Kenmei(46) are added, 47 entries per combo. The authority combos get each
        ' name with "知事" appended, for example Kenmei(0) + "知事".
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
        Next i

        ' Kenmei(47) is added to every combo as it stands, with no "知事" suffix, so it always comes
        ' last in each list.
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

        '資格名
        For i = 0 To 3
            ' Shikakumei(0) to Shikakumei(3) fill the ten qualification combos with the same four
            ' entries in the same order.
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

        ' 知事許可・確認年度
        For i = 1 To 20
            ' The numbers 1 to 20 are added as strings, so index n-1 holds "n". The empty entry
            ' added after the loop sits at index 20 and lets the user choose a blank value.
            ComboBox2091.Items.Add(CStr(i))
            ComboBox2096.Items.Add(CStr(i))
        Next i
        ComboBox2091.Items.Add("")
        ComboBox2096.Items.Add("")

        ' Every table is filled before any page is shown, because EditPage01 and EditPage02 filter
        ' DataViews that must already hold data. Of these tables, only Table66, Table67 and
        ' Table67-1 are written back by this form.
        odaShinseikun1.Fill(dsShinseikun, "Table1")
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        odaShinseikun2_2.Fill(dsShinseikun, "Table2-2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun66.Fill(dsShinseikun, "Table66")
        odaShinseikun67.Fill(dsShinseikun, "Table67")
        odaShinseikun67_1.Fill(dsShinseikun, "Table67-1")

        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei3.Fill(dsShinsei, "ShareTBL4")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")
        odaShinsei8.Fill(dsShinsei, "ShareTBL9")
        odaShinsei10.Fill(dsShinsei, "ShareTBL11")

        odaMail.Fill(dsMail, "郵便番号テーブル")

        '住所録の作成

        ADRcount = Me.BindingContext(dsShinsei, "ShareTBL11").Count
        ' A count of zero skips the address list but still runs the INIT_EXIT steps, so the form
        ' opens with an empty ListBox2261.
        If ADRcount <= 0 Then
            '登録がひとつもない場合

            GoTo INIT_EXIT
        End If

        ' ReDim with ADRcount gives ADRcount + 1 slots, and only 0 to ADRcount - 1 are filled. For
        ' example, 3 rows give slots 0 to 3, and slot 3 stays Nothing. List item i lines up with
        ' adrs1(i) and adrs2(i).
        ReDim adrs1(ADRcount)
        ReDim adrs2(ADRcount)

        For i = 0 To ADRcount - 1
            ' A DBNull part becomes "", so a row with only Address1 still lists. The two parts are
            ' joined with no separator.
            If IsDBNull(dsShinsei.ShareTBL11.Rows(i)("Address1")) Then
                adrs1(i) = ""
            Else
                adrs1(i) = CType(dsShinsei.ShareTBL11.Rows(i)("Address1"), String)
            End If

            If IsDBNull(dsShinsei.ShareTBL11.Rows(i)("Address2")) Then
                adrs2(i) = ""
            Else
                adrs2(i) = CType(dsShinsei.ShareTBL11.Rows(i)("Address2"), String)
            End If
            ListBox2261.Items.Add(adrs1(i) + adrs2(i))
        Next

' Reached both after the address loop and straight from the empty-table branch.
INIT_EXIT:
        Button001.Visible = False
        Button002.Visible = False
        TextBox001.Visible = False

        ' Resetting DispFlag here means no calendar or list popup counts as open when the first
        ' page appears.
        ClearDispFlag()

        PanelNum = 1
        Label001.Text = CurrentHousingName + " - " + ApplicationName

        Cursor.Current = Cursors.Default
        Me.Visible = True

        ' SetPanel runs after the form is visible because EditPage01 ends with a Focus call, which
        ' has no effect on a control that is not visible.
        SetPanel()
    End Sub

    '戻る
    Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click
        ' PanelNum stays within 1 to 2. On the first page this click does nothing, and Button002
        ' does the same on the last page.
        If PanelNum > 1 Then
            PanelNum = PanelNum - 1
            SetPanel()
        End If
    End Sub

    '進む
    Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click
        If PanelNum < 2 Then
            PanelNum = PanelNum + 1
            SetPanel()
        End If
    End Sub

    '参照
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim result As Integer
        Dim MsgStr As String

        MsgStr = "確認申請書（建築物）のデータを参照します。"

        ' Only OK runs the reference routine for the page on screen; Cancel falls into the empty
        ' Case Else.
        result = MsgBox(MsgStr, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "参照（確認申請書・建築物）")

        Select Case result
            Case MsgBoxResult.Ok
                Select Case PanelNum
                    Case 1
                        Reference01()
                    Case 2
                        Reference02()
                End Select
            Case Else
        End Select

        Exit Sub
    End Sub

    '削除
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim result As Integer
        Dim MsgStr As String
        Dim i As Integer
        Dim CriteriaStr As String
        Dim Status As Boolean
        Dim updcnt As Integer
        Dim dv66Cnt As Integer
        Dim dv67Cnt As Integer
        Dim dv67_1Cnt As Integer

        MsgStr = "この面のデータを削除します。"

        result = MsgBox(MsgStr, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "削除")

        Select Case result
            Case MsgBoxResult.Yes
                Cursor.Current = Cursors.WaitCursor
                Select Case PanelNum

                    Case 1      '第一面
                        ' The filter is the same HousingID filter that EditPage01 uses, so only
                        ' the rows of the current record are deleted.
                        CriteriaStr = "HousingID = " + CStr(SelectIndex)

                        DataView66.RowFilter = CriteriaStr
                        dv66Cnt = DataView66.Count
                        If dv66Cnt > 0 Then
                            ' The count is taken before the loop, and Item(0) is deleted each
                            ' time. A deleted row leaves the filtered view, so the next row moves
                            ' to index 0. For example, with 3 rows, Item(0) is deleted three
                            ' times.
                            For i = 0 To dv66Cnt - 1
                                DataView66.Item(0).Delete()
                            Next i
                            ' HasChanges checks the whole dataset, but this Update writes only
                            ' Table66.
                            Status = dsShinseikun.HasChanges
                            If Status Then
                                updcnt = odaShinseikun66.Update(dsShinseikun, "Table66")
                            End If
                        End If

                        ' EditPage01 finds no rows now and adds a new blank row. After a delete
                        ' the page shows an empty, unsaved row, and the dataset counts as changed
                        ' again.
                        EditPage01()

                    Case 2      '第二面
                        CriteriaStr = "HousingID = " + CStr(SelectIndex)

                        DataView67.RowFilter = CriteriaStr
                        dv67Cnt = DataView67.Count
                        If dv67Cnt > 0 Then
                            For i = 0 To dv67Cnt - 1
                                DataView67.Item(0).Delete()
                            Next i
                            Status = dsShinseikun.HasChanges
                            If Status Then
                                updcnt = odaShinseikun67.Update(dsShinseikun, "Table67")
                            End If
                        End If

                        ' The second page spans two tables, so Table67-1 is cleared and saved by
                        ' its own adapter after Table67.
                        DataView67_1.RowFilter = CriteriaStr
                        dv67_1Cnt = DataView67_1.Count
                        If dv67_1Cnt > 0 Then
                            For i = 0 To dv67_1Cnt - 1
                                DataView67_1.Item(0).Delete()
                            Next i
                            Status = dsShinseikun.HasChanges
                            If Status Then
                                updcnt = odaShinseikun67_1.Update(dsShinseikun, "Table67-1")
                            End If
                        End If
                        EditPage02()
                End Select
                Cursor.Current = Cursors.Default
            Case Else
                Exit Sub
        End Select

        Exit Sub
    End Sub

    'クリア
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim result As Integer
        Dim MsgStr As String

        MsgStr = "この画面のデータをクリアします。"

        result = MsgBox(MsgStr, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "クリア")

        Select Case result
            Case MsgBoxResult.Yes
                Cursor.Current = Cursors.WaitCursor
                ' Only the controls of the current page are cleared here; no rows are deleted or
                ' saved.
                Select Case PanelNum
                    Case 1
                        ClearPanel(1)
                    Case 2
                        ClearPanel(2)
                End Select
                Cursor.Current = Cursors.Default

            Case Else
                Exit Sub
        End Select

        Exit Sub
    End Sub

    '閉じる、帳票印刷、ＦＤ出力
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        ' The action is chosen by the TabIndex of the clicked button, read late-bound under Option
        ' Strict Off, not by its name. Changing a button's TabIndex changes which action it runs.
        Select Case CInt(sender.tabindex)
            Case 11 'プレビュー
                HousingPrint(0)
            Case 12 '印刷
                HousingPrint(1)
            Case 13 'ＦＤ出力
                HousingMakeFD()
            Case 14
                ' A new unparented Control is passed as the owner, and the topic path is relative
                ' to HelpProvider1's namespace.
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form0402.html")
            Case 15 '閉じる
                Dim result As Integer
                Dim updcnt As Long
                Dim MsgStr As String
                Dim Status As Integer

                ' EndCurrentEdit pushes any edit still pending in a bound control into its row;
                ' without it, HasChanges could miss the last field typed.
                BindingContext(DataView66).EndCurrentEdit()
                BindingContext(DataView67).EndCurrentEdit()
                BindingContext(DataView67_1).EndCurrentEdit()

                ' CInt(True) gives -1 in VB. The comparison below also converts True to -1, so it
                ' holds exactly when there are changes.
                Status = CInt(dsShinseikun.HasChanges)

                If Status = True Then
                    MsgStr = "編集結果が保存されていません。保存しますか？"

                    result = MsgBox(MsgStr, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "閉じる")

                    ' Answering No skips the save but still disposes and closes, so the edits are
                    ' discarded.
                    Select Case result
                        Case MsgBoxResult.Yes
                            Cursor.Current = Cursors.WaitCursor
                            Try
                                ' The three updates run in order. If a later one throws, rows
                                ' written by an earlier one stay written, and the form stays open
                                ' without disposing anything.
                                updcnt = odaShinseikun66.Update(dsShinseikun, "Table66")
                                updcnt = odaShinseikun67.Update(dsShinseikun, "Table67")
                                updcnt = odaShinseikun67_1.Update(dsShinseikun, "Table67-1")
                            Catch ex As Exception
                                Cursor.Current = Cursors.Default
                                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                                Exit Sub
                            End Try

                            Cursor.Current = Cursors.Default
                    End Select
                End If

                ' Everything is disposed only after the save step has either succeeded or been
                ' declined, just before the form closes.
                DataView1.Dispose()
                DataView2.Dispose()
                DataView2_2.Dispose()
                DataView3.Dispose()

                DataView66.Dispose()
                DataView67.Dispose()
                DataView67_1.Dispose()

                odaShinseikun1.Dispose()
                odaShinseikun2.Dispose()
                odaShinseikun2_2.Dispose()
                odaShinseikun3.Dispose()
                odaShinseikun66.Dispose()
                odaShinseikun67.Dispose()
                odaShinseikun67_1.Dispose()

                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei3.Dispose()
                odaShinsei4.Dispose()
                odaShinsei8.Dispose()
                odaShinsei10.Dispose()
                odaMail.Dispose()

                Me.Close()
        End Select
        Exit Sub

    End Sub

    '帳票プレビュー(sw = 0)　印刷(sw = 1)
    Private Sub HousingPrint(ByVal sw As Integer)

        ' Nothing happens when no printer name is set, for preview as well as print.
        If CurrentPrinterName = "" Then
            Exit Sub
        End If

        ' PrintSwitch holds sw before PrintForm03 opens. Only printing (sw = 1) asks for a
        ' printer, and cancelling that dialog stops the print.
        PrintSwitch = sw
        If PrintSwitch = 1 Then
            If PrintDialog.ShowDialog = DialogResult.Cancel Then
                Exit Sub
            End If

        End If
        ' The print form is shown modally and disposed once it closes.
        Dim newform As PrintForm03
        newform = New PrintForm03()
        newform.ShowDialog()
        newform.Dispose()
    End Sub

    'ＦＤ出力
    Private Sub HousingMakeFD()

    End Sub

    ''' <summary>
    ''' Any PanelNum other than 1 or 2 leaves the screen as it is.
    ''' </summary>
    Private Sub SetPanel()

        Select Case PanelNum
            Case 1
                EditPage01()
            Case 2
                EditPage02()
        End Select

    End Sub

    ''' <summary>
    ''' EditPage01 makes sure the bound controls always have a Table66 row for the current
    ''' HousingID. LayerEnabled becomes True only when an existing row was found.
    ''' </summary>
    Private Sub EditPage01()
        Dim drvTable66 As DataRowView
        Dim cnt As Integer
        Dim CriteriaStr As String
        Cursor.Current = Cursors.WaitCursor
        LayerEnabled = False

        CriteriaStr = "HousingID = " + CStr(SelectIndex)
        DataView66.RowFilter = CriteriaStr
        cnt = DataView66.Count
        If cnt > 0 Then
            ' Position 0 binds the controls to the first matching row if there are several.
            Me.BindingContext(DataView66).Position = 0
            LayerEnabled = True
        Else
            ' AddNew followed by EndEdit commits a new row with only HousingID set. It marks the
            ' dataset as changed, so closing will ask to save even if nothing is typed.
            drvTable66 = DataView66.AddNew()
            drvTable66("HousingID") = SelectIndex
            drvTable66.EndEdit()
        End If

        ' Bringing Panel10 to the front hides the second page's Panel20 behind it.
        Panel10.BringToFront()

        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button2.Visible = True
        Button4.Visible = True

        TextBox001.Text = "第一面"
        TextBox001.Visible = True

        Cursor.Current = Cursors.Default

        TextBox1001.Focus()

    End Sub

    ''' <summary>
    ''' EditPage02 does the same as EditPage01 for the second page, but for Table67 and Table67-1
    ''' separately. LayerEnabled ends True if either table already had a row.
    ''' </summary>
    Private Sub EditPage02()
        Dim drvTable67 As DataRowView
        Dim drvTable67_1 As DataRowView
        Dim cnt As Integer
        Dim CriteriaStr As String
        Cursor.Current = Cursors.WaitCursor

        LayerEnabled = False

        CriteriaStr = "HousingID = " + CStr(SelectIndex)
        DataView67.RowFilter = CriteriaStr
        cnt = DataView67.Count
        If cnt > 0 Then
            Me.BindingContext(DataView67).Position = 0
            LayerEnabled = True
        Else
            drvTable67 = DataView67.AddNew()
            drvTable67("HousingID") = SelectIndex
            drvTable67.EndEdit()
        End If

        ' The filter string built for DataView67 is reused here because both tables are keyed by
        ' HousingID.
        DataView67_1.RowFilter = CriteriaStr
        cnt = DataView67_1.Count
        If cnt > 0 Then
            Me.BindingContext(DataView67_1).Position = 0
            LayerEnabled = True
        Else
            drvTable67_1 = DataView67_1.AddNew()
            drvTable67_1("HousingID") = SelectIndex
            drvTable67_1.EndEdit()
        End If

        ' Bringing Panel20 to the front hides Panel10 behind it.
        Panel20.BringToFront()

        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button2.Visible = True
        Button4.Visible = True

        TextBox001.Text = "第二面"
        TextBox001.Visible = True

        Cursor.Current = Cursors.Default
        Edit2001.Focus()

    End Sub

    ' 1001
    Private Sub Button1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1001.Click
        ' DispFlag(0) tracks the calendar and DispFlag(1) the list. Opening one hides the other,
        ' and ClearDispFlag resets all flags before the new one is set, so at most one counts as
        ' open. A second click hides the popup. The calendar opens just below TextBox1002.
        If DispFlag(0) = 0 Then
            MonthCalendar1001.Left = TextBox1002.Left
            MonthCalendar1001.Top = TextBox1002.Top + TextBox1002.Height
            MonthCalendar1001.TabIndex = 1101
            MonthCalendar1001.BringToFront()
            MonthCalendar1001.Visible = True
            ListBox1101.Visible = False
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1001.Visible = False
            ClearDispFlag()
        End If
        Exit Sub
    End Sub

    '1002
    Private Sub Button1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1002.Click
        ' The list follows the same toggle pattern as the calendar, opening just below TextBox1005
        ' under flag index 1.
        If DispFlag(1) = 0 Then
            ListBox1101.Left = TextBox1005.Left
            ListBox1101.Top = TextBox1005.Top + TextBox1005.Height
            ListBox1101.TabIndex = 1102
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1001.Visible = False
            ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1101.Visible = False
            ClearDispFlag()
        End If
        Exit Sub
    End Sub

End Class
