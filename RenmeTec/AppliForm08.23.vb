' Runs the completion-inspection application form (the window title is set to 完了検査申請書). It fills
' the pick lists and loads the data sets once at load time, then shows one of four panels chosen
' by the shared PanelNum, with BuildingItem selecting the application type. The navigation,
' reference, delete and clear buttons all branch on PanelNum. Delete and refresh act only on rows
' whose HousingID equals SelectIndex and whose Item equals BuildingItem. SetPanel and the
' EditPage, Reference and ClearPanel routines it calls are defined elsewhere in the partial class.
Option Strict Off
Option Explicit On

Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Input


Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the form before first display: the mode-dependent button state, Enter-key
    ''' navigation, the combo box lists, tooltips, the data set fills and the address list. It then
    ''' sets the starting panel and application type, and finishes with SetPanel once the form is
    ''' visible.
    ''' </summary>
    Private Sub AppliForm08_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden while its many controls and tables are filled, so the user never
        ' sees a half-built screen; it is shown again just before SetPanel.
        Me.Visible = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Button13 always starts disabled here, whatever the run mode, while Button12 is disabled
        ' only in KENSYU mode and enabled in HONBAN and every other mode.
        Button13.Enabled = False
        'データ送信メニュー制御の追加 '04/10/01AD  -start-
        If RunMode = E_RunMode.KENSYU Then
            Button12.Enabled = False
        ElseIf RunMode = E_RunMode.HONBAN Then
            Button12.Enabled = True
        Else      ' 通常モード
            Button12.Enabled = True
        End If

        'データ送信メニュー制御の追加 '04/10/01AD  -end-

        Edit2001.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        ' Registering Enter as NextControl makes each of these GrapeCity input boxes move focus
        ' forward like Tab, so keyboard entry can flow through the panel fields.
        Mask2003.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2015.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2027.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2040.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2053.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2066.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2079.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2092.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2105.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2118.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2125.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2133.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2141.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2149.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Mask2159.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)

        Number319.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)

        ' The display and edit formats both take their digit setting from NumberFmt(1), which
        ' keeps the shown value and the edited value in the same form.
        Number319.DisplayFormat.Digit = NumberFmt(1)
        Number319.Format.Digit = NumberFmt(1)

        ' These five entries are the application types in ComboBox1000, and BuildingItem indexes
        ' them one-based: BuildingItem 1 shows ItemName(0).
        ItemName(0) = "建築物"
        ItemName(1) = "建築設備（昇降機）"
        ItemName(2) = "建築設備（昇降機以外）"
        ItemName(3) = "工作物（昇降機）"
        ItemName(4) = "工作物（法第８８条第１項）"

        ' One name per panel, indexed by PanelNum - 1; the delete confirmation builds its message
        ' from it.
        PanelName(0) = "第一面"
        PanelName(1) = "第二面"
        PanelName(2) = "第三面"
        PanelName(3) = "第四面"

        'MsgBoxタイトル
        Me.Text = "完了検査申請書"

        ' The message texts are shared through index numbers, so several buttons reuse one entry:
        ' Msg(5) serves four buttons, and Msg(14) serves six.
        Msg(0) = "確認申請書(建築物)のデータを参照する"
        Msg(1) = "現在の面のデータを削除する"
        Msg(2) = "現在の面のデータをクリアして白紙にする"
        Msg(3) = "建築主、設置者登録データより選択する"
        Msg(4) = "代理者登録データより選択する"
        Msg(5) = "設計者登録データより選択する"
        Msg(6) = "建築設備に関し意見を聴いた者登録データより選択する"
        Msg(7) = "工事施工者登録データより選択する"
        Msg(8) = "氏名登録データより選択する"
        Msg(9) = "中間検査申請書のデータを参照する"
        Msg(10) = "工事監理者登録データより選択する"
        Msg(11) = "住所登録データより選択する"
        Msg(12) = "特定工程名登録データより選択する"
        Msg(13) = "工事施工者が未定の場合"
        Msg(14) = "カレンダー選択入力"

        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")
        ToolTip1.SetToolTip(Button1, Msg(0))
        ToolTip1.SetToolTip(Button3, Msg(1))
        ToolTip1.SetToolTip(Button4, Msg(2))
        ToolTip1.SetToolTip(Button5, Msg(9))

        ToolTip1.SetToolTip(Button101, Msg(14))
        ToolTip1.SetToolTip(Button102, Msg(8))
        ToolTip1.SetToolTip(Button103, Msg(8))
        ToolTip1.SetToolTip(Button2301, Msg(3))
        ToolTip1.SetToolTip(Button2302, Msg(4))
        ToolTip1.SetToolTip(Button2303, Msg(5))
        ToolTip1.SetToolTip(Button2304, Msg(5))
        ToolTip1.SetToolTip(Button2305, Msg(5))
        ToolTip1.SetToolTip(Button2306, Msg(5))
        ToolTip1.SetToolTip(Button2307, Msg(6))
        ToolTip1.SetToolTip(Button2308, Msg(6))
        ToolTip1.SetToolTip(Button2309, Msg(6))
        ToolTip1.SetToolTip(Button2310, Msg(6))
        ToolTip1.SetToolTip(Button2311, Msg(10))
        ToolTip1.SetToolTip(Button2312, Msg(10))
        ToolTip1.SetToolTip(Button2313, Msg(10))
        ToolTip1.SetToolTip(Button2314, Msg(10))
        ToolTip1.SetToolTip(Button2315, Msg(7))
        ToolTip1.SetToolTip(Button2316, Msg(13))
        ToolTip1.SetToolTip(Button301, Msg(11))
        ToolTip1.SetToolTip(Button302, Msg(11))
        ToolTip1.SetToolTip(Button304, Msg(12))
        ToolTip1.SetToolTip(Button305, Msg(12))
        ToolTip1.SetToolTip(Button308, Msg(14))
        ToolTip1.SetToolTip(Button309, Msg(14))
        ToolTip1.SetToolTip(Button310, Msg(14))
        ToolTip1.SetToolTip(Button312, Msg(14))
        ToolTip1.SetToolTip(Button313, Msg(14))

        Dim n As Integer

        '申請の種類(区分項目)
        For n = 0 To 4
            ' ComboBox1000 gets exactly the five ItemName entries in order, so its list index
            ' equals BuildingItem - 1.
            ComboBox1000.Items.Add(ItemName(n))
        Next

        ' Only these nine boxes get 大臣 as their first item, so in them each prefecture entry sits
        ' one index later than in the plain prefecture boxes.
        ComboBox2008.Items.Add("大臣")
        ComboBox2020.Items.Add("大臣")
        ComboBox2033.Items.Add("大臣")
        ComboBox2046.Items.Add("大臣")
        ComboBox2059.Items.Add("大臣")
        ComboBox2072.Items.Add("大臣")
        ComboBox2085.Items.Add("大臣")
        ComboBox2098.Items.Add("大臣")
        ComboBox2111.Items.Add("大臣")

        '都道府県名の一覧表を作成する。
        For n = 0 To 46
            ' Kenmei(0) to Kenmei(46) are added to every prefecture box. Some boxes get the bare
            ' name and others get the name with 知事 appended. In ComboBox2008, for example,
            ' Kenmei(0) & "知事" lands at index 1 after 大臣, while in ComboBox2004 Kenmei(0) is at
            ' index 0.
            ComboBox2004.Items.Add(Kenmei(n))
            ComboBox2008.Items.Add(Kenmei(n) & "知事")
            ComboBox2012.Items.Add(Kenmei(n))
            ComboBox2016.Items.Add(Kenmei(n))
            ComboBox2020.Items.Add(Kenmei(n) & "知事")
            ComboBox2024.Items.Add(Kenmei(n))
            ComboBox2028.Items.Add(Kenmei(n))
            ComboBox2033.Items.Add(Kenmei(n) & "知事")
            ComboBox2037.Items.Add(Kenmei(n))
            ComboBox2041.Items.Add(Kenmei(n))
            ComboBox2046.Items.Add(Kenmei(n) & "知事")
            ComboBox2050.Items.Add(Kenmei(n))
            ComboBox2054.Items.Add(Kenmei(n))
            ComboBox2059.Items.Add(Kenmei(n) & "知事")
            ComboBox2063.Items.Add(Kenmei(n))
            ComboBox2067.Items.Add(Kenmei(n))
            ComboBox2072.Items.Add(Kenmei(n) & "知事")
            ComboBox2076.Items.Add(Kenmei(n))
            ComboBox2080.Items.Add(Kenmei(n))
            ComboBox2085.Items.Add(Kenmei(n) & "知事")
            ComboBox2089.Items.Add(Kenmei(n))
            ComboBox2093.Items.Add(Kenmei(n))
            ComboBox2098.Items.Add(Kenmei(n) & "知事")
            ComboBox2102.Items.Add(Kenmei(n))
            ComboBox2106.Items.Add(Kenmei(n))
            ComboBox2111.Items.Add(Kenmei(n) & "知事")
            ComboBox2115.Items.Add(Kenmei(n))
            ComboBox2119.Items.Add(Kenmei(n))
            ComboBox2126.Items.Add(Kenmei(n))
            ComboBox2134.Items.Add(Kenmei(n))
            ComboBox2142.Items.Add(Kenmei(n))
            ComboBox2150.Items.Add(Kenmei(n))
            ' ComboBox2156, ComboBox312, ComboBox324 and ComboBox325 take the 知事 suffix but
            ' received no 大臣 item, so their indices line up with the plain boxes, not with
            ' ComboBox2008.
            ComboBox2156.Items.Add(Kenmei(n) & "知事")
            ComboBox2160.Items.Add(Kenmei(n))

            ComboBox301.Items.Add(Kenmei(n))
            ComboBox303.Items.Add(Kenmei(n))
            ComboBox312.Items.Add(Kenmei(n) & "知事")

            ComboBox324.Items.Add(Kenmei(n) & "知事")
            ComboBox325.Items.Add(Kenmei(n) & "知事")
        Next

        '都道府県名の一覧表を作成する。
        ComboBox2004.Items.Add(Kenmei(47))                  '外国
        ' Kenmei(47) is appended last to every prefecture box, and always without 知事, even in
        ' boxes whose other entries carry the suffix. In ComboBox2008 it ends up at index 48,
        ' after 大臣 and the 47 suffixed names.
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
        ComboBox2080.Items.Add(Kenmei(47))
        ComboBox2085.Items.Add(Kenmei(47))
        ComboBox2089.Items.Add(Kenmei(47))
        ComboBox2093.Items.Add(Kenmei(47))
        ComboBox2098.Items.Add(Kenmei(47))
        ComboBox2102.Items.Add(Kenmei(47))
        ComboBox2106.Items.Add(Kenmei(47))
        ComboBox2111.Items.Add(Kenmei(47))
        ComboBox2115.Items.Add(Kenmei(47))
        ComboBox2119.Items.Add(Kenmei(47))
        ComboBox2126.Items.Add(Kenmei(47))
        ComboBox2134.Items.Add(Kenmei(47))
        ComboBox2142.Items.Add(Kenmei(47))
        ComboBox2150.Items.Add(Kenmei(47))
        ComboBox2156.Items.Add(Kenmei(47))
        ComboBox2160.Items.Add(Kenmei(47))

        ComboBox301.Items.Add(Kenmei(47))
        ComboBox303.Items.Add(Kenmei(47))
        ComboBox312.Items.Add(Kenmei(47))

        ComboBox324.Items.Add(Kenmei(47))
        ComboBox325.Items.Add(Kenmei(47))

        '資格名の一覧表を作成する。
        For n = 0 To 3 Step 1
            ' Shikakumei(0) to Shikakumei(3) fill each of these boxes in the same order, so a
            ' given index means the same entry in all of them.
            ComboBox2007.Items.Add(Shikakumei(n))
            ComboBox2011.Items.Add(Shikakumei(n))
            ComboBox2019.Items.Add(Shikakumei(n))
            ComboBox2023.Items.Add(Shikakumei(n))
            ComboBox2032.Items.Add(Shikakumei(n))
            ComboBox2036.Items.Add(Shikakumei(n))
            ComboBox2045.Items.Add(Shikakumei(n))
            ComboBox2049.Items.Add(Shikakumei(n))
            ComboBox2058.Items.Add(Shikakumei(n))
            ComboBox2062.Items.Add(Shikakumei(n))
            ComboBox2071.Items.Add(Shikakumei(n))
            ComboBox2075.Items.Add(Shikakumei(n))
            ComboBox2084.Items.Add(Shikakumei(n))
            ComboBox2088.Items.Add(Shikakumei(n))
            ComboBox2097.Items.Add(Shikakumei(n))
            ComboBox2101.Items.Add(Shikakumei(n))
            ComboBox2110.Items.Add(Shikakumei(n))
            ComboBox2114.Items.Add(Shikakumei(n))
        Next

        For n = 1 To 20
            ' The boxes hold "1" to "20" as strings at indices 0 to 19; the empty string added
            ' next sits at index 20.
            ComboBox320.Items.Add(CStr(n))
            ComboBox321.Items.Add(CStr(n))
        Next n
        ' The trailing empty item gives the user a list entry that selects a blank value.
        ComboBox320.Items.Add("")
        ComboBox321.Items.Add("")

        For n = 0 To 3
            ' ComboBox305 gets the four KenchikubutsuKubun entries at indices 0 to 3, then a blank
            ' entry at index 4.
            ComboBox305.Items.Add(KenchikubutsuKubun(n))
        Next n
        ComboBox305.Items.Add("")

        ' Each adapter fills its own named table in dsShinseikun. The delete handler later relies
        ' on these same table names when it passes them to the matching adapter's Update.
        Call odaShinseikun1.Fill(Me.dsShinseikun, "Table1")
        Call odaShinseikun2.Fill(Me.dsShinseikun, "Table2")
        Call odaShinseikun2_1.Fill(Me.dsShinseikun, "Table2-1")
        Call odaShinseikun2_2.Fill(Me.dsShinseikun, "Table2-2")
        Call odaShinseikun3.Fill(Me.dsShinseikun, "Table3")
        Call odaShinseikun34.Fill(Me.dsShinseikun, "Table34")
        Call odaShinseikun34_1.Fill(Me.dsShinseikun, "Table34-1")
        Call odaShinseikun34_2.Fill(Me.dsShinseikun, "Table34-2")
        Call odaShinseikun41.Fill(Me.dsShinseikun, "Table41")
        Call odaShinseikun42.Fill(Me.dsShinseikun, "Table42")
        Call odaShinseikun42_1.Fill(Me.dsShinseikun, "Table42-1")
        Call odaShinseikun42_2.Fill(Me.dsShinseikun, "Table42-2")
        Call odaShinseikun43.Fill(Me.dsShinseikun, "Table43")
        Call odaShinseikun44.Fill(Me.dsShinseikun, "Table44")
        Call odaShinseikun44_1.Fill(Me.dsShinseikun, "Table44-1")
        Call odaShinseikun44_2.Fill(Me.dsShinseikun, "Table44-2")
        ' The ShareTBL tables go into the separate dsShinsei set; ShareTBL11 is read right after
        ' this to build the address list.
        Call odaShinsei.Fill(Me.dsShinsei, "ShareTBL1")
        Call odaShinsei1.Fill(Me.dsShinsei, "ShareTBL2")
        Call odaShinsei2.Fill(Me.dsShinsei, "ShareTBL3")
        Call odaShinsei3.Fill(Me.dsShinsei, "ShareTBL4")
        Call odaShinsei4.Fill(Me.dsShinsei, "ShareTBL5")
        Call odaShinsei8.Fill(Me.dsShinsei, "ShareTBL9")
        ' 20060613
        Call odaShinsei10.Fill(Me.dsShinsei, "ShareTBL11")
        ' 20060613

        Call odaMail.Fill(Me.dsMail, "郵便番号テーブル")
        Dim count1 As Integer
        ' The row count comes from the binding manager for dsShinsei's ShareTBL11, which matches
        ' the table's row count right after the fill.
        count1 = BindingContext.Item(dsShinsei, "ShareTBL11").Count
        If count1 > 0 Then
            Erase adrs1
            Erase adrs2
            ' ReDim with count1 gives upper bound count1, so each array holds count1 + 1 slots;
            ' only 0 to count1 - 1 are filled below. If count1 is 0 this block is skipped, and the
            ' arrays and list box are left as they were.
            ReDim adrs1(count1)
            ReDim adrs2(count1)
            For n = 0 To count1 - 1
                ' DBNull is turned into an empty string so the concatenation below and any later
                ' string use never meets a DBNull value.
                If IsDBNull(dsShinsei.ShareTBL11.Rows(n).Item("Address1")) = True Then
                    adrs1(n) = ""
                Else
                    adrs1(n) = CStr(dsShinsei.ShareTBL11.Rows(n).Item("Address1"))
                End If

                If IsDBNull(dsShinsei.ShareTBL11.Rows(n).Item("Address2")) = True Then
                    adrs2(n) = ""
                Else
                    adrs2(n) = CStr(dsShinsei.ShareTBL11.Rows(n).Item("Address2"))
                End If
                ' List row n shows Address1 followed directly by Address2 with no separator, and
                ' keeps the same index n as adrs1 and adrs2. A selected ListBox1301 index can
                ' therefore be used to read the two parts back separately.
                ListBox1301.Items.Add(adrs1(n) & adrs2(n))
            Next
        End If


        ' The previous and next panel buttons start hidden; SetPanel presumably shows them
        ' according to PanelNum.
        Button001.Visible = False
        Button002.Visible = False

        ' The form always opens on the first panel with the first application type; both are
        ' shared state read by SetPanel and by every button handler below.
        PanelNum = 1
        BuildingItem = 1

        Label001.Text = CurrentHousingName & " - " & ApplicationName

        ' Because BuildingItem is one-based, ItemName(BuildingItem - 1) puts ItemName(0) into the
        ' box.
        ComboBox1000.Text = ItemName(BuildingItem - 1)
        ComboBox1000.TabIndex = 1000

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        Me.Visible = True

        ' SetPanel runs after the form is visible and after PanelNum and BuildingItem are set, so
        ' it builds the first panel from the finished state.
        SetPanel() 'パネル情報設定


    End Sub

    ''' <summary>
    ''' Moves back one panel, but never below panel 1.
    ''' </summary>
    Private Sub Button001_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button001.Click
        If PanelNum > 1 Then
            PanelNum = PanelNum - 1

            ' FloorNum is reset to 1 only when moving back; the next-panel handler leaves it
            ' unchanged.
            FloorNum = 1

            SetPanel()
        End If
    End Sub


    ''' <summary>
    ''' Moves forward one panel, up to panel 4, and rebuilds it through SetPanel.
    ''' </summary>
    Private Sub Button002_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button002.Click
        If PanelNum < 4 Then
            PanelNum = PanelNum + 1

            SetPanel()

        End If
    End Sub

    ''' <summary>
    ''' After the user confirms, copies data from the building confirmation application into the
    ''' current panel. Only panels 1 to 3 have a reference routine.
    ''' </summary>
    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
        Dim ans As Integer
        ans = MsgBox("確認申請書（建築物）のデータを参照します。", MsgBoxStyle.OKCancel Or MsgBoxStyle.Question, "参照（確認申請書・建築物）")
        If ans = MsgBoxResult.Ok Then
            Select Case PanelNum
                Case 1
                    Call Reference01()
                Case 2
                    Call Reference02()
                Case 3
                    Call Reference03()
                ' On panel 4 the confirmation is still shown, but nothing is referenced.
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Unlike the building reference, this calls the single Reference34 routine after confirmation,
    ''' whatever panel is current.
    ''' </summary>
    Private Sub Button5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button5.Click
        Dim ans As Integer
        ans = MsgBox("中間検査申請書のデータを参照します。", MsgBoxStyle.OKCancel Or MsgBoxStyle.Question, "参照（中間検査申請書）")
        If ans = MsgBoxResult.Ok Then
            Call Reference34()
        End If
    End Sub


    ''' <summary>
    ''' Deletes the stored rows behind the current panel for the current housing and application
    ''' type, writes the deletions back through the matching adapters, and then reloads the panel
    ''' through its EditPage routine. Panels 2 and 4 cover three tables each; panels 1 and 3 cover
    ''' one each.
    ''' </summary>
    Private Sub Button3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3.Click
        Dim StrItem As String
        Dim StrBuf As String
        Dim k As Integer
        Dim res As Integer
        Dim chk As Boolean
        Dim cnt As Integer
        Dim PanelTitle As String

        ' PanelNum must be 1 to 4 here, or PanelName(PanelNum - 1) would index outside the four
        ' names.
        PanelTitle = PanelName(PanelNum - 1)

        StrBuf = PanelTitle & "のデータを削除します。"

        ' The wait cursor is set before the confirmation box and reset only at the end, so it is
        ' restored whether the user answers Yes or No.
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Select Case PanelNum
            Case 1
                res = MsgBox(StrBuf, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
                If res = MsgBoxResult.Yes Then
                    ' With SelectIndex 12 and BuildingItem 1, the filter becomes "HousingID = 12
                    ' And Item = 1", so only that housing's rows of that application type are
                    ' visible in the view.
                    StrItem = "HousingID = " & SelectIndex & " And Item = " & BuildingItem

                    DataView41.RowFilter = StrItem
                    cnt = DataView41.Count
                    If cnt > 0 Then
                        For k = 0 To cnt - 1
                            ' Item(0) is deleted each time because a deleted row drops out of the
                            ' filtered view and the next row moves to index 0. Deleting Item(k)
                            ' instead would skip rows and run past the shrinking end.
                            DataView41.Item(0).Delete()
                        Next k
                    End If
                    ' HasChanges checks the whole data set, not just this table; Update then sends
                    ' only the named table's pending deletes to the database.
                    chk = dsShinseikun.HasChanges  'データに変更があるか？
                    If chk = True Then
                        ' cnt is reused here to hold the number of rows Update affected; the next
                        ' count below overwrites it.
                        cnt = odaShinseikun41.Update(dsShinseikun, "Table41")
                    End If

                    ' The panel is reloaded after the database update, so it shows the stored
                    ' state with the rows removed.
                    Call EditPage01()

                End If
            Case 2
                res = MsgBox(StrBuf, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
                If res = MsgBoxResult.Yes Then
                    StrItem = "HousingID = " & SelectIndex & " And Item = " & BuildingItem

                    DataView42.RowFilter = StrItem
                    cnt = DataView42.Count
                    If cnt > 0 Then
                        For k = 0 To cnt - 1
                            DataView42.Item(0).Delete()
                        Next k
                    End If
                    chk = dsShinseikun.HasChanges  'データに変更があるか？
                    If chk = True Then
                        cnt = odaShinseikun42.Update(dsShinseikun, "Table42")
                    End If

                    ' Table42-1 and Table42-2 are cleared with the same filter and written back
                    ' one table at a time, each through its own adapter, before the panel is
                    ' reloaded.
                    DataView42_1.RowFilter = StrItem
                    cnt = DataView42_1.Count
                    If cnt > 0 Then
                        For k = 0 To cnt - 1
                            DataView42_1.Item(0).Delete()
                        Next k
                    End If
                    chk = dsShinseikun.HasChanges  'データに変更があるか？
                    If chk = True Then
                        cnt = odaShinseikun42_1.Update(dsShinseikun, "Table42-1")
                    End If

                    DataView42_2.RowFilter = StrItem
                    cnt = DataView42_2.Count
                    If cnt > 0 Then
                        For k = 0 To cnt - 1
                            DataView42_2.Item(0).Delete()
                        Next k
                    End If
                    chk = dsShinseikun.HasChanges  'データに変更があるか？
                    If chk = True Then
                        cnt = odaShinseikun42_2.Update(dsShinseikun, "Table42-2")
                    End If

                    Call EditPage02()

                End If
            Case 3
                res = MsgBox(StrBuf, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
                If res = MsgBoxResult.Yes Then
                    StrItem = "HousingID = " & SelectIndex & " And Item = " & BuildingItem

                    DataView43.RowFilter = StrItem
                    cnt = DataView43.Count
                    If cnt > 0 Then
                        For k = 0 To cnt - 1
                            DataView43.Item(0).Delete()
                        Next k
                    End If
                    chk = dsShinseikun.HasChanges  'データに変更があるか？
                    If chk = True Then
                        cnt = odaShinseikun43.Update(dsShinseikun, "Table43")
                    End If

                    Call EditPage03()

                End If
            Case 4
                res = MsgBox(StrBuf, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
                If res = MsgBoxResult.Yes Then
                    StrItem = "HousingID = " & SelectIndex & " And Item = " & BuildingItem

                    DataView44.RowFilter = StrItem
                    cnt = DataView44.Count
                    If cnt > 0 Then
                        For k = 0 To cnt - 1
                            DataView44.Item(0).Delete()
                        Next k
                    End If
                    chk = dsShinseikun.HasChanges  'データに変更があるか？
                    If chk = True Then
                        cnt = odaShinseikun44.Update(dsShinseikun, "Table44")
                    End If

                    ' As with panel 2, the two extra tables are filtered, emptied and updated in
                    ' turn, so every table behind panel 4 loses its rows before EditPage04 runs.
                    DataView44_1.RowFilter = StrItem
                    cnt = DataView44_1.Count
                    If cnt > 0 Then
                        For k = 0 To cnt - 1
                            DataView44_1.Item(0).Delete()
                        Next k
                    End If
                    chk = dsShinseikun.HasChanges  'データに変更があるか？
                    If chk = True Then
                        cnt = odaShinseikun44_1.Update(dsShinseikun, "Table44-1")
                    End If

                    DataView44_2.RowFilter = StrItem
                    cnt = DataView44_2.Count
                    If cnt > 0 Then
                        For k = 0 To cnt - 1
                            DataView44_2.Item(0).Delete()
                        Next k
                    End If
                    chk = dsShinseikun.HasChanges  'データに変更があるか？
                    If chk = True Then
                        cnt = odaShinseikun44_2.Update(dsShinseikun, "Table44-2")
                    End If

                    Call EditPage04()

                End If
        End Select

        ' Restores the normal cursor for every path, including a No answer and any PanelNum value
        ' outside 1 to 4.
        Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    'クリア
    Private Sub Button4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button4.Click
        ' Asks for confirmation, then hands the current panel number to ClearPanel; nothing in
        ' this handler touches the data sets or adapters.
        Dim res As Integer

        res = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "クリア")
        If res = MsgBoxResult.Yes Then

            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' Each case passes its own panel number, so a PanelNum outside 1 to 4 clears nothing.
            Select Case PanelNum
                Case 1
                    Call ClearPanel(1)
                Case 2
                    Call ClearPanel(2)
                Case 3
                    Call ClearPanel(3)
                Case 4
                    Call ClearPanel(4)
            End Select


            Cursor.Current = System.Windows.Forms.Cursors.Default
        End If

    End Sub

End Class
