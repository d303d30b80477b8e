' Drives a two-page data-entry form whose pages are filled from rows keyed by the current
' SelectIndex in Table76 and Table77 of dsShinseikun. The Load handler fills the combo lists, data
' tables and address list, then calls SetPanel. SetPanel routes to EditPage01 or EditPage02
' according to PanelNum, and each of those makes sure a row exists for SelectIndex before showing
' its panel. The delete, clear, reference and navigation buttons all branch on PanelNum. The
' pop-up buttons share the DispFlag array so that only one calendar or list is open at a time, and
' each sets the popup's TabIndex so that the DateSelected handler knows which date fields to fill.
' The close button saves pending changes, then disposes the data views and adapters.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms
Imports GrapeCity.Win.Input
Partial Public Class AppliForm16
    Inherits System.Windows.Forms.Form
#Region "フォームロード"
    Private Sub AppliForm16_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden and shows a wait cursor while the lists and tables load. It is
        ' made visible again just before SetPanel, because Focus on a control only takes effect
        ' once the form is visible.
        Me.Visible = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        '申請書作成=なし 以外はFD作成ボタンはOFF
        Button13.Enabled = False

        ' A RunMode of -1 is the only value that disables Button12. Both other branches enable it.
        If RunMode = -1 Then
            Button12.Enabled = False
        ElseIf RunMode = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = True
        End If

        ' These page names are indexed by PanelNum - 1 when Button2 builds its delete prompt. For
        ' example, PanelNum 2 gives "第二面".
        PanelName(0) = "第一面"
        PanelName(1) = "第二面"
        PanelName(2) = "第三面"
        PanelName(3) = "第四面"
        'キャプション名の設定
        Me.Text = "許可申請書(工作物)"
        ' With these shortcuts, Enter moves focus to the next child control in these GrapeCity
        ' inputs, so keyboard entry can walk through the fields.
        Edit201.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextChildControl)
        Mask203.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextChildControl)
        Mask215.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextChildControl)
        Number227.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextChildControl)

        Number230.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextChildControl)
        Number231.Shortcuts.Add(Keys.Enter, KeyActions.MoveToNextChildControl)

        ' Number227 takes its digit format from NumberFmt(0). Number230, Number231 and Number232
        ' all take theirs from NumberFmt(1).
        Number227.DisplayFormat.Digit = NumberFmt(0)
        Number227.Format.Digit = NumberFmt(0)
        Number230.DisplayFormat.Digit = NumberFmt(1)
        Number230.Format.Digit = NumberFmt(1)
        Number231.DisplayFormat.Digit = NumberFmt(1)
        Number231.Format.Digit = NumberFmt(1)
        Number232.DisplayFormat.Digit = NumberFmt(1)
        Number232.Format.Digit = NumberFmt(1)
        ' These Msg entries become tooltips by index. Entry 8 serves every calendar button and
        ' entry 7 serves both address buttons. Entries 0 and 1 are also reapplied to Button2 and
        ' Button3 by EditPage01 and EditPage02.
        Msg(0) = "現在の面のデータを削除する"
        Msg(1) = "現在の面のデータをクリアして白紙にする"
        Msg(2) = "確認申請書(建築物)のデータを参照する"
        Msg(3) = "具体的な構造名登録データより選択する"
        Msg(4) = "氏名登録データより選択する"
        Msg(5) = "申請者登録データより選択する"
        Msg(6) = "設計者登録データより選択する"
        Msg(7) = "住所登録データより選択する"
        Msg(8) = "カレンダー選択入力"
        ToolTip1.SetToolTip(Button001, "前の面")
        ToolTip1.SetToolTip(Button002, "次の面")
        ToolTip1.SetToolTip(Button3, Msg(1))
        ToolTip1.SetToolTip(Button7, Msg(2))
        ToolTip1.SetToolTip(Button101, Msg(8))
        ToolTip1.SetToolTip(Button102, Msg(4))
        ToolTip1.SetToolTip(Button201, Msg(5))
        ToolTip1.SetToolTip(Button202, Msg(6))
        ToolTip1.SetToolTip(Button203, Msg(7))
        ToolTip1.SetToolTip(Button204, Msg(7))
        ToolTip1.SetToolTip(Button205, Msg(8))
        ToolTip1.SetToolTip(Button206, Msg(8))

        ' ComboBox208 first gets one extra leading item, and then each of Kenmei(0) to Kenmei(46)
        ' with "知事" appended. Kenmei(47) is added to all six boxes without a suffix. ComboBox208
        ' ends with 49 items and the other five boxes with 48.
        ComboBox208.Items.Add("大臣")
        For i As Integer = 0 To 46
            ComboBox204.Items.Add(Kenmei(i))
            ComboBox208.Items.Add(Kenmei(i) & "知事")
            ComboBox212.Items.Add(Kenmei(i))
            ComboBox216.Items.Add(Kenmei(i))
            ComboBox219.Items.Add(Kenmei(i))
            ComboBox221.Items.Add(Kenmei(i))
        Next
        ComboBox204.Items.Add(Kenmei(47))
        ComboBox208.Items.Add(Kenmei(47))
        ComboBox212.Items.Add(Kenmei(47))
        ComboBox216.Items.Add(Kenmei(47))
        ComboBox219.Items.Add(Kenmei(47))
        ComboBox221.Items.Add(Kenmei(47))
        For i As Integer = 0 To 3
            ComboBox207.Items.Add(Shikakumei(i))
            ComboBox211.Items.Add(Shikakumei(i))
        Next
        For i As Integer = 0 To 14
            ComboBox223.Items.Add(YotoChiiki(i))
        Next
        For i As Integer = 0 To 6
            ComboBox226.Items.Add(YotoKubun04(i, 0))
        Next

        '申請書
        odaShinseikun2.Fill(DsShinseikun, "Table2")
        ' Table76 and Table77 hold the data behind the first and second pages. DataView76 and
        ' DataView77 filter these tables, and odaShinseikun76 and odaShinseikun77 later write them
        ' back.
        odaShinseikun3.Fill(DsShinseikun, "Table3")
        odaShinseikun76.Fill(DsShinseikun, "Table76")
        '申請書（構造物）
        odaShinseikun77.Fill(DsShinseikun, "Table77")
        '共有テーブル
        odaShinsei.Fill(DsShinsei, "ShareTBL1")

        '共有テーブル
        odaShinsei1.Fill(DsShinsei, "ShareTBL2")
        '共有テーブル
        odaShinsei4.Fill(DsShinsei, "ShareTBL5")
        '共有テーブル
        odaShinsei9.Fill(DsShinsei, "ShareTBL10")
        '共有テーブル
        odaShinsei10.Fill(DsShinsei, "ShareTBL11")
        '共有テーブル郵便番号
        odaMail.Fill(DsMail, "郵便番号テーブル")

        'リスト件数セット　20080708
        Dim dataGridCount As Integer = Me.BindingContext(dsShinsei, "ShareTBL11").Count()
        ' Each ShareTBL11 row becomes one ListBox2531 item made from Address1 followed by
        ' Address2. A DBNull in either column counts as an empty string, so an Address1 of "X"
        ' with a null Address2 gives the item "X". When the table is empty, adrs1 and adrs2 keep
        ' their earlier contents and the list stays empty.
        If dataGridCount > 0 Then
            Dim WW_No As Integer
            adrs1 = Nothing
            adrs2 = Nothing
            ReDim adrs1(dataGridCount)
            ReDim adrs2(dataGridCount)
            For WW_No = 0 To dataGridCount - 1
                If IsDBNull(Me.dsShinsei.ShareTBL11.Rows(WW_No).Item("Address1")) Then
                    adrs1(WW_No) = ""
                Else
                    adrs1(WW_No) = Me.dsShinsei.ShareTBL11.Rows(WW_No).Item("Address1")
                End If
                If IsDBNull(Me.dsShinsei.ShareTBL11.Rows(WW_No).Item("Address2")) Then
                    adrs2(WW_No) = ""
                Else
                    adrs2(WW_No) = Me.dsShinsei.ShareTBL11.Rows(WW_No).Item("Address2")
                End If
                ListBox2531.Items.Add(adrs1(WW_No) & adrs2(WW_No))
            Next
        End If

        '参照ボタンOFF
        Button001.Visible = False
        Button002.Visible = False

        ' DispFlag is reset so that no popup counts as open. Only pages 1 and 2 can be reached,
        ' because PanelMax is 2.
        ClearDispFlag()
        PanelNum = 1
        PanelMax = 2
        '見出し文字列
        Label001.Text = CurrentHousingName & " - " & ApplicationName

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        'フォームの表示
        Me.Visible = True
        '画面初期化
        SetPanel()
    End Sub

#End Region
#Region "前面ボタンクリック"
    ''' <summary>
    ''' Button001 and Button002 keep PanelNum within 1 to PanelMax. A click at either end does
    ''' nothing and does not redraw the page.
    ''' </summary>
    Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click
        If PanelNum > 1 Then
            PanelNum = PanelNum - 1
            SetPanel()
        End If
    End Sub
#End Region
#Region "次面ボタンクリック"
    Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click
        If PanelNum < PanelMax Then
            PanelNum = PanelNum + 1
            SetPanel()
        End If
    End Sub
#End Region
#Region "『参照ボタンクリック』ボタンクリック"
    ''' <summary>
    ''' Only page 2 has a reference action. On page 1 the OK answer falls through the Select, and
    ''' EditPage01 hides Button7 in any case.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim ret As Integer
        ret = MsgBox("確認申請書（建築物）のデータを参照します。", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "参照（確認申請書・建築物）")
        If ret = MsgBoxResult.Ok Then
            Select Case PanelNum
                Case 2
                    Reference03()   '参照確認申請書
                    Reference04()   '参照設計者
            End Select
        End If
    End Sub
#End Region
#Region "『削除』ボタンクリック"
    ''' <summary>
    ''' The local PanelName shadows the field, which is why the field is reached through
    ''' Me.PanelName.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim ret As Boolean
        Dim rows As Integer
        Dim cnt As Integer
        Dim PanelName As String
        Dim Msg As String
        Dim message As Integer
        Dim max As Integer

        PanelName = Me.PanelName(PanelNum - 1)
        Msg = PanelName & "のデータを削除します。"

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Select Case PanelNum
            Case 1
                message = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "削除")
                If message = MsgBoxResult.Yes Then
                    Dim filter As String
                    filter = "HousingID = " _
                                & CStr(SelectIndex)

                    ' Each Delete drops the row out of the filtered view, so the row at index 0 is
                    ' always the next one to remove. For example, with 2 matching rows the loop
                    ' deletes Item(0) twice and the view ends empty.
                    DataView76.RowFilter = filter
                    max = DataView76.Count()
                    'レコード数分検索を行う
                    If max > 0 Then
                        For cnt = 0 To max - 1
                            DataView76.Item(0).Delete()
                        Next
                    End If
                    ' The adapter Update sends the deletions to the database only when the dataset
                    ' reports changes. EditPage01 then sees zero rows for SelectIndex and adds a
                    ' fresh blank row, so the page shows as empty rather than unbound.
                    ret = dsShinseikun.HasChanges()
                    If ret = True Then
                        rows = odaShinseikun76.Update(dsShinseikun, "Table76")
                    End If
                    EditPage01()
                End If


            Case 2
                message = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "削除")
                If message = MsgBoxResult.Yes Then
                    Dim filter As String
                    filter = "HousingID = " _
                                & CStr(SelectIndex)

                    ' Page 2 follows the same delete, update and redisplay sequence against
                    ' DataView77, Table77 and EditPage02.
                    DataView77.RowFilter = filter
                    max = DataView77.Count()
                    'レコード数分検索を行う
                    If max > 0 Then
                        For cnt = 0 To max - 1
                            DataView77.Item(0).Delete()
                        Next
                    End If
                    ret = dsShinseikun.HasChanges()
                    If ret = True Then
                        rows = odaShinseikun77.Update(dsShinseikun, "Table77")
                    End If
                    EditPage02()
                End If

        End Select


        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
#End Region
#Region "『クリアボタン』ボタンクリック"
    ''' <summary>
    ''' After a Yes answer the current page is passed to ClearPanel. No database write happens here.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim message As Integer
        message = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "クリア")
        If message = MsgBoxResult.Yes Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            Select Case PanelNum
                Case 1
                    ClearPanel(1)
                Case 2
                    ClearPanel(2)
            End Select
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If
    End Sub

#End Region
#Region "ハウジングID"
    ''' <summary>
    ''' The action is chosen by the sender's TabIndex through late binding, which Option Strict Off
    ''' permits. Renumbering any of these buttons' TabIndex values changes which action it triggers.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        Select Case sender.tabindex
            Case 11 'ボタン11 A4印刷
                HousingPrint(0)
            Case 12 'ボタン12 A3印刷
                HousingPrint(1)
            Case 13 'ボタン13 申請書作成(Fd)
                HousingMakeFD()
            Case 14 'ボタン14 ヘルプ
                Dim cnf As New Windows.Forms.Control
                Help.ShowHelp(cnf, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form47.html")
            Case 15
                ' EndCurrentEdit pushes any pending edits from the bound controls into the
                ' dataset. Without it, HasChanges could miss the field being edited when the close
                ' button was pressed.
                Me.BindingContext(DataView76).EndCurrentEdit()
                Me.BindingContext(DataView77).EndCurrentEdit()
                Dim rows As Integer
                Dim Ret As Integer = False
                Ret = dsShinseikun.HasChanges()
                If Ret = True Then
                    Dim message As Integer
                    message = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "閉じる")
                    If message = MsgBoxResult.Yes Then
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

                        ' If either Update throws, the handler shows the error and exits before
                        ' disposing or closing, so the user stays on the form with the data still
                        ' in memory. A No answer skips the write, and the form closes without
                        ' saving.
                        Try
                            rows = odaShinseikun76.Update(dsShinseikun, "Table76")
                            rows = odaShinseikun77.Update(dsShinseikun, "Table77")
                        Catch ex As Exception
                            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
                            Exit Sub
                        End Try

                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                    End If
                End If
                ' The views and adapters are disposed only on the closing path, after any save has
                ' finished.
                DataView2.Dispose()
                DataView3.Dispose()
                DataView76.Dispose()
                DataView77.Dispose()
                odaShinseikun2.Dispose()
                odaShinseikun3.Dispose()
                odaShinseikun76.Dispose()
                odaShinseikun77.Dispose()
                odaShinsei.Dispose()
                odaShinsei1.Dispose()
                odaShinsei4.Dispose()
                odaShinsei9.Dispose()
                odaShinsei10.Dispose()
                odaMail.Dispose()
                Me.Close()

        End Select
    End Sub

#End Region
#Region "ハウジングID印刷"
    ''' <summary>
    ''' When CurrentPrinterName is empty the method returns without printing. PrintSwitch is set
    ''' before the dialogs are shown. Only sw = 1, the A3 path, asks for a printer first, and
    ''' cancelling that dialog aborts the print.
    ''' </summary>
    Private Sub HousingPrint(ByVal sw As Integer)

        If CurrentPrinterName = "" Then
            Exit Sub
        End If

        Dim a_form As PrintForm16
        PrintSwitch = sw
        If PrintSwitch = 1 Then
            If PrintDialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        ' The print form is shown modally and disposed as soon as it closes.
        a_form = New PrintForm16
        a_form.ShowDialog()
        a_form.Dispose()
    End Sub

#End Region
#Region "ハウジングID新規"
    Private Sub HousingMakeFD()
    End Sub
#End Region
#Region "表示パネルセット"
    Private Sub SetPanel()
        Select Case PanelNum
            Case 1
                EditPage01()
            Case 2
                EditPage02()
        End Select
    End Sub
#End Region

#Region "第一面設定"
    '-------------------------------------
    '第一面設定'バインドレイヤー使用禁止
    '-------------------------------------
    Private Sub EditPage01()

        ' LayerEnabled becomes True only when an existing row for SelectIndex is found. When a
        ' blank row is added instead, the flag stays False.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        LayerEnabled = False

        Dim filter As String
        filter = "HousingID = " _
        & CStr(SelectIndex)

        DataView76.RowFilter = filter
        If DataView76.Count > 0 Then
            'ODBC再取り込みしない場合用のコード
            Me.BindingContext(DataView76).Position = 0
            LayerEnabled = True
        Else
            Dim rowView As DataRowView
            ' The new row carries only HousingID = SelectIndex. EndEdit commits it to Table76 as
            ' an added row, so it is inserted on the next adapter Update.
            rowView = DataView76.AddNew()
            rowView("HousingID") = SelectIndex
            rowView.EndEdit()
        End If

        ' Page 1 hides Button7 because reference data applies only to page 2.
        Panel10.BringToFront()
        Button7.Visible = False
        Button001.Visible = True
        Button002.Visible = True
        ToolTip1.SetToolTip(Button2, Msg(0))
        ToolTip1.SetToolTip(Button3, Msg(1))
        Button2.Visible = True
        Button3.Visible = True
        TextBox001.Text = "第一面"
        TextBox001.Visible = True

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        TextBox101.Focus()

    End Sub
#End Region
#Region "第二面設定"
    '-------------------------------------
    '第二面設定'バインドレイヤー使用禁止
    '-------------------------------------
    Private Sub EditPage02()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        LayerEnabled = False

        Dim filter As String
        filter = "HousingID = " _
                    & CStr(SelectIndex)

        ' Page 2 applies the same find-or-add step to DataView77 and Table77.
        DataView77.RowFilter = filter
        If DataView77.Count > 0 Then
            'ODBC再取り込みしない場合用のコード
            Me.BindingContext(DataView77).Position = 0
            LayerEnabled = True
        Else
            Dim rowView As DataRowView
            rowView = DataView77.AddNew()
            rowView("HousingID") = SelectIndex
            rowView.EndEdit()
        End If
        Panel20.BringToFront()
        Button001.Visible = True
        Button002.Visible = True
        ToolTip1.SetToolTip(Button2, Msg(0))
        ToolTip1.SetToolTip(Button3, Msg(1))
        Dim i As Integer
        Button2.Visible = True
        Button3.Visible = True
        Button7.Visible = True
        TextBox001.Text = "第二面"
        TextBox001.Visible = True
        ' An empty Label228 is treated as 0. Any other text goes through CInt, so text that is not
        ' numeric throws here.
        If Label228.Text = "" Then     '住居・非住居・兼用（構造）
            i = 0
        Else
            i = CInt(Label228.Text)
        End If
        ' The check boxes are set from the label value first, and then the two totals are
        ' recalculated for display.
        SetCheckBox06Sub(i)
        DispCreateAreaTotal23()
        DispConstNumTotal23()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Edit201.Focus()

    End Sub
#End Region
#Region "calender show"
    '**************************************************
    '** Description:カレンダー表示
    '**************************************************
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' Each popup button owns one DispFlag slot. A second click on the same button finds its
        ' flag at 1 and hides the popup. A click on a different button finds its own slot at 0, so
        ' it shows its popup and resets the others through ClearDispFlag.
        If DispFlag(0) = 0 Then   '0:MonthCalendar1
            MonthCalendar1.Left = TextBox105.Left
            MonthCalendar1.Top = TextBox105.Top + TextBox105.Height
            ' TabIndex 7301 tells MixedControls_DateSelected to write the selected date into
            ' TextBox105 to TextBox107.
            MonthCalendar1.TabIndex = 7301
            MonthCalendar1.BringToFront()
            MonthCalendar1.Visible = True

            ListBox1511.Visible = False
            ClearDispFlag()
            DispFlag(0) = 1
        Else
            MonthCalendar1.Visible = False
            ClearDispFlag()
        End If
    End Sub
#End Region
#Region "address show"
    '**************************************************
    '** Description:住所表示
    '**************************************************
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        If DispFlag(1) = 0 Then   '1:ListBox1511
            ListBox1511.Left = TextBox108.Left
            ListBox1511.Top = TextBox108.Top + TextBox108.Height
            ' ListBox1511 opens below TextBox108, and the page-1 calendar is closed so that only
            ' one popup is visible.
            ListBox1511.TabIndex = 1512
            ListBox1511.BringToFront()
            ListBox1511.Visible = True

            MonthCalendar1.Visible = False
            ClearDispFlag()
            DispFlag(1) = 1
        Else
            ListBox1511.Visible = False
            ClearDispFlag()
        End If
    End Sub

#End Region
#Region "eigyosyo show"
    '**************************************************
    '** Description:営業所名表示
    '**************************************************
    '******'*** 営業所では無く請負者事務所となる'2009.05.07'*****
    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        ' ListBox2511 is placed over Edit201 rather than below it, and every other page-2 popup is
        ' hidden.
        If DispFlag(2) = 0 Then  'True:ListBox2511 
            ListBox2511.Left = Edit201.Left
            ListBox2511.Top = Edit201.Top
            ListBox2511.TabIndex = 2511
            ListBox2511.BringToFront()
            ListBox2511.Visible = True

            ListBox2521.Visible = False
            ListBox2531.Visible = False
            MonthCalendar2.Visible = False
            ClearDispFlag()
            DispFlag(2) = 1
        Else
            ListBox2511.Visible = False
            ClearDispFlag()
        End If
    End Sub
#End Region
#Region "uketoriKankatsuCho show"
    '**************************************************
    '** Description:受取条件管轄庁表示
    '**************************************************
    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        ' ListBox2521 is laid over ComboBox207 in the same way.
        If DispFlag(3) = 0 Then  'True:ListBox2521
            ListBox2521.Left = ComboBox207.Left
            ListBox2521.Top = ComboBox207.Top
            ListBox2521.TabIndex = 2521
            ListBox2521.BringToFront()
            ListBox2521.Visible = True

            ListBox2511.Visible = False
            ListBox2531.Visible = False
            MonthCalendar2.Visible = False
            ClearDispFlag()
            DispFlag(3) = 1
        Else
            ListBox2521.Visible = False
            ClearDispFlag()
        End If
    End Sub
#End Region
#Region "KankatsuCho show"
    '**************************************************
    '** Description:管轄庁表示
    '**************************************************
    Private Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
        ' ListBox2531 is shared with Button204. Here it opens below ComboBox219 with TabIndex
        ' 2531.
        If DispFlag(4) = 0 Then  'True:ListBox2531
            ListBox2531.Left = ComboBox219.Left
            ListBox2531.Top = ComboBox219.Top + ComboBox219.Height
            ListBox2531.TabIndex = 2531
            ListBox2531.BringToFront()
            ListBox2531.Visible = True

            ListBox2511.Visible = False
            ListBox2521.Visible = False
            MonthCalendar2.Visible = False
            ClearDispFlag()
            DispFlag(4) = 1
        Else
            ListBox2531.Visible = False
            ClearDispFlag()
        End If
    End Sub
#End Region
#Region "Tyosadantai xxx show"
    '**************************************************
    '** Description:調書団体　　表示
    '**************************************************
    Private Sub Button204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button204.Click
        ' The same ListBox2531 opens below ComboBox221 with TabIndex 2532, so the two uses differ
        ' by TabIndex and by DispFlag slot (4 or 5).
        If DispFlag(5) = 0 Then  'True:ListBox2531
            ListBox2531.Left = ComboBox221.Left
            ListBox2531.Top = ComboBox221.Top + ComboBox221.Height
            ListBox2531.TabIndex = 2532
            ListBox2531.BringToFront()
            ListBox2531.Visible = True

            ListBox2511.Visible = False
            ListBox2521.Visible = False
            MonthCalendar2.Visible = False
            ClearDispFlag()
            DispFlag(5) = 1
        Else
            ListBox2531.Visible = False
            ClearDispFlag()
        End If
    End Sub
#End Region
#Region "カレンダー表示"
    '**************************************************
    '** Description:カレンダー表示
    '**************************************************
    Private Sub Button205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button205.Click
        ' MonthCalendar2 is shared with Button206. TabIndex 7401 sends the picked date to
        ' TextBox237 to TextBox239.
        If DispFlag(6) = 0 Then   '6:MonthCalendar2
            MonthCalendar2.Left = TextBox237.Left
            MonthCalendar2.Top = TextBox237.Top + TextBox237.Height
            MonthCalendar2.TabIndex = 7401
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True

            ListBox2511.Visible = False
            ListBox2521.Visible = False
            ListBox2531.Visible = False
            ClearDispFlag()
            DispFlag(6) = 1
        Else
            MonthCalendar2.Visible = False
            ClearDispFlag()
        End If
    End Sub
#End Region
#Region "カレンダー表示"
    '**************************************************
    '** Description:カレンダー表示
    '**************************************************
    Private Sub Button206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button206.Click
        ' TabIndex 7402 sends the date from the shared MonthCalendar2 to TextBox240 to TextBox242
        ' instead.
        If DispFlag(7) = 0 Then   '7:MonthCalendar2
            MonthCalendar2.Left = TextBox240.Left
            MonthCalendar2.Top = TextBox240.Top + TextBox240.Height
            MonthCalendar2.TabIndex = 7402
            MonthCalendar2.BringToFront()
            MonthCalendar2.Visible = True

            ListBox2511.Visible = False
            ListBox2521.Visible = False
            ListBox2531.Visible = False
            ClearDispFlag()
            DispFlag(7) = 1
        Else
            MonthCalendar2.Visible = False
            ClearDispFlag()
        End If
    End Sub
#End Region

#Region "日付選択"
    ''' <summary>
    ''' Only the first day of the selected range, e.Start, is used. The calendar's TabIndex, set by
    ''' the button that opened it, chooses the target fields, and any other TabIndex is ignored.
    ''' </summary>
    Private Sub MixedControls_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles _
        MonthCalendar1.DateSelected, MonthCalendar2.DateSelected
        Dim Year, Month, Day As Integer
        Dim SenderNum As Integer
        Year = e.Start.Year
        Month = e.Start.Month
        Day = e.Start.Day
        SenderNum = CInt(sender.tabindex)
        Select Case (SenderNum)
            Case 7301               '0:計画通知年月日
                ' The year is stored as Year minus 1988, with month and day unpadded. For example,
                ' 2008-07-08 gives "20", "7" and "8". The calendar is then hidden and all DispFlag
                ' slots are cleared.
                TextBox105.Text = CStr(Year - 1988)
                TextBox106.Text = CStr(Month)
                TextBox107.Text = CStr(Day)
                MonthCalendar1.Visible = False
                ClearDispFlag()
            Case 7401               '1:工事着手年月日
                TextBox237.Text = CStr(Year - 1988)
                TextBox238.Text = CStr(Month)
                TextBox239.Text = CStr(Day)
                MonthCalendar2.Visible = False
                ClearDispFlag()
            Case 7402
                TextBox240.Text = CStr(Year - 1988)
                TextBox241.Text = CStr(Month)
                TextBox242.Text = CStr(Day)
                MonthCalendar2.Visible = False
                ClearDispFlag()
        End Select
    End Sub

#End Region

End Class
