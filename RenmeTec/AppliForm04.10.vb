' Runs a two-panel data-entry form for the one record chosen by SelectIndex. The load handler
' fills lookup lists, tooltips and datasets, then calls SetPanel, which dispatches on PanelNum to
' EditPage01 or EditPage02. Each EditPage filters its DataViews to HousingID = SelectIndex and
' either moves the binding to the first match or adds a blank row with that ID, so the shown panel
' is always bound to a row. The previous/next buttons keep PanelNum within 1..2, the delete button
' removes the current panel's rows and writes them back at once, and the close button commits
' pending edits, offers to save the three edited tables, then disposes the views and adapters.
Option Strict Off
Option Explicit On


Imports GrapeCity.Win.Input
Imports C1.Win.C1FlexGrid

Partial Public Class AppliForm04
    Inherits System.Windows.Forms.Form

#Region "***** Form_Load処理 ***************************************************"
    '-------------------------------------------------------------------------------
    ' フォーム初期ロード処理
    '-------------------------------------------------------------------------------
    Private Sub AppliForm04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '----- ロード中は画面表示しない -----
        Visible = False

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        '----- 追加印刷ボタン初期処理 -----
        Button13.Enabled = False
        ' RunMode -1 disables the additional-print button (F2); every other RunMode value enables
        ' it, because the last two branches do the same thing.
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If
        '----- トップメニュー用の面タイトル -----
        PanelName(0) = "第一面"
        PanelName(1) = "第二面"

        '----- フォームタイトル -----
        Text = "確認申請書（工作物10号）"

        '----- エンター定義(GcMaskのFormatString設定で反映されない不具合のため) -----
        Edit2001.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.FocusNext)

        Mask2003.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.FocusNext)
        Mask2015.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.FocusNext)
        Mask2027.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.FocusNext)
        Mask2040.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.FocusNext)
        Mask2053.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.FocusNext)
        Mask2066.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.FocusNext)
        Mask2075.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.FocusNext)

        Number2086.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.FocusNext)

        ' The display format and the input format both take their digit setting from NumberFmt(0),
        ' so shown and typed values follow the same pattern.
        Number2086.DisplayFormat.Digit = NumberFmt(0)
        Number2086.Format.Digit = NumberFmt(0)

        '----- エラーメッセージ定義 -----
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

        '----- ボタン等にツールチップをセット -----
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

        '----- コンボボックス選択項目設定 -----
        ComboBox2008.Items.Add("大臣")
        ' These five combos get "大臣" as item 0 before the prefecture names, so in them Kenmei(I)
        ' with the 知事 suffix lands at item I+1 rather than item I.
        ComboBox2020.Items.Add("大臣")
        ComboBox2033.Items.Add("大臣")
        ComboBox2046.Items.Add("大臣")
        ComboBox2059.Items.Add("大臣")

        ' Prefecture entries 0..46 are added in one pass; the combos that list governors get the
        ' name with "知事" appended, the others get the bare name.
        For I As Integer = 0 To 46
            ComboBox2004.Items.Add(Kenmei(I))
            ComboBox2008.Items.Add(Kenmei(I) & "知事")
            ComboBox2012.Items.Add(Kenmei(I))
            ComboBox2016.Items.Add(Kenmei(I))
            ComboBox2020.Items.Add(Kenmei(I) & "知事")
            ComboBox2024.Items.Add(Kenmei(I))
            ComboBox2028.Items.Add(Kenmei(I))
            ComboBox2033.Items.Add(Kenmei(I) & "知事")
            ComboBox2037.Items.Add(Kenmei(I))
            ComboBox2041.Items.Add(Kenmei(I))
            ComboBox2046.Items.Add(Kenmei(I) & "知事")
            ComboBox2050.Items.Add(Kenmei(I))
            ComboBox2054.Items.Add(Kenmei(I))
            ComboBox2059.Items.Add(Kenmei(I) & "知事")
            ComboBox2063.Items.Add(Kenmei(I))
            ComboBox2067.Items.Add(Kenmei(I))
            ComboBox2072.Items.Add(Kenmei(I) & "知事")
            ComboBox2076.Items.Add(Kenmei(I))
            ComboBox2079.Items.Add(Kenmei(I))
            ComboBox2081.Items.Add(Kenmei(I))
        Next
        ' Kenmei(47) is appended to every combo after the loop and never gets the "知事" suffix,
        ' even in the governor combos.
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

        For I As Integer = 0 To 3
            ComboBox2007.Items.Add(Shikakumei(I))
            ComboBox2011.Items.Add(Shikakumei(I))
            ComboBox2019.Items.Add(Shikakumei(I))
            ComboBox2023.Items.Add(Shikakumei(I))
            ComboBox2032.Items.Add(Shikakumei(I))
            ComboBox2036.Items.Add(Shikakumei(I))
            ComboBox2045.Items.Add(Shikakumei(I))
            ComboBox2049.Items.Add(Shikakumei(I))
            ComboBox2058.Items.Add(Shikakumei(I))
            ComboBox2062.Items.Add(Shikakumei(I))
        Next

        ' Items are "1", "2", "3" and then an empty entry, so a blank choice is selectable at item
        ' 3.
        For I As Integer = 1 To 3
            ComboBox2083.Items.Add(CStr(I))
        Next
        ComboBox2083.Items.Add("")

        For I As Integer = 0 To 7
            ' Only column 0 of the first eight StructureClassification rows is listed.
            ComboBox2085.Items.Add(StructureClassification(I, 0))
        Next

        ' Both combos get "1".."20" followed by one empty entry at item 20, which lets the user
        ' choose a blank value.
        For I As Integer = 1 To 20
            ComboBox2100.Items.Add(CStr(I))
            ComboBox2105.Items.Add(CStr(I))
        Next
        ComboBox2100.Items.Add("")
        ComboBox2105.Items.Add("")

        '----- SQLデータアダプタよりデータセットへデータをセット -----
        odaShinseikun1.Fill(dsShinseikun, "Table1")
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        odaShinseikun2_2.Fill(dsShinseikun, "Table2-2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun11.Fill(dsShinseikun, "Table11")
        odaShinseikun12.Fill(dsShinseikun, "Table12")
        odaShinseikun12_1.Fill(dsShinseikun, "Table12-1")

        ' ShareTBL11 has to be filled here, before the address loop below reads its rows.
        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei2.Fill(dsShinsei, "ShareTBL3")
        odaShinsei3.Fill(dsShinsei, "ShareTBL4")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")
        odaShinsei8.Fill(dsShinsei, "ShareTBL9")
        odaShinsei10.Fill(dsShinsei, "ShareTBL11")

        odaMail.Fill(dsMail, "郵便番号テーブル")

        '----- エラーチェック用住所データセット -----
        Dim Count As Integer = BindingContext(dsShinsei, "ShareTBL11").Count
        If Count > 0 Then
            ' The arrays are erased and resized only when rows exist; with zero rows adrs1 and
            ' adrs2 keep whatever they held before.
            Erase adrs1
            Erase adrs2

            ' ReDim with Count gives Count+1 slots (0..Count); the loop fills 0..Count-1, so the
            ' last slot stays Nothing.
            ReDim adrs1(Count)
            ReDim adrs2(Count)
            For ctr As Integer = 0 To Count - 1
                ' A DBNull part becomes an empty string, so the list line is just the other part:
                ' Address1 "A" with a null Address2 adds "A".
                If IsDBNull(dsShinsei.ShareTBL11.Rows(ctr)("Address1")) Then
                    adrs1(ctr) = ""
                Else
                    adrs1(ctr) = dsShinsei.ShareTBL11.Rows(ctr)("Address1")
                End If
                If IsDBNull(dsShinsei.ShareTBL11.Rows(ctr)("Address2")) Then
                    adrs2(ctr) = ""
                Else
                    adrs2(ctr) = dsShinsei.ShareTBL11.Rows(ctr)("Address2")
                End If
                ListBox2261.Items.Add(adrs1(ctr) & adrs2(ctr))
            Next
        End If

        '----- 面ナビボタン、面数、編集中メニュー名表示ラベル初期化 -----
        Button001.Visible = False
        ' The navigation buttons and the panel label start hidden; EditPage01 and EditPage02 show
        ' them once a panel has been set.
        Button002.Visible = False
        TextBox001.Visible = False

        '----- ダイアログボックス表示フラグ初期化 -----
        ClearDispFlag()

        '----- 表示している面を第一面にリセット -----
        PanelNum = 1

        '----- 編集中メニュー名表示ラベル設定 -----
        Label001.Text = CurrentHousingName & " - " & ApplicationName

        ' The form is made visible before SetPanel because each EditPage ends by calling Focus on
        ' a control, and Focus has no effect on a control that is not visible.
        Cursor.Current = Cursors.Default

        '----- ロード中は画面表示しない -----
        Visible = True

        '----- 面セット -----
        SetPanel()

    End Sub
#End Region

#Region "***** 前面、次面への移動処理 *******************************************"
    ' 前面ボタンクリック処理
    Private Sub Button001_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button001.Click
        ' Panel numbers run from 1 to 2; a click at either end leaves PanelNum unchanged and does
        ' not redraw.
        If PanelNum > 1 Then
            PanelNum -= 1
            SetPanel()
        End If
    End Sub

    ' 次面ボタンクリック処理
    Private Sub Button002_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button002.Click
        If PanelNum < 2 Then
            PanelNum += 1
            SetPanel()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim rtn As Integer

        ' Style 33 is a question icon (32) plus OK/Cancel (1); a result of 1 means OK, and only
        ' then is the current panel's reference routine run.
        rtn = MsgBox("確認申請書（建築物）のデータを参照します。", 33, "参照（確認申請書・建築物）")
        If rtn = 1 Then
            Select Case PanelNum
                Case 1
                    Reference01()
                Case 2
                    Reference02()
            End Select
        End If

    End Sub

#End Region

#Region "***** 右クリックイベント処理 *****************************************"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ans As Integer, Rtc As Integer
        Dim J As Integer, Index As Integer
        Dim sFilter As String
        Dim hasChange As Boolean

        ' Style 36 is a question icon (32) plus Yes/No (4), so the delete runs only on Yes.
        ans = MsgBox("この面のデータを削除します。", 36, "削除")
        If ans = vbYes Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Select Case PanelNum
                Case 1
                    '----- 現在の面のデータを削除 -----
                    sFilter = "HousingID = " & SelectIndex
                    DataView11.RowFilter = sFilter
                    Index = DataView11.Count
                    If Index > 0 Then
                        ' The row count is taken before the loop, and item 0 is deleted each time
                        ' because a deleted row leaves the filtered view and the next row moves
                        ' into position 0; with three matches, item 0 is deleted three times.
                        For J = 0 To Index - 1
                            DataView11.Item(0).Delete()
                        Next

                        '----- 更新 -----
                        hasChange = dsShinseikun.HasChanges
                        If hasChange = True Then
                            Rtc = odaShinseikun11.Update(dsShinseikun, "Table11")
                        End If
                    End If
                    ' With the view now empty, EditPage01 adds a fresh blank row for SelectIndex;
                    ' that row stays unsaved until the close handler writes the dataset.
                    EditPage01()
                Case 2
                    '----- 現在の面のデータを削除 -----
                    sFilter = "HousingID = " & SelectIndex
                    DataView12.RowFilter = sFilter
                    Index = DataView12.Count
                    If Index > 0 Then
                        For J = 0 To Index - 1
                            DataView12.Item(0).Delete()
                        Next

                        '----- 更新 -----
                        hasChange = dsShinseikun.HasChanges
                        If hasChange = True Then
                            Rtc = odaShinseikun12.Update(dsShinseikun, "Table12")
                        End If
                    End If
                    ' The second panel spans two tables, so the same HousingID filter and
                    ' delete-then-write sequence is repeated for Table12-1.
                    DataView12_1.RowFilter = sFilter
                    Index = DataView12_1.Count
                    If Index > 0 Then
                        For J = 0 To Index - 1
                            DataView12_1.Item(0).Delete()
                        Next

                        '----- 更新 -----
                        hasChange = dsShinseikun.HasChanges
                        If hasChange = True Then
                            Rtc = odaShinseikun12_1.Update(dsShinseikun, "Table12-1")
                        End If
                    End If
                    EditPage02()
            End Select
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ans As Integer

        ans = MsgBox("この画面のデータをクリアします。", 36, "クリア")
        If ans = vbYes Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Select Case PanelNum
                Case 1
                    ' Clearing only passes the panel number to ClearPanel; unlike delete, this
                    ' handler writes nothing to the database.
                    ClearPanel(1)
                Case 2
                    ClearPanel(2)
            End Select
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

#End Region

#Region "***** ボタン処理 *****************************************************"
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        Dim Rtc As Long, Ans As Integer

        ' The action is picked from the late-bound TabIndex of the clicked button, so changing a
        ' button's TabIndex in the designer changes what it does.
        Select Case sender.tabindex
            Case 11  'F1
                '----- 印刷 -----
                HousingPrint(0)

            Case 12  'F2
                '----- 追加印刷 -----
                HousingPrint(1)

            Case 13  'F3
                '----- 照合 -----
                HousingMakeFD()

            Case 14  'F12
                'help
                Help.ShowHelp(New Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form10.html")

            Case 15  'F12
                '----- 閉じる -----
                '----- 編集中のデータの後処理 -----
                BindingContext(DataView11).EndCurrentEdit()
                BindingContext(DataView12).EndCurrentEdit()
                BindingContext(DataView12_1).EndCurrentEdit()

                '----- 更新 -----
                Ans = dsShinseikun.HasChanges
                If Ans = True Then
                    Ans = MsgBox("編集結果が保存されていません。保存しますか？", 36, "閉じる")
                    If Ans = vbYes Then
                        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                        ' The three tables are written in order; if one throws, the tables before
                        ' it are already saved, the message is shown and the handler returns,
                        ' leaving the form open.
                        Try
                            Rtc = odaShinseikun11.Update(dsShinseikun, "Table11")
                            Rtc = odaShinseikun12.Update(dsShinseikun, "Table12")
                            Rtc = odaShinseikun12_1.Update(dsShinseikun, "Table12-1")
                        Catch ex As Exception
                            System.Windows.Forms.Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        System.Windows.Forms.Cursor.Current = Cursors.Default
                    End If
                End If

                '----- 開いたテーブルを閉じる -----
                DataView1.Dispose()
                DataView2.Dispose()
                DataView2_2.Dispose()
                DataView3.Dispose()
                DataView11.Dispose()
                DataView12.Dispose()
                DataView12_1.Dispose()
                odaShinseikun1.Dispose()
                odaShinseikun2.Dispose()
                odaShinseikun2_2.Dispose()
                odaShinseikun3.Dispose()
                odaShinseikun11.Dispose()
                odaShinseikun12.Dispose()
                odaShinseikun12_1.Dispose()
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
#End Region

#Region "***** 印刷処理 *******************************************************"
    Private Sub HousingPrint(ByVal sw As Integer)

        ' With no current printer name, both print buttons return without any message.
        If CurrentPrinterName = "" Then
            Exit Sub
        End If
        '----- パラメーター設定 -----
        '       印刷スイッチ = 0 プレビューモード
        '                    = 1 即時印刷（ダイレクトプリントモード）
        '                    = 2 追加印刷（ダイレクトプリントモード）,ファイル連結（確認）

        PrintSwitch = sw

        ' From this form F1 passes 0 (preview) and F2 passes 1; only mode 1 shows the print
        ' dialog, and Cancel there stops before the print form opens.
        If PrintSwitch = 1 Then
            If PrintDialog.ShowDialog = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        ' ShowDialog blocks until the print form closes, and the form is then disposed.
        Dim F As New PrintForm04
        F.ShowDialog()
        F.Dispose()

    End Sub

#End Region

#Region "***** FD作成処理 *******************************************************"

    Private Sub HousingMakeFD()

    End Sub
#End Region

#Region "***** 面選択処理 *****************************************************"
    '-------------------------------------------------------------------------------
    ' 面設定処理
    '-------------------------------------------------------------------------------
    Private Sub SetPanel()
        ' Any PanelNum other than 1 or 2 leaves the current panel as it is.
        Select Case PanelNum
            Case 1
                EditPage01()
            Case 2
                EditPage02()
        End Select

    End Sub

#End Region

#Region "***** 画面クリア処理 *****************************************************"
    Private Sub EditPage01()
        Dim DR As DataRowView
        Dim sFilter As String, Index As Integer

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' LayerEnabled ends up True only when a stored row for SelectIndex already exists; when a
        ' blank row is added it stays False.
        LayerEnabled = False

        '----- 第一面基本情報第一層テーブル１レコード取得 -----
        sFilter = "HousingID = " & SelectIndex
        DataView11.RowFilter = sFilter
        Index = DataView11.Count
        If Index > 0 Then
            BindingContext(DataView11).Position = 0
            LayerEnabled = True
        Else
            ' AddNew followed by EndEdit commits the new row to the table in the Added state, so
            ' the bound controls have a row to show and a later Update inserts it; with
            ' SelectIndex 5 and no match, one row with HousingID 5 is added.
            DR = DataView11.AddNew
            DR("HousingID") = SelectIndex
            DR.EndEdit()
        End If

        ' Bringing Panel10 to the front is what shows the first panel over Panel20.
        Panel10.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button2.Visible = True
        Button4.Visible = True
        TextBox001.Text = "第一面"
        TextBox001.Visible = True
        System.Windows.Forms.Cursor.Current = Cursors.Default
        TextBox1001.Focus()
    End Sub

    Private Sub EditPage02()
        Dim DR As DataRowView
        Dim sFilter As String, Index As Integer
        Dim Check As Integer

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        LayerEnabled = False

        '----- 第二面第一層テーブル１レコード取得 -----
        sFilter = "HousingID = " & SelectIndex
        ' Both second-panel tables use the same HousingID filter, and each gets a blank row of its
        ' own when it has no match.
        DataView12.RowFilter = sFilter
        Index = DataView12.Count
        If Index > 0 Then
            BindingContext(DataView12).Position = 0
            LayerEnabled = True
        Else
            DR = DataView12.AddNew
            DR("HousingID") = SelectIndex
            DR.EndEdit()
        End If

        '----- 第二面第二層テーブル１レコード取得 -----
        DataView12_1.RowFilter = sFilter
        Index = DataView12_1.Count
        If Index > 0 Then
            BindingContext(DataView12_1).Position = 0
            LayerEnabled = True
        Else
            DR = DataView12_1.AddNew
            DR("HousingID") = SelectIndex
            DR.EndEdit()
        End If

        '----- チェック情報-----
        If Label2088.Text = "" Then
            Check = 0
        Else
            Check = Label2088.Text
        End If
        ' The value is handed to SetCheckBoxSub1 after both second-panel rows are positioned.
        SetCheckBoxSub1(Check)

        Panel20.BringToFront()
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

#End Region

#Region "*****  Screen表示処理 (MonthCalendar1001......) ********************************"

    '-------------------------------------------------------------------------------
    '　工事期間設定コントロールボタン制御
    '-------------------------------------------------------------------------------
    Private Sub Button1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1001.Click
        ' MonthCalendar1001                   着工予定日
        ' TextBox1002                         着工予定日の年
        If DispFlag(0) = 0 Then
            ' The calendar is placed directly under TextBox1002 by matching its left edge and
            ' setting its top to the box's bottom edge.
            MonthCalendar1001.Left = TextBox1002.Left
            MonthCalendar1001.Top = TextBox1002.Top + TextBox1002.Height
            MonthCalendar1001.TabIndex = 1201
            MonthCalendar1001.BringToFront()
            MonthCalendar1001.Visible = True
            ' The other popup is hidden, and the flags are cleared before DispFlag(0) is set, so
            ' only one popup is marked open at a time; setting the flag before ClearDispFlag would
            ' reset it straight away.
            ListBox1101.Visible = False
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1001.Visible = False
            ClearDispFlag()
        End If
    End Sub


    Private Sub Button1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1002.Click
        ' ListBox1101                         使用する建設機械の用途別の一覧
        ' TextBox1005                         使用する建設機械の用途別*
        If DispFlag(1) = 0 Then
            ' The list is placed directly under TextBox1005 in the same way as the calendar, and
            ' it closes the calendar so the two popups never overlap.
            ListBox1101.Left = TextBox1005.Left
            ListBox1101.Top = TextBox1005.Top + TextBox1005.Height
            ListBox1101.TabIndex = 1101
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1001.Visible = False
            ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1101.Visible = False
            ClearDispFlag()
        End If
    End Sub


#End Region

End Class
