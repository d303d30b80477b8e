' Drives a paged editing form for 委任状 records. On load it fills the lookup combo boxes, reads the
' agent, address and owner tables into dsShinsei and the records themselves from Table90 into
' dsShinseikun, then shows one record per page through DataView90's binding position. PageNum
' (1-based, 0 when there are no records) and MaxPage are shared by the handlers, and each handler
' that changes them then calls SetPage, which moves the position and rebuilds the checkboxes and
' serial labels from label text. Paging, adding and closing offer to write pending changes through
' odaShinseikun90, while deleting writes at once. Popups are toggled through DispFlag, and
' buttons, lists and checkboxes are routed by their TabIndex values, so those numbers must stay as
' they are.
Imports GrapeCity.Win.Input

Partial Public Class AppliForm23
    Inherits System.Windows.Forms.Form

    '****************************************************************
    '   起動時の処理
    '****************************************************************
    ' フォームロード
    ' odaShinsei       :代理者データ
    ' odaShinseikun90  :委任状データ
    Private Sub AppliForm23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setup runs with the form hidden and a wait cursor. The form is made visible again just
        ' before SetPage because SetPage ends by focusing TextBox101, which a hidden form cannot
        ' take.
        Dim cnt As Integer

        '---
        Me.Visible = False

        ' 待機カーソル表示
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' RunMode -1 disables Button12, while 1 and any other value both enable it, so the last
        ' two branches behave the same.
        Me.Text = "委任状"

        'runmodeによる制御
        If RunMode = -1 Then
            ' 選択モードのとき（新規作成不能。複製作成のみ)
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            ' 印刷のみのとき
            Button12.Enabled = True
        Else
            ' 編集モード
            Button12.Enabled = True
        End If

        'shortcut割り付け
        Mask109.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)

        'Toolチップボックス
        ToolTip1.SetToolTip(Button001, "前のページ")
        ToolTip1.SetToolTip(Button002, "次のページ")
        ToolTip1.SetToolTip(Button1, "データをクリアして白紙にする")
        ToolTip1.SetToolTip(Button2, "このページをファイルから削除する")
        ToolTip1.SetToolTip(Button3, "新しい委任状を追加作成する")
        ToolTip1.SetToolTip(Button1001, "代理者登録データより選択する")
        ToolTip1.SetToolTip(Button1002, "住所登録データより選択する")
        ToolTip1.SetToolTip(Button1003, "建築主、設置者登録データより選択する")
        ToolTip1.SetToolTip(Button1004, "カレンダー選択入力")

        ' 資格名コンボボックスの設定
        For cnt = 0 To 3
            ' Shikakumei entries 0 to 3 fill both qualification lists in the same order, so an
            ' item index means the same entry in either box.
            ComboBox102.Items.Add(Shikakumei(cnt))
            ComboBox105.Items.Add(Shikakumei(cnt))
        Next

        ' 登録番号の設定
        ComboBox103.Items.Add("大臣")
        ' ComboBox103 is offset by one: index 0 is 大臣, indexes 1 to 47 are Kenmei(0..46) with 知事
        ' appended, and index 48 is Kenmei(47) unchanged. The other four lists hold Kenmei(0..47)
        ' at matching indexes.
        For cnt = 0 To 46
            ComboBox103.Items.Add(Kenmei(cnt) + "知事")
            ComboBox106.Items.Add(Kenmei(cnt))
            ComboBox110.Items.Add(Kenmei(cnt))
            ComboBox113.Items.Add(Kenmei(cnt))
            ComboBox125.Items.Add(Kenmei(cnt))
        Next
        ComboBox103.Items.Add(Kenmei(47))
        ComboBox106.Items.Add(Kenmei(47))
        ComboBox110.Items.Add(Kenmei(47))
        ComboBox113.Items.Add(Kenmei(47))
        ComboBox125.Items.Add(Kenmei(47))

        ' 代理者データの読み込み
        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        ' The three lookup tables share dsShinsei: ShareTBL1 is read later by ReadCommonData1,
        ' ShareTBL2 by ReadCommonData2, and ShareTBL11 feeds the address arrays below.
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei10.Fill(dsShinsei, "ShareTBL11")

        ' 建築主設置者データの読み込み
        odaShinseikun90.Fill(dsShinseikun, "Table90")

        ' 郵便番号データの読み込み
        odaMail.Fill(dsMail, "郵便番号テーブル")

        ' 住所登録データ(住所1.住所2)の読み込み
        Dim dlen As Integer

        ' The address arrays are rebuilt only when ShareTBL11 has rows; with none, adrs1 and adrs2
        ' keep whatever they held and ListBox1201 gets no items.
        dlen = BindingContext(dsShinsei, "ShareTBL11").Count
        If dlen > 0 Then
            adrs1 = Nothing
            adrs2 = Nothing
            ReDim adrs1(dlen)
            ReDim adrs2(dlen)
            ' Index cnt is shared by adrs1, adrs2 and the ListBox1201 item added on the same pass,
            ' so, provided the list starts empty, a selected list index maps straight back to both
            ' address parts. DBNull parts become empty strings before joining.
            For cnt = 0 To dlen - 1
                If IsDBNull(dsShinsei.ShareTBL11.Rows(cnt).Item("Address1")) = True Then
                    adrs1(cnt) = ""
                Else
                    adrs1(cnt) = CStr(dsShinsei.ShareTBL11.Rows(cnt).Item("Address1"))
                End If
                If IsDBNull(dsShinsei.ShareTBL11.Rows(cnt).Item("Address2")) = True Then
                    adrs2(cnt) = ""
                Else
                    adrs2(cnt) = CStr(dsShinsei.ShareTBL11.Rows(cnt).Item("Address2"))
                End If
                ListBox1201.Items.Add(adrs1(cnt) & adrs2(cnt))
            Next
        End If

        ' 最大ページ数（建築主、設置者データの件数）
        MaxPage = BindingContext(dsShinseikun, "Table90").Count
        ' Each Table90 row is one page; for example, 3 rows give MaxPage 3 and the form opens on
        ' page 1, while no rows give page 0.
        If MaxPage > 0 Then
            PageNum = 1
        Else
            PageNum = 0
        End If

        ' 各区間の表示フラグクリア
        ClearDispFlag()

        ' 通常カーソル表示
        Windows.Forms.Cursor.Current = Cursors.Default

        ' 委任状データ配置
        Me.Visible = True
        SetPage()

    End Sub

    '****************************************************************
    '   ページめくりボタンの処理
    '****************************************************************
    ' 前ページ
    Private Sub Button001_Click(sender As Object, e As EventArgs) _
        Handles Button001.Click
        ' Any pending change is offered for saving before the page moves. Answering No leaves the
        ' changes pending in dsShinseikun, so the prompt comes back on the next page turn.
        Dim res As Integer
        Dim ans As String
        Dim u As Integer

        ' データ変更の有無をチェック
        If dsShinseikun.HasChanges() = True Then
            ans = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo, "保存")
            If ans = MsgBoxResult.Yes Then
                u = odaShinseikun90.Update(dsShinseikun, "Table90")
            End If
        End If

        ' On the first page nothing moves and SetPage is not called.
        If PageNum > 1 Then
            PageNum -= 1
            SetPage()
        End If
    End Sub

    ' 次ページ
    Private Sub Button002_Click(sender As Object, e As EventArgs) _
        Handles Button002.Click
        Dim res As Integer
        Dim ans As String
        Dim u As Integer

        ' データ変更の有無をチェック
        If dsShinseikun.HasChanges() = True Then
            ans = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo, "保存")
            If ans = MsgBoxResult.Yes Then
                u = odaShinseikun90.Update(dsShinseikun, "Table90")
            End If
        End If

        ' Mirrors Button001_Click; on the last page, or with no records (MaxPage 0), the page
        ' stays put.
        If PageNum < MaxPage Then
            PageNum += 1
            SetPage()
        End If
    End Sub

    '****************************************************************
    '   新規の委任状を作成する
    '****************************************************************
    Private Sub Button3_Click(sender As Object, e As EventArgs) _
        Handles Button3.Click
        ' Commits edits held in the bound controls so HasChanges sees them, then, if confirmed,
        ' appends a row to DataView90 and makes it the last page. The new row reaches the database
        ' only through a later Update call.
        Dim ans As Integer
        Dim c_date As Date
        Dim c_nendo As Integer
        Dim c_month As Integer
        Dim c_day As Integer
        Dim ymd6 As String
        Dim res As Integer

        '---
        BindingContext(DataView90).EndCurrentEdit()

        ' データ変更の有無をチェック
        If dsShinseikun.HasChanges() = True Then
            ans = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo, "保存")
            If ans = MsgBoxResult.Yes Then
                res = odaShinseikun90.Update(dsShinseikun, "Table90")
            End If
        End If
        ans = MsgBox("新規の委任状を作成します。", MsgBoxStyle.YesNo, "新規")
        If ans = MsgBoxResult.Yes Then
            ' 空データを最後に追加
            DataView90.AddNew()

            ' シリアルナンバー作成
            c_date = Now()
            ' The six-character serial is the year minus 1988, then month and day, each
            ' left-padded to two digits by Right("00" & n, 2): month 3 becomes "003" and then
            ' "03". A year result of three digits keeps only its last two.
            c_nendo = Year(c_date)
            c_nendo = c_nendo - 2000 + 12
            c_month = Month(c_date)
            c_day = Microsoft.VisualBasic.Day(c_date)
            ymd6 = Microsoft.VisualBasic.Right("00" & c_nendo, 2) & Microsoft.VisualBasic.Right("00" & c_month, 2) & Microsoft.VisualBasic.Right("00" & c_day, 2)

            ' 各ページ再配置
            BindingContext(DataView90).Position = MaxPage
            ' This relies on MaxPage equalling the row count before AddNew, which makes it the
            ' 0-based index of the appended row: with 4 rows, the new one is at index 4.
            DataView90(MaxPage)("Number") = ymd6
            DataView90(MaxPage)("PrintFlag") = 2
            ' Ending the edit commits the new row so Count includes it; MaxPage and PageNum then
            ' both become the new count, such as 5, and SetPage shows that page.
            BindingContext(DataView90).EndCurrentEdit()

            ' データページを最後に移動
            MaxPage = DataView90.Count
            PageNum = MaxPage

            SetPage()
        End If

    End Sub

    '****************************************************************
    '   データのファイル上からの削除
    '****************************************************************
    Private Sub Button2_Click(sender As Object, e As EventArgs) _
            Handles Button2.Click
        Dim ans As Integer
        Dim flg As Boolean
        Dim res As Integer

        '--
        MaxPage = DataView90.Count
        ' Deletion runs only when there is at least one record, and it is written to the database
        ' straight away rather than waiting for a save prompt.
        If MaxPage > 0 Then
            ans = MsgBox("このページのデータをファイルから削除します。", MsgBoxStyle.YesNo, "削除")
            If ans = MsgBoxResult.Yes Then
                ' PageNum is 1-based, so the row removed is index PageNum - 1 of DataView90.
                DataView90(PageNum - 1).Delete()
                flg = Me.dsShinseikun.HasChanges
                If flg = True Then
                    res = Me.odaShinseikun90.Update(dsShinseikun, "Table90")
                End If
                MaxPage = DataView90.Count
                ' Deleting page 3 of 3 leaves MaxPage 2 and pulls PageNum back to 2. Deleting the
                ' only record gives 0 for both, and SetPage then calls EnabledOnOff(0).
                If PageNum > MaxPage Then
                    PageNum = MaxPage
                End If
                SetPage()
            End If
        End If
    End Sub

    '****************************************************************
    '   データをクリアして白紙にする
    '   sw=0...すべてをクリア
    '****************************************************************
    Private Sub Button1_Click(sender As Object, e As EventArgs) _
        Handles Button1.Click
        Dim ans As Integer

        ' Only the on-screen controls are blanked; nothing is deleted from DataView90 or written
        ' to the database here.
        ans = MsgBox("画面のデータをクリアします。", MsgBoxStyle.YesNo, "クリア")
        If ans = MsgBoxResult.Yes Then
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ClearPanel(0)
            Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

    '****************************************************************
    '   印刷ボタン、終了ボタン
    '****************************************************************
    Private Sub Button_Click(sender As Object, e As EventArgs) _
            Handles Button11.Click, Button12.Click, _
            Button14.Click, Button15.Click
        Dim btn As Integer
        Dim res As Long
        Dim ans As Integer

        ' The sender's TabIndex (11, 12, 14 or 15) selects the action, so these four buttons must
        ' keep those tab indexes; tabindex is read late-bound through Object.
        btn = CType(sender, Object).tabindex
        Select Case btn
            ' HousingPrint(0) and HousingPrint(1) differ in the PrintSwitch value and in whether
            ' the print dialog is shown first.
            Case 11
                ' 印刷（印刷＋ＰＤＦ生成)
                HousingPrint(0)

            Case 12
                ' 印刷のみ
                HousingPrint(1)

            Case 14
                ' ヘルプ
                Dim hwnd As New Control
                ' A new, unparented Control is passed as the help owner, and the topic path is
                ' resolved against HelpProvider1.HelpNamespace.
                Help.ShowHelp(hwnd, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\AttorneyLetter.html")

            Case 15
                ' Closing commits control edits and offers to save. If the save throws, the
                ' message is shown and the handler returns without closing, so the edits stay on
                ' screen; answering No closes without writing them.
                BindingContext(DataView90).EndCurrentEdit()

                ' データ変更の有無をチェック
                If dsShinseikun.HasChanges() = True Then
                    ans = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo, "閉じる")
                    If ans = MsgBoxResult.Yes Then
                        Try
                            res = odaShinseikun90.Update(dsShinseikun, "Table90")
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                    End If
                End If

                ' データセットオブジェクトのクリア
                DataView90.Dispose()
                ' The view and all five adapters are disposed only on this path, just before the
                ' form closes.
                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei10.Dispose()
                odaShinseikun90.Dispose()
                odaMail.Dispose()

                ' フォームを閉じる
                Me.Close()

        End Select
    End Sub

    ' 印刷処理
    Private Sub HousingPrint(sw As Integer)
        '--
        If CurrentPrinterName = "" Then Exit Sub
        ' Printing needs a current printer name; with none, nothing happens. PrintSwitch is set
        ' before PrintForm23 is created, so it holds the chosen mode while that dialog runs. Only
        ' mode 1 shows PrintDialog first, and Cancel there stops before the print form opens.
        PrintSwitch = sw
        If PrintSwitch = 1 Then
            If PrintDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        Dim f As New PrintForm23

        ' The print form is shown modally and disposed once it closes.
        f.ShowDialog()
        f.Dispose()

    End Sub

    ' ページ配置と初期処理
    Private Sub SetPage()
        ' ページ数表示
        Label004.Text = CType(PageNum, String)
        ' MaxPage then decides whether EnabledOnOff gets 1 or 0.
        Label005.Text = CType(MaxPage, String)

        ' 最大ページ数０のときは不感とする
        If MaxPage > 0 Then
            EnabledOnOff(1)
        Else
            EnabledOnOff(0)
        End If

        ' データの各ページへの転記
        If PageNum > 0 Then
            ' With PageNum 0 the binding position is left where it was.
            BindingContext(DataView90).Position = PageNum - 1
        End If

        ' 連番
        If Label100number.Text <> "" Then
            ' Splits the serial in Label100number into three two-character parts by position:
            ' "360415" gives "36", "04" and "15". When that label is empty, the three labels keep
            ' their previous text.
            Dim lbl As String
            Dim nend As String
            Dim mons As String
            Dim days As String

            lbl = Label100number.Text
            nend = Microsoft.VisualBasic.Left(lbl, 2)
            mons = Mid(lbl, 3, 2)
            days = Microsoft.VisualBasic.Right(lbl, 2)
            Label001.Text = nend
            Label002.Text = mons
            Label003.Text = days
        End If

        ' チェックボックスの設定
        SetCheckBox01()

        ' Label128 holds 1, 2 or nothing; empty becomes 0 so SetCheckBox02 clears both boxes.
        ' Other non-numeric text would make CInt throw.
        Dim n As Integer
        If Label128.Text = "" Then
            n = 0
        Else
            n = CInt(Label128.Text)
        End If
        SetCheckBox02(n)

        ' Focus returns to the first input each time a page is shown.
        TextBox101.Focus()
    End Sub

    '****************************************************************
    '   各種ボタンのクリックイベント
    '****************************************************************
    '代理者選択リスト
    Private Sub Button1001_Click(sender As Object, e As EventArgs) _
        Handles Button1001.Click

        ' DispFlag(0) to (3) track the four popups. A click shows this popup and hides the other
        ' three, or hides it if its flag is already 1. The flag is set after ClearDispFlag so the
        ' clearing cannot undo it.
        If DispFlag(0) = 0 Then
            ListBox1101.Left = TextBox101.Left
            ' ListBox1101 is placed at TextBox101's own position, covering it, whereas the other
            ' popups open below their fields.
            ListBox1101.Top = TextBox101.Top
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            ListBox1201.Visible = False
            ListBox1301.Visible = False
            MonthCalendar1.Visible = False
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            ListBox1101.Visible = False
            ClearDispFlag()
        End If

    End Sub

    '住所選択リスト
    Private Sub Button1002_Click(sender As Object, e As EventArgs) _
        Handles Button1002.Click

        ' Same toggle as Button1001_Click, using DispFlag(1) and placing the address list just
        ' under ComboBox113.
        If DispFlag(1) = 0 Then
            ListBox1201.Left = ComboBox113.Left
            ListBox1201.Top = ComboBox113.Top + ComboBox113.Height
            ListBox1201.BringToFront()
            ListBox1201.Visible = True
            ListBox1101.Visible = False
            ListBox1301.Visible = False
            MonthCalendar1.Visible = False
            ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1201.Visible = False
            ClearDispFlag()
        End If

    End Sub

    '所有者データ選択リスト
    Private Sub Button1003_Click(sender As Object, e As EventArgs) _
        Handles Button1003.Click

        ' Same toggle, using DispFlag(2) and placing the list under ComboBox125.
        If DispFlag(2) = 0 Then
            ListBox1301.Left = ComboBox125.Left
            ListBox1301.Top = ComboBox125.Top + ComboBox125.Height
            ListBox1301.BringToFront()
            ListBox1301.Visible = True
            ListBox1101.Visible = False
            ListBox1201.Visible = False
            MonthCalendar1.Visible = False
            ClearDispFlag()
            DispFlag(2) = 1
        Else
            ListBox1301.Visible = False
            ClearDispFlag()
        End If

    End Sub

    '年月日入力をカレンダーで行う
    Private Sub Button1004_Click(sender As Object, e As EventArgs) _
        Handles Button1004.Click

        ' Same toggle, using DispFlag(3); the calendar is also given TabIndex 7001 each time it
        ' opens.
        If DispFlag(3) = 0 Then
            MonthCalendar1.Left = TextBox122.Left
            MonthCalendar1.Top = TextBox122.Top + TextBox122.Height
            MonthCalendar1.TabIndex = 7001
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1101.Visible = False
            ListBox1201.Visible = False
            ListBox1301.Visible = False
            ClearDispFlag()
            DispFlag(3) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If

    End Sub

    '年月日の入力
    Private Sub MixedControls_DateSelected(sender As Object, e As DateRangeEventArgs) _
        Handles MonthCalendar1.DateSelected
        ' TextBox122 gets the selected year minus 1988, and the month and day are written
        ' unpadded, so the 5th appears as "5". Writing these boxes also fires
        ' MixedControls_TextChanged, which hides the calendar as well.
        Dim yy As Integer
        Dim mm As Integer
        Dim dd As Integer

        yy = e.Start.Year
        mm = e.Start.Month
        dd = e.Start.Day

        TextBox122.Text = CStr(yy - 1988)
        TextBox123.Text = CStr(mm)
        TextBox124.Text = CStr(dd)

        MonthCalendar1.Visible = False
        ClearDispFlag()
        ' Input continues at ComboBox125 after a date is picked.
        ComboBox125.Focus()
    End Sub

    '代理者、住所、第二面所有者の選択による内容の転記
    Private Sub MixedControls_SelectedIndexChanged(sender As Object, e As EventArgs) _
         Handles ListBox1101.SelectedIndexChanged, ListBox1201.SelectedIndexChanged, _
         ListBox1301.SelectedIndexChanged
        ' Resume Next skips any failing statement and runs the next one. A bad index, such as
        ' SelectedIndex -1, therefore leaves the affected fields unchanged rather than raising,
        ' and the list is still hidden.
        On Error GoTo Err_

        Dim snum As Integer
        Dim tbt As Integer

        ' Routing is by the list's TabIndex: 1101, 1201 or 1301.
        tbt = CType(sender, Object).tabindex
        Select Case tbt
            '代理者選択
            Case 1101
                ' The list index is used directly as a ShareTBL2 row number, so ListBox1101 must
                ' list that table's rows in row order.
                snum = ListBox1101.SelectedIndex
                TextBox101.Text = ReadCommonData2(snum, "Name")
                ComboBox102.Text = ReadCommonData2(snum, "Qualification")
                ComboBox103.Text = ReadCommonData2(snum, "RegistClass1")
                TextBox104.Text = ReadCommonData2(snum, "RegistNum1")
                ComboBox105.Text = ReadCommonData2(snum, "Office")
                ComboBox106.Text = ReadCommonData2(snum, "RegistClass2")
                TextBox107.Text = ReadCommonData2(snum, "RegistNum2")
                TextBox108.Text = ReadCommonData2(snum, "OfficeName")
                Mask109.Text = ReadCommonData2(snum, "Mail")
                ComboBox110.Text = ReadCommonData2(snum, "Address1")
                TextBox111.Text = ReadCommonData2(snum, "Address2")
                TextBox112.Text = ReadCommonData2(snum, "Tel")
                ListBox1101.Visible = False
                ClearDispFlag()

            '住所選択
            Case 1201
                ' Indexes the arrays built in AppliForm23_Load, whose positions match
                ' ListBox1201's items.
                snum = ListBox1201.SelectedIndex
                ComboBox113.Text = adrs1(snum)
                TextBox114.Text = adrs2(snum)
                ListBox1201.Visible = False
                ClearDispFlag()

            '建築主設置者選択
            Case 1301
                ' ListBox1301's index is taken as a ShareTBL1 row number, so its items must follow
                ' that table's row order.
                snum = ListBox1301.SelectedIndex
                ComboBox125.Text = ReadCommonData1(snum, "Address1")
                TextBox126.Text = ReadCommonData1(snum, "Address2")
                TextBox127.Text = ReadCommonData1(snum, "Name")
                ListBox1301.Visible = False
                ClearDispFlag()
                TextBox127.Focus()
        End Select
        Exit Sub

Err_:
        Resume Next
    End Sub

    ''' <summary>
    ''' Returns the named column of row rn in ShareTBL1 as text, turning DBNull into an empty
    ''' string. An rn outside the table raises, and the On Error handler of
    ''' MixedControls_SelectedIndexChanged skips past it.
    ''' </summary>
    Private Function ReadCommonData1(rn As Integer, itm As String) As String
        Dim st As String

        If IsDBNull(dsShinsei.ShareTBL1.Rows(rn).Item(itm)) = True Then
            st = ""
        Else
            st = CStr(dsShinsei.ShareTBL1.Rows(rn).Item(itm))
        End If
        Return st
    End Function

    ''' <summary>
    ''' Same as ReadCommonData1, but reading ShareTBL2.
    ''' </summary>
    Private Function ReadCommonData2(rn As Integer, itm As String) As String
        Dim st As String

        If IsDBNull(dsShinsei.ShareTBL2.Rows(rn).Item(itm)) = True Then
            st = ""
        Else
            st = CStr(dsShinsei.ShareTBL2.Rows(rn).Item(itm))
        End If
        Return st
    End Function

    '委任状第１面のチェックボックスの処理
    Private Sub MixedControls_Click1(sender As Object, e As EventArgs) _
         Handles CheckBox1001.Click, CheckBox1002.Click, CheckBox1003.Click, _
         CheckBox1004.Click, CheckBox1005.Click, CheckBox1006.Click, CheckBox1007.Click, _
         CheckBox1401.Click, CheckBox1402.Click, _
         ListBox1101.Click, ListBox1201.Click, ListBox1301.Click, Panel10.Click
        ' Each item checkbox stores its state in a matching label as the Integer 1 or 0, which
        ' becomes the text "1" or "0". SetCheckBox01 reads these labels back when a page is shown.
        Dim tbt As Integer

        '---
        tbt = CType(sender, Object).TabIndex

        Select Case tbt
            '委任の事項
            Case 1001
                If CheckBox1001.Checked Then
                    Label115.Text = 1
                Else
                    Label115.Text = 0
                End If

            Case 1002
                If CheckBox1002.Checked Then
                    Label116.Text = 1
                Else
                    Label116.Text = 0
                End If

            Case 1003
                If CheckBox1003.Checked Then
                    Label117.Text = 1
                Else
                    Label117.Text = 0
                End If

            Case 1004
                If CheckBox1004.Checked Then
                    Label118.Text = 1
                Else
                    Label118.Text = 0
                End If

            Case 1005
                If CheckBox1005.Checked Then
                    Label119.Text = 1
                Else
                    Label119.Text = 0
                End If

            Case 1006
                If CheckBox1006.Checked Then
                    Label120.Text = 1
                Else
                    Label120.Text = 0
                End If

            Case 1007
                If CheckBox1007.Checked Then
                    Label121.Text = 1
                Else
                    Label121.Text = 0
                End If

            '建築主、設置者 区別
            Case 1401
                ' CheckBox1401 and CheckBox1402 work as a pair held in Label128: checking 1401
                ' stores 1 and unchecking it stores 2. After any click on either box, exactly one
                ' of the two is checked.
                If CheckBox1401.Checked Then
                    Label128.Text = 1
                Else
                    Label128.Text = 2
                End If
                ' The boxes are redrawn from the value just stored in Label128.
                SetCheckBox02(CInt(Label128.Text))

            ' Mirror of the 1401 case: checking 1402 stores 2, while unchecking it stores 1 and so
            ' checks CheckBox1401 instead.
            Case 1402
                If CheckBox1402.Checked Then
                    Label128.Text = 2
                Else
                    Label128.Text = 1
                End If
                SetCheckBox02(CInt(Label128.Text))

            ' ListBoxの始末
            Case 1101
                ListBox1101.Visible = False
            Case 1201
                ListBox1201.Visible = False
            Case 1301
                ListBox1301.Visible = False

            ' Panel10クリックにより関連ListBoxのクローズ
            Case 10000
                ListBox1101.Visible = False
                ListBox1201.Visible = False
                ListBox1301.Visible = False
                MonthCalendar1.Visible = False

        End Select
    End Sub

    ' 文字列の変更によりカレンダーを消去する
    Private Sub MixedControls_TextChanged(sender As Object, e As EventArgs) _
        Handles TextBox122.TextChanged, TextBox123.TextChanged, _
            TextBox124.TextChanged
        ' Any edit to the date boxes hides the calendar, including the text written by
        ' MixedControls_DateSelected.
        MonthCalendar1.Visible = False
    End Sub

    '****************************************************************
    '   クリア
    '****************************************************************
    Private Sub ClearPanel(n As Integer)

        ' Blanks every input and the value labels. Label115 to Label121 and Label128 become empty,
        ' which SetCheckBox01 and SetCheckBox02 read as unchecked, and the boxes are reset at once
        ' to match.
        TextBox101.Text = ""
        ComboBox102.Text = ""
        ComboBox103.Text = ""
        TextBox104.Text = ""
        ComboBox105.Text = ""
        ComboBox106.Text = ""
        TextBox107.Text = ""
        TextBox108.Text = ""
        Mask109.Text = ""
        ComboBox110.Text = ""
        TextBox111.Text = ""
        TextBox112.Text = ""

        ComboBox113.Text = ""
        TextBox114.Text = ""

        Label115.Text = ""
        Label116.Text = ""
        Label117.Text = ""
        Label118.Text = ""
        Label119.Text = ""
        Label120.Text = ""
        Label121.Text = ""
        ResetCheckBox01()

        TextBox122.Text = ""
        TextBox123.Text = ""
        TextBox124.Text = ""
        ComboBox125.Text = ""
        TextBox126.Text = ""
        TextBox127.Text = ""

        Label128.Text = ""
        ResetCheckBox02()

    End Sub

    ' 委任状1面目
    Private Sub SetCheckBox01()
        '委任内容
        If Label115.Text = "" Then
            ' Each label maps to one checkbox: only the integer 1 checks it, and empty or any
            ' other number leaves it unchecked. Text that is not a number would make CType throw.
            CheckBox1001.Checked = False
        Else
            If CType(Label115.Text, Integer) = 1 Then
                CheckBox1001.Checked = True
            Else
                CheckBox1001.Checked = False
            End If
        End If

        If Label116.Text = "" Then
            CheckBox1002.Checked = False
        Else
            If CType(Label116.Text, Integer) = 1 Then
                CheckBox1002.Checked = True
            Else
                CheckBox1002.Checked = False
            End If
        End If

        If Label117.Text = "" Then
            CheckBox1003.Checked = False
        Else
            If CType(Label117.Text, Integer) = 1 Then
                CheckBox1003.Checked = True
            Else
                CheckBox1003.Checked = False
            End If
        End If

        If Label118.Text = "" Then
            CheckBox1004.Checked = False
        Else
            If CType(Label118.Text, Integer) = 1 Then
                CheckBox1004.Checked = True
            Else
                CheckBox1004.Checked = False
            End If
        End If

        If Label119.Text = "" Then
            CheckBox1005.Checked = False
        Else
            If CType(Label119.Text, Integer) = 1 Then
                CheckBox1005.Checked = True
            Else
                CheckBox1005.Checked = False
            End If
        End If

        If Label120.Text = "" Then
            CheckBox1006.Checked = False
        Else
            If CType(Label120.Text, Integer) = 1 Then
                CheckBox1006.Checked = True
            Else
                CheckBox1006.Checked = False
            End If
        End If

        If Label121.Text = "" Then
            CheckBox1007.Checked = False
        Else
            If CType(Label121.Text, Integer) = 1 Then
                CheckBox1007.Checked = True
            Else
                CheckBox1007.Checked = False
            End If
        End If

    End Sub

    ' 建築主、設置者 区別
    Private Sub SetCheckBox02(n As Integer)
        ' Both boxes are cleared first so at most one ends up checked. An n of 1 checks
        ' CheckBox1401, 2 checks CheckBox1402, and any other value, including the 0 used for an
        ' empty label, leaves both clear.
        CheckBox1401.Checked = False
        CheckBox1402.Checked = False
        If n = 1 Then
            CheckBox1401.Checked = True
        ElseIf n = 2 Then
            CheckBox1402.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Unchecks the seven item boxes without touching Label115 to Label121; ClearPanel blanks those
    ''' labels separately.
    ''' </summary>
    Private Sub ResetCheckBox01()
        CheckBox1001.Checked = False
        CheckBox1002.Checked = False
        CheckBox1003.Checked = False
        CheckBox1004.Checked = False
        CheckBox1005.Checked = False
        CheckBox1006.Checked = False
        CheckBox1007.Checked = False

    End Sub

    ''' <summary>
    ''' Unchecks the pair without touching Label128, which ClearPanel blanks itself.
    ''' </summary>
    Private Sub ResetCheckBox02()
        CheckBox1401.Checked = False
        CheckBox1402.Checked = False

    End Sub


End Class
