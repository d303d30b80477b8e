' Drives the data-entry form for one property's application record: on load it fills the data
' adapters, sets up tooltips and the authority combo box, then shows the record for SelectIndex.
' Each record is a DataView17 row filtered by HousingID, and it is written back only through
' odaShinseikun17.Update, either on delete or when the user agrees to save on close. The date
' fields and the applicant fields get pop-up pickers (MonthCalendar1, ListBox1101). DispFlag
' tracks which picker is open, and the picker's TabIndex tells the shared handlers which fields to
' fill.
Partial Public Class AppliForm12
    Inherits System.Windows.Forms.Form

#Region "   メンバー変数"

#End Region

#Region "   フォームロード"
    Private Sub AppliForm12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden while the adapters fill and the controls are set up, then is shown
        ' just before the first record is loaded.
        Me.Visible = False
        '
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Button13.Enabled = False

        ' RunMode -1 disables Button12 (the edit-sheet print). Mode 1 and every other value leave
        ' it enabled.
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else '排他モード時
            Button12.Enabled = True
        End If

        '------------------------------------------------------
        'フォームタイトルバー
        '------------------------------------------------------
        Me.Text = "計画変更確認申請書(工作物13号)"
        '------------------------------------------------------
        'ボタン処理
        '------------------------------------------------------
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
        '-------------------------------------------------------------------------------
        Dim i As Integer
        ' Entries 0 to 46 of Kenmei get the 知事 suffix. Entry 47 is added as it stands, so the
        ' combo holds 48 items.
        For i = 0 To 46
            ComboBox111.Items.Add(Kenmei(i) & "知事")
        Next
        ComboBox111.Items.Add(Kenmei(47))
        '-------------------------------------------------------------------------------
        'データアダプターフイル
        '-------------------------------------------------------------------------------
        Me.odaShinseikun1.Fill(Me.dsShinseikun, "Table1")
        ' These fills must come before EditPage01, which filters DataView17 by HousingID and adds
        ' a blank row when none matches.
        Me.odaShinseikun17.Fill(Me.dsShinseikun, "Table17")
        Me.odaShinsei.Fill(Me.dsShinsei, "ShareTBL1")
        Me.odaShinsei1.Fill(Me.dsShinsei, "ShareTBL2")
        Me.odaShinsei4.Fill(Me.dsShinsei, "ShareTBL5")
        '-------------------------------------------------------------------------------
        Call ClearDispFlag()

        Label001.Text = CurrentHousingName & " - " & ApplicationName

        '
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Me.Visible = True
        '
        Call EditPage01()

    End Sub
#End Region

#Region "   共通処理"
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim flt As String
        Dim cnt As Integer

        Dim bt As Integer

        ' Style 33 is OK/Cancel with a question icon, and a return of 1 means OK. Only the first
        ' row matching SelectIndex is copied. With no match, the three text boxes keep their
        ' current contents.
        bt = MsgBox("確認申請書（建築物）のデータを参照します。", 33, "参照（確認申請書・建築物）")

        If bt = 1 Then
            flt = "HousingID = " & CStr(SelectIndex)
            DataView1.RowFilter = flt
            cnt = DataView1.Count
            If cnt > 0 Then
                TextBox101.Text = ReadDataView1(0, "Director")
                TextBox105.Text = ReadDataView1(0, "Applicant")
                TextBox106.Text = ReadDataView1(0, "Applicant2")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns "" for a DBNull column and otherwise the value converted to String. rn must be a
    ''' valid index into the filtered view.
    ''' </summary>
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
        '----------------------------------------------------------------------------------------
        If IsDBNull(DataView1.Item(rn).Item(itm)) = True Then
            ReadDataView1 = ""
        Else
            ReadDataView1 = DataView1.Item(rn).Item(itm)
        End If
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i, j, cnt As Integer
        Dim bt As Integer
        Dim flt As String
        Dim a As Boolean

        ' Style 36 is Yes/No with a question icon, and 6 is Yes.
        bt = MsgBox("この面のデータを削除します。", 36, "削除")

        If bt = 6 Then
            '
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            '-------------------------------------------------------
            '   テーブルの1面を sel で検索し、 dsShinseikun17を削除する 
            '-------------------------------------------------------
            flt = "HousingID = " & CStr(SelectIndex)
            DataView17.RowFilter = flt
            cnt = DataView17.Count
            If cnt > 0 Then
                ' Item(0) is deleted cnt times because a deleted row drops out of the view and the
                ' next row moves up to index 0. Indexing by i would skip rows and run past the
                ' end.
                For i = 0 To cnt - 1
                    DataView17.Item(0).Delete()
                Next i

                ' The deletions reach the database only through this Update on Table17. Afterwards
                ' EditPage01 finds no row and creates a fresh blank one.
                a = dsShinseikun.HasChanges
                If a = True Then
                    j = Me.odaShinseikun17.Update(Me.dsShinseikun, "Table17")
                End If
            End If
            '
            System.Windows.Forms.Cursor.Current = Cursors.Default
            Call EditPage01()
            '
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim bt As Integer

        bt = MsgBox("この画面のデータをクリアします。", 36, "クリア")
        If bt = 6 Then
            '
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            '
            Call ClearPanel()
            System.Windows.Forms.Cursor.Current = Cursors.Default
            '
        End If
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                      Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click

        Dim bt As Integer
        Dim cntx As Long

        ' The case is chosen by the button's TabIndex, so Button11 to Button15 must keep tab
        ' indexes 11 to 15 for these cases to match.
        Select Case sender.tabindex

            Case 11     '印刷 
                Call HousingPrint(0)
            Case 12     '編集用紙 
                Call HousingPrint(1)
            Case 13     'フロッピーへ出力
                Call HousingMakeFD()

            Case 14     'ヘルプ  
                Call System.Windows.Forms.Help.ShowHelp(New Control(), Me.HelpProvider1.HelpNamespace, _
                       System.Windows.Forms.HelpNavigator.Topic, "html\Form13.html")


            ' EndCurrentEdit pushes any pending edit from the bound controls into the row, so
            ' HasChanges also sees text the user has not yet left.
            Case 15     '閉じる
                '常にUpdateをかけるとデータベースへ更新日が書き込まれてしまう
                Me.BindingContext(DataView17).EndCurrentEdit()

                Dim cng As Integer
                cng = (dsShinseikun.HasChanges)

                ' cng holds the Boolean as -1 or 0, and True compares equal to -1. A new blank row
                ' added by EditPage01 also counts as a change here.
                If cng = True Then
                    bt = MsgBox("編集結果が保存されていません。保存しますか？", 36, "閉じる")
                    If bt = 6 Then
                        '
                        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                        '
                        Try
                            ' If the update fails, the message is shown and the handler exits
                            ' before the disposals, so the form stays open with its edits intact.
                            cntx = Me.odaShinseikun17.Update(Me.dsShinseikun, "Table17")
                        Catch ex As Exception
                            System.Windows.Forms.Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        '
                        System.Windows.Forms.Cursor.Current = Cursors.Default
                    End If
                End If

                DataView1.Dispose()
                DataView17.Dispose()
                odaShinseikun1.Dispose()
                odaShinseikun17.Dispose()
                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei4.Dispose()

                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' sw 0 prints directly and sw 1 first asks for a printer, where Cancel aborts. The value is
    ''' left in the shared PrintSwitch before PrintForm12 is shown, and nothing happens if no
    ''' printer name is set.
    ''' </summary>
    Private Sub HousingPrint(ByVal sw As Integer)
        '
        If CurrentPrinterName = "" Then Exit Sub

        PrintSwitch = sw
        If PrintSwitch = 1 Then
            If PrintDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        Dim printF As PrintForm12 = New PrintForm12()

        printF.ShowDialog()
        printF.Dispose()

    End Sub

    Private Sub HousingMakeFD()
    End Sub

    Private Sub EditPage01()
        Dim rowview As DataRowView
        Dim cntx As Integer
        Dim flt As String
        '
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        LayerEnabled = False
        '---------------------------------------------------------------------------------------------------------
        flt = "HousingID = " & CStr(SelectIndex)
        DataView17.RowFilter = flt
        cntx = DataView17.Count
        ' LayerEnabled becomes True only when a stored row exists. The blank row created otherwise
        ' leaves it False.
        If cntx > 0 Then
            Me.BindingContext(DataView17).Position = 0
            LayerEnabled = True
        Else
            ' The new row gets HousingID = SelectIndex, so it passes the current filter and
            ' becomes the row the bound controls edit.
            rowview = DataView17.AddNew()
            rowview("HousingID") = SelectIndex
            rowview.EndEdit()
        End If
        '----------------------------------------------------------------------------------------------------------
        Button1.Visible = True
        Button2.Visible = True
        Button4.Visible = True
        '
        System.Windows.Forms.Cursor.Current = Cursors.Default
        '
        TextBox101.Focus()
    End Sub

#End Region

#Region "   共通処理"
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' Pressing the same button again closes the calendar. Pressing Button101 then Button103
        ' clears flag 0, sets flag 1 and moves the calendar under TextBox108.
        If DispFlag(0) = 0 Then
            MonthCalendar1.Left = TextBox102.Left
            MonthCalendar1.Top = TextBox102.Top + TextBox102.Height
            ' TabIndex 151 marks the calendar as serving the first date, which is read back in
            ' MixedControls_DateSelected.
            MonthCalendar1.TabIndex = 151
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1101.Visible = False
            '
            Call ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1.Visible = False
            '
            Call ClearDispFlag()
        End If
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        If DispFlag(1) = 0 Then
            MonthCalendar1.Left = TextBox108.Left
            MonthCalendar1.Top = TextBox108.Top + TextBox108.Height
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

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click

        If DispFlag(2) = 0 Then
            ListBox1101.Left = TextBox105.Left
            ListBox1101.Top = TextBox105.Top + TextBox105.Height
            ' TabIndex 1101 lets MixedControls_Click recognise a click on the list and hide it.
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
        Dim year, idx, month, day As Integer

        year = e.Start.Year
        month = e.Start.Month
        day = e.Start.Day

        ' The calendar's own TabIndex, set by Button101 or Button103, decides which three date
        ' boxes receive the date.
        idx = sender.tabindex

        Select Case idx

            Case 151

                ' The year is stored offset by 1988, so a date in 2005 writes 17 into the year
                ' box.
                TextBox102.Text = CStr(year - 1988)
                TextBox103.Text = CStr(month)
                TextBox104.Text = CStr(day)

                MonthCalendar1.Visible = False
                Call ClearDispFlag()

            Case 152

                TextBox108.Text = CStr(year - 1988)
                TextBox109.Text = CStr(month)
                TextBox110.Text = CStr(day)

                MonthCalendar1.Visible = False
                Call ClearDispFlag()

        End Select

    End Sub

    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.SelectedIndexChanged
        ' Any error, such as SelectedIndex being -1 or past the end of ShareTBL5, resumes at the
        ' next statement, so the handler never raises. The list position is used directly as a
        ' ShareTBL5 row index, so the list order must match the table order.
        On Error GoTo E_
        '
        Dim idx As Integer

        idx = ListBox1101.SelectedIndex
        '
        If IsDBNull(dsShinsei.ShareTBL5(idx).Item("Name")) = True Then
            TextBox105.Text = ""
        Else
            TextBox105.Text = dsShinsei.ShareTBL5(idx).Item("Name")
        End If
        '
        '
        If IsDBNull(dsShinsei.ShareTBL5(idx).Item("Name2")) = True Then
            TextBox106.Text = ""
        Else
            TextBox106.Text = dsShinsei.ShareTBL5(idx).Item("Name2")
        End If
        '
        ListBox1101.Visible = False
        Call ClearDispFlag()
        Exit Sub

E_:
        Resume Next

    End Sub

    Private Sub MixedControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.Click, Panel10.Click

        Dim index As Integer

        index = sender.tabindex

        Select Case index
            Case 1101
                ListBox1101.Visible = False
            ' 10000 is the TabIndex Panel10 is expected to carry, so clicking the panel background
            ' closes both pop-ups.
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1.Visible = False

            Case Else
        End Select

    End Sub

    Private Sub MixedControls_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                   Handles TextBox102.TextChanged, TextBox103.TextChanged, TextBox104.TextChanged, _
                                           TextBox108.TextChanged, TextBox109.TextChanged, TextBox110.TextChanged

        ' Typing in any date box hides the calendar so a typed value is not overwritten by a later
        ' pick.
        MonthCalendar1.Visible = False
        '
    End Sub

    ''' <summary>
    ''' Only the on-screen controls are emptied. Nothing is deleted or saved here.
    ''' </summary>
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
        ComboBox111.Text = ""
        TextBox112.Text = ""
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ListBox1101.Visible = False
    End Sub

    ''' <summary>
    ''' Clearing all three flags before setting one keeps at most one picker flagged as open.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim i As Integer

        For i = 0 To 2
            DispFlag(i) = 0
        Next

    End Sub

    Private Sub MixedControl_KeyPress3(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox101.KeyPress, TextBox102.KeyPress, TextBox103.KeyPress, TextBox104.KeyPress, TextBox105.KeyPress, TextBox112.KeyPress, ComboBox111.KeyPress, TextBox106.KeyPress, TextBox107.KeyPress, TextBox108.KeyPress, TextBox109.KeyPress, TextBox110.KeyPress

        If e.KeyChar = vbCr Then
            ' Setting Handled suppresses the Enter character, and focus moves on in tab order,
            ' wrapping past the last control.
            e.Handled = True
            SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

    End Sub

#End Region

End Class
