' Builds a print preview, or a direct print, of up to three form pages for the housing record
' chosen by SelectIndex. On load it fills three tables, filters each view by HousingID, and
' records one PageAttr row for each view that has matching rows; the number of rows recorded
' becomes pageMax. PrintPage then draws one PageAttr entry per event, picking the Table66 layout
' or one of two Table67 layouts, and advances the shared counter num. The counter num must be
' reset to 0 before every Print, because PrintPage resumes from its current value. The page field
' and the previous/next buttons only move the preview's StartPage, and the zoom menu items only
' change the preview scale.
Imports System.Drawing.Printing

Partial Public Class PrintForm03
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Zero-based index of the page shown in the preview. The previous and next buttons keep it
	''' between 0 and pageMax - 1, and it is shown one-based in TextBox1.
	''' </summary>
	Private page As Integer         '?y?[?W
	''' <summary>
	''' Number of PageAttr rows filled during load, from 0 to 3. When it is 0 the form closes
	''' without being shown.
	''' </summary>
	Private pageMax As Integer      'y?[W?
	''' <summary>
	''' Set from PageAttr(num, 0) for the page being drawn. The value 1 selects the Table66 layout
	''' and 2 the Table67 layouts.
	''' </summary>
	Private LayerNum As Integer     'y?[W?C???uo^?
	Private page2 As Integer        '???y?[W
	''' <summary>
	''' Bounds (2,1) give three rows of two columns. Rows are filled in the order 66, 67, 67-1, and
	''' only for tables with matching rows, so an empty table leaves no gap. For example, if Table66
	''' is empty and both Table67 views match, the rows are (2,1) and (2,2) and pageMax is 2.
	''' </summary>
	Private PageAttr(2, 1) As Integer  '?v?????[m

	''' <summary>
	''' Width passed to every DrawKeisen call. It is reset to 141 at the start of each PrintPage
	''' event.
	''' </summary>
	Private xmax As Single          '?`xW
	''' <summary>
	''' Drawing origin in millimetres, recomputed from the margins on each PrintPage event. All
	''' layout offsets are relative to it.
	''' </summary>
	Private posx, posy As Single    '???[
	''' <summary>
	''' Index into PageAttr of the next page to print. It persists between PrintPage events, so each
	''' print path sets it to 0 first.
	''' </summary>
	Private num As Integer

	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
	Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
	Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
	Friend WithEvents odaShinseikun67 As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents odaShinseikun67_1 As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents odaShinseikun66 As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents DataView66 As System.Data.DataView
	Friend WithEvents DataView67 As System.Data.DataView
	Friend WithEvents DataView67_1 As System.Data.DataView
	Friend WithEvents Button11 As System.Windows.Forms.Button
	Friend WithEvents Button13 As System.Windows.Forms.Button
	Friend WithEvents Button14 As System.Windows.Forms.Button

    ' <page2> ???y?[W
    '     1 : 1/2y?[W
    '     2 : 2/2y?[W

#Region "y?[W?Jn??"

	Private Sub PrintForm03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		' The form stays hidden while tables load, so nothing flashes on screen if no pages are
		' found and it closes straight away.
		Me.Visible = False

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

		'?????????
		If RunMode = -1 Then
			' The print button is disabled when RunMode is -1, which leaves preview only.
			Button11.Enabled = False
		Else
			Button11.Enabled = True
		End If

		'????\??
		Me.Text = "印刷プレビュー"

		'\???E??
		Me.Height = 600
		Me.Width = 408

		PrintPreviewControl1.UseAntiAlias = True

		'y?[WCv???e?B????f?[^????[h
		PrintDocument1.DefaultPageSettings.Landscape = False

		'f?[^Z?b?g?????[
		odaShinseikun66.Fill(dsShinseikun, "Table66")
		' The three adapters fill separately named tables of the same dataset before any view
		' filter is applied.
		odaShinseikun67.Fill(dsShinseikun, "Table67")
		odaShinseikun67_1.Fill(dsShinseikun, "Table67-1")

		Dim iret As Integer

		pageMax = 0

		' The filter is built by concatenation. For example, SelectIndex 12 gives "HousingID =
		' 12", and the same filter is reused for all three views.
		Dim str As String = "HousingID = " & SelectIndex

		'?????y?[Wv
		DataView66.RowFilter = str
		' Count reflects the RowFilter just set. Any positive count adds exactly one page, however
		' many rows match.
		iret = DataView66.Count
		If iret > 0 Then
			' A layer-1 entry leaves column 1 at 0, since only layer 2 reads the sub-page.
			PageAttr(pageMax, 0) = 1
			pageMax = pageMax + 1
		End If

		'1/2y?[Wv
		DataView67.RowFilter = str
		iret = DataView67.Count
		If iret > 0 Then
			' Writing at pageMax places this entry right after any entry already added, so the
			' indices stay contiguous from 0.
			PageAttr(pageMax, 0) = 2
			PageAttr(pageMax, 1) = 1
			pageMax = pageMax + 1
		End If

		'2/2y?[Wv
		DataView67_1.RowFilter = str
		iret = DataView67_1.Count
		If iret > 0 Then
			PageAttr(pageMax, 0) = 2
			PageAttr(pageMax, 1) = 2
			pageMax = pageMax + 1
		End If

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

		' No view matched, so the views and adapters are released and the form closes before it is
		' ever made visible.
		If pageMax < 1 Then
			DataView66.Dispose()
			DataView67.Dispose()
			DataView67_1.Dispose()

			odaShinseikun66.Dispose()
			odaShinseikun67.Dispose()
			odaShinseikun67_1.Dispose()
			Me.Close()
			Exit Sub
		End If

		Me.Visible = True

		'y?[Ÿv???\??y?[W???o?Cî
		page = 0
		num = 0
		' The position is shown one-based. For example, page 0 of 3 displays "1/3".
		TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)

		'W(?)???Or??t???O
		PrintPreviewControl1.AutoZoom = True
		' This matches the state set by the first zoom menu item, so the menu and the preview
		' agree from the start.
		SetMenuItem(1)

		PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName

		'v?????[h?v???\?????v???m???r?^?]?E?`  (0 : ?B0 : ?v???\?? 1 : ?v???m?)
		Select Case PrintSwitch
			' PrintSwitch 0 shows the preview and 1 prints at once and closes. Any other value
			' leaves the form visible with neither branch run.
			Case 0
				PrintPreviewControl1.Show()
				SetForwardReverse()
			Case 1
				num = 0
				PrintDialog1.Document = PrintDocument1
				' Print raises PrintPage repeatedly from num 0 until HasMorePages is False, then
				' AppliEnd closes the form.
				PrintDocument1.Print()
				AppliEnd()
		End Select

	End Sub

#End Region

#Region "y^??{^??"
#Region "u v ?????\ v {^??"
	Private Sub Button_Click(ByVal sender As System.Object, _
			ByVal e As System.EventArgs) _
			Handles _
		Button11.Click, Button13.Click, Button14.Click, _
		Button15.Click, Button16.Click

		' The action is chosen by the sender's TabIndex, read late-bound, so the buttons' TabIndex
		' values 11 to 16 must match these cases. The late-bound read only compiles with Option
		' Strict Off.
		Select Case CInt(sender.tabindex)
			Case 11 '????
				' Cancelling returns before num is reset or anything is printed.
				If PrintDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub
				num = 0
				PrintDialog1.Document = PrintDocument1
				' StandardPrintController prints without the default progress status dialog.
				PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
				PrintDocument1.Print()
			Case 13 '?O??
				' The guard keeps page at 0 or above. StartPage scrolls the preview to the new
				' page, and SetForwardReverse refreshes which buttons are enabled.
				If page > 0 Then
					page -= 1
					TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
					PrintPreviewControl1.StartPage = page
					SetForwardReverse()
				End If
			Case 14 '????
				' Moving forward is allowed only while page is below the last index, pageMax - 1.
				If page < pageMax - 1 Then
					page += 1
					TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
					PrintPreviewControl1.StartPage = page
					SetForwardReverse()
				End If
			Case 15 '?w??v
				' Opens the topic at this path inside the help file named by HelpProvider1.
				Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PrintPreview.html")
			Case 16 '????
				AppliEnd()
		End Select
	End Sub

	'O?A???{^???L???E??????????
	Private Sub SetForwardReverse()
		' When pageMax is 1, page 0 is both first and last, so both navigation buttons end up
		' disabled.
		If page = 0 Then
			Button13.Enabled = False
		Else
			Button13.Enabled = True
		End If

		If page = pageMax - 1 Then
			Button14.Enabled = False
		Else
			Button14.Enabled = True
		End If
	End Sub

#End Region

#Region "u W v ?????j???["
	Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
		' Fits the whole page to the control. SetMenuItem receives the same number as the menu
		' item.
		PrintPreviewControl1.AutoZoom = True
		SetMenuItem(1)
	End Sub

	Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
		PrintPreviewControl1.AutoZoom = False
		' Each of these handlers turns AutoZoom off and sets a fixed scale: 2.0 doubles the size,
		' 1.0 is actual size and 0.25 is a quarter.
		PrintPreviewControl1.Zoom = 2.0
		SetMenuItem(2)
	End Sub

	Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
		PrintPreviewControl1.AutoZoom = False
		PrintPreviewControl1.Zoom = 1.5
		SetMenuItem(3)
	End Sub

	Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
		PrintPreviewControl1.AutoZoom = False
		PrintPreviewControl1.Zoom = 1.0
		SetMenuItem(4)
	End Sub

	Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
		PrintPreviewControl1.AutoZoom = False
		PrintPreviewControl1.Zoom = 0.75
		SetMenuItem(5)
	End Sub

	Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
		PrintPreviewControl1.AutoZoom = False
		PrintPreviewControl1.Zoom = 0.5
		SetMenuItem(6)
	End Sub

	Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
		PrintPreviewControl1.AutoZoom = False
		PrintPreviewControl1.Zoom = 0.25
		SetMenuItem(7)
	End Sub

#End Region

#Region "y????{^?v????"
	'????
	Private Sub AppliEnd()
		' Releases the three views and three adapters before closing. It is used both by the close
		' button and after a direct print.
		DataView66.Dispose()
		DataView67.Dispose()
		DataView67_1.Dispose()

		odaShinseikun66.Dispose()
		odaShinseikun67.Dispose()
		odaShinseikun67_1.Dispose()

		Me.Close()
	End Sub
#End Region

#End Region

#Region "y?[Wv????"
	Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

		' Every coordinate and size drawn below is in millimetres.
		e.Graphics.PageUnit = GraphicsUnit.Millimeter

		xmax = 141	  '?`xW

		' The margins shift the whole layout. For example, a LeftMargin of 5 puts posx at 25 mm.
		posx = 20 + LeftMargin
		posy = 15 + TopMargin

		' The body draws one entry per event. After drawing, it either exits with HasMorePages
		' True or sets it False, at which point num equals pageMax and the loop ends. With pageMax
		' 3, three events draw entries 0, 1 and 2. If num already equals pageMax on entry, nothing
		' is drawn.
		Do While num <= pageMax - 1

			LayerNum = PageAttr(num, 0)
			page2 = PageAttr(num, 1)

			' Layer 1 fills its data and draws the form and values. Layer 2 pushes Table67 once,
			' picks the layout by page2, and passes page2 on so the data drawing matches the
			' chosen layout.
			Select Case LayerNum
				Case 1
					PushTable66()
					PrintLayer66(e)
					PrintDataLayer66(e)
				Case 2
					PushTable67()

					Select Case page2
						Case 1
							PrintLayer67(e)
						Case 2
							PrintLayer67_1(e)
					End Select

					PrintDataLayer67(e, page2)
			End Select

			' num advances before HasMorePages is decided, so the check compares the next index
			' with pageMax.
			num += 1
			If num < pageMax Then
				e.HasMorePages = True
				Exit Sub
			Else
				e.HasMorePages = False
			End If
		Loop
	End Sub

#Region "y?[W?v????"

'?@PrintLayer66
'?@?yy???[Wv??

	Private Sub PrintLayer66(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		' Pen width 0.1 is in the page unit, millimetres, so the rules are thin.
		Dim myPen As New Pen(Color.Black, 0.1)
		Dim str As String
		Dim i As Integer
		Dim p As New SizeF

		' The page is cleared to white before any lines or text are drawn on this layout.
		e.Graphics.Clear(Color.White)

		'y?[WO?Lwp(y?[W0?)

		'?j
		e.Graphics.DrawLine(myPen, posx, posy + 118.5F, posx + 142.5F, posy + 118.5F)
		e.Graphics.DrawLine(myPen, posx, posy + 140.5F, posx + 142.5F, posy + 140.5F)
		e.Graphics.DrawLine(myPen, posx, posy + 149.5F, posx + 142.5F, posy + 149.5F)
		e.Graphics.DrawLine(myPen, posx, posy + 176.5F, posx + 142.5F, posy + 176.5F)

		'c?
		e.Graphics.DrawLine(myPen, posx, posy + 118.5F, posx, posy + 176.5F)
		e.Graphics.DrawLine(myPen, posx + 142.5F, posy + 118.5F, posx + 142.5F, posy + 176.5F)

		' Two short rules at 158.5 and 167.5 mm (i = 0 and 1, 9 mm apart) run only in the left
		' column (0 to 37) and the right column (105.5 to 142.5).
		For i = 0 To 1
			e.Graphics.DrawLine(myPen, posx, posy + 158.5F + 9 * i, posx + 37, posy + 158.5F + 9 * i)
			e.Graphics.DrawLine(myPen, posx + 105.5F, posy + 158.5F + 9 * i, posx + 142.5F, posy + 158.5F + 9 * i)
		Next

		' Column dividers start at 140.5, below the top section of the box, and split the lower
		' part into three columns.
		e.Graphics.DrawLine(myPen, posx + 37, posy + 140.5F, posx + 37, posy + 176.5F)
		e.Graphics.DrawLine(myPen, posx + 105.5F, posy + 140.5F, posx + 105.5F, posy + 176.5F)


		'y?[WO?Lwp?(y?[W0?)

		DrawStr(e, "第八号様式（第一条の三、第二条、第二条の二、第三条の三関係）（昇降機以外の建築設備）（Ａ４）", posx, posy, 9, 1)

		'^(y?[W1?)

		str = "確認申請書（昇降機以外の建築設備）"
		DrawPositionStr(e, str, posx, posy + 33, 156, 14, 1)

		str = "（第一面）"
		DrawPositionStr(e, str, posx, posy + 45.5, 156, 9, 1)

		DrawStr(e, "建築基準法第８７条の２において準用する同法第６条第１項又は第６条の２第１項の規定に", posx + 3.4, posy + 60, 9, 1)

		DrawStr(e, "よる確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。", posx, posy + 65, 9, 1)

		DrawStr(e, "建築主事又は指定確認検査機関", posx + 3.4, posy + 75, 9, 1)
		DrawStr(e, "様", posx + 98.8, posy + 75, 9, 1)

		DrawStr(e, "平成", posx + 100, posy + 85, 9, 1)
		DrawStr(e, "年", posx + 114.5, posy + 85, 9, 1)
		DrawStr(e, "月", posx + 125.5, posy + 85, 9, 1)
		DrawStr(e, "日", posx + 136.5, posy + 85, 9, 1)

		DrawStr(e, "申請者氏名", posx + 10.5, posy + 100, 9, 1)
		DrawStr(e, "印", posx + 138.5, posy + 100, 9, 1)

		DrawStr(e, "※手数料欄", posx + 2.5, posy + 119.5, 9, 1)

		DrawStr(e, "※受付欄", posx + 2.5, posy + 144, 9, 1)
		DrawStr(e, "※決済欄", posx + 39.5, posy + 144, 9, 1)
		DrawStr(e, "※確認番号欄", posx + 108, posy + 144, 9, 1)

		DrawStr(e, "平成", posx + 1, posy + 153, 9, 1)
		DrawStr(e, "年", posx + 15, posy + 153, 9, 1)
		DrawStr(e, "月", posx + 24, posy + 153, 9, 1)
		DrawStr(e, "日", posx + 33, posy + 153, 9, 1)

		DrawStr(e, "平成", posx + 106.5, posy + 153, 9, 1)
		DrawStr(e, "年", posx + 120.5, posy + 153, 9, 1)
		DrawStr(e, "月", posx + 129.5, posy + 153, 9, 1)
		DrawStr(e, "日", posx + 138.5, posy + 153, 9, 1)

		DrawStr(e, "第", posx + 2.5, posy + 162, 9, 1)
		DrawStr(e, "号", posx + 31, posy + 162, 9, 1)

		DrawStr(e, "第", posx + 108, posy + 162, 9, 1)
		DrawStr(e, "号", posx + 136.5, posy + 162, 9, 1)

		DrawStr(e, "係員印", posx + 2.5, posy + 171, 9, 1)
		DrawStr(e, "係員印", posx + 108, posy + 171, 9, 1)

		' The pen is disposed once all lines use it. Text drawing goes through DrawStr and
		' DrawPositionStr.
		myPen.Dispose()
	End Sub

#End Region

#Region "PrintLayer67"
  '???@PrintLayer67
  '???y?[Wv??

	Private Sub PrintLayer67(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

		' Divider rules sit between label groups. For example, the rule at 37 falls just below the
		' last label of section 1 at 31.5.
		DrawKeisen(e, posx, posy + 5.5, 3, xmax)
		DrawKeisen(e, posx, posy + 37, 3, xmax)
		DrawKeisen(e, posx, posy + 77.3, 3, xmax)
		DrawKeisen(e, posx, posy + 126.4, 2, xmax)
		DrawKeisen(e, posx, posy + 171.1, 2, xmax)
		DrawKeisen(e, posx, posy + 211.4, 2, xmax)
		DrawKeisen(e, posx, posy + 251.7, 3, xmax)

		' <y?[WO?Lé¾>
		Dim str As String = "（第二面）"

		DrawPositionStr(e, str, posx, posy, 156, 9, 1)

		' Label rows step 4.4 mm: 13.9, 18.3, 22.7, 27.1, 31.5.
		DrawStr(e, "【1.設置者】", posx, posy + 9.5, 9, 1)

		DrawStr(e, "【ｲ.氏名のﾌﾘｶﾞﾅ】", posx + 7, posy + 13.9, 9, 1)
		DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 18.3, 9, 1)
		DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 22.7, 9, 1)
		DrawStr(e, "【ﾆ.住所】", posx + 7, posy + 27.1, 9, 1)
		DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 31.5, 9, 1)

		'?U?D????Ô?

		DrawStr(e, "【2.代理者】", posx, posy + 41, 9, 1)
		DrawStr(e, "【ｲ.資格】", posx + 7, posy + 45.4, 9, 1)
		' The bracket pairs at 43/55 and 82/105 leave blank gaps on the row.
		DrawStr(e, "(", posx + 43, posy + 45.4, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 45.4, 9, 1)
		DrawStr(e, "建築士", posx + 59, posy + 45.4, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 45.4, 9, 1)
		DrawStr(e, ")", posx + 105, posy + 45.4, 9, 1)

		DrawStr(e, "登録第", posx + 109.5, posy + 45.4, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 45.4, 9, 1)

		DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 49.8, 9, 1)

		DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 54.2, 9, 1)
		DrawStr(e, "(", posx + 43, posy + 54.2, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 54.2, 9, 1)

		DrawStr(e, "建築士事務所", posx + 59, posy + 54.2, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 54.2, 9, 1)
		DrawStr(e, ")", posx + 98.5, posy + 54.2, 9, 1)

		DrawStr(e, "知事登録第", posx + 102.5, posy + 54.2, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 54.2, 9, 1)

		DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 63, 9, 1)
		DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 67.4, 9, 1)
		DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 71.8, 9, 1)

		'?R?D???Ò?

		DrawStr(e, "【3.設計者】", posx, posy + 81.3, 9, 1)
		' The lead designer block starts at 85.7. Its rows repeat the agent block's offsets, 4.4
		' mm apart, with an extra row at 120.9.
		DrawStr(e, "(代表となる設計者)", posx + 3.5, posy + 85.7, 9, 1)
		DrawStr(e, "【ｲ.資格】", posx + 7, posy + 90.1, 9, 1)

		DrawStr(e, "(", posx + 43, posy + 90.1, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 90.1, 9, 1)
		DrawStr(e, "建築士", posx + 59, posy + 90.1, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 90.1, 9, 1)
		DrawStr(e, ")", posx + 105, posy + 90.1, 9, 1)

		DrawStr(e, "登録第", posx + 109.5, posy + 90.1, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 90.1, 9, 1)

		' ??
		DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 94.5, 9, 1)
		DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 98.9, 9, 1)

		DrawStr(e, "(", posx + 43, posy + 98.9, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 98.9, 9, 1)
		DrawStr(e, "建築士事務所", posx + 59, posy + 98.9, 9, 1)

		DrawStr(e, "(", posx + 82, posy + 98.9, 9, 1)
		DrawStr(e, ")", posx + 98.5, posy + 98.9, 9, 1)
		DrawStr(e, "知事登録第", posx + 102.5, posy + 98.9, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 98.9, 9, 1)

		DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 107.7, 9, 1)
		DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 112.1, 9, 1)
		DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 116.5, 9, 1)
		DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 120.9, 9, 1)

		'?S?D???Ò?

		DrawStr(e, "(その他の設計者)", posx + 3.5, posy + 130.4, 9, 1)
		DrawStr(e, "【ｲ.資格】", posx + 7, posy + 134.8, 9, 1)

		DrawStr(e, "(", posx + 43, posy + 134.8, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 134.8, 9, 1)
		DrawStr(e, "建築士", posx + 59, posy + 134.8, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 134.8, 9, 1)
		DrawStr(e, ")", posx + 105, posy + 134.8, 9, 1)
		DrawStr(e, "登録第", posx + 109.5, posy + 134.8, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 134.8, 9, 1)

		'??

		DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 139.2, 9, 1)
		DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 143.6, 9, 1)

		DrawStr(e, "(", posx + 43, posy + 143.6, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 143.6, 9, 1)
		DrawStr(e, "建築士事務所", posx + 59, posy + 143.6, 9, 1)

		DrawStr(e, "(", posx + 82, posy + 143.6, 9, 1)
		DrawStr(e, ")", posx + 98.5, posy + 143.6, 9, 1)
		DrawStr(e, "知事登録第", posx + 102.5, posy + 143.6, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 143.6, 9, 1)

		DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 152.4, 9, 1)
		DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 156.8, 9, 1)
		DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 161.2, 9, 1)
		DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 165.6, 9, 1)

		' This block repeats the 134.8 block 40.3 mm lower, and the block at 215.4 repeats it
		' again with the same step.
		DrawStr(e, "【ｲ.資格】", posx + 7, posy + 175.1, 9, 1)

		DrawStr(e, "(", posx + 43, posy + 175.1, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 175.1, 9, 1)
		DrawStr(e, "建築士", posx + 59, posy + 175.1, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 175.1, 9, 1)
		DrawStr(e, ")", posx + 105, posy + 175.1, 9, 1)

		DrawStr(e, "登録第", posx + 109.5, posy + 175.1, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 175.1, 9, 1)

		' ??
		DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 179.5, 9, 1)
		DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 183.9, 9, 1)

		DrawStr(e, "(", posx + 43, posy + 183.9, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 183.9, 9, 1)
		DrawStr(e, "建築士事務所", posx + 59, posy + 183.9, 9, 1)

		DrawStr(e, "(", posx + 82, posy + 183.9, 9, 1)
		DrawStr(e, ")", posx + 98.5, posy + 183.9, 9, 1)
		DrawStr(e, "知事登録第", posx + 102.5, posy + 183.9, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 183.9, 9, 1)

		DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 192.7, 9, 1)
		DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 197.1, 9, 1)
		DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 201.5, 9, 1)
		DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 205.9, 9, 1)

		'??

		DrawStr(e, "【ｲ.資格】", posx + 7, posy + 215.4, 9, 1)

		DrawStr(e, "(", posx + 43, posy + 215.4, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 215.4, 9, 1)
		DrawStr(e, "建築士", posx + 59, posy + 215.4, 9, 1)
		DrawStr(e, "(", posx + 82, posy + 215.4, 9, 1)
		DrawStr(e, ")", posx + 105, posy + 215.4, 9, 1)

		DrawStr(e, "登録第", posx + 109.5, posy + 215.4, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 215.4, 9, 1)

		' ??
		DrawStr(e, "【ﾛ.氏名】", posx + 7, posy + 219.8, 9, 1)
		DrawStr(e, "【ﾊ.建築士事務所名】", posx + 7, posy + 224.2, 9, 1)

		DrawStr(e, "(", posx + 43, posy + 224.2, 9, 1)
		DrawStr(e, ")", posx + 55, posy + 224.2, 9, 1)
		DrawStr(e, "建築士事務所", posx + 59, posy + 224.2, 9, 1)

		DrawStr(e, "(", posx + 82, posy + 224.2, 9, 1)
		DrawStr(e, ")", posx + 98.5, posy + 224.2, 9, 1)
		DrawStr(e, "知事登録第", posx + 102.5, posy + 224.2, 9, 1)
		DrawStr(e, "号", posx + 139, posy + 224.2, 9, 1)

		DrawStr(e, "【ﾆ.郵便番号】", posx + 7, posy + 233, 9, 1)
		DrawStr(e, "【ﾎ.所在地】", posx + 7, posy + 237.4, 9, 1)
		DrawStr(e, "【ﾍ.電話番号】", posx + 7, posy + 241.8, 9, 1)
		DrawStr(e, "【ﾄ.作成した設計書図書】", posx + 7, posy + 246.2, 9, 1)

	End Sub

#End Region

#Region "PrintLayer67"
  '???@PrintLayer67_1
  '???y?[Wv??

	Private Sub PrintLayer67_1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

		' Rules separate sections 4 to 10. Those 9.5 mm apart enclose single-row items, such as
		' 68.5 to 78 around the line at 72.5.
		DrawKeisen(e, posx, posy + 5.5, 3, xmax)
		DrawKeisen(e, posx, posy + 41.4, 3, xmax)
		DrawKeisen(e, posx, posy + 68.5, 3, xmax)
		DrawKeisen(e, posx, posy + 78, 3, xmax)
		DrawKeisen(e, posx, posy + 87.5, 3, xmax)
		DrawKeisen(e, posx, posy + 97, 3, xmax)
		DrawKeisen(e, posx, posy + 115.3, 3, xmax)
		DrawKeisen(e, posx, posy + 124.8, 3, xmax)

		'?i?????D???Ò?

		DrawStr(e, "【4.工事施工者】", posx, posy + 9.5, 9, 1)
		DrawStr(e, "【ｲ.氏名】", posx + 7, posy + 13.9, 9, 1)
		DrawStr(e, "【ﾛ.営業所名】", posx + 7, posy + 18.3, 9, 1)
		DrawStr(e, "建築業の許可", posx + 34.5, posy + 18.3, 9, 1)
		DrawStr(e, "(", posx + 58.5, posy + 18.3, 9, 1)
		DrawStr(e, ")", posx + 81.5, posy + 18.3, 9, 1)
		DrawStr(e, "第", posx + 86.5, posy + 18.3, 9, 1)
		DrawStr(e, "号", posx + 119, posy + 18.3, 9, 1)

		DrawStr(e, "【ﾊ.郵便番号】", posx + 7, posy + 27.1, 9, 1)
		DrawStr(e, "【ﾆ.所在地】", posx + 7, posy + 31.5, 9, 1)
		DrawStr(e, "【ﾎ.電話番号】", posx + 7, posy + 35.9, 9, 1)

		'?T?D??u??????

		DrawStr(e, "【5.設置する建築物】", posx, posy + 45.4, 9, 1)
		DrawStr(e, "【ｲ.所在地】", posx + 7, posy + 49.8, 9, 1)
		DrawStr(e, "【ﾛ.名称のフリガナ】", posx + 7, posy + 54.2, 9, 1)
		DrawStr(e, "【ﾊ.名称】", posx + 7, posy + 58.6, 9, 1)
		DrawStr(e, "【ﾆ.用途】", posx + 7, posy + 63, 9, 1)

		'?U?D??????v

		DrawStr(e, "【6.建築設備の概要】", posx, posy + 72.5, 9, 1)
		' The date rows at 82 and 91.5 share the same x offsets for the year, month and day
		' fields.
		DrawStr(e, "【7.工事着手予定年月日】", posx, posy + 82, 9, 1)

		DrawStr(e, "平成", posx + 48.5, posy + 82, 9, 1)
		DrawStr(e, "年", posx + 61.5, posy + 82, 9, 1)
		DrawStr(e, "月", posx + 71.5, posy + 82, 9, 1)
		DrawStr(e, "日", posx + 81.5, posy + 82, 9, 1)

		DrawStr(e, "【8.工事完了予定年月日】", posx, posy + 91.5, 9, 1)

		DrawStr(e, "平成", posx + 48.5, posy + 91.5, 9, 1)
		DrawStr(e, "年", posx + 61.5, posy + 91.5, 9, 1)
		DrawStr(e, "月", posx + 71.5, posy + 91.5, 9, 1)
		DrawStr(e, "日", posx + 81.5, posy + 91.5, 9, 1)

		DrawStr(e, "【9.特定工程工事終了予定年月日】", posx, posy + 101, 9, 1)

		DrawStr(e, "(特定工程)", posx + 100, posy + 101, 9, 1)

		' Two identical rows 4.4 mm apart, at 105.4 and 109.8, each with a count, a date and a
		' bracketed gap up to 140.5.
		DrawStr(e, "(第", posx + 9.5, posy + 105.4, 9, 1)
		DrawStr(e, "回)", posx + 18, posy + 105.4, 9, 1)
		DrawStr(e, "平成", posx + 25.5, posy + 105.4, 9, 1)
		DrawStr(e, "年", posx + 40.5, posy + 105.4, 9, 1)
		DrawStr(e, "月", posx + 52, posy + 105.4, 9, 1)
		DrawStr(e, "日", posx + 63.5, posy + 105.4, 9, 1)
		DrawStr(e, "(", posx + 72.5, posy + 105.4, 9, 1)
		DrawStr(e, ")", posx + 140.5, posy + 105.4, 9, 1)
		DrawStr(e, "(第", posx + 9.5, posy + 109.8, 9, 1)
		DrawStr(e, "回)", posx + 18, posy + 109.8, 9, 1)
		DrawStr(e, "平成", posx + 25.5, posy + 109.8, 9, 1)
		DrawStr(e, "年", posx + 40.5, posy + 109.8, 9, 1)
		DrawStr(e, "月", posx + 52, posy + 109.8, 9, 1)
		DrawStr(e, "日", posx + 63.5, posy + 109.8, 9, 1)
		DrawStr(e, "(", posx + 72.5, posy + 109.8, 9, 1)
		DrawStr(e, ")", posx + 140.5, posy + 109.8, 9, 1)

		' The remarks label sits below the rule at 115.3, and the last rule at 124.8 closes the
		' section.
		DrawStr(e, "【10.備考】", posx, posy + 119.3, 9, 1)

	End Sub

#End Region

#End Region

End Class
