' Drives a two-page permit application form: on load it sets Enter-key behaviour, number formats,
' tooltips and combo box lists, fills the data sets from their adapters, and then shows page one.
' PanelNum, kept between 1 and PanelMax, selects which page SetPanel and the reference, delete and
' clear buttons act on. EditPage01 and EditPage02 filter DataView74 and DataView75 to the current
' SelectIndex and add a blank row when none exists. The popup pickers (calendars and list boxes)
' share the DispFlag array, so each button toggles its own popup and hides the others. Closing
' commits pending edits, offers to save Table74 and Table75, then disposes the views and adapters.
Imports GrapeCity.Win.Input
Imports System.Data.OleDb


Partial Public Class AppliForm15
    Inherits System.Windows.Forms.Form

    '*****************************************************
    '*********       フォーム ロードイベント     *********
    '*****************************************************
    Private Sub AppliForm15_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----- 初期処理 ------------------------------------------
        Me.Visible = False
        ' The wait cursor is shown while the form is hidden during setup, and is reset just before
        ' the form becomes visible at the end of load.
        Cursor.Current = Cursors.WaitCursor
        Button13.Enabled = False
        '------------------------------------------------------------------------
        '   印刷ボタン・ＣＳＶファイル作成ボタンの使用可／不可設定
        '------------------------------------------------------------------------
        If RunMode = -1 Then                    '---- エラー起動時
            ' Only RunMode -1 blocks printing; 1 and every other value enable Button12, so the two
            ' enabling branches have the same effect.
            Button12.Enabled = False            '---- 印刷も禁止
        ElseIf RunMode = 1 Then                 '---- 新規作成
            Button12.Enabled = True             '---- 印刷許可   
        Else                                    '---- 新規以外
            Button12.Enabled = True             '---- 印刷許可   
        End If
        '------------------------------------------------------------------------
        '   パネル名称の設定
        '------------------------------------------------------------------------
        PanelName(0) = "第一面"
        ' PanelName is zero-based while PanelNum starts at 1, so callers read PanelName(PanelNum -
        ' 1). Only the first two entries match a page, because PanelMax is set to 2 below.
        PanelName(1) = "第二面"
        PanelName(2) = "第三面"
        PanelName(3) = "第四面"
        '---- ウィンドウ・タイトル
        Me.Text = "許可申請書(仮設建築物)"
        '--------------------------------------------------------------------
        '   Enterキーの設定
        '--------------------------------------------------------------------
        Edit108.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        ' Shortcuts.Add maps Enter to NextControl, so Enter moves focus forward like Tab on each
        ' control listed here; a control left out of the list keeps its default Enter behaviour.
        Mask110.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask122.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)


        Number214.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number215.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number216.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number217.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number218.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number220.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number221.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number222.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number224.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)

        '==========================================================
        '
        '       金額項目に数字書式を設定
        '
        '==========================================================

        Number214.DisplayFormat.Digit = NumberFmt(0)
        ' Format and DisplayFormat get the same NumberFmt entry, so the digit pattern is identical
        ' while editing and while displayed. The index picks a shared pattern: 0 for Number214 and
        ' 215, 3 for Number220, 2 for Number224 and 1 for the rest.
        Number214.Format.Digit = NumberFmt(0)

        Number215.DisplayFormat.Digit = NumberFmt(0)
        Number215.Format.Digit = NumberFmt(0)

        Number216.DisplayFormat.Digit = NumberFmt(1)
        Number216.Format.Digit = NumberFmt(1)
        Number217.DisplayFormat.Digit = NumberFmt(1)
        Number217.Format.Digit = NumberFmt(1)
        Number218.DisplayFormat.Digit = NumberFmt(1)
        Number218.Format.Digit = NumberFmt(1)
        Number219.DisplayFormat.Digit = NumberFmt(1)
        Number219.Format.Digit = NumberFmt(1)

        Number220.DisplayFormat.Digit = NumberFmt(3)
        Number220.Format.Digit = NumberFmt(3)
        Number221.DisplayFormat.Digit = NumberFmt(1)
        Number221.Format.Digit = NumberFmt(1)
        Number222.DisplayFormat.Digit = NumberFmt(1)
        Number222.Format.Digit = NumberFmt(1)

        Number224.DisplayFormat.Digit = NumberFmt(2)
        Number224.Format.Digit = NumberFmt(2)

        Number223.DisplayFormat.Digit = NumberFmt(1)
        Number223.Format.Digit = NumberFmt(1)

        '-------------------------------------------------------------
        '   マウスのホバリング対策　メッセージの設定
        '-------------------------------------------------------------
        Msg(0) = "現在の面のデータを削除する"
        ' Msg is filled before any SetToolTip call and is read again by EditPage01 and EditPage02
        ' for Button2 and Button3, so these entries must keep their positions.
        Msg(1) = "現在の面のデータをクリアして白紙にする"
        Msg(2) = "確認申請書(建築物)のデータを参照する"
        Msg(3) = "具体的な構造名登録データより選択する"
        Msg(4) = "氏名登録データより選択する"
        Msg(5) = "申請者登録データより選択する"
        Msg(6) = "設計者登録データより選択する"
        Msg(7) = "住所登録データより選択する"
        Msg(8) = "カレンダー選択入力"
        ' Tooltips are taken from Msg by index: 8 for both calendar buttons, 4, 5 and 6 for the
        ' three page-one list buttons, 7 for both page-two address buttons and 3 for the
        ' structure-name button.
        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")

        ToolTip1.SetToolTip(Button3, Msg(1))
        ToolTip1.SetToolTip(Button7, Msg(2))
        ToolTip1.SetToolTip(Button101, Msg(8))
        ToolTip1.SetToolTip(Button102, Msg(4))
        ToolTip1.SetToolTip(Button103, Msg(5))
        ToolTip1.SetToolTip(Button104, Msg(6))
        ToolTip1.SetToolTip(Button201, Msg(7))
        ToolTip1.SetToolTip(Button202, Msg(7))
        ToolTip1.SetToolTip(Button203, Msg(3))
        ToolTip1.SetToolTip(Button204, Msg(8))

        '-------------------------------------------------------------
        '   コンボボックスの設定
        '-------------------------------------------------------------

        '----- 県名コンボボックス
        ComboBox115.Items.Add("大臣")           '----- 第1項目に「大臣」を追加
        ' Kenmei entries 0 to 46 go into every prefecture box, and entry 47 is added after the
        ' loop, so it is always last. ComboBox115 already holds "大臣" at index 0, so its indexes
        ' are shifted by one: Kenmei(0) is item 0 in ComboBox111 but item 1 in ComboBox115, and
        ' Kenmei(47) is item 47 there versus 48.
        For i As Integer = 0 To 46
            ComboBox111.Items.Add(Kenmei(i))
            ComboBox115.Items.Add(Kenmei(i) & "知事")
            ComboBox119.Items.Add(Kenmei(i))
            ComboBox123.Items.Add(Kenmei(i))
            ComboBox201.Items.Add(Kenmei(i))                        '----- 第二面
            ComboBox203.Items.Add(Kenmei(i))                       '----- 第二面
        Next i
        ComboBox111.Items.Add(Kenmei(47))                         '----- 最後に「その他」を追加
        ComboBox115.Items.Add(Kenmei(47))
        ComboBox119.Items.Add(Kenmei(47))
        ComboBox123.Items.Add(Kenmei(47))

        ComboBox201.Items.Add(Kenmei(47))
        ComboBox203.Items.Add(Kenmei(47))

        '--------------------------------------------------------------
        '       区分コンボボックスの設定
        '--------------------------------------------------------------
        '----- 審査資格コンボボックス
        For i As Integer = 0 To 3
            ' Both page-one qualification boxes get the same four Shikakumei entries, so they
            ' share index positions 0 to 3.
            ComboBox114.Items.Add(Shikakumei(i))             '----- 第１面
            ComboBox118.Items.Add(Shikakumei(i))             '----- 第１面
        Next i

        '----- 第2面
        For i As Integer = 0 To 66
            ' Only column 0 of each of the 67 YotoKubun01 rows is listed in ComboBox208.
            ComboBox208.Items.Add(YotoKubun01(i, 0))
        Next i

        For i As Integer = 0 To 8
            ' ComboBox210 and ComboBox211 receive the same nine KozoKubun entries, index for
            ' index.
            ComboBox210.Items.Add(KozoKubun(i))
            ComboBox211.Items.Add(KozoKubun(i))
        Next i

        '----- データアダプターにデータセットを関連づける
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        ' Every adapter fills its table here, before SetPanel runs at the end of load. ShareTBL11
        ' in particular must be filled before the address count below reads it.
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun74.Fill(dsShinseikun, "Table74")
        odaShinseikun75.Fill(dsShinseikun, "Table75")
        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")
        odaShinsei9.Fill(dsShinsei, "ShareTBL10")
        odaShinsei10.Fill(dsShinsei, "ShareTBL11")
        odaMail.Fill(dsMail, "郵便番号テーブル")

        '-----　ビューに住所録を表示するため、データセットテーブルより取り出し（住所の選択肢）
        Dim count As Integer = Me.BindingContext(dsShinsei, "ShareTBL11").Count()
        ' The count comes from the binding manager over ShareTBL11. With zero rows, the address
        ' arrays are left as they were and ListBox2511 stays empty.
        If count > 0 Then
            '---- 過去宛先表示用
            adrs1 = Nothing
            adrs2 = Nothing
            ' ReDim with count gives count + 1 slots (0 to count), one more than the loop fills.
            ' With 3 rows, slots 0 to 2 get addresses and slot 3 stays Nothing.
            ReDim adrs1(count)
            ReDim adrs2(count)

            For i As Integer = 0 To count - 1
                ' A DBNull Address1 or Address2 becomes an empty string, so the list entry shows
                ' only the other part; a row with Address1 "A" and a null Address2 shows "A".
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
                ' The two address parts are joined with no separator, one item per row in table
                ' order, so list item i lines up with adrs1(i) and adrs2(i).
                ListBox2511.Items.Add(adrs1(i) & adrs2(i))
            Next i
        End If

        ' The navigation buttons start hidden; EditPage01 and EditPage02 make them visible when
        ' SetPanel shows a page.
        Button001.Visible = False
        Button002.Visible = False
        ClearDispFlag()
        ' PanelNum and PanelMax limit the page buttons to 1 and 2. SetPanel, Button7, Button2 and
        ' Button3 handle only cases 1 and 2.
        PanelNum = 1
        PanelMax = 2

        Label001.Text = CurrentHousingName & " - " & ApplicationName

        Cursor.Current = Cursors.Default
        ' The form is made visible before SetPanel, so the Focus call at the end of each EditPage
        ' method targets a visible control, which Focus needs in order to succeed.
        Me.Visible = True
        SetPanel()
    End Sub

    '*****************************************************
    '*********        前の面へ　ボタン押下       *********
    '*****************************************************
    Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click
        ' Stops at page 1: a click on the first page neither changes the page nor redisplays it.
        If PanelNum > 1 Then
            PanelNum -= 1
            SetPanel()
        End If
    End Sub

    '*****************************************************
    '*********        次の面へ　ボタン押下       *********
    '*****************************************************
    Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click
        ' Stops at PanelMax, so with PanelMax 2 this button has no effect on page two.
        If PanelNum < PanelMax Then
            PanelNum += 1
            SetPanel()
        End If
    End Sub

    '*****************************************************
    '*********     申請書データ参照ボタン押下     *********
    '*****************************************************
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim result As Integer

        '----- 確認ダイアログを表示する
        result = MsgBox("確認申請書（建築物）のデータを参照します。", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "参照（確認申請書・建築物）")

        '----- キャンセルボタンが押されたときは中止
        If result = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        '----- 参照対象を現在のページにより選択
        Select Case PanelNum
            Case 1                '---- 第一面を参照
                Reference01()
            Case 2
                Reference02()     '---- 第二面を参照

        End Select
    End Sub

    '*****************************************************
    '******  このページのデータを削除ボタン押下     *******
    '*****************************************************
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim result As Integer
        Dim msgtxt As String
        Dim panelstr As String
        Dim rowcount As Integer
        Dim row As Integer
        Dim Filter As String
        Dim updateNeed As Boolean
        Dim updateCount As Integer

        ' Page numbers are 1-based and PanelName is 0-based, so on page 2 this reads PanelName(1)
        ' and the prompt becomes "第二面のデータを削除します。".
        panelstr = PanelName(PanelNum - 1)
        msgtxt = panelstr & "のデータを削除します。"

        Cursor.Current = Cursors.WaitCursor

        Select Case PanelNum
            Case 1
                result = MsgBox(msgtxt, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")

                If result = MsgBoxResult.Yes Then

                    ' The filter is built by string concatenation: SelectIndex 42 gives "HousingID
                    ' = 42", leaving only the current record's rows in the view.
                    Filter = "HousingID = " + SelectIndex.ToString()
                    '----- データビューのフィルタリング
                    DataView74.RowFilter = Filter

                    '----- 行数を取り出す
                    rowcount = DataView74.Count()
                    '----- 行数分の行を削除する（通常は１行、まれに複数行）
                    If rowcount > 0 Then
                        ' Index 0 is deleted on each pass, because a deleted row drops out of the
                        ' view's current rows and the next row moves to position 0. With two
                        ' matching rows, the loop deletes (0) twice and the view ends empty.
                        For row = 0 To rowcount - 1
                            DataView74(0).Delete()
                        Next
                    End If

                    '----- データセットに変更があればデータベースを更新
                    updateNeed = dsShinseikun.HasChanges()
                    If updateNeed = True Then
                        ' Update writes the deletions in Table74 to the database through
                        ' odaShinseikun74; updateCount receives the number of rows affected.
                        updateCount = odaShinseikun74.Update(dsShinseikun, "Table74")
                    End If

                    ' Redisplaying after the deletion finds no matching row, so EditPage01 adds a
                    ' fresh blank row with the same HousingID and the page shows empty fields.
                    EditPage01()

                End If
            Case 2
                result = MsgBox(msgtxt, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
                If result = MsgBoxResult.Yes Then

                    Filter = "HousingID = " + SelectIndex.ToString()
                    '----- データビューのフィルタリング
                    DataView75.RowFilter = Filter

                    '----- 行数を取り出す
                    rowcount = DataView75.Count()
                    '----- 行数分の行を削除する（通常は１行、まれに複数行）
                    If rowcount > 0 Then
                        For row = 0 To rowcount - 1
                            DataView75(0).Delete()
                        Next
                    End If

                    '----- データセットに変更があればデータベースを更新
                    updateNeed = dsShinseikun.HasChanges()
                    If updateNeed = True Then
                        ' Same write-back for Table75 through odaShinseikun75, after which
                        ' EditPage02 likewise adds a blank row for the record.
                        updateCount = odaShinseikun75.Update(dsShinseikun, "Table75")
                    End If

                    '----- データを再表示
                    EditPage02()
                End If
        End Select

        Cursor.Current = Cursors.Default
    End Sub

    '*****************************************************
    '******   このページのデータをクリアボタン押下   *******
    '*****************************************************
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim result As Integer

        ' Only Yes continues; No closes the dialog with nothing cleared.
        result = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "クリア")

        If result <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        Select Case PanelNum
            Case 1
                ' ClearPanel receives the page number itself, 1 or 2, not the zero-based PanelName
                ' index.
                ClearPanel(1)
            Case 2
                ClearPanel(2)
        End Select

        Cursor.Current = Cursors.Default
    End Sub

    '*****************************************************
    '******  印刷プレビュー・ファイル作成・閉じる押下 *******
    '*****************************************************
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button15.Click, Button14.Click
        ' Dispatch uses each button's TabIndex, read late-bound from sender, so Button11 to
        ' Button15 must keep tab indexes 11 to 15. Changing one in the designer sends its click to
        ' no action or to another button's action.
        Select Case sender.tabindex
            Case 11       '---- 印刷プレビュー
                ' Argument 0 opens the preview only; 1 first asks for a printer in HousingPrint.
                HousingPrint(0)
            Case 12       '---- 印刷プレビュー・印刷
                HousingPrint(1)
            Case 13       '---- FDへファイルを作成
                HousingMakeFD()
            Case 14
                ' A new Control is passed as the parent for the help window, and the topic path is
                ' resolved against HelpProvider1's namespace.
                Help.ShowHelp(New Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form44.html")
            Case 15       '---- 閉じる
                Dim updateCount As Long

                '----- 現在のデータをデータセットに置く
                BindingContext.Item(DataView74).EndCurrentEdit()
                BindingContext.Item(DataView75).EndCurrentEdit()
                Dim needupdate As Integer
                needupdate = dsShinseikun.HasChanges()
                ' HasChanges also reports the blank rows that EditPage01 and EditPage02 add when a
                ' record had none, so the save prompt can appear even when nothing was typed.
                If needupdate = True Then
                    Dim result As Integer
                    result = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "閉じる")
                    If result = MsgBoxResult.Yes Then
                        Cursor.Current = Cursors.WaitCursor
                        '----- データベースに反映
                        Try
                            ' Table74 is written before Table75. If either update throws, the
                            ' message is shown and the sub exits before any disposal or Close, so
                            ' the form stays open and the user can try again.
                            updateCount = odaShinseikun74.Update(dsShinseikun, "Table74")
                            updateCount = odaShinseikun75.Update(dsShinseikun, "Table75")
                        Catch ex As Exception
                            Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        Cursor.Current = Cursors.Default

                    End If
                End If

                ' Reached after a successful save, a No answer, or no changes at all. The views
                ' and adapters are disposed before Close, so nothing on this form may use them
                ' afterwards.
                DataView2.Dispose()
                DataView3.Dispose()
                DataView74.Dispose()
                DataView75.Dispose()

                '----- データアダプタの使用終了
                odaShinseikun2.Dispose()
                odaShinseikun3.Dispose()
                odaShinseikun74.Dispose()
                odaShinseikun75.Dispose()
                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei4.Dispose()
                odaShinsei9.Dispose()
                odaShinsei10.Dispose()
                odaMail.Dispose()


                Me.Close()
        End Select
    End Sub

    '*****************************************************
    '**********     印刷プレビュー・印刷       ***********
    '*****************************************************
    Private Sub HousingPrint(ByVal sw As Integer)
        Dim fm As PrintForm15

        ' With no printer name set, the method returns silently for both preview and print.
        If CurrentPrinterName = "" Then
            Exit Sub
        End If

        ' sw is stored in PrintSwitch rather than passed to PrintForm15, so it is set before the
        ' form is created. A value of 1 also shows the print dialog first, where Cancel aborts.
        PrintSwitch = sw

        If PrintSwitch = 1 Then
            If PrintDialog.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        fm = New PrintForm15
        ' ShowDialog blocks until the print form closes, and the form is disposed right after.
        fm.ShowDialog()
        fm.Dispose()
    End Sub

    '*****************************************************
    '**********     FDへファイルを作成       ***********
    '*****************************************************
    Private Sub HousingMakeFD()

    End Sub

    '******************************************************
    '*****             面の表示               *************
    '******************************************************
#Region "   面の表示"
    Private Sub SetPanel()
        ' Only pages 1 and 2 have a display routine; any other PanelNum leaves the current panel
        ' as it is.
        Select Case PanelNum
            Case 1
                EditPage01()
            Case 2
                EditPage02()
        End Select

    End Sub

    '****************************************************
    '******           EditPage01               **********
    '****************************************************
    Private Sub EditPage01()
        Dim rowcount As Integer
        Dim filter As String
        Dim dr As DataRowView


        Cursor.Current = Cursors.WaitCursor

        ' LayerEnabled ends True only when an existing row is found; when a blank row has to be
        ' added, it stays False.
        LayerEnabled = False
        filter = "HousingID = " + SelectIndex.ToString
        DataView74.RowFilter = filter
        rowcount = DataView74.Count

        If rowcount > 0 Then
            ' Setting the binding position to 0 shows the first matching row; when several rows
            ' share this HousingID, the others are not displayed.
            Me.BindingContext.Item(DataView74).Position = 0
            LayerEnabled = True
        Else
            ' When the record has no row, one is added carrying SelectIndex and committed with
            ' EndEdit, so the bound controls have a row to edit. The row exists only in the data
            ' set until an Update writes it.
            dr = DataView74.AddNew()

            dr("HousingID") = SelectIndex
            dr.EndEdit()
        End If

        '----- パネルを最前面へ移動
        Panel10.BringToFront()
        '----- 表示
        Button7.Visible = True

        '----- 前の面へボタン表示
        Button001.Visible = True

        '----- 次の面へボタン表示
        Button002.Visible = True

        '----- パネルの[2][3]を変更して表示
        ToolTip1.SetToolTip(Button2, Msg(0))
        ' Button2 and Button3 get their tooltips again each time a page is shown, using Msg(0) and
        ' Msg(1) from load.
        ToolTip1.SetToolTip(Button3, Msg(1))

        Button2.Visible = True
        Button3.Visible = True

        TextBox001.Text = "第一面"
        TextBox001.Visible = True

        Cursor.Current = Cursors.Default
        ' Focus is set last, after the panel is in front and the cursor is restored.
        TextBox101.Focus()
    End Sub

    '****************************************************
    '******           EditPage02               **********
    '****************************************************
    Private Sub EditPage02()
        Dim rowcount As Integer
        Dim filter As String
        Dim dr As DataRowView
        Dim selindex As Integer

        Cursor.Current = Cursors.WaitCursor

        LayerEnabled = False
        filter = "HousingID = " + SelectIndex.ToString
        DataView75.RowFilter = filter
        rowcount = DataView75.Count
        If rowcount > 0 Then
            Me.BindingContext.Item(DataView75).Position = 0
            LayerEnabled = True
        Else
            ' Same pattern as EditPage01, applied to DataView75: an existing row becomes current,
            ' otherwise a blank row keyed by SelectIndex is added.
            dr = DataView75.AddNew()
            dr("HousingID") = SelectIndex
            dr.EndEdit()
        End If

        '----- パネルを最前面へ移動
        Panel20.BringToFront()
        '----- 前の面へボタン表示
        Button001.Visible = True

        '----- 次の面へボタン表示
        Button002.Visible = True

        '----- パネルの[2][3]を変更して表示
        ToolTip1.SetToolTip(Button2, Msg(0))
        ToolTip1.SetToolTip(Button3, Msg(1))
        Button2.Visible = True
        Button3.Visible = True

        '-----申請書データ参照ボタン表示
        Button7.Visible = True

        TextBox001.Text = "第二面"
        TextBox001.Visible = True

        '-----チェックボックスの表示
        If Label205.Text = "" Then
            ' An empty Label205 counts as 0; any other text must be numeric, because CInt throws
            ' on text it cannot convert. Label209 below follows the same rule.
            selindex = 0
        Else
            selindex = CInt(Label205.Text)
        End If
        ' These calls run after the row for SelectIndex has been made current above.
        SetCheckBox04(selindex)

        If Label209.Text = "" Then
            selindex = 0
        Else
            selindex = CInt(Label209.Text)
        End If
        SetCheckBox05Sub(selindex)

        '-----建築面積、延べ面積の合計
        DispConstAreaTotal23()
        DispTotalAreaTotal23()

        Cursor.Current = Cursors.Default
        ComboBox201.Focus()

    End Sub

#End Region

    '*****************************************************
    '**********      カレンダー選択入力         *********
    '*****************************************************
    '******  日付入力ボタン押下(Button101)          ******       
    '*****************************************************
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' DispFlag(0) belongs to this calendar; the other popup buttons use slots 1 to 7 the same
        ' way. A zero slot means show: the calendar is placed just below TextBox103, the page-one
        ' lists are hidden, the flags are reset, and this slot is set to 1 afterwards, so the next
        ' click takes the Else path and hides the calendar.
        If DispFlag(0) = 0 Then
            MonthCalendar1.Left = TextBox103.Left
            MonthCalendar1.Top = TextBox103.Top + TextBox103.Height
            ' TabIndex 7101 is the marker the DateSelected handler uses to send the date to
            ' TextBox103 to 105, so it must match the Case value there.
            MonthCalendar1.TabIndex = 7101
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1511.Visible = False
            ListBox1521.Visible = False
            ListBox1531.Visible = False
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If
    End Sub

    '*****************************************************
    '******  住所入力ボタン押下(Button102)          ******       
    '*****************************************************
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        ' Same toggle with slot 1: ListBox1511 opens just below TextBox106, and the calendar and
        ' the other page-one lists close.
        If DispFlag(1) = 0 Then
            ListBox1511.Left = TextBox106.Left
            ListBox1511.Top = TextBox106.Top + TextBox106.Height
            ListBox1511.TabIndex = 1512
            ListBox1511.BringToFront()
            ListBox1511.Visible = True
            ListBox1521.Visible = False
            ListBox1531.Visible = False
            MonthCalendar1.Visible = False

            ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1511.Visible = False
            ClearDispFlag()
        End If
    End Sub

    '*****************************************************
    '******   代理者選択ボタン押下(Button103)       ******       
    '*****************************************************
    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        ' Slot 2: ListBox1521 opens at Edit108's own position, covering it rather than sitting
        ' below it.
        If DispFlag(2) = 0 Then
            ListBox1521.Left = Edit108.Left
            ListBox1521.Top = Edit108.Top
            ListBox1521.TabIndex = 1521
            ListBox1521.BringToFront()
            ListBox1521.Visible = True
            ListBox1511.Visible = False
            ListBox1531.Visible = False
            MonthCalendar1.Visible = False

            ClearDispFlag()
            DispFlag(2) = 1
        Else
            ListBox1521.Visible = False
            ClearDispFlag()
        End If
    End Sub

    '*****************************************************
    '******   主任技術者選択ボタン押下(Button104)   ******       
    '*****************************************************
    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        ' Slot 3: ListBox1531 opens over ComboBox114 and hides the other page-one popups.
        If DispFlag(3) = 0 Then
            ListBox1531.Left = ComboBox114.Left
            ListBox1531.Top = ComboBox114.Top
            ListBox1531.TabIndex = 1531
            ListBox1531.BringToFront()
            ListBox1531.Visible = True
            ListBox1511.Visible = False
            ListBox1521.Visible = False
            MonthCalendar1.Visible = False

            ClearDispFlag()
            DispFlag(3) = 1
        Else
            ListBox1531.Visible = False
            ClearDispFlag()
        End If
    End Sub

    '*****************************************************
    '******  住所入力ボタン押下(Button201)          ******       
    '*****************************************************
    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        ' Slot 4: ListBox2511 opens under ComboBox201. Button202 moves the same list box under
        ' ComboBox203 using slot 5, and the TabIndex differs between the two: 2511 here, 2512
        ' there.
        If DispFlag(4) = 0 Then
            ListBox2511.Left = ComboBox201.Left
            ListBox2511.Top = ComboBox201.Top + ComboBox201.Height
            ListBox2511.TabIndex = 2511
            ListBox2511.BringToFront()
            ListBox2511.Visible = True
            ListBox2521.Visible = False
            MonthCalendar2.Visible = False
            ClearDispFlag()
            DispFlag(4) = 1
        Else
            ListBox2511.Visible = False
            ClearDispFlag()
        End If
    End Sub
    '*****************************************************
    '******  住所入力ボタン押下(Button202)          ******       
    '*****************************************************
    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        ' Slot 5: the shared ListBox2511 is repositioned under ComboBox203 and marked with
        ' TabIndex 2512.
        If DispFlag(5) = 0 Then
            ListBox2511.Left = ComboBox203.Left
            ListBox2511.Top = ComboBox203.Top + ComboBox203.Height
            ListBox2511.TabIndex = 2512
            ListBox2511.BringToFront()
            ListBox2511.Visible = True
            ListBox2521.Visible = False
            MonthCalendar2.Visible = False
            ClearDispFlag()
            DispFlag(5) = 1
        Else
            ListBox2511.Visible = False
            ClearDispFlag()
        End If
    End Sub
    '*****************************************************
    '******   構造名選択ボタン押下(Button203)       ******       
    '*****************************************************
    Private Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
        ' Slot 6: ListBox2521 opens under ComboBox211, and the page-two address list and calendar
        ' close.
        If DispFlag(6) = 0 Then
            ListBox2521.Left = ComboBox211.Left
            ListBox2521.Top = ComboBox211.Top + ComboBox211.Height
            ListBox2521.TabIndex = 2521
            ListBox2521.BringToFront()
            ListBox2521.Visible = True
            ListBox2511.Visible = False
            MonthCalendar2.Visible = False

            ClearDispFlag()
            DispFlag(6) = 1
        Else
            ListBox2521.Visible = False
            ClearDispFlag()
        End If
    End Sub

    '*****************************************************
    '******  日付入力ボタン押下(Button204)          ******       
    '*****************************************************
    Private Sub Button204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button204.Click
        ' Slot 7: the page-two calendar opens below TextBox225, marked 7201 for the DateSelected
        ' handler.
        If DispFlag(7) = 0 Then
            MonthCalendar2.Left = TextBox225.Left
            MonthCalendar2.Top = TextBox225.Top + TextBox225.Height
            MonthCalendar2.TabIndex = 7201
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True
            ListBox2511.Visible = False
            ListBox2521.Visible = False
            ClearDispFlag()
            DispFlag(7) = 1
        Else
            MonthCalendar2.Visible = False
            ClearDispFlag()
        End If
    End Sub

    '*****************************************************
    '******  カレンダー 日付選択(MixedControls)         ******       
    '*****************************************************
    Private Sub MixedControls_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected, MonthCalendar2.DateSelected
        Dim year As Integer
        Dim month As Integer
        Dim day As Integer
        Dim tabIdx As Integer

        ' Only e.Start is used; for a single-day selection, Start and End are the same date.
        year = e.Start.Year
        month = e.Start.Month
        day = e.[Start].Day
        ' TabIndex, read late-bound from sender, tells which calendar fired. 7101 and 7201 were
        ' set by Button101 and Button204, and any other value does nothing.
        tabIdx = sender.tabindex

        Select Case tabIdx
            Case 7101
                ' The year is written as the calendar year minus 1988, with month and day
                ' unpadded, so selecting 2005-03-07 writes 17, 3 and 7. The calendar then hides
                ' and the flags are reset, so the next button click opens it again.
                TextBox103.Text = (year - 1988).ToString
                TextBox104.Text = month.ToString
                TextBox105.Text = day.ToString
                MonthCalendar1.Visible = False
                ClearDispFlag()
            Case 7201
                ' Same conversion for the page-two fields: selecting 2010-11-20 writes 22, 11 and
                ' 20 into TextBox225 to 227.
                TextBox225.Text = (year - 1988).ToString
                TextBox226.Text = month.ToString
                TextBox227.Text = day.ToString
                MonthCalendar2.Visible = False
                ClearDispFlag()

            End Select
    End Sub


End Class
