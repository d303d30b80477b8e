' Drives a three-panel data-entry form titled 工事完了届, with the shared PanelNum saying which panel
' is showing and deciding what the per-panel buttons act on. Load fills the combo lists, fills
' every dataset table through its adapter and builds the address list, then sets PanelNum to 1 and
' calls SetPanel. SetPanel hands off to the matching EditPage routine; EditPage01 and EditPage02
' filter their DataViews to rows whose HousingID equals SelectIndex and add a blank row when none
' matches, so the bound controls have a row to edit. Edits stay in the dataset until the delete
' button or the close button writes them back through the adapters' Update, and closing then
' disposes the views and adapters.
Imports System.Drawing.Printing
Imports GrapeCity.Win.Input

Partial Public Class AppliForm18
	Inherits System.Windows.Forms.Form

#Region "FORM LOAD ROUTINES"
	''' <summary>
	''' Hides the form and shows a wait cursor during setup, then makes it visible just before
	''' SetPanel so the first panel appears already bound.
	''' </summary>
	Private Sub AppliForm18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim i As Integer
		Dim adrscnt As Integer							'郵便番号の数

		Me.Visible = False
		Cursor.Current = Cursors.WaitCursor              'マウスポインタを砂時計にする

		' Button13 starts disabled; Button12 is disabled only when RunMode is -1, and the other
		' two branches both enable it.
		Button13.Enabled = False '印刷ファイル作成ボタンが無効
		'プリンター選択ボタン
		If RunMode = -1 Then
			Button12.Enabled = False
		ElseIf RunMode = 1 Then
			Button12.Enabled = True
		Else
			Button12.Enabled = True
		End If
		'***** 操作説明の初期設定 *****
		PanelName(0) = "第一面"
		PanelName(1) = "第二面"
		PanelName(2) = "第三面"

		Me.Text = "工事完了届"
		'***** ｴﾃﾞｨｯﾄﾎﾞｯｸｽのｼｮｰﾄｶｯﾄ設定 *****
		Edit2001.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		' Enter moves focus to the next control in each of these inputs instead of its usual
		' handling.
		Mask2003.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Mask2015.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Mask2027.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Mask2040.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Mask2053.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Mask2066.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Mask2111.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Mask2124.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Mask2137.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Mask2150.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Mask2159.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Number3010.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Number3011.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		Number3012.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
		' The display and edit formats of Number3012 both take their digit pattern from
		' NumberFmt(1), so the shown and typed forms agree.
		Number3012.DisplayFormat.Digit = NumberFmt(1)
		Number3012.Format.Digit = NumberFmt(1)
		'***** メッセージの初期設定 *****
		Msg(0) = "確認申請書(建築物)のデータを参照する"
		Msg(1) = "現在の面のデータを削除する"
		Msg(2) = "現在の面のデータをクリアして白紙にする"

		'各種登録データ選択ボタン
		Msg(3) = "氏名登録データより選択する"
		Msg(4) = "建築主、設置者登録データより選択する"
		Msg(5) = "代理者登録データより選択する"
		Msg(6) = "住所登録データより選択する"
		Msg(7) = "具体的な構造名登録データより選択する"
		Msg(8) = "カレンダー選択入力"
		Msg(9) = "設計者登録データより選択する"
		Msg(10) = "工事監理者登録データより選択する"
		Msg(11) = "工事施工者登録データより選択する"
		Msg(12) = "工事施工者が未定の場合"
		'面変更ボタン
		ToolTip1.SetToolTip(Button001, "前の面")
		ToolTip1.SetToolTip(Button002, "次の面")
		'共通ボタン
		ToolTip1.SetToolTip(Button1, Msg(0))
		ToolTip1.SetToolTip(Button3, Msg(1))
		ToolTip1.SetToolTip(Button4, Msg(2))
		'データ選択ボタン
		ToolTip1.SetToolTip(Button1001, Msg(8))
		' Several buttons share one Msg entry, e.g. Button2303 to Button2306 all show Msg(9).
		ToolTip1.SetToolTip(Button1002, Msg(3))
		ToolTip1.SetToolTip(Button2301, Msg(4))
		ToolTip1.SetToolTip(Button2302, Msg(5))
		ToolTip1.SetToolTip(Button2303, Msg(9))
		ToolTip1.SetToolTip(Button2304, Msg(9))
		ToolTip1.SetToolTip(Button2305, Msg(9))
		ToolTip1.SetToolTip(Button2306, Msg(9))
		ToolTip1.SetToolTip(Button2311, Msg(10))
		ToolTip1.SetToolTip(Button2312, Msg(10))
		ToolTip1.SetToolTip(Button2313, Msg(10))
		ToolTip1.SetToolTip(Button2314, Msg(10))
		ToolTip1.SetToolTip(Button2315, Msg(11))
		ToolTip1.SetToolTip(Button2316, Msg(12))
		ToolTip1.SetToolTip(Button3201, Msg(6))
		ToolTip1.SetToolTip(Button3202, Msg(6))
		ToolTip1.SetToolTip(Button3203, Msg(7))
		ToolTip1.SetToolTip(Button3204, Msg(8))
		ToolTip1.SetToolTip(Button3205, Msg(8))
		ToolTip1.SetToolTip(Button3206, Msg(8))
		'知事コンボボックスに「大臣」を追加
		ComboBox2008.Items.Add("大臣")
		ComboBox2020.Items.Add("大臣")
		ComboBox2033.Items.Add("大臣")
		ComboBox2046.Items.Add("大臣")
		ComboBox2059.Items.Add("大臣")
		ComboBox2104.Items.Add("大臣")
		ComboBox2117.Items.Add("大臣")
		ComboBox2130.Items.Add("大臣")
		ComboBox2143.Items.Add("大臣")
		' The nine combos given 大臣 above hold it at index 0, so their Kenmei entries start one
		' index later than in the plain combos; e.g. Kenmei(0) is item 0 in ComboBox2004 but item
		' 1 in ComboBox2008.
		For i = 0 To 46
			ComboBox1001.Items.Add(Kenmei(i))		'面別２
			ComboBox2004.Items.Add(Kenmei(i))		'処理者
			ComboBox2008.Items.Add(Kenmei(i) & "知事")		'知事
			ComboBox2012.Items.Add(Kenmei(i))		'処理者
			ComboBox2016.Items.Add(Kenmei(i))		'処理者
			ComboBox2020.Items.Add(Kenmei(i) & "知事")		'処理者
			ComboBox2024.Items.Add(Kenmei(i))		'処理者
			ComboBox2028.Items.Add(Kenmei(i))		'処理者
			ComboBox2033.Items.Add(Kenmei(i) & "知事")		'処理者
			ComboBox2037.Items.Add(Kenmei(i))		'処理者
			ComboBox2041.Items.Add(Kenmei(i))		'処理者
			ComboBox2046.Items.Add(Kenmei(i) & "知事")		'処理者
			ComboBox2050.Items.Add(Kenmei(i))		'処理者
			ComboBox2054.Items.Add(Kenmei(i))		'処理者
			ComboBox2059.Items.Add(Kenmei(i) & "知事")		'処理者
			ComboBox2063.Items.Add(Kenmei(i))		'処理者
			ComboBox2067.Items.Add(Kenmei(i))		'処理者
			ComboBox2104.Items.Add(Kenmei(i) & "知事")		'処理者
			ComboBox2108.Items.Add(Kenmei(i))		'処理者
			ComboBox2112.Items.Add(Kenmei(i))		'処理者
			ComboBox2117.Items.Add(Kenmei(i) & "知事")		'処理者
			ComboBox2121.Items.Add(Kenmei(i))		'処理者
			ComboBox2125.Items.Add(Kenmei(i))		'処理者
			ComboBox2130.Items.Add(Kenmei(i) & "知事")		'処理者
			ComboBox2134.Items.Add(Kenmei(i))		'処理者
			ComboBox2138.Items.Add(Kenmei(i))		'処理者
			ComboBox2143.Items.Add(Kenmei(i) & "知事")		'処理者
			ComboBox2147.Items.Add(Kenmei(i))		'処理者
			ComboBox2151.Items.Add(Kenmei(i))		'処理者
			ComboBox2156.Items.Add(Kenmei(i) & "知事")		'処理者
			ComboBox2160.Items.Add(Kenmei(i))		'知事
			ComboBox3001.Items.Add(Kenmei(i))		'面別２
			ComboBox3003.Items.Add(Kenmei(i))		'処理者
			ComboBox3017.Items.Add(Kenmei(i) & "知事")		'処理者
		Next
		' Kenmei(47) is added after the loop and without the 知事 suffix, even in the combos whose
		' other entries got it, so it is the last item in every list here.
		ComboBox1001.Items.Add(Kenmei(47))		'面別２
		ComboBox2004.Items.Add(Kenmei(47))		'処理者
		ComboBox2008.Items.Add(Kenmei(47))		'知事
		ComboBox2012.Items.Add(Kenmei(47))		'処理者
		ComboBox2016.Items.Add(Kenmei(47))		'処理者
		ComboBox2020.Items.Add(Kenmei(47))		'処理者
		ComboBox2024.Items.Add(Kenmei(47))		'処理者
		ComboBox2028.Items.Add(Kenmei(47))		'処理者
		ComboBox2033.Items.Add(Kenmei(47))		'処理者
		ComboBox2037.Items.Add(Kenmei(47))		'処理者
		ComboBox2041.Items.Add(Kenmei(47))		'処理者
		ComboBox2046.Items.Add(Kenmei(47))		'処理者
		ComboBox2050.Items.Add(Kenmei(47))		'処理者
		ComboBox2054.Items.Add(Kenmei(47))		'処理者
		ComboBox2059.Items.Add(Kenmei(47))		'処理者
		ComboBox2063.Items.Add(Kenmei(47))		'処理者
		ComboBox2067.Items.Add(Kenmei(47))		'処理者
		ComboBox2104.Items.Add(Kenmei(47))		'処理者
		ComboBox2108.Items.Add(Kenmei(47))		'処理者
		ComboBox2112.Items.Add(Kenmei(47))		'処理者
		ComboBox2117.Items.Add(Kenmei(47))		'処理者
		ComboBox2121.Items.Add(Kenmei(47))		'処理者
		ComboBox2125.Items.Add(Kenmei(47))		'処理者
		ComboBox2130.Items.Add(Kenmei(47))		'処理者
		ComboBox2134.Items.Add(Kenmei(47))		'処理者
		ComboBox2138.Items.Add(Kenmei(47))		'処理者
		ComboBox2143.Items.Add(Kenmei(47))		'処理者
		ComboBox2147.Items.Add(Kenmei(47))		'処理者
		ComboBox2151.Items.Add(Kenmei(47))		'処理者
		ComboBox2156.Items.Add(Kenmei(47))		'処理者
		ComboBox2160.Items.Add(Kenmei(47))		'処理者
		ComboBox3001.Items.Add(Kenmei(47))		'面別２
		ComboBox3003.Items.Add(Kenmei(47))		'処理者
		ComboBox3017.Items.Add(Kenmei(47))		'処理者
		'資格コンボボックスに名前を追加
		For i = 0 To 3
			' Each of these combos gets Shikakumei(0) to Shikakumei(3) in the same order, so one
			' index means the same entry in all of them.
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
			ComboBox2103.Items.Add(Shikakumei(i))
			ComboBox2107.Items.Add(Shikakumei(i))
			ComboBox2116.Items.Add(Shikakumei(i))
			ComboBox2120.Items.Add(Shikakumei(i))
			ComboBox2129.Items.Add(Shikakumei(i))
			ComboBox2133.Items.Add(Shikakumei(i))
			ComboBox2142.Items.Add(Shikakumei(i))
			ComboBox2146.Items.Add(Shikakumei(i))
		Next
		'用途地域コンボボックスに名前を追加
		For i = 0 To 14
			ComboBox3005.Items.Add(YotoChiiki(i))
		Next
		For i = 1 To 10
			' ComboBox3006 holds the strings "1" to "10", so an item's index is one less than the
			' number it shows.
			ComboBox3006.Items.Add(CStr(i))
		Next
		For i = 0 To 66
			' Only column 0 of YotoKubun01 is listed, rows 0 to 66.
			ComboBox3007.Items.Add(YotoKubun01(i, 0))
		Next
		For i = 0 To 8
			' ComboBox3008 and ComboBox3009 get the same KozoKubun entries, indexes 0 to 8.
			ComboBox3008.Items.Add(KozoKubun(i))
			ComboBox3009.Items.Add(KozoKubun(i))
		Next

		'データセットの形成
		odaShinseikun1.Fill(Me.dsShinseikun, "Table1") '申請書第一面
		' The table names given to Fill here are the same ones later passed to Update when
		' deleting or saving.
		odaShinseikun2.Fill(Me.dsShinseikun, "Table2") '申請書第二面
		odaShinseikun2_1.Fill(Me.dsShinseikun, "Table2-1")
		odaShinseikun2_2.Fill(Me.dsShinseikun, "Table2-2")
		odaShinseikun3.Fill(Me.dsShinseikun, "Table3") '申請書第三面
		odaShinseikun81.Fill(Me.dsShinseikun, "Table81") '表題部
		odaShinseikun82.Fill(Me.dsShinseikun, "Table82") '敷地面積
		odaShinseikun82_1.Fill(Me.dsShinseikun, "Table82-1") '敷地境界線
		odaShinseikun83.Fill(Me.dsShinseikun, "Table83") '屋根・外壁・床等の構造
		odaShinsei.Fill(Me.dsShinsei, "ShareTBL1") '申請者情報
		odaShinsei1.Fill(Me.dsShinsei, "ShareTBL2") '代理者
		odaShinsei3.Fill(Me.dsShinsei, "ShareTBL4") '住所
		odaShinsei4.Fill(Me.dsShinsei, "ShareTBL5") '具体的な構造名称
		odaShinsei9.Fill(Me.dsShinsei, "ShareTBL10") '設計者情報
		odaShinsei10.Fill(Me.dsShinsei, "ShareTBL11") '工事施工者・工事監理者
		odaMail.Fill(Me.dsMail, "郵便番号テーブル") '留守居人用

		'***** 住所データ読込み *****
		adrscnt = BindingContext(dsShinsei, "ShareTBL11").Count
		' adrscnt counts the rows behind the ShareTBL11 binding; with zero rows nothing is erased,
		' resized or added to ListBox3101.
		If adrscnt > 0 Then
			Erase adrs1
			Erase adrs2

			' ReDim to adrscnt gives indexes 0 to adrscnt, one slot more than the loop fills; e.g.
			' 3 rows give 4 slots and index 3 stays unused.
			ReDim adrs1(adrscnt)
			ReDim adrs2(adrscnt)
			For i = 0 To adrscnt - 1
				' DBNull parts become empty strings, so ListBox3101 item i is adrs1(i) joined to
				' adrs2(i); a null Address2 leaves just Address1.
				If IsDBNull(dsShinsei.ShareTBL11.Rows(i).Item("Address1")) Then
					adrs1(i) = ""
				Else
					adrs1(i) = dsShinsei.ShareTBL11.Rows(i).Item("Address1")
				End If
				If IsDBNull(dsShinsei.ShareTBL11.Rows(i).Item("Address2")) Then
					adrs2(i) = ""
				Else
					adrs2(i) = dsShinsei.ShareTBL11.Rows(i).Item("Address2")
				End If
				ListBox3101.Items.Add(adrs1(i) & adrs2(i))
			Next
		End If


		'***** 操作説明リストの初期設定 *****
		Button001.Visible = False
		' The page buttons stay hidden until an EditPage routine shows them.
		Button002.Visible = False


		'パネルの初期化
		ClearDispFlag()
		'第一面表示
		PanelNum = 1
		' SetPanel dispatches on PanelNum, so it has to be set before the SetPanel call at the
		' end.
		BuildingItem = 1

		'タイトルバーの設定
		Label001.Text = CurrentHousingName & " - " & ApplicationName

		' すべてのデータセット作成が終わったのでマウスポインタを戻す
		Cursor.Current = Cursors.Default
		' The form is made visible before SetPanel so the Focus call at the end of EditPage01
		' lands on a visible control.
		Me.Visible = True

		'申請書第一面を開く
		Call SetPanel()

	End Sub
#End Region
#Region "COMMOM ROUTINE"
	'-------------------------------------
	' 前の面ボタン(Button001)クリック
	'-------------------------------------
	Private Sub Button001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button001.Click
		' Stops at panel 1; moving back also resets FloorNum to 1, which moving forward does not.
		If PanelNum <= 1 Then Exit Sub
		PanelNum = PanelNum - 1
		FloorNum = 1
		Call SetPanel()
	End Sub
	'-------------------------------------
	' 次の面ボタン(Button002)クリック
	'-------------------------------------
	Private Sub Button002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button002.Click
		' Panel 3 is the last; this handler never takes PanelNum past it.
		If PanelNum >= 3 Then Exit Sub
		PanelNum = PanelNum + 1
		Call SetPanel()
	End Sub
	'-------------------------------------
	' 申請書（建築物）データを参照(Button1)クリック
	'-------------------------------------
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		Dim yn As Integer
		' Only OK runs the panel's Reference routine; Case Else covers a PanelNum outside 1 to 3.
		yn = MsgBox("確認申請書（建築物）のデータを参照します。", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "参照")
		If (yn = MsgBoxResult.Ok) Then
			Select Case PanelNum
				Case 1
					Call Reference01()
				Case 2
					Call Reference02()
				Case 3
					Call Reference03()
				Case Else
					Exit Sub
			End Select
		End If
	End Sub

	'-------------------------------------
	' パネルデータを削除( Button3 )クリック
	'-------------------------------------
	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		Dim ynpn As String, ynmsg As String
		Dim index As Long, updcnt As Integer
		Dim filter As String
		Dim i As Integer, rtn As Integer, chk As Boolean, recs As Integer

		' PanelName is zero-based, so PanelNum 2 gives PanelName(1), "第二面", for the prompt.
		ynpn = PanelName(PanelNum - 1)
		ynmsg = ynpn & "のデータを削除します。"
		' The wait cursor is set before the Yes/No prompt and reset only at the end, whichever
		' answer is chosen.
		Cursor.Current = Cursors.WaitCursor                 'マウスポインタを砂時計にする
		Select Case PanelNum
			Case 1
				rtn = MsgBox(ynmsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
				If (rtn = MsgBoxResult.Yes) Then
					index = SelectIndex
					' The filter is built by concatenation, e.g. SelectIndex 12 gives "HousingID =
					' 12".
					filter = "HousingID = " & index
					DataView81.RowFilter = filter			'データのフィルタ条件設定
					recs = DataView81.Count					'レコード数
					If recs > 0 Then
						' Delete always targets row 0 because each deleted row drops out of the
						' filtered view; with recs 3 the loop deletes the first row three times
						' and the view ends empty.
						For i = 0 To recs - 1
							DataView81(0).Delete()
						Next
						' HasChanges covers the whole dataset, so Update may run because of
						' changes in another table, but only Table81 is written here.
						chk = dsShinseikun.HasChanges() 'データセットに保留中の変更があるか調べる
						If chk = True Then
							updcnt = odaShinseikun81.Update(Me.dsShinseikun, "Table81") 'データセットの更新（UPDATE SQL 実行）
						End If
					End If
					' With the view now empty, EditPage01 adds a fresh row holding the HousingID,
					' which stays unsaved until the close button writes it.
					Call EditPage01() 'なければ初期化
				End If
			Case 2
				rtn = MsgBox(ynmsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
				If (rtn = MsgBoxResult.Yes) Then
					index = SelectIndex
					filter = "HousingID = " & index
					DataView82.RowFilter = filter			'データのフィルタ条件設定
					recs = DataView82.Count					'レコード数
					If recs > 0 Then
						For i = 0 To recs - 1
							DataView82(0).Delete()
						Next
						chk = dsShinseikun.HasChanges() 'データセットに保留中の変更があるか調べる
						If chk = True Then
							updcnt = odaShinseikun82.Update(Me.dsShinseikun, "Table82") 'データセットの更新（UPDATE SQL 実行）
						End If
					End If
					' Table82-1 reuses the same HousingID filter and is emptied the same way, each
					' table written by its own adapter.
					DataView82_1.RowFilter = filter			'データのフィルタ条件設定
					recs = DataView82_1.Count					'レコード数
					If recs > 0 Then
						For i = 0 To recs - 1
							DataView82_1(0).Delete()
						Next
						chk = dsShinseikun.HasChanges() 'データセットに保留中の変更があるか調べる
						If chk = True Then
							updcnt = odaShinseikun82_1.Update(Me.dsShinseikun, "Table82-1") 'データセットの更新（UPDATE SQL 実行）
						End If
					End If
					' EditPage02 adds one blank row back to each of the two now-empty views.
					Call EditPage02() 'なければ初期化
				End If
			Case 3
				rtn = MsgBox(ynmsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "削除")
				If (rtn = MsgBoxResult.Yes) Then
					index = SelectIndex
					filter = "HousingID = " & index
					DataView83.RowFilter = filter			'データのフィルタ条件設定
					recs = DataView83.Count					'レコード数
					If recs > 0 Then
						For i = 0 To recs - 1
							DataView83(0).Delete()
						Next
						chk = dsShinseikun.HasChanges() 'データセットに保留中の変更があるか調べる
						If chk = True Then
							updcnt = odaShinseikun83.Update(Me.dsShinseikun, "Table83") 'データセットの更新（UPDATE SQL 実行）
						End If
					End If
					Call EditPage03() 'なければ初期化
				End If
		End Select
		Cursor.Current = Cursors.Default
	End Sub
	'-------------------------------------
	' 現在の面のデータクリア
	'-------------------------------------
	Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
		Dim rtn As Integer
		rtn = MsgBox("この画面のデータをクリアします。", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "クリア")
		If (rtn = MsgBoxResult.Yes) Then
			Cursor.Current = Cursors.WaitCursor                 'マウスポインタを砂時計にする
			Select Case PanelNum
				Case 1
					' ClearPanel receives the same number as PanelNum, 1 to 3; any other value
					' clears nothing.
					Call ClearPanel(1)
				Case 2
					Call ClearPanel(2)
				Case 3
					Call ClearPanel(3)
			End Select
			Cursor.Current = Cursors.Default                 'マウスポインタを元に戻す
		End If
	End Sub
	'-------------------------------------
	' 印刷/ファイル作成/閉じる
	'-------------------------------------
	Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
		Dim sts As Integer
		' The action is chosen by the sender's TabIndex through a late-bound call, so Button11 to
		' Button15 must keep tab indexes 11 to 15; renumbering the tab order changes which action
		' a button runs.
		Select Case CInt(sender.tabindex)
			Case 11
				' Index 11 previews and 12 prints, both through HousingPrint with a different
				' mode.
				Call HousingPrint(0)   'プレビュー
			Case 12
				Call HousingPrint(1)   '印刷
			Case 13
				Call HousingMakeFD()   'ファイル作成
			Case 14
				System.Windows.Forms.Help.ShowHelp(New Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form20.html")
			Case 15
				' EndCurrentEdit on each view first pushes pending edits from the bound controls
				' into their rows so HasChanges below sees them.
				Dim ans As Integer
				Dim updcnt As Long

				'-----変更の終了---------------------------------------
				BindingContext(DataView81).EndCurrentEdit()
				BindingContext(DataView82).EndCurrentEdit()
				BindingContext(DataView82_1).EndCurrentEdit()
				BindingContext(DataView83).EndCurrentEdit()

				'-----ダイアログの前処理-------------------------------
				sts = CInt(dsShinseikun.HasChanges = True)
				' CInt(True) is -1 in VB, so sts -1 means unsaved changes exist; answering No
				' closes without writing them.
				If sts = -1 Then
					'-----変更の確認---------------------------------------
					ans = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "閉じる")
					If (ans = MsgBoxResult.Yes) Then
						Cursor.Current = Cursors.WaitCursor              'マウスポインタを砂時計にす
						Try
							' The four tables are saved in order; if one throws, those before it
							' are already written, the error is shown and Exit Sub keeps the form
							' open with nothing disposed.
							updcnt = odaShinseikun81.Update(Me.dsShinseikun, "Table81") '表題部
							updcnt = odaShinseikun82.Update(Me.dsShinseikun, "Table82") '敷地面積
							updcnt = odaShinseikun82_1.Update(Me.dsShinseikun, "Table82-1") '敷地面積
							updcnt = odaShinseikun83.Update(Me.dsShinseikun, "Table83") '屋根・外壁・床等の構造
						Catch ex As Exception
							Cursor.Current = Cursors.Default
							MsgBox(ex.Message, MsgBoxStyle.Exclamation, "閉じる")
							Exit Sub
						End Try
						Cursor.Current = Cursors.Default
					End If
				End If
				'-----DataViewオブジェクトの解放-------------------------
				DataView1.Dispose()
				' Views and adapters are disposed only after the save step, since Update needs the
				' adapters.
				DataView2.Dispose()
				DataView2_1.Dispose()
				DataView2_2.Dispose()
				DataView3.Dispose()

				DataView81.Dispose()
				DataView82.Dispose()
				DataView82_1.Dispose()
				DataView83.Dispose()

				'-----DataAdapterオブジェクトの解放-------------------------
				odaShinseikun1.Dispose()
				odaShinseikun2.Dispose()
				odaShinseikun2_1.Dispose()
				odaShinseikun2_2.Dispose()
				odaShinseikun3.Dispose()

				odaShinseikun81.Dispose()
				odaShinseikun82.Dispose()
				odaShinseikun82_1.Dispose()
				odaShinseikun83.Dispose()

				odaShinsei.Dispose()
				odaShinsei1.Dispose()
				odaShinsei3.Dispose()
				odaShinsei4.Dispose()
				odaShinsei9.Dispose()
				odaShinsei10.Dispose()
				odaMail.Dispose()

				'-----この画面を閉じる---------------------------------
				Me.Close()
		End Select
	End Sub
	'-------------------------------------
	' 印刷処理
	'-------------------------------------
	Private Sub HousingPrint(ByVal sw As Integer)
		' Without a CurrentPrinterName nothing happens; sw goes into PrintSwitch before
		' PrintForm18 is created, 0 going straight to the form and 1 first showing PrintDialog,
		' where Cancel aborts.
		Dim fmn As PrintForm18
		' プリンターの選択
		If CurrentPrinterName = "" Then Exit Sub
		' 印刷フィールド毎の位置調節値はセットしない
		PrintSwitch = sw                ' 0:プレビュー 1:印刷
		If PrintSwitch = 1 Then
			If PrintDialog.ShowDialog() = DialogResult.Cancel Then Exit Sub		'印刷前に印刷ダイアログボックス表示
		End If
		fmn = New PrintForm18
		' ShowDialog blocks until PrintForm18 closes, after which it is disposed.
		fmn.ShowDialog()					'印刷処理呼び出し
		fmn.Dispose()
	End Sub
	'-------------------------------------
	' ファイル作成
	'-------------------------------------
	Private Sub HousingMakeFD()
		' 何もしない

	End Sub
#End Region

#Region "用紙選択表示処理関数"
	'-------------------------------------
	' パネルの表示
	'-------------------------------------
	Private Sub SetPanel()
		' A PanelNum outside 1 to 3 leaves the current panel showing.
		Select Case PanelNum
			Case 1
				Call EditPage01()
			Case 2
				Call EditPage02()
			Case 3
				Call EditPage03()
		End Select
	End Sub
	'-------------------------------------
	' 編集画面の表示
	'-------------------------------------
	Private Sub EditPage01()
		Dim ds As DataRowView
		Dim index As Long
		Dim filter As String
		Cursor.Current = Cursors.WaitCursor                 'マウスポインタを砂時計にする
		' LayerEnabled ends True only when a saved row was found; a freshly added row leaves it
		' False.
		LayerEnabled = False
		index = SelectIndex			'建屋番号の取得
		filter = "HousingID = " & index
		DataView81.RowFilter = filter			'データのフィルタ条件設定
		'-------------------------------------------------
		Dim rowcnt As Integer
		rowcnt = DataView81.Count					'レコード数
		' Position 0 binds the panel's controls to the first matching row; with several matches
		' only that first one is shown.
		If rowcnt > 0 Then		' データが1件以上ある場合
			'表題
			BindingContext(DataView81).Position = 0
			LayerEnabled = True
		Else
			' With no match, AddNew plus EndEdit commits a blank row carrying the HousingID into
			' Table81, so the dataset reports changes and closing asks to save even if nothing was
			' typed.
			ds = DataView81.AddNew()
			ds.Item("HousingID") = index    'Selectの結果を編集中データに加える
			ds.EndEdit()
		End If
		' Panel10 is brought to the front and the page and action buttons that load left hidden
		' are shown.
		Panel10.BringToFront()
		Button001.Visible = True
		Button002.Visible = True
		Button1.Visible = True
		Button3.Visible = True
		Button4.Visible = True
		TextBox001.Text = "第一面"
		TextBox001.Visible = True
		Cursor.Current = Cursors.Default                 'マウスポインタを元に戻す
		ComboBox1001.Focus()                     ' 最初の項目にFocus
	End Sub
	''' <summary>
	''' Runs EditPage01's steps for both DataView82 and DataView82_1 with one filter; LayerEnabled
	''' is True if either already had a row, e.g. a saved Table82 row with no Table82-1 row gives
	''' True plus a new Table82-1 row.
	''' </summary>
	Private Sub EditPage02()
		Dim ds As DataRowView
		Dim index As Long
		Dim filter As String
		Cursor.Current = Cursors.WaitCursor                 'マウスポインタを砂時計にする
		LayerEnabled = False
		index = SelectIndex			'建屋番号の取得
		filter = "HousingID = " & index
		'-------------------------------------------------82
		DataView82.RowFilter = filter			'データのフィルタ条件設定
		Dim rowcnt As Integer
		rowcnt = DataView82.Count					'レコード数
		If rowcnt > 0 Then		' データが1件以上ある場合
			'表題
			BindingContext(DataView82).Position = 0
			LayerEnabled = True
		Else
			ds = DataView82.AddNew()
			ds.Item("HousingID") = index    'Selectの結果を編集中データに加える
			ds.EndEdit()
		End If
		'-------------------------------------------------82-1
		DataView82_1.RowFilter = filter			'データのフィルタ条件設定
		rowcnt = DataView82_1.Count					'レコード数
		If rowcnt > 0 Then		' データが1件以上ある場合
			'表題
			BindingContext(DataView82_1).Position = 0
			LayerEnabled = True
		Else
			ds = DataView82_1.AddNew()
			ds.Item("HousingID") = index    'Selectの結果を編集中データに加える
			ds.EndEdit()
		End If
		' Panel20 is brought to the front and the same buttons are shown; focus goes to Edit2001,
		' where load set Enter to move to the next control.
		Panel20.BringToFront()
		Button001.Visible = True
		Button002.Visible = True
		Button1.Visible = True
		Button3.Visible = True
		Button4.Visible = True
		TextBox001.Text = "第二面"
		TextBox001.Visible = True
		Cursor.Current = Cursors.Default                 'マウスポインタを元に戻す
		Edit2001.Focus()                     ' 最初の項目にFocus
	End Sub
#End Region
End Class
