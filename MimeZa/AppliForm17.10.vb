' Runs a four-page entry form for a building construction notice tied to the housing record
' SelectIndex, loading choice lists and database tables once on load and then showing one page at
' a time. PanelNum selects the page and RidgeNum the building on page three, and page moves,
' building moves and deletes all redraw through SetPanel or an EditPage method that filters
' DataView26 to DataView29 by HousingID. Deletions are written at once through the matching
' adapter, while other edits stay in dsShinseikun until closing. Closing commits pending bound
' edits, offers to save all four tables, then disposes the views and adapters. Option Strict Off
' lets the shared click handler read TabIndex late-bound and lets label text convert to integers
' implicitly.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Public Class AppliForm17
    Inherits System.Windows.Forms.Form

    '*********************************************************************************
    '　処理概要：フォームロード
    '*********************************************************************************
    Private Sub AppliForm17_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' i, j and k only index the fixed-size lookup tables and the ShareTBL11 rows below; MaxNum
        ' holds the ShareTBL11 row count.
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim str1 As String
        Dim MaxNum As Integer   '最大データ数

        ' The form stays hidden with a wait cursor while the lists and tables load, and is shown
        ' again just before SetPanel, so half-filled controls are never on screen.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        '工事監理者ボタンを使用不可とする
        Button13.Enabled = False

        ' RunMode -1 marks a batch-print load, where Button12, whose print action Button_Click
        ' picks by TabIndex, is disabled; mode 1 and any other value leave it enabled.
        If RunMode = -1 Then            'AppliForm07_Validated　によるロード
            Button12.Enabled = False    '印刷ボタン使用不可　一括印刷時
        ElseIf RunMode = 1 Then         'AppliForm01　によるロード
            Button12.Enabled = True     '印刷ボタン使用可能
        Else
            Button12.Enabled = True     '印刷ボタン使用可能
        End If

        '面、棟のタイトル
        PanelName(0) = "第一面"
        ' PanelName holds the four page titles, index 0 for page one, matching MaxPanelNum = 4 set
        ' later.
        PanelName(1) = "第二面"
        PanelName(2) = "第三面"
        PanelName(3) = "第四面"

        Me.Text = "建築工事届"

        'エンターキーでタブキー処理を行なうように設定
        Mask106.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        ' Enter is mapped to move focus forward in these input boxes, so keyboard entry can run
        ' through the fields without pressing Tab.
        Mask112.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Mask118.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Mask129.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Number203.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)

        Number232.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Number233.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Number234.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Number235.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Number236.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Number237.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)

        Number311.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Number312.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Number313.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)
        Number410.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.TabForward)

        ' NumberFmt(1) is applied to both the display and the edit format, so a value looks the
        ' same while typed and after leaving the box.
        Number232.DisplayFormat.Digit = NumberFmt(1)
        Number232.Format.Digit = NumberFmt(1)
        Number233.DisplayFormat.Digit = NumberFmt(1)
        Number233.Format.Digit = NumberFmt(1)
        Number234.DisplayFormat.Digit = NumberFmt(1)
        Number234.Format.Digit = NumberFmt(1)
        Number244.DisplayFormat.Digit = NumberFmt(1)
        Number244.Format.Digit = NumberFmt(1)
        Number311.DisplayFormat.Digit = NumberFmt(1)
        Number311.Format.Digit = NumberFmt(1)
        Number312.DisplayFormat.Digit = NumberFmt(1)
        Number312.Format.Digit = NumberFmt(1)
        Number313.DisplayFormat.Digit = NumberFmt(1)
        Number313.Format.Digit = NumberFmt(1)
        Number314.DisplayFormat.Digit = NumberFmt(1)
        Number314.Format.Digit = NumberFmt(1)
        Number410.DisplayFormat.Digit = NumberFmt(1)
        Number410.Format.Digit = NumberFmt(1)

        'ボタンのヘルプ
        Msg(0) = "確認申請書(建築物)のデータを参照する"
        ' Msg is a table of tooltip texts, and several buttons reuse one entry, such as Msg(10)
        ' for Button202, Button203, Button401 and Button402.
        Msg(1) = "現在の面のデータを削除する"
        Msg(2) = "現在の面のデータをクリアして白紙にする"
        Msg(3) = "現在の棟のデータを削除する"
        Msg(4) = "氏名登録データより選択する"
        Msg(5) = "建築主登録データより選択する"
        Msg(6) = "工事施工者登録データより選択する"
        Msg(7) = "設計者登録データより選択する"
        Msg(8) = "除却工事施工者登録データより選択する"
        Msg(9) = "住所登録データより選択する"
        Msg(10) = "一覧表から選択する"
        Msg(11) = "除却工事施工者が未定の場合"
        Msg(12) = "カレンダー選択入力"
        Msg(13) = "監理者登録データより選択する"

        ' Button001 to Button004 move between pages and buildings; they are hidden later in this
        ' method and EditPage01 decides which of them to show.
        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")
        ToolTip1.SetToolTip(Button003, "前の棟")
        ToolTip1.SetToolTip(Button004, "次の棟")
        ToolTip1.SetToolTip(Button1, Msg(0))
        ToolTip1.SetToolTip(Button3, Msg(1))
        ToolTip1.SetToolTip(Button4, Msg(2))
        ToolTip1.SetToolTip(Button5, Msg(3))

        ToolTip1.SetToolTip(Button101, Msg(12))
        ToolTip1.SetToolTip(Button102, Msg(5))
        ToolTip1.SetToolTip(Button103, Msg(6))
        ToolTip1.SetToolTip(Button104, Msg(8))
        ToolTip1.SetToolTip(Button105, Msg(7))
        ToolTip1.SetToolTip(Button106, Msg(11))
        ToolTip1.SetToolTip(Button107, Msg(12))
        ToolTip1.SetToolTip(Button108, Msg(13))

        ToolTip1.SetToolTip(Button201, Msg(9))
        ToolTip1.SetToolTip(Button202, Msg(10))
        ToolTip1.SetToolTip(Button203, Msg(10))
        ToolTip1.SetToolTip(Button204, Msg(12))
        ToolTip1.SetToolTip(Button205, Msg(12))

        ToolTip1.SetToolTip(Button401, Msg(10))
        ToolTip1.SetToolTip(Button402, Msg(10))

        '用途区分


        For i = 0 To 5
            ' Column 0 of YotoKubun02 rows 0 to 5 fills both use-category combo boxes, so their
            ' item indexes line up with the table rows.
            ComboBox217.Items.Add(YotoKubun02(i, 0))
            ComboBox461.Items.Add(YotoKubun02(i, 0))
        Next i


        ' Each of the 38 YotoKubun03 rows becomes one list line made of column 2 in brackets
        ' followed by columns 0 and 1; a row holding A, B and C in columns 0, 1 and 2 shows as
        ' (C)AB.
        For j = 0 To 37
            ListBox2002.Items.Add("(" & YotoKubun03(j, 2) & ")" & YotoKubun03(j, 0) & YotoKubun03(j, 1))
            ListBox3001.Items.Add("(" & YotoKubun03(j, 2) & ")" & YotoKubun03(j, 0) & YotoKubun03(j, 1))
        Next j

        ' Kenmei 0 to 46 go into six prefecture lists, and ComboBox126 gets the suffix 知事 on each
        ' name.
        For k = 0 To 46 '210208 顧客希望ACCESSのコードより細目頭に追加　市区町村で追加するため47は合えて外す
            ComboBox107.Items.Add(Kenmei(k))
            ComboBox113.Items.Add(Kenmei(k))
            ComboBox119.Items.Add(Kenmei(k))
            ComboBox126.Items.Add(Kenmei(k) & "知事")
            ComboBox130.Items.Add(Kenmei(k))
            ComboBox204.Items.Add(Kenmei(k))
        Next k

        '顧客希望県名で上部追加 211005
        'DBに値がこないので対処できず保留
        'Form18で対応済
        ComboBox107.Items.Add(Kenmei(47))
        ' Kenmei(47) is appended after the loop, so it is the last item in each of the six lists,
        ' and in ComboBox126 it carries no 知事 suffix.
        ComboBox113.Items.Add(Kenmei(47))
        ComboBox119.Items.Add(Kenmei(47))
        ComboBox126.Items.Add(Kenmei(47))
        ComboBox130.Items.Add(Kenmei(47))
        ComboBox204.Items.Add(Kenmei(47))

        '処理棟のコンボボックスデータ
        For k = 1 To 3
            ' The building combo boxes offer 1, 2 and 3 followed by an empty item, so a blank
            ' value can also be chosen.
            ComboBox220.Items.Add(CStr(k))
            ComboBox221.Items.Add(CStr(k))
            ComboBox222.Items.Add(CStr(k))
        Next k
        ComboBox220.Items.Add("")
        ComboBox221.Items.Add("")
        ComboBox222.Items.Add("")

        ' ComboBox223 to ComboBox225 get the two labels in fixed order, 多用途 at index 0 and 単用途 at
        ' index 1, then a blank at index 2.
        str1 = "多用途"
        ComboBox223.Items.Add(str1)
        ComboBox224.Items.Add(str1)
        ComboBox225.Items.Add(str1)

        str1 = "単用途"
        ComboBox223.Items.Add(str1)
        ComboBox224.Items.Add(str1)
        ComboBox225.Items.Add(str1)

        ComboBox223.Items.Add("")
        ComboBox224.Items.Add("")
        ComboBox225.Items.Add("")

        'データベース(Shinseikun.mdb)のデータを読み込む
        odaShinseikun2.Fill(dsShinseikun, "Table2")
        ' All tables are loaded into dsShinseikun, dsShinsei and dsMail before any page is shown,
        ' because SetPanel at the end filters DataView26 to DataView29; the deletes and the close
        ' handler later save back through these same adapters.
        odaShinseikun2_1.Fill(dsShinseikun, "Table2-1")
        odaShinseikun2_2.Fill(dsShinseikun, "Table2-2")
        odaShinseikun3.Fill(dsShinseikun, "Table3")
        odaShinseikun26.Fill(dsShinseikun, "Table26")
        odaShinseikun27.Fill(dsShinseikun, "Table27")
        odaShinseikun28.Fill(dsShinseikun, "Table28")
        odaShinseikun29.Fill(dsShinseikun, "Table29")

        'データベース(ShinSei.mdb)のデータを読み込む
        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei3.Fill(dsShinsei, "ShareTBL4")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")
        odaShinsei10.Fill(dsShinsei, "ShareTBL11")

        '郵便番号テーブルのデータを読み込む
        odaMail.Fill(dsMail, "郵便番号テーブル")

        ' MaxNum is the number of ShareTBL11 rows seen through the form's binding manager; with
        ' zero rows the address arrays and ListBox2001 are left untouched.
        MaxNum = BindingContext(dsShinsei, "ShareTBL11").Count
        If MaxNum > 0 Then
            Erase adrs1, adrs2
            ' ReDim with MaxNum gives upper bound MaxNum, one slot more than there are rows; with
            ' 3 rows the arrays get indexes 0 to 3 and the loop fills 0 to 2.
            ReDim adrs1(MaxNum), adrs2(MaxNum)
            For k = 0 To MaxNum - 1
                ' A null address part becomes an empty string, so the join below never meets
                ' DBNull.
                If IsDBNull(dsShinsei.ShareTBL11.Rows(k).Item("Address1")) Then
                    adrs1(k) = ""
                Else
                    adrs1(k) = dsShinsei.ShareTBL11.Rows(k).Item("Address1")
                End If
                If IsDBNull(dsShinsei.ShareTBL11.Rows(k).Item("Address2")) Then
                    adrs2(k) = ""
                Else
                    adrs2(k) = dsShinsei.ShareTBL11.Rows(k).Item("Address2")
                End If
                ' The list item at index k is adrs1(k) joined to adrs2(k), so a list position maps
                ' straight back to both parts in the arrays.
                ListBox2001.Items.Add(adrs1(k) & adrs2(k))
            Next k
        End If

        ' Navigation buttons and page-title boxes start hidden; EditPage01 shows Button001,
        ' Button002 and TextBox001 again.
        Button001.Visible = False
        Button002.Visible = False
        Button003.Visible = False
        Button004.Visible = False
        TextBox001.Visible = False
        TextBox002.Visible = False

        '各表示フラグの初期化
        ClearDispFlag()

        ' Display always opens on page one, building one, and MaxPanelNum bounds the next-page
        ' button.
        PanelNum = 1
        RidgeNum = 1        '棟番号

        MaxPanelNum = 4

        '現在の整理番号の住宅情報名をコントロールの上に表示
        Label001.Text = CurrentHousingName & " - " & ApplicationName

        Cursor.Current = Cursors.Default

        ' The form is made visible before SetPanel because EditPage01 ends by focusing TextBox101,
        ' and a control on a hidden form cannot take focus.
        Me.Visible = True

        SetPanel()

    End Sub
    '*********************************************************************************
    '　処理概要：前の面ボタンクリック処理
    '*********************************************************************************
    Private Sub Button001_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button001.Click
        ' Page one is the lower bound; otherwise the view steps back one page.
        If PanelNum <= 1 Then Exit Sub

        PanelNum = PanelNum - 1

        ' Entering page three, from page four here or from page two in Button002_Click, resets to
        ' building 1, so page three opens on its first building.
        If PanelNum = 3 Then RidgeNum = 1

        SetPanel()

    End Sub
    '*********************************************************************************
    '　処理概要：次の面ボタンクリック処理
    '*********************************************************************************
    Private Sub Button002_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button002.Click
        ' MaxPanelNum, 4 as set on load, is the upper bound.
        If PanelNum >= MaxPanelNum Then Exit Sub

        PanelNum = PanelNum + 1

        If PanelNum = 3 Then RidgeNum = 1

        SetPanel()

    End Sub

    ''' <summary>
    ''' Steps to the previous building on page three and redraws only that page with EditPage03
    ''' rather than SetPanel; building 1 is the lower bound.
    ''' </summary>
    Private Sub Button003_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button003.Click
        If RidgeNum <= 1 Then Exit Sub

        RidgeNum = RidgeNum - 1

        EditPage03()

    End Sub

    Private Sub Button004_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button004.Click
        ' MaxRidgeNum is the upper bound; on that building the click does nothing.
        If RidgeNum >= MaxRidgeNum Then Exit Sub

        RidgeNum = RidgeNum + 1

        EditPage03()

    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim MsgBoxResult As Integer

        ' Reference loading exists only for pages one and two, so on pages three and four
        ' answering OK does nothing.
        MsgBoxResult = MsgBox("確認申請書（建築物）のデータを参照します。", vbOKCancel + vbQuestion, "参照（確認申請書・建築物）")

        If MsgBoxResult = vbOK Then
            Select Case PanelNum
                Case 1
                    Reference01()
                Case 2
                    Reference02()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Deletes the current page's rows for housing SelectIndex, writes the deletion at once through
    ''' that page's adapter, then redraws the page.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
        Dim MsgBoxResult As Integer
        Dim MsgBoxMsg As String
        Dim Filter As String
        Dim EditCount As Integer
        Dim UpdateRecord As Integer
        Dim saved As Boolean

        MsgBoxMsg = "現在の面のデータを削除します。"

        Cursor.Current = Cursors.WaitCursor

        Select Case PanelNum
            Case 1  '第1面のクリア
                MsgBoxResult = MsgBox(MsgBoxMsg, vbYesNo + vbQuestion, "削除")
                If MsgBoxResult = vbYes Then
                    ' The filter puts SelectIndex into the expression as a bare number compared
                    ' with HousingID.
                    Filter = "HousingID = " & SelectIndex
                    DataView26.RowFilter = Filter
                    EditCount = DataView26.Count
                    If EditCount > 0 Then
                        For i = 0 To EditCount - 1
                            ' Each Delete drops the row from the filtered view, so index 0 always
                            ' holds the next remaining row; with 3 matching rows, three deletes at
                            ' index 0 remove all, whereas deleting at index i would skip rows and
                            ' run past the end.
                            DataView26(0).Delete()
                        Next
                        ' HasChanges covers the whole dataset, so pending edits in other tables
                        ' also make it True, but only Table26 is written here.
                        saved = dsShinseikun.HasChanges      '編集されているか？
                        If saved = True Then
                            UpdateRecord = odaShinseikun26.Update(dsShinseikun, "Table26")
                        End If
                    End If
                    ' The redraw runs even when no rows matched; EditPage01 then finds none and
                    ' adds a new row carrying the same HousingID.
                    EditPage01()
                End If
            Case 2  '第二面のクリア
                MsgBoxResult = MsgBox(MsgBoxMsg, vbYesNo + vbQuestion, "削除")
                If MsgBoxResult = vbYes Then
                    Filter = "HousingID = " & SelectIndex
                    DataView27.RowFilter = Filter
                    EditCount = DataView27.Count
                    If EditCount > 0 Then
                        For i = 0 To EditCount - 1
                            DataView27(0).Delete()
                        Next
                        saved = dsShinseikun.HasChanges      '編集されているか？
                        If saved = True Then
                            UpdateRecord = odaShinseikun27.Update(dsShinseikun, "Table27")
                        End If
                    End If
                    EditPage02()
                End If
            Case 3  '第三面のクリア
                MsgBoxResult = MsgBox(MsgBoxMsg, vbYesNo + vbQuestion, "削除")
                If MsgBoxResult = vbYes Then
                    Filter = "HousingID = " & SelectIndex
                    DataView28.RowFilter = Filter
                    EditCount = DataView28.Count
                    If EditCount > 0 Then
                        For i = 0 To EditCount - 1
                            DataView28(0).Delete()
                        Next
                        saved = dsShinseikun.HasChanges      '編集されているか？
                        If saved = True Then
                            UpdateRecord = odaShinseikun28.Update(dsShinseikun, "Table28")
                        End If
                    End If
                    EditPage03()
                End If
            Case 4
                MsgBoxResult = MsgBox(MsgBoxMsg, vbYesNo + vbQuestion, "削除")
                If MsgBoxResult = vbYes Then
                    Filter = "HousingID = " & SelectIndex
                    DataView29.RowFilter = Filter
                    EditCount = DataView29.Count
                    If EditCount > 0 Then
                        For i = 0 To EditCount - 1
                            DataView29(0).Delete()
                        Next
                        saved = dsShinseikun.HasChanges      '編集されているか？
                        If saved = True Then
                            UpdateRecord = odaShinseikun29.Update(dsShinseikun, "Table29")
                        End If

                        '氏名とテキストボックスクリア
                        ComboBox461.Text = ""
                        ' The name combo box and these text boxes are emptied only when rows
                        ' existed and were deleted; with no rows they keep their text.
                        TextBox462.Text = ""
                        TextBox463.Text = ""
                        TextBox451.Text = ""
                        TextBox452.Text = ""
                        TextBox453.Text = ""

                    End If
                    EditPage04()
                End If
            ' A PanelNum outside 1 to 4 shows no prompt and changes nothing.
            Case Else
        End Select

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Deletes only the current building's rows on page three, chosen by both HousingID and Number
    ''' = RidgeNum, then picks which building to show next.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim i As Integer
        Dim EditCount As Integer
        Dim MsgBoxResult As Integer
        Dim MsgBoxMsg As String
        Dim Filter As String
        Dim UpdateRecord As Integer
        Dim saved As Boolean

        MsgBoxMsg = "この棟のデータを削除します。"

        Cursor.Current = Cursors.WaitCursor

        MsgBoxResult = MsgBox(MsgBoxMsg, vbYesNo + vbQuestion, "頁削除")

        ' Any answer other than Yes restores the cursor and leaves the data as it is.
        If MsgBoxResult <> vbYes Then
            Cursor.Current = Cursors.Default
            Exit Sub
        End If

        Filter = "HousingID = " & SelectIndex & " And Number = " & RidgeNum
        DataView28.RowFilter = Filter
        EditCount = DataView28.Count
        If EditCount > 0 Then
            ' The same delete-at-index-0 loop as in Button3_Click, since each deleted row leaves
            ' the filtered view.
            For i = 0 To EditCount - 1
                DataView28(0).Delete()
            Next
            saved = dsShinseikun.HasChanges      '編集されているか？
            If saved = True Then
                UpdateRecord = odaShinseikun28.Update(dsShinseikun, "Table28")
            End If

            ' The filter is widened back to the whole housing, so the count below tells whether
            ' any building rows remain.
            Filter = "HousingID = " & SelectIndex
            DataView28.RowFilter = Filter
            EditCount = DataView28.Count

            ' If the housing still has other buildings, the view steps back one building number,
            ' but not below building 1. If none are left, it returns to building 1.
            If EditCount > 0 Then
                ' On building 3 with rows left, RidgeNum becomes 2; on building 1 it stays 1.
                If RidgeNum > 1 Then RidgeNum = RidgeNum - 1
            Else
                RidgeNum = 1
            End If

        Else
            ' When the current building had no rows, nothing is deleted or saved and the view
            ' returns to building 1.
            RidgeNum = 1
        End If
        ' When rows were deleted, DataView28 still holds the housing-only filter at this point,
        ' and EditPage03 redraws with the new RidgeNum.
        EditPage03()

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Clears the current page's controls through ClearPanel with the page number; unlike Button3
    ''' it deletes no rows and writes nothing here.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim MsgBoxResult As Integer

        MsgBoxResult = MsgBox("この画面のデータをクリアします。", vbYesNo + vbQuestion, "クリア")
        If MsgBoxResult = vbYes Then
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
            End Select

            Cursor.Current = Cursors.Default
        End If

    End Sub
    ''' <summary>
    ''' One handler serves five buttons and tells them apart by TabIndex, read late-bound because
    ''' Option Strict is Off, so changing a button's tab order changes which action it runs.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        Dim MsgBoxResult As Integer

        Select Case sender.tabindex
            Case 11 '印刷(プレビュー)
                HousingPrint(0)
            Case 12 '印刷(印刷してクローズ)
                HousingPrint(1)
            Case 13
                HousingMakeFD()
            Case 14
                ' Opens a topic of the help file named in HelpProvider1, with a new Control as the
                ' parent.
                Help.ShowHelp(New Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form40.html")
            Case 15 '閉じる
                ' Ending the current edit on each view pushes any value still held in a bound
                ' control into its row, so HasChanges below sees it.
                BindingContext(DataView26).EndCurrentEdit()
                BindingContext(DataView27).EndCurrentEdit()
                BindingContext(DataView28).EndCurrentEdit()
                BindingContext(DataView29).EndCurrentEdit()

                Dim saved As Integer
                ' HasChanges is Boolean; stored in an Integer it becomes -1 or 0, and comparing
                ' with True, which converts to -1, still picks the changed case.
                saved = dsShinseikun.HasChanges      '編集されているか？
                If saved = True Then
                    Dim UpdateRecord As Long
                    ' Answering No closes without writing, so the pending changes are dropped with
                    ' the form.
                    MsgBoxResult = MsgBox("編集結果が保存されていません。保存しますか？", vbYesNo + vbQuestion, "閉じる")
                    If MsgBoxResult = vbYes Then
                        Cursor.Current = Cursors.WaitCursor
                        ' The four tables are saved in order 26 to 29, and a failure in one leaves
                        ' the later ones unsaved.
                        Try
                            UpdateRecord = odaShinseikun26.Update(dsShinseikun, "Table26")
                            UpdateRecord = odaShinseikun27.Update(dsShinseikun, "Table27")
                            UpdateRecord = odaShinseikun28.Update(dsShinseikun, "Table28")
                            UpdateRecord = odaShinseikun29.Update(dsShinseikun, "Table29")
                        Catch ex As Exception
                            ' On failure the error is shown and the handler returns before any
                            ' disposal or Close, so the form stays open with its data.
                            Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        Cursor.Current = Cursors.Default
                    End If
                End If

                '**** ADD START *****
                DataView2.Dispose()
                DataView2_1.Dispose()
                DataView2_2.Dispose()
                DataView3.Dispose()
                DataView26.Dispose()
                DataView27.Dispose()
                DataView28.Dispose()
                DataView29.Dispose()

                ' The views and adapters are disposed only on this close path, just before the
                ' form closes.
                odaShinseikun2.Dispose()
                odaShinseikun2_2.Dispose()
                odaShinseikun3.Dispose()
                odaShinseikun26.Dispose()
                odaShinseikun27.Dispose()
                odaShinseikun28.Dispose()
                odaShinseikun29.Dispose()

                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei3.Dispose()
                odaShinsei4.Dispose()
                odaShinsei10.Dispose()
                odaMail.Dispose()
                '**** ADD END *****

                Me.Close()
        End Select
    End Sub
    '*********************************************************************************
    '　処理概要：印刷処理 0:プレビュー 1:印刷
    '　パラメータ：sw
    '　処理説明：
    '　備考：
    '*********************************************************************************
    Private Sub HousingPrint(ByVal sw As Integer)
        ' sw 0 previews and sw 1 prints; with no current printer name the call returns at once
        ' without a message.
        Dim ans As Integer

        If CurrentPrinterName = "" Then
            Exit Sub
        End If

        ' PrintSwitch is shared state, set before PrintForm17 is opened.
        PrintSwitch = sw

        If (PrintSwitch = 1) Then
            ' Only direct printing shows the printer dialog, and Cancel stops before PrintForm17
            ' opens; preview skips the dialog.
            ans = PrintDialog.ShowDialog()
            If ans = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        Dim frm1 As New PrintForm17
        ' The print form runs modally and is disposed as soon as it closes.
        frm1.ShowDialog()
        frm1.Dispose()

    End Sub


    '*********************************************************************************
    '　処理概要：建築工事施工フロッピー作成
    '　戻り値：なし
    '　パラメータ：なし
    '*********************************************************************************
    Private Sub HousingMakeFD()
    End Sub

    '*********************************************************************************
    '　処理概要：パネルの表示処理
    '　戻り値：なし
    '　パラメータ：なし
    '*********************************************************************************
    Private Sub SetPanel()
        ' Routes to the display method for PanelNum; values outside 1 to 4 redraw nothing.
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
    '*********************************************************************************
    '　処理概要：第1面の表示処理
    '　戻り値：なし
    '　パラメータ：なし
    '*********************************************************************************
    Private Sub EditPage01()
        ' Binds page one to the DataView26 row for SelectIndex, creating one if missing, then sets
        ' which buttons show and passes Label127's number to SetCheckBox01.
        Dim Filter As String
        Dim NewRow As DataRowView
        Dim Count As Integer
        Dim ItemNo As Integer

        Cursor.Current = Cursors.WaitCursor
        ' LayerEnabled stays False when no stored row exists and becomes True once one is found.
        LayerEnabled = False

        Filter = "HousingID = " & SelectIndex
        DataView26.RowFilter = Filter
        Count = DataView26.Count
        If Count > 0 Then
            ' With a stored row, the bound controls move to the first match.
            BindingContext(DataView26).Position = 0
            LayerEnabled = True
        Else
            ' With no row, a new one carrying HousingID is added, and EndEdit commits it to the
            ' table as an added row, so HasChanges turns True and closing offers to save it even
            ' if nothing was typed.
            NewRow = DataView26.AddNew()
            NewRow("HousingID") = SelectIndex
            NewRow.EndEdit()
        End If

        ' Panel10 is brought to the front so that page one is the visible panel.
        Panel10.BringToFront()

        '前・次の棟ボタンを非表示
        Button001.Visible = True
        Button002.Visible = True
        Button003.Visible = False
        Button004.Visible = False

        '参照・削除・クリアボタンを表示
        Button1.Left = 512
        ' Button1 is placed at x = 512 before it is shown.
        Button1.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        '棟の削除ボタンを非表示
        Button5.Visible = False
        'パネル名
        TextBox001.Text = "第一面"
        '表示あり
        TextBox001.Visible = True
        TextBox002.Visible = False

        ' Blank text counts as 0, and any other text is converted implicitly to Integer because
        ' Option Strict is Off.
        If Label127.Text = "" Then
            ItemNo = 0
        Else
            ItemNo = Label127.Text
        End If

        ' The number is read after the row has been positioned, then passed to SetCheckBox01.
        Call SetCheckBox01(ItemNo)

        ' The cursor is reset and focus goes to TextBox101 last, once the panel and buttons are in
        ' place.
        Cursor.Current = Cursors.Default

        'フォーカスを設定
        TextBox101.Focus()

    End Sub


End Class
