' Code-behind for a four-page data-entry form whose pages are backed by filtered DataViews over
' the dsShinseikun dataset. SetPanel picks a page from PanelNum; each EditPage routine filters its
' views to the current SelectIndex and BuildingItem, creating a blank keyed row when none exists,
' then brings that page's panel to the front and sets the navigation buttons. A shared
' Button_Click handler routes the bottom buttons by tab index to printing, help, or closing.
' Closing commits pending edits, offers to save the eight editable tables, and disposes the views
' and adapters. DispFlag records which popup picker is open so the date and list buttons can
' toggle them.
Imports GrapeCity.Win.Input
Imports C1.Win.C1FlexGrid

Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

    '全体制御フラグ

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        ' Dispatches on the sender's TabIndex, not on which control raised the event, so the five
        ' buttons must keep tab indexes 11 to 15 for this routing to work.
        Select Case sender.tabindex
            Case 11
                ' Index 11 prints without a dialog; index 12 passes 1 so HousingPrint shows the
                ' printer dialog first.
                HousingPrint(0)
            Case 12
                HousingPrint(1)
            Case 13
                HousingMakeFD()
            Case 14
                System.Windows.Forms.Help.ShowHelp(New System.Windows.Forms.Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form19.html")
            Case 15
                ' Each EndCurrentEdit pushes the value still being edited in a bound control into
                ' its row; without this, HasChanges below could miss the last edit and it would
                ' not be saved.
                BindingContext(DataView41).EndCurrentEdit()
                BindingContext(DataView42).EndCurrentEdit()
                BindingContext(DataView42_1).EndCurrentEdit()
                BindingContext(DataView42_2).EndCurrentEdit()
                BindingContext(DataView43).EndCurrentEdit()
                BindingContext(DataView44).EndCurrentEdit()
                BindingContext(DataView44_1).EndCurrentEdit()
                BindingContext(DataView44_2).EndCurrentEdit()
                'データベースの更新
                Dim MSG As Integer
                Dim rcount As Long
                ' HasChanges returns a Boolean stored here as an Integer, so True becomes -1,
                ' which still compares equal to True on the next line.
                MSG = dsShinseikun.HasChanges()
                If MSG = True Then
                    ' Answering No skips every Update and falls through to disposal and Close, so
                    ' the unsaved edits are discarded.
                    MSG = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "閉じる")
                    If MSG = MsgBoxResult.Yes Then
                        'カーソルをビジー状態にする
                        Cursor.Current = Cursors.WaitCursor
                        ' Tables are written one after another; if one Update throws, the later
                        ' tables are not written and the form stays open so saving can be retried.
                        Try
                            rcount = Me.odaShinseikun41.Update(dsShinseikun, "Table41")
                            rcount = Me.odaShinseikun42.Update(dsShinseikun, "Table42")
                            rcount = Me.odaShinseikun42_1.Update(dsShinseikun, "Table42-1")
                            rcount = Me.odaShinseikun42_2.Update(dsShinseikun, "Table42-2")
                            rcount = Me.odaShinseikun43.Update(dsShinseikun, "Table43")
                            rcount = Me.odaShinseikun44.Update(dsShinseikun, "Table44")
                            rcount = Me.odaShinseikun44_1.Update(dsShinseikun, "Table44-1")
                            rcount = Me.odaShinseikun44_2.Update(dsShinseikun, "Table44-2")
                        Catch ex As Exception
                            Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        Cursor.Current = Cursors.Default
                    End If
                End If
                ' Views and adapters 1 to 34 are disposed here too, although none of them is
                ' written by the save above.
                DataView1.Dispose()
                DataView2.Dispose()
                DataView2_1.Dispose()
                DataView2_2.Dispose()
                DataView3.Dispose()
                DataView34.Dispose()
                DataView34_1.Dispose()
                DataView34_2.Dispose()
                DataView41.Dispose()
                DataView42.Dispose()
                DataView42_1.Dispose()
                DataView42_2.Dispose()
                DataView43.Dispose()
                DataView44.Dispose()
                DataView44_1.Dispose()
                DataView44_2.Dispose()
                odaShinseikun1.Dispose()
                odaShinseikun2.Dispose()
                odaShinseikun2_1.Dispose()
                odaShinseikun2_2.Dispose()
                odaShinseikun3.Dispose()
                odaShinseikun34.Dispose()
                odaShinseikun34_1.Dispose()
                odaShinseikun34_2.Dispose()
                odaShinseikun41.Dispose()
                odaShinseikun42.Dispose()
                odaShinseikun42_1.Dispose()
                odaShinseikun42_2.Dispose()
                odaShinseikun43.Dispose()
                odaShinseikun44.Dispose()
                odaShinseikun44_1.Dispose()
                odaShinseikun44_2.Dispose()

                Me.odaShinsei.Dispose()
                Me.odaShinsei1.Dispose()
                Me.odaShinsei2.Dispose()
                Me.odaShinsei3.Dispose()
                Me.odaShinsei4.Dispose()
                Me.odaShinsei8.Dispose()
                Me.odaShinsei10.Dispose()
                Me.odaMail.Dispose()

                ' Reached after a successful save, a No answer, or when nothing had changed; a
                ' failed save leaves earlier through Exit Sub and keeps the form open.
                Me.Close()
        End Select
    End Sub

    Private Sub HousingPrint(ByVal sw As Integer)
        ' With no current printer name set, printing is abandoned silently, before PrintSwitch is
        ' changed and before any dialog opens.
        If CurrentPrinterName = "" Then
            Exit Sub
        End If
        ' The mode is stored in the form-wide PrintSwitch before PrintForm08 is created; 1 means
        ' the printer dialog is shown, and cancelling it aborts the print.
        PrintSwitch = sw
        If PrintSwitch = 1 Then
            If PrintDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        Dim fPrint As New PrintForm08
        ' The print form runs modally and is disposed as soon as it closes.
        fPrint.ShowDialog()
        fPrint.Dispose()
        fPrint = Nothing
    End Sub

    Private Sub HousingMakeFD()
    End Sub

    Private Sub SetPanel()
        ' Only PanelNum values 1 to 4 select a page; any other value leaves the current panel in
        ' place.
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

    'ページ１
    Private Sub EditPage01()
        Cursor.Current = Cursors.WaitCursor
        ' LayerEnabled starts False and becomes True only when an existing row is found; a newly
        ' created blank row leaves it False.
        LayerEnabled = False
        ' With SelectIndex = 5 and BuildingItem = 2 the filter becomes "HousingID = 5 And Item =
        ' 2", so the view holds only that building item's rows.
        Dim buf As String = "HousingID = " & CStr(SelectIndex) & " And Item = " & CStr(BuildingItem)
        '建築物フレームデータセット
        DataView41.RowFilter = buf
        Dim drvw As DataRowView
        Dim ini As Integer
        Dim c As Integer
        c = DataView41.Count
        If c > 0 Then
            BindingContext(DataView41).Position = 0
            LayerEnabled = True
        Else
            ' When no row matches, a row carrying the two keys is added so the bound controls have
            ' something to edit; because the row still passes the filter, it appears in the view.
            drvw = DataView41.AddNew
            drvw("HousingID") = SelectIndex
            drvw("Item") = BuildingItem
            drvw.EndEdit()
            drvw = Nothing
        End If
        ' An empty label is read as 0; any other text goes through CInt, which throws if the label
        ' holds non-numeric text.
        If Label100item.Text = "" Then
            ini = 0
        Else
            ini = CInt(Label100item.Text)
        End If
        SetCheckBox01(ini)
        Panel10.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        ' Pages one to three show Button1 and hide Button5; only page four swaps them.
        Button1.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = False
        TextBox001.Text = "第一面"
        TextBox001.Visible = True
        Cursor.Current = Cursors.Default
        TextBox101.Focus()
    End Sub

    Private Sub EditPage02()
        Cursor.Current = Cursors.WaitCursor
        ' Page two has three views and sets LayerEnabled True if any one of them already had a
        ' matching row.
        LayerEnabled = False
        Dim buf As String = "HousingID = " & CStr(SelectIndex) & " And Item = " & CStr(BuildingItem)
        '建築物フレームデータセット
        DataView42.RowFilter = buf
        Dim drvw As DataRowView
        Dim c As Integer
        c = DataView42.Count
        If c > 0 Then
            BindingContext(DataView42).Position = 0
            LayerEnabled = True
        Else
            drvw = DataView42.AddNew
            drvw("HousingID") = SelectIndex
            drvw("Item") = BuildingItem
            drvw.EndEdit()
            drvw = Nothing
        End If
        ' The same filter string is reused, so the three views stay keyed to one HousingID and
        ' Item; each one that lacks a row gets its own blank keyed row.
        DataView42_1.RowFilter = buf
        c = DataView42_1.Count
        If c > 0 Then
            BindingContext(DataView42_1).Position = 0
            LayerEnabled = True
        Else
            drvw = DataView42_1.AddNew
            drvw("HousingID") = SelectIndex
            drvw("Item") = BuildingItem
            drvw.EndEdit()
            drvw = Nothing
        End If
        DataView42_2.RowFilter = buf
        c = DataView42_2.Count
        If c > 0 Then
            BindingContext(DataView42_2).Position = 0
            LayerEnabled = True
        Else
            drvw = DataView42_2.AddNew
            drvw("HousingID") = SelectIndex
            drvw("Item") = BuildingItem
            drvw.EndEdit()
            drvw = Nothing
        End If

        Panel20.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = False
        TextBox001.Text = "第二面"
        TextBox001.Visible = True
        Cursor.Current = Cursors.Default
        Edit2001.Focus()
    End Sub

    'ページ３
    Private Sub EditPage03()
        Cursor.Current = Cursors.WaitCursor
        LayerEnabled = False
        Dim buf As String = "HousingID = " & CStr(SelectIndex) & " And Item = " & CStr(BuildingItem)
        '建築物フレームデータセット
        DataView43.RowFilter = buf
        Dim drvw As DataRowView
        Dim ini As Integer
        Dim c As Integer
        c = DataView43.Count
        If c > 0 Then
            BindingContext(DataView43).Position = 0
            LayerEnabled = True
        Else
            drvw = DataView43.AddNew
            drvw("HousingID") = SelectIndex
            drvw("Item") = BuildingItem
            drvw.EndEdit()
            drvw = Nothing
        End If
        ' Label306 plays the role Label100item plays on page one, giving the starting value for
        ' SetCheckBox02Sub, with empty text read as 0.
        If Label306.Text = "" Then
            ini = 0
        Else
            ini = CInt(Label306.Text)
        End If
        SetCheckBox02Sub(ini)

        Panel30.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = False
        TextBox001.Text = "第三面"
        TextBox001.Visible = True
        Cursor.Current = Cursors.Default
        ComboBox301.Focus()
    End Sub

    Private Sub EditPage04()
        Cursor.Current = Cursors.WaitCursor
        ' Page four follows page two's pattern across DataView44, 44_1 and 44_2.
        LayerEnabled = False
        Dim buf As String = "HousingID = " & CStr(SelectIndex) & " And Item = " & CStr(BuildingItem)
        '建築物フレームデータセット
        DataView44.RowFilter = buf
        Dim drvw As DataRowView
        Dim c As Integer
        c = DataView44.Count
        If c > 0 Then
            BindingContext(DataView44).Position = 0
            LayerEnabled = True
        Else
            drvw = DataView44.AddNew
            drvw("HousingID") = SelectIndex
            drvw("Item") = BuildingItem
            drvw.EndEdit()
            drvw = Nothing
        End If
        DataView44_1.RowFilter = buf
        c = DataView44_1.Count
        If c > 0 Then
            BindingContext(DataView44_1).Position = 0
            LayerEnabled = True
        Else
            drvw = DataView44_1.AddNew
            drvw("HousingID") = SelectIndex
            drvw("Item") = BuildingItem
            drvw.EndEdit()
            drvw = Nothing
        End If
        DataView44_2.RowFilter = buf
        c = DataView44_2.Count
        If c > 0 Then
            BindingContext(DataView44_2).Position = 0
            LayerEnabled = True
        Else
            drvw = DataView44_2.AddNew
            drvw("HousingID") = SelectIndex
            drvw("Item") = BuildingItem
            drvw.EndEdit()
            drvw = Nothing
        End If

        Panel40.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        ' Page four hides Button1 and moves Button5 to x = 472 before showing it.
        Button1.Visible = False
        Button3.Visible = True
        Button4.Visible = True
        Button5.Left = 472
        Button5.Visible = True
        TextBox001.Text = "第四面"
        TextBox001.Visible = True
        Cursor.Current = Cursors.Default
        TextBox401.Focus()
    End Sub

    '契約日
    Private Sub Button101_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' DispFlag(0) = 0 means the calendar is closed, so this click opens it; otherwise the
        ' click closes it.
        If DispFlag(0) = 0 Then
            ' The calendar is placed directly under TextBox102 by adding the text box height to
            ' its top.
            MonthCalendar1.Left = TextBox102.Left
            MonthCalendar1.Top = TextBox102.Top + TextBox102.Height
            MonthCalendar1.TabIndex = 7101
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ' Opening the calendar hides the shared list box, and ClearDispFlag then resets the
            ' other flags, so only one popup counts as open.
            ListBox1101.Visible = False
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button102_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button102.Click
        ' Buttons 102 and 103 share ListBox1101 and each keep their own flag, 1 and 2.
        If DispFlag(1) = 0 Then
            ' The list box is placed under TextBox105 here and under TextBox107 in
            ' Button103_Click.
            ListBox1101.Left = TextBox105.Left
            ListBox1101.Top = TextBox105.Top + TextBox105.Height
            ListBox1101.TabIndex = 1102
            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1.Visible = False
            ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1101.Visible = False
            ClearDispFlag()
        End If
    End Sub

    Private Sub Button103_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button103.Click
        ' If the list was opened by Button102, DispFlag(2) is still 0, so this click moves the
        ' open list under TextBox107 rather than closing it; only a second click on this same
        ' button hides it.
        If DispFlag(2) = 0 Then
            ListBox1101.Left = TextBox107.Left
            ListBox1101.Top = TextBox107.Top + TextBox107.Height
            ListBox1101.TabIndex = 1103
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

End Class
