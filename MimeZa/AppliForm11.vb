' Edits one planning-change application page (building equipment other than elevators) for the
' housing record whose HousingID equals SelectIndex. On load, the form fills the shared DataSets
' and calls EditPage01, which filters DataView20 to that record and adds a blank row if none
' exists. The user then edits the bound controls, can delete, blank or pre-fill them from
' DataView1 or ShareTBL5, and saves through odaShinseikun20 either on delete or when closing. The
' two date pickers and the name list share one DispFlag array, so at most one popup is marked open
' at a time.
Option Strict Off
Option Explicit On 

Partial Public Class AppliForm11
    Inherits System.Windows.Forms.Form

#Region "クラス固有変数定義"

#End Region

#Region "フォームロード"
    Private Sub AppliForm11_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim IX As Integer

        ' The form stays hidden while the adapters fill, so the user does not see a half-populated
        ' screen.
        Me.Visible = False
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Button13 always starts disabled, whatever RunMode is; Button12 is disabled only when
        ' RunMode is -1.
        Button13.Enabled = False
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            '登録用作成モード
            Button12.Enabled = True
        End If

        'フォーム名称
        Me.Text = "計画変更確認申請書（昇降機以外の建築設備）"


        'メッセージ内容をセットする
        Msg(0) = "編集結果が保存されていません。保存しますか？"
        Msg(1) = "登録された物件がありません。"
        Msg(2) = "現在の面のデータを削除する"
        Msg(3) = "現在の面のデータをクリアして白紙にする"
        Msg(4) = "確認申請書(建築物)のデータを参照する"
        Msg(5) = "氏名登録データより選択する"
        Msg(6) = "カレンダー選択入力"

        'ツールチップに内容をセットする
        ToolTip1.SetToolTip(Button1, Msg(2))
        ' Button101 and Button103 share the calendar tooltip, because each opens the same
        ' MonthCalendar1 under a different date field.
        ToolTip1.SetToolTip(Button2, Msg(3))
        ToolTip1.SetToolTip(Button4, Msg(4))
        ToolTip1.SetToolTip(Button101, Msg(6))
        ToolTip1.SetToolTip(Button102, Msg(5))
        ToolTip1.SetToolTip(Button103, Msg(6))


        ' Entries 0 to 46 of Kenmei get the 知事 suffix and entry 47 is added as it stands, so the
        ' combo always holds 48 items.
        For IX = 0 To 46
            ComboBox112.Items.Add(Kenmei(IX) + "知事")
        Next
        ComboBox112.Items.Add(Kenmei(47))

        '確認申請書の面を呼出
        odaShinseikun1.Fill(Me.dsShinseikun, "Table1")
        odaShinseikun20.Fill(Me.dsShinseikun, "Table20")

        'ShareTBLを呼出
        odaShinsei.Fill(Me.dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(Me.dsShinsei, "ShareTBL2")
        odaShinsei4.Fill(Me.dsShinsei, "ShareTBL5")


        ' Resets all three popup flags so the first click on Button101, Button102 or Button103
        ' opens its popup instead of closing it.
        Call ClearDispFlag()

        Label001.Text = CurrentHousingName & " - " & ApplicationName

        Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Visible = True

        '初期表示時にDataSetの内容を表示
        Call EditPage01()


    End Sub
#End Region

#Region "確認申請書（建築物）のデータを参照する"
    ''' <summary>
    ''' Copies the designer and both applicant names from the first DataView1 row with the same
    ''' HousingID; if no row matches, the text boxes are left untouched.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Sel, Cnt As Integer
        Dim WorkStr As String

        Sel = MsgBox("確認申請書（建築物）のデータを参照します。", MsgBoxStyle.OKCancel + MsgBoxStyle.Question, "参照（確認申請書・建築物）")

        If Sel = vbOK Then
            'NO
            WorkStr = "HousingID = " & SelectIndex
            DataView1.RowFilter = WorkStr

            Cnt = DataView1.Count

            If Cnt > 0 Then
                'データが存在している場合
                TextBox101.Text = ReadDataView1(0, "Director")  '1.設計者
                TextBox106.Text = ReadDataView1(0, "Applicant") '2.代理者氏名
                TextBox107.Text = ReadDataView1(0, "Applicant2")    '2.代理者氏名
            End If


        End If
    End Sub
#End Region

    ''' <summary>
    ''' Turns a DBNull column into an empty string so it can be assigned to a TextBox; rn must be a
    ''' valid index in the filtered DataView1.
    ''' </summary>
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView1.Item(rn).Item(itm)) Then
            ReadDataView1 = ""
        Else
            ReadDataView1 = DataView1.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' Deletes every DataView20 row for the current HousingID, writes the deletion to the database
    ''' at once, then redisplays through EditPage01, which adds a fresh blank row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim answer As Integer
        Dim RetInt As Integer
        Dim Cnt, IX As Integer
        Dim WorkStr As String

        answer = MsgBox("この面のデータを削除します。", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "削除")
        If answer = vbYes Then

            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            WorkStr = "HousingID = " & SelectIndex
            DataView20.RowFilter = WorkStr

            Cnt = DataView20.Count
            If Cnt > 0 Then
                'データが存在している場合
                'すべて削除する
                For IX = 0 To Cnt - 1
                    ' Index 0 is deleted each time because a deleted row leaves the filtered view
                    ' and the next row shifts to position 0; with Cnt = 3, the loop removes three
                    ' rows, all at index 0.
                    DataView20.Item(0).Delete()
                Next

                If Me.dsShinseikun.HasChanges Then
                    RetInt = Me.odaShinseikun20.Update(Me.dsShinseikun, "Table20")
                End If
            End If


            Cursor.Current = System.Windows.Forms.Cursors.Default

            Call EditPage01()

        End If
    End Sub


    ''' <summary>
    ''' Blanks the controls only; nothing reaches the database until the close button saves Table20.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim answer As Integer


        answer = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "クリア")
        If answer = vbYes Then
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Call ClearPanel()


            Cursor.Current = System.Windows.Forms.Cursors.Default

        End If
    End Sub

    ''' <summary>
    ''' Dispatches on the sender's late-bound TabIndex, which needs Option Strict Off, so each
    ''' button's TabIndex must stay equal to the value of its Case.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        Select Case sender.tabindex
            Case 11
                Call HousingPrint(0)
            Case 12
                Call HousingPrint(1)
            Case 13
                Call HousingMakeFD()
            Case 14
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form0602.html")
            Case 15

                ' Commits the edit still held in the bound controls so that HasChanges sees it
                ' before the save prompt.
                BindingContext(DataView20).EndCurrentEdit()

                Dim ret2 As Long
                If Me.dsShinseikun.HasChanges = True Then
                    Dim answer As Integer
                    answer = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "閉じる")
                    If answer = vbYes Then
                        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                        'データを書き込む
                        Try
                            ret2 = Me.odaShinseikun20.Update(Me.dsShinseikun, "Table20")
                        Catch ex As Exception
                            Cursor.Current = System.Windows.Forms.Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            ' When the save fails, the handler returns before disposing anything,
                            ' so the form stays open with its edits intact.
                            Exit Sub
                        End Try
                        Cursor.Current = System.Windows.Forms.Cursors.Default
                    End If
                End If

                ' Reached after a successful save or a No answer; unsaved changes are discarded
                ' when the form closes.
                Me.DataView1.Dispose()
                Me.DataView20.Dispose()
                Me.odaShinseikun1.Dispose()
                Me.odaShinseikun20.Dispose()
                Me.odaShinsei.Dispose()
                Me.odaShinsei1.Dispose()
                Me.odaShinsei4.Dispose()

                Me.Close()

        End Select
    End Sub

#Region "建築物台帳のプリント"
    ''' <summary>
    ''' Returns silently when no printer name is set. sw is stored in PrintSwitch before PrintForm11
    ''' is shown, and only sw = 1 shows the print dialog first, where Cancel stops printing.
    ''' </summary>
    Private Sub HousingPrint(ByVal sw As Integer)
        If CurrentPrinterName = "" Then
            Exit Sub
        End If
        PrintSwitch = sw
        If PrintSwitch = 1 Then
            If PrintDialog.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        Dim AppliPrint As PrintForm11
        AppliPrint = New PrintForm11
        AppliPrint.ShowDialog()
        AppliPrint.Dispose()
    End Sub
    Private Sub HousingMakeFD()

    End Sub
#End Region

#Region "表示処理"
    ''' <summary>
    ''' Makes sure the bound controls always have a current row for SelectIndex. If rows exist,
    ''' binding moves to the first one and LayerEnabled becomes True. Otherwise, a new row keyed to
    ''' SelectIndex is added, which leaves LayerEnabled False and counts as a pending change in
    ''' dsShinseikun.
    ''' </summary>
    Private Sub EditPage01()
        Dim WorkStr As String
        Dim RowCount As Integer
        Dim NR As System.Data.DataRowView

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        LayerEnabled = False

        'NO
        WorkStr = "HousingID = " & SelectIndex
        DataView20.RowFilter = WorkStr

        RowCount = DataView20.Count

        If RowCount > 0 Then
            'データが存在している場合
            BindingContext(DataView20).Position = 0

            LayerEnabled = True

        Else
            ' Without this row, the bound text boxes would have no record to edit for a new
            ' HousingID.
            NR = DataView20.AddNew
            NR.Item("HousingID") = SelectIndex
            NR.EndEdit()
        End If

        '表示処理
        Panel10.BringToFront()

        Button1.Visible = True
        Button2.Visible = True
        Button4.Visible = True

        Cursor.Current = System.Windows.Forms.Cursors.Default

        TextBox101.Focus()

    End Sub

#End Region

    ''' <summary>
    ''' Toggles the calendar under TextBox103 using DispFlag(0); opening it hides the name list and
    ''' clears the other flags first.
    ''' </summary>
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        If DispFlag(0) = 0 Then

            MonthCalendar1.Left = TextBox103.Left
            MonthCalendar1.Top = TextBox103.Top + TextBox103.Height
            ' TabIndex 151 tells the DateSelected handler to write into TextBox103 to TextBox105.
            MonthCalendar1.TabIndex = 151
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1101.Visible = False
            Call ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        If DispFlag(1) = 0 Then

            MonthCalendar1.Left = TextBox109.Left
            MonthCalendar1.Top = TextBox109.Top + TextBox109.Height
            ' TabIndex 152 routes the selected date to TextBox109 to TextBox111.
            MonthCalendar1.TabIndex = 152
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

    ''' <summary>
    ''' Toggles the name list under TextBox106 using DispFlag(2); TabIndex 1101 lets the click
    ''' handler recognise the list.
    ''' </summary>
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        If DispFlag(2) = 0 Then
            ListBox1101.Left = TextBox106.Left
            ListBox1101.Top = TextBox106.Top + TextBox106.Height
            ListBox1101.TabIndex = 1101
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1.Visible = False
            Call ClearDispFlag()
            DispFlag(2) = 1
        Else
            ListBox1101.Visible = False
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub MixedControls_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Dim YY, MM, DD As Integer
        Dim TI As Integer

        YY = e.Start.Year
        MM = e.Start.Month
        DD = e.Start.Day
        TI = sender.tabindex
        Select Case TI
            Case 151
                ' The year is stored as YY minus 1988: a date in 2005 writes 17, and month and day
                ' are written unchanged.
                TextBox103.Text = CStr(YY - 1988)
                TextBox104.Text = MM
                TextBox105.Text = DD
                MonthCalendar1.Visible = False
                ClearDispFlag()
            Case 152
                TextBox109.Text = CStr(YY - 1988)
                TextBox110.Text = MM
                TextBox111.Text = DD
                MonthCalendar1.Visible = False
                ClearDispFlag()
        End Select

    End Sub

#Region "氏名データ入力"
    ''' <summary>
    ''' Takes the row in ShareTBL5 at the list's SelectedIndex, so the list's item order must follow
    ''' the table's row order. Errors resume at the next statement instead of stopping the handler.
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.SelectedIndexChanged
        Dim IX As Long
        On Error GoTo ERR01

        IX = ListBox1101.SelectedIndex
        If IsDBNull(dsShinsei.ShareTBL5.Item(IX).Item("Name")) Then
            TextBox106.Text = ""
        Else
            TextBox106.Text = dsShinsei.ShareTBL5.Item(IX).Item("Name")
        End If
        If IsDBNull(dsShinsei.ShareTBL5.Item(IX).Item("Name2")) Then
            TextBox107.Text = ""
        Else
            TextBox107.Text = dsShinsei.ShareTBL5.Item(IX).Item("Name2")
        End If

        ListBox1101.Visible = False

        Call ClearDispFlag()

        Exit Sub

ERR01:
        Resume Next

    End Sub
#End Region

    ''' <summary>
    ''' Case 10000 applies when the sender's TabIndex is 10000 and closes both popups; a click on
    ''' the list itself closes only the list.
    ''' </summary>
    Private Sub MixedControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel10.Click, ListBox1101.Click
        Dim TI As Integer
        TI = sender.tabindex
        Select Case TI
            Case 1101
                ListBox1101.Visible = False
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Typing in any date field closes the calendar, but DispFlag is left set, so the next click on
    ''' that date button closes rather than reopens.
    ''' </summary>
    Private Sub MixedControls_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox103.TextChanged, TextBox104.TextChanged, TextBox105.TextChanged, TextBox111.TextChanged, TextBox110.TextChanged, TextBox109.TextChanged
        MonthCalendar1.Visible = False
    End Sub

    Private Sub ClearPanel()
        TextBox101.Text = ""
        TextBox102.Text = ""
        TextBox103.Text = ""
        TextBox104.Text = ""
        TextBox105.Text = ""
        TextBox106.Text = ""
        TextBox107.Text = ""
        TextBox108.Text = ""
        TextBox109.Text = ""
        TextBox110.Text = ""
        TextBox111.Text = ""
        ComboBox112.Text = ""
        TextBox113.Text = ""
    End Sub


    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox1101.Visible = False
    End Sub

    ''' <summary>
    ''' Only indices 0 to 2 are used: 0 for Button101, 1 for Button103 and 2 for Button102.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim IX As Integer

        For IX = 0 To 2
            DispFlag(IX) = 0
        Next
    End Sub

    ''' <summary>
    ''' Enter is swallowed and focus moves forward in tab order, wrapping at the end, so Enter acts
    ''' like Tab across all the input fields.
    ''' </summary>
    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox101.KeyPress, TextBox103.KeyPress, TextBox104.KeyPress, TextBox105.KeyPress, TextBox106.KeyPress, TextBox102.KeyPress, TextBox113.KeyPress, ComboBox112.KeyPress, TextBox111.KeyPress, TextBox110.KeyPress, TextBox109.KeyPress, TextBox108.KeyPress, TextBox107.KeyPress
        Select Case e.KeyChar
            Case ChrW(13)
                e.Handled = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End Select
    End Sub

End Class
