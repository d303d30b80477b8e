' Drives the elevator page of a planning-change confirmation application, stored as one Table19
' row per HousingID in dsShinseikun. Load fills the datasets and calls EditPage01, which makes
' sure a row for the current SelectIndex exists, either by finding one or by adding a blank one.
' Button handlers delete that row, clear the screen, or copy names from the building application
' (Table1 via DataView1) or from the name list (ShareTBL5). Close saves pending edits through
' odaShinseikun19 and then disposes the views and adapters. A calendar and a list box pop up below
' their fields, and DispFlag records which popup is open.
Imports System.Data.OleDb

Partial Public Class AppliForm10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the form while the adapters fill, so it is shown only after EditPage01 has bound a
    ''' row. Button13 is always disabled, and Button12 (print) is disabled only when RunMode is -1.
    ''' </summary>
    Private Sub AppliForm10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        Button13.Enabled = False
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If

        Me.Text = "計画変更確認申請書（昇降機）"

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

        Dim i As Integer
        ' Entries 0 to 46 get the 知事 suffix and entry 47 is added as it is, so the combo ends up
        ' holding 48 items.
        For i = 0 To 46
            ComboBox112.Items.Add(Kenmei(i) & "知事")
        Next i
        ComboBox112.Items.Add(Kenmei(47))

        ' All five fills must finish before EditPage01 and the reference buttons filter DataView1
        ' and DataView19.
        odaShinseikun1.Fill(dsShinseikun, "Table1")
        odaShinseikun19.Fill(dsShinseikun, "Table19")
        odaShinsei.Fill(dsShinsei, "ShareTBL1")
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")

        ClearDispFlag()
        Label001.Text = CurrentHousingName & " - " & ApplicationName
        Cursor.Current = Cursors.Default
        Me.Visible = True
        EditPage01()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        '確認申請書（建築物）データ参照
        Dim i1 As Integer = MsgBox("確認申請書（建築物）のデータを参照します。", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "参照（確認申請書・建築物）")
        Dim RowFilter1 As String
        Dim RowCount1 As Integer
        ' Only the first matching building row is read. When no row matches HousingID, the three
        ' text boxes keep their current text.
        If i1 = MsgBoxResult.Ok Then
            RowFilter1 = "HousingID = " & SelectIndex
            DataView1.RowFilter = RowFilter1
            RowCount1 = DataView1.Count
            If RowCount1 > 0 Then
                TextBox101.Text = ReadDataView1(0, "Director")
                TextBox106.Text = ReadDataView1(0, "Applicant")
                TextBox107.Text = ReadDataView1(0, "Applicant2")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the column of row rn as a string, with DBNull turned into an empty string. An rn
    ''' outside the view's row count throws.
    ''' </summary>
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
        Dim TempStr As String
        If IsDBNull(DataView1(rn).Item(itm)) Then
            TempStr = ""
        Else
            TempStr = CType(DataView1(rn).Item(itm), String)
        End If
        Return TempStr
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'データ削除
        Dim RowFilter1 As String
        Dim i, j1 As Integer
        Dim RowCount1 As Integer
        Dim datachanged As Boolean
        Dim i1 As Integer = MsgBox("この面のデータを削除します。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
        If i1 = MsgBoxResult.Yes Then
            Cursor.Current = Cursors.WaitCursor
            RowFilter1 = "HousingID = " & SelectIndex
            DataView19.RowFilter = RowFilter1
            RowCount1 = DataView19.Count
            If RowCount1 > 0 Then
                ' Always deletes row 0, because a deleted row drops out of the filtered view and
                ' the next row moves up into index 0. Three matches give three deletions of index
                ' 0, and the count then ends at zero.
                For i = 0 To RowCount1 - 1
                    DataView19(0).Delete()
                Next i
                ' Deletions are written to the database at once, not at close.
                datachanged = Me.dsShinseikun.HasChanges
                If datachanged Then
                    j1 = odaShinseikun19.Update(Me.dsShinseikun, "Table19")
                End If
            End If
            Cursor.Current = Cursors.Default
            ' No row now matches, so EditPage01 adds a fresh blank row for this HousingID.
            Call EditPage01()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'データクリア
        Dim i As Integer = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "クリア")
        If i = MsgBoxResult.Yes Then
            Cursor.Current = Cursors.WaitCursor
            ' Only the on-screen controls are emptied here, and nothing is deleted or saved to the
            ' database.
            Call ClearPanel()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        ' Routes by the clicked button's TabIndex rather than by its name, so each of these
        ' buttons must keep TabIndex 11 to 15.
        Select Case sender.tabindex
            Case 11
                'プレビュー
                Call HousingPrint(0)
            Case 12
                '印刷
                Call HousingPrint(1)
            Case 13
                'ＦＤ作成
                Call HousingMakeFD()
            Case 14
                'ヘルプ
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "html\Form0601.html")
            Case 15
                '閉じる
                Me.BindingContext(DataView19).EndCurrentEdit()
                ' CInt(True) is -1 in VB, so this case is reached only when the dataset has
                ' unsaved changes.
                Select Case CInt(Me.dsShinseikun.HasChanges())
                    Case -1
                        Dim j1 As Long
                        Dim i As Integer = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "閉じる")
                        If i = MsgBoxResult.Yes Then
                            Cursor.Current = Cursors.WaitCursor
                            Try
                                j1 = odaShinseikun19.Update(Me.dsShinseikun, "Table19")
                            Catch ex As Exception
                                Cursor.Current = Cursors.Default
                                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                                ' When the save fails, the form stays open and nothing is
                                ' disposed, so the user can retry or correct the data.
                                Exit Sub
                            End Try
                            Cursor.Current = Cursors.Default
                        End If
                End Select
                ' Answering No reaches this point as well, and the unsaved changes are lost when
                ' the form closes.
                DataView1.Dispose()
                DataView19.Dispose()
                odaShinseikun1.Dispose()
                odaShinseikun19.Dispose()
                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei4.Dispose()
                Me.Close()
        End Select
    End Sub

    Private Sub HousingPrint(ByVal sw As Integer)
        ' With no current printer name, neither preview nor print runs.
        If CurrentPrinterName = "" Then Exit Sub
        ' PrintSwitch is set before PrintForm10 is shown: 0 for preview and 1 for print. Only
        ' print asks for a printer first, and cancelling that dialog stops it.
        PrintSwitch = sw
        If PrintSwitch = 1 Then
            If PrintDialog.ShowDialog() = DialogResult.Cancel Then Exit Sub
        End If
        Dim hs As New PrintForm10
        hs.ShowDialog()
        hs.Dispose()

    End Sub
    Private Sub HousingMakeFD()

    End Sub

    Private Sub EditPage01()
        Cursor.Current = Cursors.WaitCursor
        Dim RowFilter1 As String
        Dim NewRow As DataRowView
        Dim RowCount1 As Integer
        ' LayerEnabled becomes True only when a saved row already existed, and stays False when a
        ' blank row had to be created.
        LayerEnabled = False

        RowFilter1 = "HousingID = " & SelectIndex
        DataView19.RowFilter = RowFilter1
        RowCount1 = DataView19.Count
        If RowCount1 > 0 Then
            Me.BindingContext(DataView19).Position = 0
            LayerEnabled = True
        Else
            ' Adds a row that carries only HousingID, so the bound controls always have a current
            ' row to edit. That row is written only by a later Update.
            NewRow = DataView19.AddNew
            NewRow("HousingID") = SelectIndex
            NewRow.EndEdit()
        End If
        Panel10.BringToFront()

        Button1.Visible = True
        Button2.Visible = True
        Button4.Visible = True

        Cursor.Current = Cursors.Default
        Me.TextBox101.Focus()
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' DispFlag(0) tracks this calendar. ClearDispFlag runs before the flag is set, so at most
        ' one popup flag is 1 at a time.
        If DispFlag(0) = 0 Then
            MonthCalendar1.Left = TextBox103.Left
            MonthCalendar1.Top = TextBox103.Top + TextBox103.Height
            ' The TabIndex, 151 here and 152 for Button103, tells the DateSelected handler which
            ' three text boxes should receive the date.
            MonthCalendar1.TabIndex = 151
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1101.Visible = False
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        If DispFlag(1) = 0 Then
            MonthCalendar1.Left = TextBox109.Left
            MonthCalendar1.Top = TextBox109.Top + TextBox109.Height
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

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        If DispFlag(2) = 0 Then
            ListBox1101.Left = TextBox106.Left
            ListBox1101.Top = TextBox106.Top + TextBox106.Height
            ' TabIndex 1101 lets the shared Click handler recognise the list box.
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

    Private Sub MixedControls_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Dim i1 As Integer
        Dim i2, i3 As Integer
        i1 = e.Start.Year
        i3 = e.Start.Month
        i2 = e.Start.Day
        ' The calendar's TabIndex chooses the target field set. The year is stored minus 1988, so
        ' a date in 2005 writes "17", then the month and the day.
        Select Case sender.tabindex
            Case 151
                TextBox103.Text = CStr(i1 - 1988)
                TextBox104.Text = CStr(i3)
                TextBox105.Text = CStr(i2)
                MonthCalendar1.Visible = False
                ClearDispFlag()
            Case 152
                TextBox109.Text = CStr(i1 - 1988)
                TextBox110.Text = CStr(i3)
                TextBox111.Text = CStr(i2)
                MonthCalendar1.Visible = False
                ClearDispFlag()
        End Select
    End Sub

    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.SelectedIndexChanged
        ' Any error resumes at the next statement. With SelectedIndex -1, for example, the row
        ' lookups fail and the popup still closes.
        On Error GoTo ErrorHandler

        Dim i1 As Integer

        i1 = ListBox1101.SelectedIndex
        ' Assumes the list box lines are in the same order as the ShareTBL5 rows, so a list index
        ' is used directly as a row index.
        If IsDBNull(dsShinsei.ShareTBL5.Item(i1).Item("Name")) Then
            TextBox106.Text = ""
        Else
            TextBox106.Text = dsShinsei.ShareTBL5.Item(i1).Item("Name")
        End If
        If IsDBNull(dsShinsei.ShareTBL5.Item(i1).Item("Name2")) Then
            TextBox107.Text = ""
        Else
            TextBox107.Text = dsShinsei.ShareTBL5.Item(i1).Item("Name2")
        End If
        ListBox1101.Visible = False
        ClearDispFlag()
        Exit Sub

ErrorHandler:
        Resume Next
    End Sub

    Private Sub MixedControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.Click, Panel10.Click
        ' A click on the list box closes only the list box. A sender with TabIndex 10000 closes
        ' both popups.
        Select Case sender.tabindex
            Case 1101
                ListBox1101.Visible = False
            Case 10000
                ListBox1101.Visible = False
                MonthCalendar1.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' Typing in any of the six date fields hides the calendar. This handler also runs when
    ''' DateSelected fills those fields.
    ''' </summary>
    Private Sub MixedControls_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox103.TextChanged, TextBox104.TextChanged, TextBox105.TextChanged, TextBox111.TextChanged, TextBox109.TextChanged, TextBox110.TextChanged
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
    ''' Resets all three popup flags, so the next click on any popup button opens its popup instead
    ''' of closing it.
    ''' </summary>
    Private Sub ClearDispFlag()
        Dim i As Integer
        For i = 0 To 2
            DispFlag(i) = 0
        Next i
    End Sub

    Private Sub MixedControl_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox101.KeyPress, TextBox102.KeyPress, TextBox103.KeyPress, TextBox104.KeyPress, TextBox105.KeyPress, TextBox106.KeyPress, TextBox107.KeyPress, TextBox108.KeyPress, TextBox109.KeyPress, TextBox110.KeyPress, TextBox111.KeyPress, TextBox113.KeyPress, ComboBox112.KeyPress
        ' Enter moves focus to the next tab stop, wrapping at the end and including nested
        ' controls. Setting Handled keeps the carriage return out of the field.
        If CStr(e.KeyChar) = vbCr Then
            e.Handled = True
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub
End Class
