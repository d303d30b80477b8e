' Sets up and runs the interim inspection application form. The Load handler configures the input
' controls and fills the dropdowns from the shared Kenmei, Shikakumei and KenchikubutsuKubun
' arrays. It then fills the dsShinseikun, dsShinsei and dsMail data sets through their adapters
' and shows the first page through SetPanel. The current page lives in PanelNum (1 to 4) and the
' work type in BuildingItem. The navigation, reference, delete and clear buttons all read these
' two values to choose which page routine to call. Deleting filters each page's DataView by
' HousingID and Item, removes the matching rows, writes them back through the matching adapter,
' and redraws the page through EditPage01 to EditPage04.
Imports System.Drawing.Printing
Imports GrapeCity.Win.Input
Partial Public Class AppliForm07
    Inherits System.Windows.Forms.Form


    Private Sub AppliForm07_Load( _
               ByVal sender As System.Object, _
               ByVal e As System.EventArgs) Handles MyBase.Load


        ' The form stays hidden while its controls are filled and is made visible again just
        ' before SetPanel draws the first page.
        Me.Visible = False
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Button13 always starts disabled. Button12 is disabled only when RunMode is -1 and is
        ' enabled for 1 or any other value.
        Button13.Enabled = False
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If

        ' In each of these GrapeCity input fields, Enter moves focus to the next control in tab
        ' order rather than being handled by the field itself.
        Edit2001.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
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
        Number323.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)

        ' Display and edit formats both take their digit setting from NumberFmt(1), so the value
        ' looks the same while shown and while typed.
        Number323.DisplayFormat.Digit = NumberFmt(1)
        Number323.Format.Digit = NumberFmt(1)


        ' ItemName is indexed 0 to 4 while BuildingItem is 1-based, so ItemName(BuildingItem - 1)
        ' gives the label for the current work type.
        ItemName(0) = "建築物"
        ItemName(1) = "建築設備（昇降機）"
        ItemName(2) = "建築設備（昇降機以外）"
        ItemName(3) = "工作物（昇降機）"
        ItemName(4) = "工作物（法第８８条第１項）"

        ' PanelName is indexed by PanelNum - 1; Button3 uses it to name the page in its delete
        ' prompt.
        PanelName(0) = "第一面"
        PanelName(1) = "第二面"
        PanelName(2) = "第三面"
        PanelName(3) = "第四面"

        Me.Text = "中間検査申請書"

        ' Msg holds shared tooltip texts, and several buttons reuse one index; for example, every
        ' calendar button below gets Msg(14).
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

        ToolTip1.SetToolTip(Button303, Msg(12))
        ToolTip1.SetToolTip(Button304, Msg(12))
        ToolTip1.SetToolTip(Button305, Msg(12))
        ToolTip1.SetToolTip(Button306, Msg(12))
        ToolTip1.SetToolTip(Button307, Msg(12))

        ToolTip1.SetToolTip(Button308, Msg(14))
        ToolTip1.SetToolTip(Button309, Msg(14))
        ToolTip1.SetToolTip(Button310, Msg(14))
        ToolTip1.SetToolTip(Button311, Msg(14))
        ToolTip1.SetToolTip(Button312, Msg(14))
        ToolTip1.SetToolTip(Button313, Msg(14))
        ToolTip1.SetToolTip(Button314, Msg(14))
        ToolTip1.SetToolTip(Button315, Msg(14))


        Dim i As Integer
        ' The five entries follow ItemName order, so a list index in ComboBox1000 equals
        ' BuildingItem - 1.
        For i = 0 To 4
            ComboBox1000.Items.Add(ItemName(i))     '中間検査の対象となる工事
        Next

        ' These combos get the "大臣" entry first, so it sits above the prefecture entries added in
        ' the loop below.
        ComboBox2008.Items.Add("大臣")
        ComboBox2020.Items.Add("大臣")
        ComboBox2033.Items.Add("大臣")
        ComboBox2046.Items.Add("大臣")
        ComboBox2059.Items.Add("大臣")
        ComboBox2072.Items.Add("大臣")
        ComboBox2085.Items.Add("大臣")
        ComboBox2098.Items.Add("大臣")
        ComboBox2111.Items.Add("大臣")

        ' Kenmei(0) to Kenmei(46) go into each prefecture list; the boxes that also got "大臣"
        ' receive each name with "知事" appended.
        For i = 0 To 46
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
            ComboBox2080.Items.Add(Kenmei(i))
            ComboBox2085.Items.Add(Kenmei(i) & "知事")

            ComboBox2089.Items.Add(Kenmei(i))
            ComboBox2093.Items.Add(Kenmei(i))
            ComboBox2098.Items.Add(Kenmei(i) & "知事")

            ComboBox2102.Items.Add(Kenmei(i))
            ComboBox2106.Items.Add(Kenmei(i))
            ComboBox2111.Items.Add(Kenmei(i) & "知事")

            ComboBox2115.Items.Add(Kenmei(i))
            ComboBox2119.Items.Add(Kenmei(i))

            ComboBox2126.Items.Add(Kenmei(i))

            ComboBox2134.Items.Add(Kenmei(i))

            ComboBox2142.Items.Add(Kenmei(i))

            ComboBox2150.Items.Add(Kenmei(i))

            ComboBox2156.Items.Add(Kenmei(i) & "知事")
            ComboBox2160.Items.Add(Kenmei(i))

            ComboBox301.Items.Add(Kenmei(i))

            ComboBox303.Items.Add(Kenmei(i))

            ComboBox312.Items.Add(Kenmei(i) & "知事")
            ComboBox328.Items.Add(Kenmei(i) & "知事")
            ComboBox329.Items.Add(Kenmei(i) & "知事")
        Next i
        ' Kenmei(47) is added after the loop and without the "知事" suffix, even on the boxes that
        ' use it, so it is always the last entry in each of these lists.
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
        ComboBox328.Items.Add(Kenmei(47))
        ComboBox329.Items.Add(Kenmei(47))

        ' Shikakumei(0) to Shikakumei(3) fill the paired combos, two per block, so each pair
        ' offers the same four choices.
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

            ComboBox2071.Items.Add(Shikakumei(i))
            ComboBox2075.Items.Add(Shikakumei(i))

            ComboBox2084.Items.Add(Shikakumei(i))
            ComboBox2088.Items.Add(Shikakumei(i))

            ComboBox2097.Items.Add(Shikakumei(i))
            ComboBox2101.Items.Add(Shikakumei(i))

            ComboBox2110.Items.Add(Shikakumei(i))
            ComboBox2114.Items.Add(Shikakumei(i))


        Next i

        ' Each of the four combos gets the values 1 through 20 as strings, then an empty item
        ' appended last so the user can select a blank.
        For i = 1 To 20
            ComboBox324.Items.Add(CStr(i))
            ComboBox325.Items.Add(CStr(i))
            ComboBox338.Items.Add(CStr(i))
            ComboBox339.Items.Add(CStr(i))
        Next i
        ComboBox324.Items.Add("")
        ComboBox325.Items.Add("")
        ComboBox338.Items.Add("")
        ComboBox339.Items.Add("")

        ' ComboBox305 follows the same pattern, with four KenchikubutsuKubun entries followed by a
        ' trailing blank item.
        For i = 0 To 3
            ComboBox305.Items.Add(KenchikubutsuKubun(i))
        Next i
        ComboBox305.Items.Add("")

        '申請者（建築主）
        odaShinseikun1.Fill(Me.dsShinseikun, "Table1")
        '建築物
        odaShinseikun2.Fill(Me.dsShinseikun, "Table2")

        '防火地域
        odaShinseikun2_1.Fill(Me.dsShinseikun, "Table2-1")

        '法第２２条区域
        odaShinseikun2_2.Fill(Me.dsShinseikun, "Table2-2")

        '工事概要
        odaShinseikun3.Fill(Me.dsShinseikun, "Table3")


        '工事概要
        odaShinseikun31.Fill(Me.dsShinseikun, "Table31")

        '工事工程
        odaShinseikun32.Fill(Me.dsShinseikun, "Table32")

        '工事工程(建築設備（昇降機を除く。）)
        odaShinseikun32_1.Fill(Me.dsShinseikun, "Table32-1")

        '工事工程(工作物（法第８８条第１項）)
        odaShinseikun32_2.Fill(Me.dsShinseikun, "Table32-2")

        '確認済証
        odaShinseikun33.Fill(Me.dsShinseikun, "Table33")

        '検査対象
        odaShinseikun34.Fill(Me.dsShinseikun, "Table34")

        '検査対象(建築設備（昇降機を除く。）)
        odaShinseikun34_1.Fill(Me.dsShinseikun, "Table34-1")

        '検査対象(工作物（法第８８条第１項）)
        odaShinseikun34_2.Fill(Me.dsShinseikun, "Table34-2")

        '汎用データベース
        odaShinsei.Fill(Me.dsShinsei, "ShareTBL1")

        '住所データベース
        odaShinsei1.Fill(Me.dsShinsei, "ShareTBL2")

        '条データベース
        odaShinsei2.Fill(Me.dsShinsei, "ShareTBL3")

        '項データベース
        odaShinsei3.Fill(Me.dsShinsei, "ShareTBL4")

        '主要用途データベース
        odaShinsei4.Fill(Me.dsShinsei, "ShareTBL5")

        '委任データベース
        odaShinsei8.Fill(Me.dsShinsei, "ShareTBL9")

        '   住所２データベース
        odaShinsei10.Fill(Me.dsShinsei, "ShareTBL11")

        '郵便番号データベース
        odaMail.Fill(Me.dsMail, "郵便番号テーブル")

        ' The row count of ShareTBL11 is read through the form's binding context, so it depends on
        ' the Fill calls above having already run.
        Dim m As Integer = Me.BindingContext(dsShinsei, "ShareTBL11").Count
        ' When the table is empty, adrs1 and adrs2 keep whatever they held before and ListBox1301
        ' gets no items.
        If m > 0 Then
            Erase adrs1
            Erase adrs2
            ' ReDim with m gives m+1 slots (0 to m), but the loop fills only 0 to m-1; with 3
            ' rows, slot 3 stays Nothing.
            ReDim adrs1(m)
            ReDim adrs2(m)
            For i = 0 To m - 1
                ' DBNull cells become "" so the concatenation below works on every row; a row with
                ' Address1 "A" and a null Address2 is listed as "A".
                If IsDBNull(dsShinsei.ShareTBL11.Rows(i).Item("Address1")) Then
                    adrs1(i) = ""
                Else
                    adrs1(i) = CStr(dsShinsei.ShareTBL11.Rows(i).Item("Address1"))
                End If
                If IsDBNull(dsShinsei.ShareTBL11.Rows(i).Item("Address2")) Then
                    adrs2(i) = ""
                Else
                    adrs2(i) = CStr(dsShinsei.ShareTBL11.Rows(i).Item("Address2"))
                End If
                ' Each list index equals the row index i, so a selected entry maps back to adrs1
                ' and adrs2 at the same position.
                ListBox1301.Items.Add(adrs1(i) & adrs2(i))
            Next i
        End If

        'Make Hide Button for Panel Selection
        Button001.Visible = False
        ' Both page arrows start hidden, and nothing in this Load handler shows them again.
        Button002.Visible = False


        ' First Panel No.
        PanelNum = 1
        ' The form opens on page 1 with the first work type; every button handler below reads both
        ' values.
        BuildingItem = 1

        Label001.Text = CurrentHousingName & " - " & ApplicationName
        ' The combo shows the label for the 1-based BuildingItem; the value 1 set above gives
        ' ItemName(0).
        ComboBox1000.Text = ItemName(BuildingItem - 1)
        ComboBox1000.TabIndex = 1000


        System.Windows.Forms.Cursor.Current = Cursors.Default

        ' SetPanel runs last, after the cursor is restored and the form is visible, and draws the
        ' page selected by PanelNum.
        Me.Visible = True
        SetPanel()

    End Sub

    Private Sub Button001_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Button001.Click

        ' Moves back one page but never below 1. FloorNum is reset to 1 on the way back, while
        ' Button002 leaves it unchanged.
        If PanelNum > 1 Then
            PanelNum -= 1
            FloorNum = 1
            SetPanel()
        End If

    End Sub

    Private Sub Button002_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Button002.Click

        ' The upper bound of 4 matches the four entries in PanelName.
        If PanelNum < 4 Then
            PanelNum += 1
            SetPanel()
        End If

    End Sub
    Private Sub Button1_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles Button1.Click
        Dim msg As String
        Dim ansr As Integer

        msg = "確認申請書（建築物）のデータを参照します。"
        ' MsgBox returns the button the user pressed, and only OK goes on to load data.
        ansr = MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "参照（確認申請書・建築物）")
        If ansr = vbOK Then
            ' Only pages 1 to 3 have a reference routine; on page 4 the prompt still appears, but
            ' nothing is loaded.
            Select Case PanelNum
                Case 1
                    Reference01()
                Case 2
                    Reference02()


                Case 3
                    Reference03()

                Case Else

            End Select

        End If
    End Sub
    Private Sub Button3_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles Button3.Click

        Dim items As String
        Dim i As Integer

        Dim msg As String
        Dim ansr As Integer
        Dim ctrlBox1 As String
        Dim totalRecord As Integer
        Dim result As Integer

        ' The page name for the prompt comes from PanelNum; for example, page 2 gives
        ' PanelName(1).
        items = PanelName(PanelNum - 1)

        msg = items & "のデータを削除します。"

        ' The wait cursor is set before the Yes/No prompt and is reset at the end of the handler
        ' whatever the answer.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Select Case PanelNum
            Case 1
                ansr = MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "削除")

                If ansr = vbYes Then
                    ' The filter limits the view to the current housing record and work type;
                    ' SelectIndex 12 and BuildingItem 1 give "HousingID = 12 And Item = 1".
                    ctrlBox1 = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
                    Me.DataView31.RowFilter = ctrlBox1

                    ' The count is taken once before the loop. Deleting Item(0) each pass works
                    ' because a deleted row leaves the view and the next match moves to index 0,
                    ' so 3 matches take 3 passes.
                    totalRecord = Me.DataView31.Count
                    If totalRecord > 0 Then
                        For i = 0 To totalRecord - 1
                            Me.DataView31.Item(0).Delete()
                        Next i
                    End If
                    Dim chkHasChanged As Boolean
                    ' HasChanges covers the whole dsShinseikun data set, so Update runs whenever
                    ' any of its tables has pending changes, not only Table31.
                    chkHasChanged = dsShinseikun.HasChanges
                    If (chkHasChanged) Then
                        ' Update sends the Table31 deletions to the database; result holds the
                        ' affected row count and is not read afterward.
                        result = odaShinseikun31.Update(Me.dsShinseikun, "Table31")
                    End If
                    ' The page is redrawn from the data as it stands after the delete.
                    EditPage01()

                End If

            Case 2
                ansr = MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "削除")

                If ansr = vbYes Then


                    ' Page 2 spans three tables: 32, 32-1 and 32-2. The same filter string is
                    ' applied to each view in turn, and each table is written back through its own
                    ' adapter before the next one starts.
                    ctrlBox1 = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
                    Me.DataView32.RowFilter = ctrlBox1

                    totalRecord = Me.DataView32.Count
                    If totalRecord > 0 Then
                        For i = 0 To totalRecord - 1
                            Me.DataView32.Item(0).Delete()
                        Next i
                    End If
                    Dim chkHasChanged As Boolean
                    chkHasChanged = dsShinseikun.HasChanges
                    If (chkHasChanged) Then
                        result = odaShinseikun32.Update(Me.dsShinseikun, "Table32")
                    End If

                    ' The ctrlBox1 filter built above is reused, so the same housing record and
                    ' work type are removed from Table32-1.
                    Me.DataView32_1.RowFilter = ctrlBox1

                    totalRecord = Me.DataView32_1.Count
                    If totalRecord > 0 Then
                        For i = 0 To totalRecord - 1
                            Me.DataView32_1.Item(0).Delete()
                        Next i
                    End If
                    Dim chkHasChanged1 As Boolean
                    chkHasChanged1 = dsShinseikun.HasChanges
                    If (chkHasChanged1) Then
                        result = odaShinseikun32_1.Update(Me.dsShinseikun, "Table32-1")
                    End If

                    Me.DataView32_2.RowFilter = ctrlBox1

                    totalRecord = Me.DataView32_2.Count
                    If totalRecord > 0 Then
                        For i = 0 To totalRecord - 1
                            Me.DataView32_2.Item(0).Delete()
                        Next i
                    End If
                    Dim chkHasChanged2 As Boolean
                    chkHasChanged2 = dsShinseikun.HasChanges
                    If (chkHasChanged2) Then
                        result = odaShinseikun32_2.Update(Me.dsShinseikun, "Table32-2")
                    End If

                    ' The page is redrawn only after all three tables have been processed.
                    EditPage02()
                End If

            Case 3
                ansr = MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "削除")

                If ansr = vbYes Then
                    ctrlBox1 = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
                    ' Page 3 keeps its data in a single table, so only DataView33 is filtered and
                    ' cleared.
                    Me.DataView33.RowFilter = ctrlBox1

                    totalRecord = Me.DataView33.Count
                    If totalRecord > 0 Then
                        For i = 0 To totalRecord - 1
                            Me.DataView33.Item(0).Delete()
                        Next i
                    End If
                    Dim chkHasChanged As Boolean
                    chkHasChanged = dsShinseikun.HasChanges
                    If (chkHasChanged) Then
                        result = odaShinseikun33.Update(Me.dsShinseikun, "Table33")
                    End If
                    EditPage03()
                End If


            Case 4
                ansr = MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "削除")

                If ansr = vbYes Then
                    ' Like page 2, page 4 clears three tables, in the order Table34, Table34-1,
                    ' Table34-2, each saved through its own adapter.
                    ctrlBox1 = "HousingID = " & SelectIndex & " And Item = " & BuildingItem
                    Me.DataView34.RowFilter = ctrlBox1

                    totalRecord = Me.DataView34.Count
                    If totalRecord > 0 Then
                        For i = 0 To totalRecord - 1
                            Me.DataView34.Item(0).Delete()
                        Next i
                    End If
                    Dim chkHasChanged As Boolean
                    chkHasChanged = dsShinseikun.HasChanges
                    If (chkHasChanged) Then
                        result = odaShinseikun34.Update(Me.dsShinseikun, "Table34")
                    End If

                    Me.DataView34_1.RowFilter = ctrlBox1

                    totalRecord = Me.DataView34_1.Count
                    If totalRecord > 0 Then
                        For i = 0 To totalRecord - 1
                            Me.DataView34_1.Item(0).Delete()
                        Next i
                    End If
                    Dim chkHasChanged1 As Boolean
                    chkHasChanged1 = dsShinseikun.HasChanges
                    If (chkHasChanged1) Then
                        result = odaShinseikun34_1.Update(Me.dsShinseikun, "Table34-1")
                    End If

                    Me.DataView34_2.RowFilter = ctrlBox1

                    totalRecord = Me.DataView34_2.Count
                    If totalRecord > 0 Then
                        For i = 0 To totalRecord - 1
                            Me.DataView34_2.Item(0).Delete()
                        Next i
                    End If
                    Dim chkHasChanged2 As Boolean
                    chkHasChanged2 = dsShinseikun.HasChanges
                    If (chkHasChanged2) Then
                        result = odaShinseikun34_2.Update(Me.dsShinseikun, "Table34-2")
                    End If

                    EditPage04()

                End If

        End Select

        ' Restores the normal cursor after either answer and for any page.
        System.Windows.Forms.Cursor.Current = Cursors.Default


    End Sub


    Private Sub Button4_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Button4.Click

        Dim msg As String
        Dim ansr As Integer
        ' Clearing only passes the page number to ClearPanel; unlike Button3, no adapter Update is
        ' called here.
        msg = "この画面のデータをクリアします。"
        ansr = MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "クリア")

        If ansr = vbYes Then

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' Each case passes the current PanelNum unchanged, so the page on screen is the one
            ' cleared; a value outside 1 to 4 clears nothing.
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

            System.Windows.Forms.Cursor.Current = Cursors.Default


        End If

    End Sub

End Class
