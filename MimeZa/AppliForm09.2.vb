' Drives an input form for one housing record, identified by SelectIndex, whose fields come from
' Table16 of dsShinseikun and are viewed through DataView16. Load fills Table1, Table16 and the
' lookup tables, then EditPage01 filters DataView16 to the record and adds an empty row if none
' exists, so the form always has a current row. The reference button copies names from DataView1,
' and two popups help fill fields: MonthCalendar1 fills date fields and ListBox1101 fills name
' fields. The four DispFlag entries and the popups' TabIndex values record which field a popup
' currently serves. Close commits the current edit, optionally writes Table16 back through
' odaShinseikun16, and disposes the adapters and views before closing.
Partial Public Class AppliForm09
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub AppliForm09_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is hidden during setup so the user does not see controls repaint while the
        ' tables load.
        Dim i As Integer

        ' 初期設定
        Me.Visible = False
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Button13.Enabled = False            ' ＦＤへボタンは普段は無効

        ' When RunMode is -1, the second print button is disabled; any other value enables it.
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            ' 新規入力時は有効
            Button12.Enabled = True
        End If

        Me.Text = "計画変更確認申請書(建築物)"

        Msg(0) = "編集結果が保存されていません。保存しますか？"
        Msg(1) = "登録された物件がありません。"
        Msg(2) = "現在の面のデータを削除する"
        Msg(3) = "現在の面のデータをクリアして白紙にする"
        Msg(4) = "確認申請書(建築物)のデータを参照する"
        Msg(5) = "氏名登録データより選択する"
        Msg(6) = "カレンダー選択入力"

        ' ツールチップ設定
        ToolTip1.SetToolTip(Button1, Msg(2))
        ToolTip1.SetToolTip(Button2, Msg(3))
        ToolTip1.SetToolTip(Button4, Msg(4))
        ToolTip1.SetToolTip(Button101, Msg(6))
        ToolTip1.SetToolTip(Button102, Msg(5))
        ToolTip1.SetToolTip(Button103, Msg(5))
        ToolTip1.SetToolTip(Button104, Msg(6))

        ' Entries 0 to 46 get the 知事 suffix, and entry 47 is added as is, so the combo holds 48
        ' items.
        For i = 0 To 46
            ComboBox113.Items.Add(Kenmei(i) & "知事")
        Next i
        ComboBox113.Items.Add(Kenmei(47))

        ' 計画変更確認申請書テーブルｻﾌﾞ1の内容をデータセットに取り込み
        odaShinseikun1.Fill(dsShinseikun, "Table1")

        ' 計画変更確認申請書テーブルｻﾌﾞ16の内容をデータセットに取り込み
        odaShinseikun16.Fill(dsShinseikun, "Table16")

        ' 入力候補テーブル1の内容をデータセットに取り込み
        odaShinsei.Fill(dsShinsei, "ShareTBL1")

        ' 入力候補テーブル2の内容をデータセットに取り込み
        odaShinsei1.Fill(dsShinsei, "ShareTBL2")

        ' 入力候補テーブル5【申請者】の内容をデータセットに取り込み
        odaShinsei4.Fill(dsShinsei, "ShareTBL5")

        ' 表示フラグ初期化
        ClearDispFlag()

        ' ラベルに選択物件名設定
        Label001.Text = CurrentHousingName & " - " & ApplicationName

        ' The cursor is restored and the form shown before EditPage01, which sets the wait cursor
        ' again and moves focus to TextBox101.
        Windows.Forms.Cursor.Current = Cursors.Default
        Me.Visible = True

        ' 入力I/Fの設定
        EditPage01()

    End Sub

    ''' <summary>
    ''' "参照"クリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Copies the applicant and designer names from the first DataView1 row for the current
        ' record. If no row matches, every text box keeps its value.
        Dim dvRowFilter As String
        Dim rc, rn As Integer

        rn = MsgBox("確認申請書（建築物）のデータを参照します。", vbOKCancel + vbQuestion, "参照（確認申請書・建築物）")
        If rn = vbOK Then
            ' With SelectIndex 42 the filter is "HousingID = 42".
            dvRowFilter = "HousingID = " & SelectIndex
            DataView1.RowFilter = dvRowFilter
            rc = DataView1.Count
            If rc > 0 Then

                TextBox101.Text = ReadDataView1(0, "Director")

                ' 申請者
                TextBox105.Text = ReadDataView1(0, "Applicant")

                ' 申請者２
                TextBox106.Text = ReadDataView1(0, "Applicant2")

                ' 設計者
                TextBox107.Text = ReadDataView1(0, "Designer")

                ' 設計者２
                TextBox108.Text = ReadDataView1(0, "Designer2")
            End If
        End If
    End Sub

    ''' <summary>
    ''' ReadDataView1 : データビュー１の読み込み処理
    ''' </summary>
    ''' <param name="rn"></param>
    ''' <param name="itm"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ReadDataView1(ByVal rn As Integer, ByVal itm As String) As String
        ' Returns "" for a database null, otherwise the field value converted to String by the
        ' implicit conversion. A non-null "Tanaka" comes back unchanged.
        If IsDBNull(DataView1.Item(rn).Item(itm)) Then
            ReadDataView1 = ""
        Else
            Return DataView1.Item(rn).Item(itm)
        End If
    End Function

    ''' <summary>
    ''' "面のデータを削除する"クリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Deletes every Table16 row for the current record, writes the deletions to the database,
        ' then rebuilds the input state.
        Dim rn, i, rc, rcx As Integer
        Dim st As Boolean
        Dim dvRowFilter As String

        rn = MsgBox("この面のデータを削除します。", vbYesNo + vbQuestion, "削除")
        If rn = vbYes Then
            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            dvRowFilter = "HousingID = " & SelectIndex
            DataView16.RowFilter = dvRowFilter
            rc = DataView16.Count

            If rc > 0 Then
                ' 現在の選択行のデータを削除する
                For i = 0 To rc - 1
                    ' Item(0) is deleted on each pass because a deleted row leaves the filtered
                    ' view and the next row moves to index 0. Looping rc times removes all rows
                    ' that matched at the start.
                    DataView16.Item(0).Delete()
                Next i

                ' HasChanges looks at the whole dataset, but only Table16 is written back here.
                st = dsShinseikun.HasChanges()
                If st = True Then
                    ' データセットに変更があればデータセットの内容をデータベースへコピー
                    rcx = odaShinseikun16.Update(dsShinseikun, "Table16")
                End If

            End If

            ' EditPage01 now finds no rows for the record and adds a fresh empty one, so the form
            ' stays bound to a row.
            Windows.Forms.Cursor.Current = Cursors.Default

            ' 入力I/Fの設定
            EditPage01()

        End If
    End Sub

    ''' <summary>
    ''' "クリア"クリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim rn As Integer

        rn = MsgBox("この画面のデータをクリアします。", vbYesNo + vbQuestion, "クリア")
        If rn = vbYes Then
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Only the control texts are reset here. No row is deleted, unlike the delete button.
            ClearPanel()
            Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' その他ボタンクリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click _
                                , Button13.Click, Button14.Click, Button15.Click
        ' One handler serves five buttons and picks the action by the sender's TabIndex, so each
        ' button's TabIndex must stay at 11 to 15.
        Dim rc As Long
        Dim rn As Integer

        Select Case sender.tabindex
            Case 11
                ' 確認申請書とおり用紙へ印刷
                HousingPrint(0)

            Case 12
                ' 申請書及委任状等以外の書類へ印刷
                HousingPrint(1)

            Case 13
                ' ＦＤへ出力
                HousingMakeFD()

            Case 14
                ' ヘルプ
                Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form04.html")

            ' The close path commits the edit first, so text typed into the current row counts in
            ' HasChanges.
            Case 15
                ' 閉じる
                ' データビューの現在行のコミット
                BindingContext(DataView16).EndCurrentEdit()

                ' データセットに変更があればデータセットの内容をデータベースへコピー
                rn = dsShinseikun.HasChanges()
                ' HasChanges is stored in an Integer, so True is held as -1, and the comparison
                ' with True still holds.
                If rn = True Then
                    rn = MsgBox("編集結果が保存されていません。保存しますか？", vbYesNo + vbQuestion, "閉じる")
                    If rn = vbYes Then
                        Windows.Forms.Cursor.Current = Cursors.WaitCursor
                        Try
                            ' If the update throws, the message is shown and Exit Sub keeps the
                            ' form open with adapters intact, so the user can retry or close
                            ' without saving.
                            rc = odaShinseikun16.Update(dsShinseikun, "Table16")
                        Catch ex As Exception
                            Windows.Forms.Cursor.Current = Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try
                        Windows.Forms.Cursor.Current = Cursors.Default
                    End If
                End If

                ' ODAの破棄
                DataView1.Dispose()
                ' The views and adapters are disposed only on this path. Closing the form another
                ' way skips these calls.
                DataView16.Dispose()

                odaShinseikun1.Dispose()
                odaShinseikun16.Dispose()
                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei4.Dispose()

                Me.Close()
        End Select
    End Sub


    ''' <summary>
    ''' 確認申請書とおり、申請書及肩書以外を印刷する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HousingPrint(ByVal sw As Integer)

        ' プリンタが選択されていない場合は何もせず終了
        If CurrentPrinterName = "" Then
            ' Nothing is printed when no printer has been chosen.
            Exit Sub
        End If

        ' PrintSwitch is set before PrintForm09 is created, so the print form can tell which print
        ' mode was chosen (0 or 1).
        PrintSwitch = sw
        If PrintSwitch = 1 Then
            ' 確認申請書とおり以外を出力する場合の処理
            ' 出力する面の選択
            If PrintDialog.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' In mode 1 the page dialog must be confirmed first, and Cancel aborts the print.
                Exit Sub
            End If
        End If

        ' 印刷処理
        Dim f As New PrintForm09
        ' The print form runs modally and is disposed as soon as it closes.
        f.ShowDialog()
        f.Dispose()

    End Sub

    ''' <summary>
    ''' ＦＤへ出力
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HousingMakeFD()
    End Sub

    ''' <summary>
    ''' 入力Ｉ／Ｆの設定（申請書）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EditPage01()
        ' Finds or creates the Table16 row for SelectIndex and readies the panel for input.
        ' LayerEnabled becomes True only when a saved row already exists.
        Dim dvRowFilter As String
        Dim rr As DataRowView
        Dim rc As Integer

        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        LayerEnabled = False
        dvRowFilter = "HousingID = " & SelectIndex
        DataView16.RowFilter = dvRowFilter
        rc = DataView16.Count
        ' With existing rows, the binding is moved to the first one so the bound controls show it.
        If rc > 0 Then
            ' すでにデータが作成されている場合の処理
            BindingContext(DataView16).Position = 0
            ' 編集許可
            LayerEnabled = True
        Else
            ' データがまだ作成されていない場合の処理
            ' データベースに１件登録する
            rr = DataView16.AddNew()
            ' The new row carries the record key so later updates attach it to this housing
            ' record. It exists only in the dataset, so HasChanges is True and closing will ask to
            ' save even if nothing was typed.
            rr.Item("HousingID") = SelectIndex
            rr.EndEdit()
        End If

        ' 面指定パネルの表示
        Panel10.BringToFront()

        ' 面指定パネルのボタン
        Button1.Visible = True                      ' 面のデータを削除する
        Button2.Visible = True                      ' 面のデータをクリアして白紙にする
        Button4.Visible = True                      ' 参照ボタンの有効化

        Windows.Forms.Cursor.Current = Cursors.Default

        TextBox101.Focus()
    End Sub

    ''' <summary>
    ''' カレンダーコントロールの表示/非表示（作成日）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' DispFlag(0) marks the calendar as open for the creation date. A second click on the same
        ' button hides it, and a click on another popup button clears this flag.
        If DispFlag(0) = 0 Then
            MonthCalendar1.Left = TextBox102.Left
            MonthCalendar1.Top = TextBox102.Top + TextBox102.Height
            ' TabIndex 191 is the marker that DateSelected reads to fill TextBox102 to TextBox104.
            MonthCalendar1.TabIndex = 191

            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True
            ListBox1101.Visible = False
            ' All flags are cleared before this one is set, so at most one popup is marked open.
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' カレンダーコントロールの表示/非表示（設置日）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        ' Same toggle as the creation-date button, using DispFlag(1) and marker 192 so the
        ' selected date goes to TextBox110 to TextBox112.
        If DispFlag(1) = 0 Then
            MonthCalendar1.Left = TextBox110.Left
            MonthCalendar1.Top = TextBox110.Top + TextBox110.Height
            MonthCalendar1.TabIndex = 192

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

    ''' <summary>
    ''' リストボックスの表示/非表示（申請者）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        ' Shows ListBox1101 under the applicant box and records marker 1102 so a selection fills
        ' TextBox105 and TextBox106.
        If DispFlag(2) = 0 Then
            ListBox1101.Left = TextBox105.Left
            ListBox1101.Top = TextBox105.Top + TextBox105.Height
            ListBox1101.TabIndex = 1102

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

    ''' <summary>
    ''' リストボックスの表示/非表示（設計者）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        ' Same as the applicant button, but DispFlag(3) and marker 1103 route the selection into
        ' TextBox107 and TextBox108.
        If DispFlag(3) = 0 Then
            ListBox1101.Left = TextBox107.Left
            ListBox1101.Top = TextBox107.Top + TextBox107.Height
            ' ここでタブインデックスの設定を行う。
            ListBox1101.TabIndex = 1103

            ListBox1101.BringToFront()
            ListBox1101.Visible = True
            MonthCalendar1.Visible = False
            ClearDispFlag()
            DispFlag(3) = 1

        Else
            ListBox1101.Visible = False
            ClearDispFlag()
        End If
    End Sub

    ''' <summary>
    ''' カレンダーコントロールの値セット
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MixedControls_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Dim wnen, wgatu, wnichi As Integer
        Dim tabndx As Integer

        ' Only the start of the selected range is used, so a multi-day selection fills the first
        ' day.
        wnen = e.Start.Year
        wgatu = e.Start.Month
        wnichi = e.Start.Day

        tabndx = sender.TabIndex
        Select Case tabndx
            Case 191
                ' The year is entered as the calendar year minus 1988. For example, a date in 2005
                ' writes 17, the month 4 and the day 1 into the three boxes.
                TextBox102.Text = wnen - 1988
                TextBox103.Text = wgatu
                TextBox104.Text = wnichi
                MonthCalendar1.Visible = False
                ClearDispFlag()
            Case 192
                TextBox110.Text = wnen - 1988
                TextBox111.Text = wgatu
                TextBox112.Text = wnichi
                MonthCalendar1.Visible = False
                ClearDispFlag()
        End Select
    End Sub

    ''' <summary>
    ''' リストボックスの値セット
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MixedControls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.SelectedIndexChanged
        Dim rc As Integer
        Dim tabndx As Integer
        ' Any runtime error in this handler resumes at the next statement instead of stopping.
        On Error GoTo lsterr

        tabndx = sender.TabIndex
        Select Case tabndx
            Case 1102
                ' SelectedIndex is used as a row index into ShareTBL5, so the list order must
                ' match the table's row order.
                rc = ListBox1101.SelectedIndex
                ' 申請者
                If IsDBNull(dsShinsei.ShareTBL5(rc).Item("Name")) Then
                    TextBox105.Text = ""
                Else
                    TextBox105.Text = dsShinsei.ShareTBL5(rc).Item("Name")
                End If
                ' 申請者２
                If IsDBNull(dsShinsei.ShareTBL5(rc).Item("Name2")) Then
                    TextBox106.Text = ""
                Else
                    TextBox106.Text = dsShinsei.ShareTBL5(rc).Item("Name2")
                End If
                ListBox1101.Visible = False
                ' 表示フラグの初期化
                ClearDispFlag()
            Case 1103
                rc = ListBox1101.SelectedIndex
                ' 設計者
                If IsDBNull(dsShinsei.ShareTBL5(rc).Item("Name")) Then
                    TextBox107.Text = ""
                Else
                    TextBox107.Text = dsShinsei.ShareTBL5(rc).Item("Name")
                End If
                ' 設計者２
                If IsDBNull(dsShinsei.ShareTBL5(rc).Item("Name2")) Then
                    TextBox108.Text = ""
                Else
                    TextBox108.Text = dsShinsei.ShareTBL5(rc).Item("Name2")
                End If
                ListBox1101.Visible = False
                ClearDispFlag()
        End Select
        ' Exit Sub keeps normal flow out of the error label below.
        Exit Sub

lsterr:
        Resume Next
    End Sub

    ''' <summary>
    ''' コントロールのクリック時(※値セット後の処理）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MixedControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1101.Click _
                                , Panel10.Click
        ' Clicking the list or the panel hides the popups, chosen by the sender's TabIndex. Marker
        ' 10000 hides both the list and the calendar.
        Dim tabndx As Integer

        tabndx = sender.TabIndex
        Select Case tabndx
            Case 1102
                ListBox1101.Visible = False
            Case 1103
                ListBox1101.Visible = False

            Case 10000
                ' その他のコントロールがクリックされた時の処理
                ' リストコントロール非表示
                ListBox1101.Visible = False
                ' カレンダーコントロール非表示
                MonthCalendar1.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' テキストボックスの値が変わったとき（※カレンダーコントロールの非表示）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MixedControls_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox102.TextChanged, TextBox103.TextChanged _
                                , TextBox104.TextChanged, TextBox110.TextChanged, TextBox111.TextChanged, TextBox112.TextChanged
        ' This runs when the text of a date box changes.
        MonthCalendar1.Visible = False
    End Sub

    ''' <summary>
    ''' クリアボタン押下後の処理（データの初期化）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearPanel()
        ' Resets every input field on the panel, including the dates, names and combo text.
        TextBox101.Text = ""
        TextBox102.Text = ""                ' 作成日：年
        TextBox103.Text = ""                ' 作成日：月
        TextBox104.Text = ""                ' 作成日：日

        TextBox105.Text = ""                ' 申請者
        TextBox106.Text = ""                ' 申請者２
        TextBox107.Text = ""                ' 設計者
        TextBox108.Text = ""                ' 設計者２

        TextBox109.Text = ""                ' その他に関する調書必要の有無
        TextBox110.Text = ""                ' 設置年月日：年
        TextBox111.Text = ""                ' 設置年月日：月
        TextBox112.Text = ""                ' 設置年月日：日
        ComboBox113.Text = ""               ' 設置年月日：知事
        TextBox114.Text = ""                ' 条項
    End Sub

    ''' <summary>
    ''' メニュークリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' リストコントロール非表示
        ListBox1101.Visible = False
    End Sub

    ''' <summary>
    ''' 表示フラグクリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearDispFlag()
        ' Resets the four popup flags: 0 and 1 for the two calendars, 2 and 3 for the two name
        ' lists.
        Dim i As Integer

        For i = 0 To 3
            DispFlag(i) = 0
        Next i
    End Sub


    ''' <summary>
    ''' Enter in any listed input control moves focus to the next tab stop, wrapping after the last
    ''' one. Setting Handled keeps the key from reaching the control itself.
    ''' </summary>
    Private Sub MixedControl_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox113.KeyPress, TextBox101.KeyPress, TextBox102.KeyPress, TextBox103.KeyPress, TextBox104.KeyPress, TextBox105.KeyPress, TextBox106.KeyPress, TextBox107.KeyPress, TextBox108.KeyPress, TextBox109.KeyPress, TextBox110.KeyPress, TextBox111.KeyPress, TextBox112.KeyPress, TextBox114.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub
End Class
