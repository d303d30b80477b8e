' Runs the plan-change application form: on load it fills the adapters' tables, shows this
' application's record for the current housing ID from DataView18, and adds an empty row tagged
' with that ID if none exists. Date and name fields are filled from a shared month calendar and a
' name list box, which pop up below their text boxes and whose open state is tracked in
' DispFlag(0..2). The calendar's and list's TabIndex is set when they open, and the selection
' handlers read it back to choose which text boxes to fill. Closing offers to save Table18 through
' odaShinseikun18 and then disposes the views and adapters.
Partial Public Class AppliForm13
    Inherits System.Windows.Forms.Form

#Region "  ページ処理  "

    Private Sub AppliForm13_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden and shows a wait cursor while the tables load, and becomes visible
        ' just before EditPage01 binds and focuses the first field.
        Me.Visible = False
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Button13 (the FD button) is always disabled; HousingMakeFD has an empty body anyway.
        Button13.Enabled = False

        ' A RunMode of -1 disables printing; every other value enables it.
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If

        Me.Text = "計画変更確認申請書(工作物14号)"

        Msg(0) = "編集結果が保存されていません。保存しますか？"
        Msg(1) = "登録された物件がありません。"
        Msg(2) = "現在の面のデータを削除する"
        Msg(3) = "現在の面のデータをクリアして白紙にする"
        Msg(4) = "確認申請書(建築物)のデータを参照する"
        Msg(5) = "氏名登録データより選択する"
        Msg(6) = "カレンダー選択入力"

        ToolTip1.SetToolTip(Button1, Msg(2))
        ToolTip1.SetToolTip(Button2, Msg(3))
        ToolTip1.SetToolTip(Button4, Msg(4))

        ToolTip1.SetToolTip(Button101, Msg(6))
        ToolTip1.SetToolTip(Button102, Msg(5))
        ToolTip1.SetToolTip(Button103, Msg(6))

        ' Kenmei entries 0 to 46 are added with the 知事 suffix and entry 47 without it, so the
        ' combo holds 48 items.
        For xp As Integer = 0 To 46
            ComboBox111.Items.Add(Kenmei(xp) & "知事")
        Next
        ComboBox111.Items.Add(Kenmei(47))

        odaShinseikun1.Fill(dsShinseikun, "Table1")
        odaShinseikun18.Fill(dsShinseikun, "Table18")
        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")

        ' All popup flags start at 0, so the first click on any popup button opens it.
        ClearDispFlag()
        Label001.Text = CurrentHousingName & " - " & ApplicationName

        System.Windows.Forms.Cursor.Current = Cursors.Default
        Me.Visible = True

        EditPage01()

    End Sub

    ''' <summary>
    ''' Converts a DBNull cell to an empty string so the result can be assigned straight to a
    ''' TextBox.Text; other values come back through implicit conversion to String.
    ''' </summary>
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
        If IsDBNull(DataView1.Item(rn).Item(itm)) = True Then
            Return ""
        Else
            Return DataView1.Item(rn).Item(itm)
        End If
    End Function

#Region "  標準ボタン処理  "

#Region "  確認申請書（建築物1、2面）からデータを参照して面1にコピー  "

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim k As Integer
        Dim dcn As Integer

        ' Style 33 is OK/Cancel with a question icon, and 1 is the OK result, so anything but OK
        ' cancels.
        k = MsgBox("確認申請書（建築物）のデータを参照します。", 33, "参照（確認申請書・建築物）")
        If k <> 1 Then Exit Sub
        Dim a As String = "HousingID = " & SelectIndex
        ' The filter stays on DataView1 after this handler ends; only the first matching row is
        ' copied, and when no row matches the text boxes keep their values.
        DataView1.RowFilter = a
        dcn = DataView1.Count
        If dcn > 0 Then
            TextBox101.Text = ReadDataView1(0, "Director")
            TextBox105.Text = ReadDataView1(0, "Applicant")     '"申請人氏名"
            TextBox106.Text = ReadDataView1(0, "Applicant2")    '"申請人住所"
        End If

    End Sub

#End Region

#Region "  この画面のデータを削除する  "

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i, ci, cn As Integer
        Dim wf As Boolean

        ' Style 36 is Yes/No with a question icon, and 6 is the Yes result.
        i = MsgBox("この面のデータを削除します。", 36, "削除")
        If i = 6 Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim a As String = "HousingID = " & SelectIndex
            DataView18.RowFilter = a
            cn = DataView18.Count
            If cn > 0 Then
                ' Deleting a row removes it from the filtered view, so item 0 is deleted cn times;
                ' with 3 matching rows, three deletes at index 0 empty the view.
                For i = 0 To cn - 1
                    DataView18.Item(0).Delete()
                Next
                wf = Me.dsShinseikun.HasChanges()
                If wf = True Then
                    ci = odaShinseikun18.Update(Me.dsShinseikun, "Table18")
                End If
            End If
            System.Windows.Forms.Cursor.Current = Cursors.Default
            ' The view is now empty, so EditPage01 adds a fresh blank row for the same housing ID.
            EditPage01()
        End If
    End Sub

#End Region

#Region "  ボタン（全面クリア）"

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer = MsgBox("この画面のデータをクリアします。", 36, "クリア")
        If i = 6 Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ClearPanel()
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

#End Region

#Region "  プリント・ＦＤ化・閉じるボタン処理  "

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click

        ' Dispatches on the sender's TabIndex, so Buttons 11 to 15 must keep tab indexes 11 to 15
        ' for the right action to run.
        Select Case sender.tabindex
            Case 11 : HousingPrint(0) 'プレビュー
            Case 12 : HousingPrint(1) 'プリント
            Case 13 : HousingMakeFD()
            Case 14 : Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form14.html")
            Case 15

                ' Commits any pending binding edit first; otherwise the last typed value would not
                ' count as a change and the save prompt could be skipped.
                BindingContext(DataView18).EndCurrentEdit()
                If dsShinseikun.HasChanges() = True Then
                    Dim cn As Long
                    Dim i As Integer = MsgBox("編集結果が保存されていません。保存しますか？", 36, "閉じる")
                    If i = 6 Then
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                        Try
                            cn = odaShinseikun18.Update(Me.dsShinseikun, "Table18")
                        Catch ex As Exception
                            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            ' When the save fails the form stays open, so the user can retry
                            ' without losing edits.
                            Exit Sub
                        End Try
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                    End If
                End If

                ' The views and adapters are disposed only on this close path.
                DataView1.Dispose()
                DataView18.Dispose()
                odaShinseikun1.Dispose()
                odaShinseikun18.Dispose()
                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei4.Dispose()
                Me.Close()
        End Select

    End Sub

#End Region

#End Region

    Private Sub HousingPrint(ByVal sw As Integer)
        ' Without a current printer name neither preview nor print runs; the mode is stored in the
        ' shared PrintSwitch before PrintForm13 is shown.
        If CurrentPrinterName = "" Then Exit Sub
        PrintSwitch = sw
        If PrintSwitch = 1 Then
            ' Only real printing (1) shows the print dialog; preview (0) skips it.
            If PrintDialog.ShowDialog() = DialogResult.Cancel Then Exit Sub
        End If

        Dim dp As New PrintForm13()
        dp.ShowDialog()
        dp.Dispose()
    End Sub

    Private Sub HousingMakeFD()
    End Sub

    Private Sub EditPage01()

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' LayerEnabled becomes True only when a stored row already exists; a newly added blank row
        ' leaves it False.
        LayerEnabled = False

        Dim cn As Integer
        Dim drv As DataRowView
        Dim a As String = "HousingID = " & SelectIndex

        DataView18.RowFilter = a
        cn = DataView18.Count
        If cn > 0 Then
            BindingContext(DataView18).Position = 0
            LayerEnabled = True
        Else
            ' The added row is committed to the table with EndEdit, so it counts as a change and
            ' the close handler will ask to save even if nothing was typed.
            drv = DataView18.AddNew()
            drv.Item("HousingID") = SelectIndex
            drv.EndEdit()
        End If

        Button1.Visible = True
        Button2.Visible = True
        Button4.Visible = True
        System.Windows.Forms.Cursor.Current = Cursors.Default

        TextBox101.Focus()

    End Sub

#Region "  ボタン  "

#Region "  工事着手予定年月日"

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click

        ' DispFlag(0) marks the calendar as open for the start-date fields; a second click on the
        ' same button closes it instead of reopening.
        If DispFlag(0) = 0 Then
            MonthCalendar1.Left = TextBox102.Left
            MonthCalendar1.Top = TextBox102.Top + TextBox102.Height
            ' TabIndex 151 tells the DateSelected handler to write into TextBox102 to TextBox104.
            MonthCalendar1.TabIndex = 151
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1101.Visible = False
            ' Flags are cleared before setting this one, so at most one popup flag is set and the
            ' name list is hidden.
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If

    End Sub

#End Region

#Region " 工事完了予定年月日"

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click

        If DispFlag(1) = 0 Then
            MonthCalendar1.Left = TextBox108.Left
            MonthCalendar1.Top = TextBox108.Top + TextBox108.Height
            ' TabIndex 152 routes the selected date to TextBox108 to TextBox110.
            MonthCalendar1.TabIndex = 152
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1101.Visible = False
            ClearDispFlag()
            DispFlag(1) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If

    End Sub

#End Region

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        If DispFlag(2) = 0 Then
            ListBox1101.Left = TextBox105.Left
            ListBox1101.Top = TextBox105.Top + TextBox105.Height
            ' TabIndex 1101 lets the shared click handler recognise a click on the list itself.
            ListBox1101.TabIndex = 1101
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1.Visible = False
            ClearDispFlag()
            DispFlag(2) = 1
        Else
            ListBox1101.Visible = False
            ClearDispFlag()
        End If
    End Sub

#Region "  暦選択"

    Private Sub MixedControls_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Dim w_day As Date
        Dim w_yy As Integer
        Dim w_mm As Integer
        Dim w_dd As Integer
        Dim w_tabindex As Integer

        w_day = e.Start
        w_yy = w_day.Year
        w_mm = w_day.Month
        w_dd = w_day.Day

        w_tabindex = sender.tabindex
        Select Case w_tabindex
            Case 151
                ' The year box gets the calendar year minus 1988, not the four-digit year; month
                ' and day are written unchanged.
                TextBox102.Text = w_yy - 1988
                TextBox103.Text = w_mm
                TextBox104.Text = w_dd
                MonthCalendar1.Visible = False
                ClearDispFlag()
            Case 152
                TextBox108.Text = w_yy - 1988
                TextBox109.Text = w_mm
                TextBox110.Text = w_dd
                MonthCalendar1.Visible = False
                ClearDispFlag()
        End Select
    End Sub

#End Region

#Region "  リスト選択"

    ''' <summary>
    ''' List indexes are assumed to match ShareTBL5 row indexes; any error, such as an index of -1
    ''' when the selection clears, resumes at the next statement instead of raising.
    ''' </summary>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.SelectedIndexChanged
        Dim w_Listindex As Integer
        On Error GoTo L0
        w_Listindex = ListBox1101.SelectedIndex

        If IsDBNull(dsShinsei.ShareTBL5(w_Listindex).Item("Name")) = True Then
            TextBox105.Text = ""
        Else
            TextBox105.Text = dsShinsei.ShareTBL5(w_Listindex).Item("Name")
        End If

        If IsDBNull(dsShinsei.ShareTBL5(w_Listindex).Item("Name2")) = True Then
            TextBox106.Text = ""
        Else
            TextBox106.Text = dsShinsei.ShareTBL5(w_Listindex).Item("Name2")
        End If

        ListBox1101.Visible = False
        ClearDispFlag()
        Exit Sub

L0:
        Resume Next
    End Sub

#End Region

    Private Sub MixedControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ListBox1101.Click, TextBox104.Click, TextBox103.Click, TextBox102.Click, Panel10.Click, _
        TextBox110.Click, TextBox109.Click, TextBox108.Click

        Dim w_tabindex As Integer

        w_tabindex = sender.tabindex
        ' Clicking the list hides it; a sender with tab index 10000 hides both popups; clicks on
        ' the date text boxes match no case and do nothing.
        Select Case w_tabindex
            Case Is = 1101              '氏名
                ListBox1101.Visible = False
            Case Is = 10000
                ListBox1101.Visible = False
                MonthCalendar1.Visible = False
        End Select
    End Sub

    Private Sub MixedControls_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TextBox104.TextChanged, TextBox103.TextChanged, TextBox102.TextChanged, _
        TextBox110.TextChanged, TextBox109.TextChanged, TextBox108.TextChanged
        ' Any edit to a date box hides the calendar, including the text written by DateSelected.
        MonthCalendar1.Visible = False
    End Sub

    ''' <summary>
    ''' Only the control texts are cleared; nothing is deleted from the dataset here.
    ''' </summary>
    Private Sub ClearPanel()

        TextBox101.Text = "" : TextBox102.Text = "" : TextBox103.Text = "" : TextBox104.Text = ""
        TextBox105.Text = "" : TextBox106.Text = "" : TextBox107.Text = "" : TextBox108.Text = ""
        TextBox109.Text = "" : TextBox110.Text = ""
        ComboBox111.Text = "" : TextBox112.Text = ""

    End Sub


    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox1101.Visible = False
    End Sub

#Region "  暦選択、リスト選択処理用表示フラグのクリア処理"

    ''' <summary>
    ''' Resets all three popup flags (start-date calendar, finish-date calendar, name list).
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim xs As Integer
        For xs = 0 To 2
            DispFlag(xs) = 0
        Next
    End Sub

#End Region

#End Region

    Private Sub MixedControl_KeyPress5(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles TextBox104.KeyPress, TextBox103.KeyPress, TextBox102.KeyPress, TextBox105.KeyPress, _
        TextBox101.KeyPress, TextBox112.KeyPress, ComboBox111.KeyPress, TextBox110.KeyPress, _
        TextBox109.KeyPress, TextBox108.KeyPress, TextBox107.KeyPress, TextBox106.KeyPress

        ' Enter moves focus to the next tab stop, wrapping past the last control, and Handled
        ' stops the key from reaching the control.
        If e.KeyChar = vbCr Then
            e.Handled = True

            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

#End Region

End Class
