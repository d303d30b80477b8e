' Runs a two-page entry form for an elevator confirmation application, whose fields are bound to
' rows of Table64 (page one) and Table65 plus Table65-1 (page two), all filtered by the current
' HousingID. Load fills the lookup lists and datasets, then SetPanel shows the page held in
' PanelNum, and the previous/next buttons move PanelNum between 1 and 2. The EditPage routines
' make sure a row exists for the current housing so the bound controls always have a target.
' Delete, clear and reference actions act on whichever page is current. Closing commits pending
' edits, can save the three edited tables, then disposes the views and adapters.
Option Strict Off
Option Explicit On

Imports C1.Win.C1FlexGrid
Imports System.Data.OleDb
Imports GrapeCity.Win.Input
Imports System.Drawing.Printing

Partial Public Class AppliForm02
	Inherits System.Windows.Forms.Form
    Private Sub AppliForm02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden while dozens of lists and datasets are filled, and is shown again
        ' just before SetPanel.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        '「閉じる」ボタンの初期設定
        Button13.Enabled = False
        '「申請書出力」ボタンの初期設定（モードに依存）
        If RunMode = -1 Then                               '入力モード
            ' RunMode -1 disables printing. RunMode 1 and any other value enable it, so an unset
            ' mode still allows printing.
            Button12.Enabled = False
        ElseIf RunMode = 1 Then                            '出力モード
            Button12.Enabled = True
        Else                                               '指定なし（保険）
            Button12.Enabled = True
        End If

        PanelName(0) = "第一面"
        PanelName(1) = "第二面"

        '帳票ヘッダー名設定
        Me.Text = "確認申請書（昇降機）"

        ' Pressing Enter in these input controls moves focus to the next control instead of being
        ' taken as input.
        Edit2001.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2003.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2015.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2027.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2040.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2053.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2066.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2075.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit2081.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)

        ' Msg(0) repeats the unsaved-changes text used when closing. The other entries become
        ' tooltip texts below.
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

        '各ボタンに対するTooltipの設定
        ToolTip1.SetToolTip(Me.Button001, "前の面")
        ' Several buttons share one text: Msg(8) is reused for four buttons and Msg(13) for the
        ' calendar buttons.
        ToolTip1.SetToolTip(Me.Button002, "次の面")
        ToolTip1.SetToolTip(Me.Button1, Msg(2))
        ToolTip1.SetToolTip(Me.Button2, Msg(3))
        ToolTip1.SetToolTip(Me.Button4, Msg(4))

        ToolTip1.SetToolTip(Me.Button1001, Msg(13))
        ToolTip1.SetToolTip(Me.Button1002, Msg(6))

        ToolTip1.SetToolTip(Me.Button2301, Msg(5))
        ToolTip1.SetToolTip(Me.Button2302, Msg(7))
        ToolTip1.SetToolTip(Me.Button2303, Msg(8))
        ToolTip1.SetToolTip(Me.Button2304, Msg(8))
        ToolTip1.SetToolTip(Me.Button2305, Msg(8))
        ToolTip1.SetToolTip(Me.Button2306, Msg(8))
        ToolTip1.SetToolTip(Me.Button2307, Msg(9))
        ToolTip1.SetToolTip(Me.Button2308, Msg(12))
        ToolTip1.SetToolTip(Me.Button2309, Msg(10))
        ToolTip1.SetToolTip(Me.Button2310, Msg(13))
        ToolTip1.SetToolTip(Me.Button2311, Msg(13))    '2011.03.06追加
        ToolTip1.SetToolTip(Me.Button2312, Msg(13))    '2011.03.06追加
        ToolTip1.SetToolTip(Me.Button2313, Msg(11))    '2011.03.06追加
        ToolTip1.SetToolTip(Me.Button2314, Msg(13))
        ToolTip1.SetToolTip(Me.Button2315, Msg(11))

        Dim i As Integer

        ' These five lists get one extra leading entry, so their indexes are shifted by one
        ' compared with the plain Kenmei lists.
        ComboBox2008.Items.Add("大臣")
        ComboBox2020.Items.Add("大臣")
        ComboBox2033.Items.Add("大臣")
        ComboBox2046.Items.Add("大臣")
        ComboBox2059.Items.Add("大臣")

        '2011.03.02
        For i = 0 To 46
            ' Entries 0 to 46 are added to every list, with a suffix for the lists that began with
            ' the extra entry. Entry 47 is appended afterwards without that suffix.
            ComboBox2004.Items.Add(Kenmei(i))
            ComboBox2008.Items.Add(Kenmei(i) & "知事")
            ComboBox2012.Items.Add(Kenmei(i))
            ComboBox2016.Items.Add(Kenmei(i))
            ComboBox2020.Items.Add(Kenmei(i) & "知事")
            ComboBox2024.Items.Add(Kenmei(i))
            ComboBox2028.Items.Add(Kenmei(i))
            ComboBox2033.Items.Add(Kenmei(i) & "知事")
            ComboBox2037.Items.Add(Kenmei(i))
            ComboBox2041.Items.Add(Kenmei(i))
            ComboBox2046.Items.Add(Kenmei(i) & "知事")
            ComboBox2050.Items.Add(Kenmei(i))
            ComboBox2054.Items.Add(Kenmei(i))
            ComboBox2059.Items.Add(Kenmei(i) & "知事")
            ComboBox2063.Items.Add(Kenmei(i))
            ComboBox2067.Items.Add(Kenmei(i))
            ComboBox2072.Items.Add(Kenmei(i) & "知事")
            ComboBox2076.Items.Add(Kenmei(i))
            ComboBox2079.Items.Add(Kenmei(i))
        Next i

        ' Kenmei(47) goes last in every list, in its raw form, including the suffixed lists.
        ComboBox2004.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2008.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2012.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2016.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2020.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2024.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2028.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2033.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2037.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2041.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2046.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2050.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2054.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2059.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2063.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2067.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2072.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2076.Items.Add(Kenmei(47))     '2011.03.02
        ComboBox2079.Items.Add(Kenmei(47))     '2011.03.02

        ' Only the first four Shikakumei entries (0 to 3) are offered.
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
        Next

        For i = 0 To 3
            ComboBox2085.Items.Add(ElevatorKind(i))
        Next

        For i = 0 To 3
            ComboBox2086.Items.Add(ElevatorUse(i))
        Next

        ' Gives the choices "1" to "20". The empty item appended after them lets the field be set
        ' back to blank, and it sits at index 20.
        For i = 1 To 20
            ComboBox2097.Items.Add(CStr(i))
            ComboBox2102.Items.Add(CStr(i))
        Next i

        ComboBox2097.Items.Add("")
        ComboBox2102.Items.Add("")

        '■データセット設定
        odaShinseikun1.Fill(dsShinseikun, "Table1")
        ' Only Table64, Table65 and Table65-1 are written back later. The other filled tables are
        ' only read on this form.
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        odaShinseikun2_2.Fill(dsShinseikun, "Table2-2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun64.Fill(dsShinseikun, "Table64")
        odaShinseikun65.Fill(dsShinseikun, "Table65")
        odaShinseikun65_1.Fill(dsShinseikun, "Table65-1")    '2011.03.14

        ' The ShareTBL tables in dsShinsei are shared lookup data, and none of them is updated on
        ' this form.
        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei3.Fill(dsShinsei, "ShareTBL4")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")
        odaShinsei8.Fill(dsShinsei, "ShareTBL9")
        odaShinsei10.Fill(dsShinsei, "ShareTBL11")

        '================================
        '■各種オブジェクトのバインド
        '================================

        '■郵便番号テーブル（事務所等）
        odaMail.Fill(dsMail, "郵便番号テーブル")

        ' The row count comes from the binding manager for ShareTBL11, which matches the table's
        ' row count when no filter is set.
        Dim cnt As Integer = Me.BindingContext(dsShinsei, "ShareTBL11").Count

        If cnt > 0 Then

            ' Erase and ReDim rebuild adrs1 and adrs2 from scratch. ReDim(cnt) gives cnt+1 slots,
            ' so with 3 rows the indexes run 0 to 3 and the last slot stays unused.
            Erase adrs1
            Erase adrs2

            ReDim adrs1(cnt)
            ReDim adrs2(cnt)

            For i = 0 To cnt - 1
                ' Null address parts become empty strings, so the concatenation below never fails.
                ' For example, Address1 "A" with a null Address2 shows as "A".
                If IsDBNull(dsShinsei.ShareTBL11.Rows(i)("Address1")) Then
                    adrs1(i) = ""
                Else
                    adrs1(i) = dsShinsei.ShareTBL11.Rows(i)("Address1")
                End If
                If IsDBNull(dsShinsei.ShareTBL11.Rows(i)("Address2")) Then
                    adrs2(i) = ""
                Else
                    adrs2(i) = dsShinsei.ShareTBL11.Rows(i)("Address2")
                End If
                ' ListBox2261 item i is the joined address of row i, so list indexes line up with
                ' adrs1/adrs2 and the ShareTBL11 row order.
                ListBox2261.Items.Add(adrs1(i) & adrs2(i))
            Next i
        End If

        '前の面・次の面ボタンを非表示(SetPanelの中で表示されます）
        Button001.Visible = False
        ' These navigation controls are hidden during load and made visible again by EditPage01
        ' and EditPage02.
        Button002.Visible = False
        TextBox001.Visible = False

        ' Resets the popup flags, so neither the calendar nor the name list counts as open.
        Call ClearDispFlag()   '2011.06.22

        ' Load always starts on page one, whatever page was shown before.
        PanelNum = 1

        ' The header label joins the current housing name and the application name with " - ".
        Label001.Text = CurrentHousingName & " - " & ApplicationName

        Cursor.Current = Cursors.Default

        Me.Visible = True

        ' SetPanel is called after the form becomes visible, so focusing a control inside EditPage
        ' works.
        Call SetPanel()

    End Sub
    
    Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click
        ' PanelNum is kept within 1 to 2, so pressing previous on page one does nothing.
        If PanelNum > 1 Then
            PanelNum = PanelNum - 1
            Call SetPanel()
        End If
    End Sub
    Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click
        ' Two is the highest page, so pressing next on page two does nothing.
        If PanelNum < 2 Then
            PanelNum = PanelNum + 1
            Call SetPanel()
        End If
    End Sub
    
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Ret As Integer
        '2011.01.18
        Ret = MsgBox("確認申請書（建築物）のデータを参照します。", vbApplicationModal + vbQuestion + vbOKCancel, "参照（確認申請書・建築物）")
        If Ret = vbOK Then
            ' The reference copy is chosen by the page currently shown. Any other PanelNum value
            ' does nothing.
            Select Case PanelNum
                Case 1
                    Call Reference01()
                Case 2
                    Call Reference02()
            End Select
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim i As Integer
        Dim Ret As Integer

        '----------------------------------------------
        '2011.02.02
        Dim SqlStr As String
        Dim rc As Integer
        Dim dataCount As Integer
        Dim upfg As Boolean
        '----------------------------------------------

        Ret = MsgBox("この面のデータを削除します。", vbApplicationModal + vbQuestion + vbYesNo, "削除")
        If Ret <> vbYes Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        Select Case PanelNum

            ' Page one only touches Table64 rows for the current HousingID, for example "HousingID
            ' = 12".
            Case 1
                SqlStr = "HousingID = " & SelectIndex
                DataView64.RowFilter = SqlStr
                dataCount = DataView64.Count

                If dataCount > 0 Then
                    For i = 0 To dataCount - 1
                        ' Index 0 is deleted each time because a deleted row drops out of the
                        ' filtered view, so the next row moves to position 0. Deleting (i) instead
                        ' would skip rows.
                        DataView64(0).Delete()
                    Next
                    ' HasChanges covers the whole dataset, so the Update below can run even when
                    ' other tables hold the changes. Only Table64 is written by that call.
                    upfg = dsShinseikun.HasChanges()
                    If upfg = True Then
                        rc = odaShinseikun64.Update(dsShinseikun, "Table64")
                    End If
                End If
                ' The view is now empty, so EditPage01 adds a new blank row for the current
                ' HousingID and the page shows as empty.
                Call EditPage01()

            Case 2 '2011.02.02 
                SqlStr = "HousingID = " & SelectIndex
                DataView65.RowFilter = SqlStr
                dataCount = DataView65.Count

                If dataCount > 0 Then
                    For i = 0 To dataCount - 1
                        DataView65(0).Delete()
                    Next
                    upfg = dsShinseikun.HasChanges()
                    If upfg = True Then
                        rc = odaShinseikun65.Update(dsShinseikun, "Table65")
                    End If
                End If

                '2011.03.14
                DataView65_1.RowFilter = SqlStr
                dataCount = DataView65_1.Count

                If dataCount > 0 Then
                    For i = 0 To dataCount - 1
                        DataView65_1(0).Delete()
                    Next
                    upfg = dsShinseikun.HasChanges()
                    If upfg = True Then
                        rc = odaShinseikun65_1.Update(dsShinseikun, "Table65-1")
                    End If
                End If

                ' Rebuilds page two, adding a new blank row to each of its two tables.
                Call EditPage02()

        End Select

        Cursor.Current = Cursors.Default

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Ret As Integer
        Ret = MsgBox("この画面のデータをクリアします。", vbApplicationModal + vbQuestion + vbYesNo, "クリア")
        ' Clearing is handed to ClearPanel with the current page number. Unlike delete, it does
        ' not write to the database here.
        If Ret = vbYes Then
            Cursor.Current = Cursors.WaitCursor
            Select Case PanelNum
                Case 1
                    Call ClearPanel(1)
                Case 2
                    Call ClearPanel(2)
            End Select
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        Dim Ret As Integer
        ' Late-bound TabIndex (allowed by Option Strict Off) chooses the action, so each handled
        ' button must keep the TabIndex named in its Case.
        Select Case sender.tabindex
            Case 11
                Call HousingPrint(0)            'プレビュー
            Case 12
                Call HousingPrint(1)            '印刷
            Case 13
                Call HousingMakeFD()            'フロッピー作成
            Case 14
                Help.ShowHelp(New Control(), Me.HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form0401.html")
            Case 15                         '閉じる

                ' EndCurrentEdit pushes values still being edited in bound controls into the rows,
                ' so the HasChanges check below sees them.
                Me.BindingContext(DataView64).EndCurrentEdit()
                Me.BindingContext(DataView65).EndCurrentEdit()
                Me.BindingContext(DataView65_1).EndCurrentEdit()

                ' CInt(True) is -1 in Visual Basic, so -1 means the dataset has unsaved changes. A
                ' blank row added by EditPage also counts as a change, so this prompt can appear
                ' even when the user typed nothing.
                Ret = CInt(dsShinseikun.HasChanges)
                If Ret = -1 Then
                    Ret = MsgBox("編集結果が保存されていません。保存しますか？", vbApplicationModal + vbQuestion + vbYesNo, "閉じる")
                    If Ret = vbYes Then
                        Dim cnt As Long
                        'カレントセルのCommmitはソースコードで実施
                        Cursor.Current = Cursors.WaitCursor

                        ' The three tables are saved in order. If one fails, the message is shown
                        ' and the sub exits before anything is disposed, so the form stays open
                        ' with its data still there.
                        Try
                            cnt = odaShinseikun64.Update(dsShinseikun, "Table64")
                            cnt = odaShinseikun65.Update(dsShinseikun, "Table65")
                            cnt = odaShinseikun65_1.Update(dsShinseikun, "Table65-1")
                        Catch ex As Exception
                            Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try

                        Cursor.Current = Cursors.Default

                    End If
                End If

                '■DataViewのDispose
                DataView1.Dispose()
                DataView2.Dispose()
                DataView2_2.Dispose()
                DataView3.Dispose()
                DataView64.Dispose()
                DataView65.Dispose()
                DataView65_1.Dispose()

                '■DataAdapterのDispose
                odaShinseikun1.Dispose()
                odaShinseikun2.Dispose()
                odaShinseikun2_2.Dispose()
                odaShinseikun3.Dispose()
                odaShinseikun64.Dispose()
                odaShinseikun65.Dispose()
                odaShinseikun65_1.Dispose()
                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei3.Dispose()
                odaShinsei4.Dispose()
                odaShinsei8.Dispose()
                odaShinsei10.Dispose()
                odaMail.Dispose()
                Me.Close()
        End Select
    End Sub
    
    Private Sub HousingPrint(ByVal sw As Integer)

        ' Without a current printer name, neither preview nor print opens.
        If CurrentPrinterName = "" Then Exit Sub

        ' PrintSwitch is set before PrintForm02 is created, so the value is already in place when
        ' that form opens.
        PrintSwitch = sw '//0…プレビュー／1…印刷（-1…入力終了）
        If PrintSwitch = 1 Then
            ' Only real printing asks for a printer through the dialog. Preview (0) skips it.
            If PrintDialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        Dim Print As New PrintForm02
        ' Shown modally, so this form waits until printing or preview is finished, and the print
        ' form is disposed right after it closes.
        Print.ShowDialog()
        Print.Dispose()

    End Sub

    Private Sub HousingMakeFD()

    End Sub

    '=======================================================================================
    '// 共通処理
    '=======================================================================================

    Private Sub SetPanel()

        ' Any PanelNum other than 1 or 2 leaves the display unchanged.
        Select Case PanelNum
            Case 1
                EditPage01()
            Case 2
                EditPage02()
        End Select

    End Sub

    Private Sub EditPage01()

        Cursor.Current = Cursors.WaitCursor

        '■カレントデータのフィルタリングとグリッドの初期セット
        LayerEnabled = False

        Dim SqlStr As String
        'Ver1.0.5.0 2011.06.0.4
        SqlStr = "HousingID = " & SelectIndex

        Dim rvd As DataRowView
        Dim k As Integer

        ' The filter is set on every visit, so the view follows the current SelectIndex even if it
        ' changed since the last visit.
        DataView64.RowFilter = SqlStr
        k = DataView64.Count
        If k > 0 Then
            ' The binding moves to the first matching row. If there are several rows for the
            ' housing, only the first is edited.
            Me.BindingContext(DataView64).Position = 0
            LayerEnabled = True
        Else
            ' With no stored row, a new row is added with its HousingID set. EndEdit commits it to
            ' the table so the bound controls have a row and the save on close can insert it.
            rvd = DataView64.AddNew()
            rvd("HousingID") = SelectIndex
            rvd.EndEdit()
        End If

        ' The pages are stacked panels, and the one brought to the front is the one shown.
        Panel10.BringToFront()

        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button2.Visible = True

        'Ver1.0.5.0 2011.06.0.4
        Button4.Visible = True

        TextBox001.Text = "第一面" : TextBox001.Visible = True

        Cursor.Current = Cursors.Default

        ' Focus goes to the first input on page one.
        TextBox1001.Focus()

    End Sub

    Private Sub EditPage02()

        Cursor.Current = Cursors.WaitCursor

        '■カレントデータのフィルタリングとグリッドの初期セット
        LayerEnabled = False

        '2011.02.02 ->
        Dim SqlStr As String
        Dim rvd As DataRowView
        Dim k As Integer

        ' Page two is backed by two tables, and each one is filtered and given a row on its own.
        SqlStr = "HousingID = " & SelectIndex

        DataView65.RowFilter = SqlStr
        k = DataView65.Count
        If k > 0 Then
            Me.BindingContext(DataView65).Position = 0
            ' LayerEnabled ends True if either table already had a row, because the second check
            ' never sets it back to False.
            LayerEnabled = True
        Else
            rvd = DataView65.AddNew()
            rvd("HousingID") = SelectIndex
            rvd.EndEdit()
        End If

        DataView65_1.RowFilter = SqlStr
        k = DataView65_1.Count
        If k > 0 Then
            Me.BindingContext(DataView65_1).Position = 0
            LayerEnabled = True
        Else
            ' Table65-1 gets its own blank row when it is empty, even if Table65 already had one.
            rvd = DataView65_1.AddNew()
            rvd("HousingID") = SelectIndex
            rvd.EndEdit()
        End If
        '<- 2011.02.02

        Panel20.BringToFront()

        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button2.Visible = True

        'Ver1.0.5.0 2011.06.04
        Button4.Visible = True

        TextBox001.Text = "第二面" : TextBox001.Visible = True

        Cursor.Current = Cursors.Default

        ' Focus goes to the first input on page two.
        Edit2001.Focus()

    End Sub

    Private Sub Button1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1001.Click
        ' DispFlag(0) marks the calendar as open. Clicking again closes it and clears every flag.
        If Me.DispFlag(0) = 0 Then
            ' The calendar is placed directly below TextBox1002, at that box's left edge.
            Me.MonthCalendar1001.Left = TextBox1002.Left
            Me.MonthCalendar1001.Top = TextBox1002.Top + TextBox1002.Height
            Me.MonthCalendar1001.TabIndex = 1101
            Me.MonthCalendar1001.BringToFront()
            Me.MonthCalendar1001.Visible = True
            ' Only one popup is shown at a time, so opening the calendar hides the name list.
            ' ClearDispFlag runs before the own flag is set so that only this flag stays set.
            Me.ListBox1101.Visible = False
            Call ClearDispFlag()
            Me.DispFlag(0) = 1
        Else
            Me.MonthCalendar1001.Visible = False
            Call ClearDispFlag()
        End If
    End Sub
    Private Sub Button1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1002.Click
        ' Works like the calendar button, using DispFlag(1). The name list is placed below
        ' TextBox1005 and the calendar is hidden.
        If Me.DispFlag(1) = 0 Then
            Me.ListBox1101.Left = TextBox1005.Left
            Me.ListBox1101.Top = TextBox1005.Top + TextBox1005.Height
            Me.ListBox1101.TabIndex = 1102
            Me.ListBox1101.BringToFront()
            Me.ListBox1101.Visible = True
            Me.MonthCalendar1001.Visible = False
            Call ClearDispFlag()
            Me.DispFlag(1) = 1
        Else
            Me.ListBox1101.Visible = False
            Call ClearDispFlag()
        End If
    End Sub
End Class
