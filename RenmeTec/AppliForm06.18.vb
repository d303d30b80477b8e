' Drives a three-page editing form for one housing record selected by SelectIndex. The Previous
' and Next buttons move PanelNum between 1 and 3, and SetPanel calls EditPage01, EditPage02 or
' EditPage03 to show that page. Each EditPage method filters its data views to HousingID =
' SelectIndex, then either positions on the first matching row or adds an empty one, reads label
' values into check boxes and brings its panel forward. The delete, clear and reference actions
' act on the page that PanelNum names, and delete writes its tables through the OleDb adapters at
' once. Closing offers to save all five tables, then disposes the views and adapters before
' closing the form.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports GrapeCity.Win.Input
Imports Microsoft.VisualBasic

Partial Public Class AppliForm06
	Inherits System.Windows.Forms.Form

#Region " クリック処理 "
    '= []クリック処理 =================================================================================================

    '   前のパネルへ戻る
    '   次のパネルへ移る

    Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click

        '   前のパネルへ戻る
        If PanelNum > 1 Then
            ' PanelNum is kept within 1 to 3. On page 1 the button does nothing, and SetPanel runs
            ' only when the page actually changes.
            PanelNum -= 1
            SetPanel()
        End If
    End Sub

    Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click

        '   次のパネルへ移る
        If PanelNum < 3 Then
            ' The upper bound matches the three pages SetPanel knows. For example, from page 2
            ' this moves to 3, and from page 3 nothing happens.
            PanelNum += 1
            SetPanel()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim Rtn As Integer

        '   参照の確認
        Rtn = MsgBox("確認申請書（建築物）のデータを参照します。", MsgBoxStyle.OKCancel + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1, "参照（確認申請書・建築物）")
        ' Only OK proceeds; Cancel leaves the page untouched.
        If Rtn = MsgBoxResult.Ok Then
            ' Page 3 has no case here, so the button does nothing there; EditPage03 also hides it.
            Select Case PanelNum
                Case 1
                    Call Reference02() '   第二面のデータを参照する
                Case 2
                    Call Reference03() '   第三面のデータを参照する
            End Select
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim Rtn As Integer
        Dim i As Integer
        Dim MaxLen As Integer
        Dim MsgStr As String
        Dim RowFilerStr As String
        Dim DataUpdateFlag As Boolean
        Dim RtnCount As Integer
        '   削除ボタン - Click

        MsgStr = PanelName(PanelNum - 1) & "のデータを削除します。"
        ' The wait cursor is set before the confirmation dialog and is restored only at the end of
        ' the method, after any deletes.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Select Case PanelNum
            Case 1
                Rtn = MsgBox(MsgStr, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "削除")
                If Rtn = MsgBoxResult.Yes Then


                    ' SelectIndex is concatenated into the filter text, so the filter matches
                    ' every row whose HousingID equals it. The same string is reused for the other
                    ' two page-1 views.
                    RowFilerStr = "HousingID = " & SelectIndex
                    DataView21.RowFilter = RowFilerStr
                    MaxLen = DataView21.Count
                    If MaxLen > 0 Then
                        For i = 0 To MaxLen - 1
                            ' Item(0) is deleted on each pass rather than Item(i). With the
                            ' default row state filter, a deleted row drops out of the view, so
                            ' the next match moves to index 0. With three matching rows, the loop
                            ' runs three times and deletes each row once.
                            DataView21.Item(0).Delete()
                        Next i
                    End If
                    ' HasChanges covers the whole data set, so Update can run even when only
                    ' another table has pending edits. The call then writes only Table21's rows,
                    ' including the deletions just made.
                    DataUpdateFlag = dsShinseikun.HasChanges()
                    If DataUpdateFlag = True Then
                        RtnCount = odaShinseikun21.Update(Me.dsShinseikun, "Table21")
                    End If

                    ' Each view gets the same filter before counting, and its own adapter is
                    ' called right after its deletes, so each table is written before the next one
                    ' is touched.
                    DataView21_1.RowFilter = RowFilerStr
                    MaxLen = DataView21_1.Count
                    If MaxLen > 0 Then
                        For i = 0 To MaxLen - 1
                            DataView21_1.Item(0).Delete()
                        Next i
                    End If
                    DataUpdateFlag = dsShinseikun.HasChanges()
                    If DataUpdateFlag = True Then
                        RtnCount = odaShinseikun21_1.Update(Me.dsShinseikun, "Table21-1")
                    End If

                    DataView21_2.RowFilter = RowFilerStr
                    MaxLen = DataView21_2.Count
                    If MaxLen > 0 Then
                        For i = 0 To MaxLen - 1
                            DataView21_2.Item(0).Delete()
                        Next i
                    End If
                    DataUpdateFlag = dsShinseikun.HasChanges()
                    If DataUpdateFlag = True Then
                        RtnCount = odaShinseikun21_2.Update(Me.dsShinseikun, "Table21-2")
                    End If

                    ' With all rows gone, EditPage01 finds no match and adds a fresh row carrying
                    ' the same HousingID, so the page shows blank fields rather than no record.
                    EditPage01() '   第一面を初期化する

                End If

            ' Pages 2 and 3 follow the same confirm, delete, save and reload pattern, each with a
            ' single table.
            Case 2
                Rtn = MsgBox(MsgStr, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "削除")
                If Rtn = MsgBoxResult.Yes Then

                    RowFilerStr = "HousingID = " & SelectIndex
                    DataView22.RowFilter = RowFilerStr
                    MaxLen = DataView22.Count
                    If MaxLen > 0 Then
                        For i = 0 To MaxLen - 1
                            DataView22.Item(0).Delete()
                        Next i
                    End If
                    DataUpdateFlag = dsShinseikun.HasChanges()
                    If DataUpdateFlag = True Then
                        RtnCount = odaShinseikun22.Update(Me.dsShinseikun, "Table22")
                    End If

                    '   第二面を初期化する
                    EditPage02()

                End If
            Case 3
                Rtn = MsgBox(MsgStr, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "削除")
                If Rtn = MsgBoxResult.Yes Then

                    RowFilerStr = "HousingID = " & SelectIndex
                    DataView23.RowFilter = RowFilerStr
                    MaxLen = DataView23.Count
                    If MaxLen > 0 Then
                        For i = 0 To MaxLen - 1
                            DataView23.Item(0).Delete()
                        Next i
                    End If
                    DataUpdateFlag = dsShinseikun.HasChanges()
                    If DataUpdateFlag = True Then
                        RtnCount = odaShinseikun23.Update(Me.dsShinseikun, "Table23")
                    End If

                    '   第三面を初期化する
                    EditPage03()

                End If

        End Select
        ' This line is reached after either answer, so the cursor set above is reset here.
        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim Rtn As Integer

        '   クリアボタン - Click
        Rtn = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "クリア")
        If Rtn = MsgBoxResult.Yes Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Each case passes its page number on, so a PanelNum outside 1 to 3 clears nothing.
            Select Case PanelNum
                Case 1
                    Call ClearPanel(1)
                Case 2
                    Call ClearPanel(2)
                Case 3
                    Call ClearPanel(3)
            End Select
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If

    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click

        Dim btnidx As Integer
        Dim RtnLng As Long
        Dim Rtn As Integer

        ' With Resume Next, a failing statement is skipped and the next one runs. A failed Update
        ' on close stops the save, shows the error and leaves the form open.
        On Error GoTo VBPG_ErrHandler

        ' Dispatch uses the sender's TabIndex, read late-bound under Option Strict Off, not the
        ' button name. The five buttons must keep tab indexes 11 to 15 for the cases below to
        ' match.
        btnidx = CType(sender.tabindex, Integer) '   ボタンのインデックス

        Select Case btnidx

            Case 11 '   第１面プリンタ出力ボタン - Click
                Call HousingPrint(0)

            Case 12 '   全面印刷ボタン - Click
                Call HousingPrint(1)

            Case 13 '   FD作成ボタン - Click
                Call HousingMakeFD()

            Case 14 '   ヘルプボタン - Click
                ' A new, unparented Control is passed as the help parent, and the topic page is
                ' looked up inside the HelpProvider's namespace.
                Call System.Windows.Forms.Help.ShowHelp(New System.Windows.Forms.Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form03.html")

            Case 15 '   閉じるボタン - Click
            '   データセットの編集を終了する
                Me.BindingContext(DataView21).EndCurrentEdit()
                ' Ending the current edit on each bound view pushes pending control edits into the
                ' data set, so HasChanges below sees values that were typed but not yet committed.
                Me.BindingContext(DataView21_1).EndCurrentEdit()
                Me.BindingContext(DataView21_2).EndCurrentEdit()
                Me.BindingContext(DataView22).EndCurrentEdit()
                Me.BindingContext(DataView23).EndCurrentEdit()

                '   データセットが変更されているかをチェックする
                Rtn = CInt(dsShinseikun.HasChanges())
                ' CInt(True) is -1 in Visual Basic, so -1 means the data set holds unsaved changes
                ' and 0 means none.
                If Rtn = -1 Then

                    '   データセットが変更されている場合
                    If MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "閉じる") = MsgBoxResult.Yes Then
                        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                        ' The five tables are written one after another. If one fails, the rest
                        ' are not written and the form stays open.
                        On Error GoTo VBPG_SaveErr
                        RtnLng = Me.odaShinseikun21.Update(Me.dsShinseikun, "Table21")

                        RtnLng = Me.odaShinseikun21_1.Update(Me.dsShinseikun, "Table21-1")

                        RtnLng = Me.odaShinseikun21_2.Update(Me.dsShinseikun, "Table21-2")
                        RtnLng = Me.odaShinseikun22.Update(Me.dsShinseikun, "Table22")
                        RtnLng = Me.odaShinseikun23.Update(Me.dsShinseikun, "Table23")
                        On Error GoTo VBPG_ErrHandler

                        System.Windows.Forms.Cursor.Current = Cursors.Default

                    End If

                End If

                '   データビューをクリア
                DataView2.Dispose()
                ' Disposal runs after either answer and also when nothing changed. The form is
                ' then closed, so any edits not written above are not kept.
                DataView2_1.Dispose()
                DataView2_2.Dispose()
                DataView3.Dispose()

                DataView21.Dispose()
                DataView21_1.Dispose()
                DataView21_2.Dispose()
                DataView22.Dispose()
                DataView23.Dispose()


                '   テーブルアダプタをクリア
                odaShinseikun2.Dispose()
                odaShinseikun2_1.Dispose()
                odaShinseikun2_2.Dispose()
                odaShinseikun3.Dispose()

                odaShinseikun21.Dispose()
                odaShinseikun21_1.Dispose()
                odaShinseikun21_2.Dispose()
                odaShinseikun22.Dispose()
                odaShinseikun23.Dispose()

                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei2.Dispose()
                odaShinsei3.Dispose()
                odaShinsei5.Dispose()
                odaShinsei8.Dispose()
                odaShinsei9.Dispose()
                odaShinsei10.Dispose()
                odaMail.Dispose()

                '   フォームを閉じる
                Me.Close()

        End Select
        ' Exit Sub keeps normal flow from falling into the handlers below.
        Exit Sub

VBPG_ErrHandler:
        ' Any error outside the save block is passed over and execution continues with the next
        ' statement, so a failing print, help or disposal step does not stop the click.
        Resume Next

VBPG_SaveErr:
        ' This handler is reached only from the Update calls. Exit Sub skips the disposal and
        ' Close above, so the data set keeps its pending changes and the user can try closing
        ' again.
        System.Windows.Forms.Cursor.Current = Cursors.Default
        MsgBox("保存できませんでした。" & Err.Description, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "閉じる")
        Exit Sub

    End Sub
#End Region

#Region " 申請書印刷 "
    '= []申請書印刷 ===================================================================================================
    Private Sub HousingPrint(ByVal sw As Integer)
        '   申請書印刷
        '       引き数； sw = 0; 現在のプリンタで印刷
        '       引き数； sw = 1; プリンタを選択して印刷

        If String.Compare(CurrentPrinterName, "") = 0 Then
            ' An empty printer name stops printing before any dialog or preview appears.
            Exit Sub
        End If

        '   印刷スイッチを設定
        PrintSwitch = sw
        ' For sw = 1 the print dialog is shown first, and Cancel returns without opening the
        ' preview. For sw = 0 the dialog is skipped.
        If PrintSwitch = 1 Then
            If PrintDialog.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        '   プレビューを開く
        Dim PrintForm06 As New PrintForm06
        ' ShowDialog is modal, so this method returns only after the preview form is closed.
        PrintForm06.ShowDialog()

    End Sub
#End Region

#Region " FDへ書き込む "
    '= []FDへ書き込む =================================================================================================
    Private Sub HousingMakeFD()

    End Sub
#End Region

#Region " セットパネル "
    '= []セットパネル =================================================================================================
    Private Sub SetPanel()

        '   パネルの設定
        Select Case PanelNum
            ' A PanelNum outside 1 to 3 leaves the current panel as it is.
            Case 1
                Call EditPage01()
            Case 2
                Call EditPage02()
            Case 3
                Call EditPage03()
        End Select

    End Sub
#End Region

#Region " 画面編集処理（第一面) "
    '= []画面編集処理（第一面) =================================================================================================
    Private Sub EditPage01()
        Dim DataCount As Integer
        Dim RowFiltrStr As String
        Dim DRV As DataRowView
        Dim IntData As Integer

        '   カーソルを待機にする
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        '   フラグを解除する
        LayerEnabled = False

        '   データビューにフィルタを設定する
        RowFiltrStr = "HousingID = " & SelectIndex
        ' LayerEnabled stays False unless at least one of the three page-1 tables already has a
        ' row for this holder.
        DataView21.RowFilter = RowFiltrStr

        '   テーブルのレコードを数える
        DataCount = DataView21.Count
        ' Position 0 selects the first matching row. When several rows share one HousingID, only
        ' that first one is shown and edited.
        If DataCount > 0 Then
            '   データが存在する

            '   位置を先頭に設定する
            Me.BindingContext(DataView21).Position = 0
            LayerEnabled = True         '   フラグを設定する
        Else
            '   データが存在しない
            DRV = DataView21.AddNew()   '   レコードを新規作成する
            ' The new row gets SelectIndex as its key, so it matches the filter set just above and
            ' stays visible in the view.
            DRV.Item("HousingID") = SelectIndex        '   ホルダー番号を設定する
            ' EndEdit commits the new row to the table as an added row. The data set then reports
            ' changes, so closing the form will ask to save even if nothing was typed.
            DRV.EndEdit()
        End If

        '   データビューにフィルタを設定する
        DataView21_1.RowFilter = RowFiltrStr

        '   テーブルのレコードを数える
        DataCount = DataView21_1.Count
        If DataCount > 0 Then
            '   データが存在する

            '   位置を先頭に設定する
            Me.BindingContext(DataView21_1).Position = 0
            LayerEnabled = True         '   フラグを設定する
        Else
            '   データが存在しない
            DRV = DataView21_1.AddNew()   '   レコードを新規作成する
            DRV.Item("HousingID") = SelectIndex        '   ホルダー番号を設定する
            DRV.EndEdit()
        End If

        '   データビューにフィルタを設定する
        DataView21_2.RowFilter = RowFiltrStr

        '   テーブルのレコードを数える
        DataCount = DataView21_2.Count
        If DataCount > 0 Then
            '   データが存在する

            '   位置を先頭に設定する
            Me.BindingContext(DataView21_2).Position = 0
            LayerEnabled = True         '   フラグを設定する
        Else
            '   データが存在しない
            DRV = DataView21_2.AddNew()   '   レコードを新規作成する
            DRV.Item("HousingID") = SelectIndex        '   ホルダー番号を設定する
            DRV.EndEdit()
        End If

        '   躯体1　チェックボックスの設定
        If String.Compare(LabelKozo1.Text, "") = 0 Then
            ' An empty label counts as 0. Any other text goes through CInt, so "3" becomes 3, and
            ' non-numeric text raises an error because this method has no error handler.
            IntData = 0
        Else
            IntData = CInt(LabelKozo1.Text)
        End If
        Call SetCheckBox11(IntData)

        If String.Compare(LabelKozo2.Text, "") = 0 Then
            IntData = 0
        Else
            IntData = CInt(LabelKozo2.Text)
        End If
        Call SetCheckBox12(IntData)

        If String.Compare(LabelKozo3.Text, "") = 0 Then
            IntData = 0
        Else
            IntData = CInt(LabelKozo3.Text)
        End If
        Call SetCheckBox13(IntData)

        If String.Compare(LabelKozo4.Text, "") = 0 Then
            IntData = 0
        Else
            IntData = CInt(LabelKozo4.Text)
        End If
        Call SetCheckBox14(IntData)


        '   第一面のパネルを前面にする
        Panel10.BringToFront()

        ' Page 1 shows the reference button, unlike page 3.
        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button3.Visible = True      '   削除ボタン
        Button4.Visible = True      '   クリアボタン
        TextBox001.Text = "第一面"
        TextBox001.Visible = True

        System.Windows.Forms.Cursor.Current = Cursors.Default
        Edit2001.Focus()

    End Sub
#End Region

#Region " 画面編集処理（第二面) "
    '= []画面編集処理（第二面) =================================================================================================
    Private Sub EditPage02()

        Dim DataCount As Integer
        Dim RowFiltrStr As String
        Dim DRV As DataRowView
        Dim IntData As Integer

        '   カーソルを待機にする
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        '   フラグを解除する
        LayerEnabled = False

        '   データビューにフィルタを設定する
        RowFiltrStr = "HousingID = " & SelectIndex
        DataView22.RowFilter = RowFiltrStr

        '   テーブルのレコードを数える
        DataCount = DataView22.Count
        If DataCount > 0 Then
            '   データが存在する

            '   位置を先頭に設定する
            Me.BindingContext(DataView22).Position = 0
            ' Page 2 uses a single table, so LayerEnabled reflects only whether Table22 already
            ' had a row for this holder.
            LayerEnabled = True         '   フラグを設定する
        Else
            '   データが存在しない
            DRV = DataView22.AddNew()   '   レコードを新規作成する
            DRV.Item("HousingID") = SelectIndex        '   ホルダー番号を設定する
            DRV.EndEdit()
        End If

        '   第二面のパネルを前面にする
        Panel20.BringToFront()

        Button001.Visible = True
        Button002.Visible = True
        Button1.Visible = True
        Button3.Visible = True      '   削除ボタン
        Button4.Visible = True      '   クリアボタン
        TextBox001.Text = "第二面"
        TextBox001.Visible = True

        'チェックボタン3005の設定
        If String.Compare(Label3005.Text, "") = 0 Then
            IntData = 0
        Else
            IntData = CInt(Label3005.Text)
        End If
        Call SetCheckBox21(IntData)

        'チェックボタン3011の設定
        If String.Compare(Label3011.Text, "") = 0 Then
            IntData = 0
        Else
            IntData = CInt(Label3011.Text)
        End If
        Call SetCheckBox22(IntData)
        ' The DispSiteAreaTotal01 and 02 calls here are repeated after the Layer3SetSiteArea,
        ' Capacity and Ratio calls below. Keep that order when adding steps.
        Call DispSiteAreaTotal01()
        Call DispSiteAreaTotal02()
        Call Layer3SetSiteArea0101()
        Call Layer3SetSiteArea0102()
        Call Layer3SetSiteArea0103()
        Call Layer3SetSiteArea0104()
        Call Layer3SetSiteArea0201()
        Call Layer3SetSiteArea0202()
        Call Layer3SetSiteArea0203()
        Call Layer3SetSiteArea0204()
        Call Layer3SetSiteAreaCapacity1()
        Call Layer3SetSiteAreaCapacity2()
        Call Layer3SetSiteAreaCapacity3()
        Call Layer3SetSiteAreaCapacity4()
        Call Layer3SetSiteAreaRatio1()
        Call Layer3SetSiteAreaRatio2()
        Call Layer3SetSiteAreaRatio3()
        Call Layer3SetSiteAreaRatio4()
        Call DispSiteAreaTotal01()
        Call DispSiteAreaTotal02()
        If String.Compare(Label3045.Text, "") = 0 Then
            IntData = 0
        Else
            IntData = CInt(Label3045.Text)
        End If
        ' Label3045 follows the same rule, where an empty label means 0, before SetCheckBox23Sub
        ' runs. This happens ahead of the construction and total area calls below.
        Call SetCheckBox23Sub(IntData)
        Call Layer3SetConstAreaArea1()
        Call Layer3SetConstAreaArea2()
        Call DispConstAreaTotal()
        Call DispConstAreaRatio()
        Call Layer3SetTotalAreaAll1()
        Call Layer3SetTotalAreaAll2()
        Call DispTotalAreaTotal01()
        Call Layer3SetTotalAreaUnder1()
        Call Layer3SetTotalAreaUnder2()
        Call DispTotalAreaTotal02()
        Call Layer3SetTotalAreaCommon1()
        Call Layer3SetTotalAreaCommon2()
        Call DispTotalAreaTotal03()
        Call Layer3SetTotalAreaGarage1()
        Call Layer3SetTotalAreaGarage2()
        Call DispTotalAreaTotal04()
        Call Layer3SetTotalAreaResidence1()
        Call Layer3SetTotalAreaResidence2()
        Call DispTotalAreaTotal05()
        Call DispTotalAreaTotal()
        Call DispTotalAreaCapacity()

        'チェックボタン3083の設定
        If String.Compare(Label3083.Text, "") = 0 Then
            IntData = 0
        Else
            IntData = CInt(Label3083.Text)
        End If
        Call SetCheckBox24(IntData)

        'チェックボタン3085の設定
        If String.Compare(Label3085.Text, "") = 0 Then
            IntData = 0
        Else
            IntData = CInt(Label3085.Text)
        End If
        Call SetCheckBox25(IntData)

        '   ラベル3000fire4のテキストが1なら第４項目を表示する
        If String.Compare(Label3000fire4.Text, "") = 0 Then
            Fire4Flag = 0
        Else
            Fire4Flag = CInt(Label3000fire4.Text)
        End If
        ' Fire4Flag is a form member, so the value read here stays set after the method returns.
        ' Only a value of 1 shows CheckBox3014, named from Label3000fire4name, and labels
        ' Button3003 for deletion. A value of 0, an empty label or any other number hides the box
        ' and offers to add the fourth item.
        If Fire4Flag = 1 Then
            CheckBox3014.Text = Label3000fire4name.Text
            CheckBox3014.Visible = True
            Button3003.Text = "第４項目削除"
        Else
            CheckBox3014.Visible = False
            Button3003.Text = "第４項目追加"
        End If

        System.Windows.Forms.Cursor.Current = Cursors.Default
        ComboBox3001.Focus()

    End Sub
#End Region

#Region " 画面編集処理（第三面) "
    '= []画面編集処理（第三面) =================================================================================================

    '   第三面を処理する

    Private Sub EditPage03()

        Dim DataCount As Integer
        Dim RowFiltrStr As String
        Dim DRV As DataRowView

        ' With Resume Next, if Image.FromFile fails (missing or unreadable file), the assignment
        ' is skipped. The picture box is then left empty.
        On Error GoTo VBPG_ErrHandle

        '   カーソルを待機にする
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        '   フラグを解除する
        LayerEnabled = False

        '   データビューにフィルタを設定する
        RowFiltrStr = "HousingID = " & SelectIndex
        ' Page 3 keeps the same pattern: it sets the filter, then either positions on the first
        ' row or adds an empty one keyed by SelectIndex.
        DataView23.RowFilter = RowFiltrStr

        '   テーブルのレコードを数える
        DataCount = DataView23.Count
        If DataCount > 0 Then
            '   データが存在する

            '   位置を先頭に設定する
            Me.BindingContext(DataView23).Position = 0
            LayerEnabled = True         '   フラグを設定する
        Else
            DRV = DataView23.AddNew()   '   レコードを新規作成する
            DRV.Item("HousingID") = SelectIndex        '   ホルダー番号を設定する
            DRV.EndEdit()
        End If

        '   断面イメージ1画像のセット
        If Me.PictureBox4001.Image IsNot Nothing Then Me.PictureBox4001.Image.Dispose()
        ' The old images are disposed before being replaced, which releases the file that
        ' Image.FromFile kept open. Setting Image to Nothing stops the picture boxes from drawing
        ' a disposed image.
        Me.PictureBox4001.Image = Nothing
        If Me.PictureBox4002.Image IsNot Nothing Then Me.PictureBox4002.Image.Dispose()
        Me.PictureBox4002.Image = Nothing
        If String.Compare(Label4001.Text, "") = 0 Then
            Me.PictureBox4001.Image = Nothing
        Else
            ' Label4001 holds the image file path; an empty label leaves the box blank.
            Me.PictureBox4001.Image = System.Drawing.Image.FromFile(Label4001.Text)
        End If

        If String.Compare(Label4002.Text, "") = 0 Then
            Me.PictureBox4002.Image = Nothing
        Else
            Me.PictureBox4002.Image = System.Drawing.Image.FromFile(Label4002.Text)
        End If

        '   第三面のパネルを前面にする
        Panel30.BringToFront()

        Button001.Visible = True
        Button002.Visible = True
        ' The reference button is hidden on page 3, matching the missing page-3 case in
        ' Button1_Click.
        Button1.Visible = False
        Button3.Visible = True      '   削除ボタン
        Button4.Visible = True      '   クリアボタン
        TextBox001.Text = "第三面"
        TextBox001.Visible = True

        System.Windows.Forms.Cursor.Current = Cursors.Default
        ' Exit Sub keeps normal flow out of the handler below.
        Exit Sub

VBPG_ErrHandle:
        ' Execution continues after the failing statement, so the panel, buttons and cursor are
        ' still set up after an image load error.
        Resume Next

    End Sub
#End Region

End Class
