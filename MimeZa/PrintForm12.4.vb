' Builds a print preview and a printout of up to three application-form pages for the housing
' record chosen by SelectIndex. On load, the form fills three tables and filters each one by
' HousingID. For each table that has matching rows it adds one page entry to PageAttr, and it
' closes at once if none match. PrintPage renders exactly one page per event, using num as a
' cursor into PageAttr to pick the template and data methods for that page, and sets HasMorePages
' until num reaches PageMax. The navigation buttons only move the preview's StartPage and the
' counter text, so both print paths reset num to 0 before calling Print.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class PrintForm12
	Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

	''' <summary>
	''' Zero-based index of the preview page on screen; it is changed only by the back and forward
	''' buttons, never by printing.
	''' </summary>
	Private page As Integer
	''' <summary>
	''' Number of page entries filled into PageAttr, from 0 to 3; a count of 0 makes Load close the
	''' form.
	''' </summary>
	Private PageMax As Integer
	''' <summary>
	''' Form code of the page being printed, copied from PageAttr column 0 at the start of each
	''' PrintPage.
	''' </summary>
	Private LayerNum As Integer
	''' <summary>
	''' Sheet number of the page being printed, copied from PageAttr column 1; it is 0 for the
	''' Table17 page because that column is never set there.
	''' </summary>
	Private page2 As Integer
	''' <summary>
	''' One row per output page, in the order the pages print. Column 0 is 1 for the Table17 page
	''' and 2 for a Table12 page, and column 1 is 1 or 2 to pick which Table12 sheet. The three rows
	''' match the three checks in Load.
	''' </summary>
	Private PageAttr(2, 1) As Integer '[ページ数, 属性]

	''' <summary>
	''' Print cursor into PageAttr, separate from page: PrintPage reads row num and then advances
	''' it, so after a full render it equals PageMax.
	''' </summary>
	Private num As Integer

	''' <summary>
	''' Width passed to every DrawKeisen call in the templates.
	''' </summary>
	Private xmax As Single '桁罫線のマックス幅
	Private posx As Single '各図形の描画Ｘ座標
	Private posy As Single '各図形の描画Ｙ座標

	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
	Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
	Friend WithEvents dsShinseikun As MimeZa.dsShinseikun
	Friend WithEvents odaShinseikun17 As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents DataView17 As System.Data.DataView
	Friend WithEvents odaShinseikun12_1 As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents odaShinseikun12 As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents DataView12 As System.Data.DataView
	Friend WithEvents DataView12_1 As System.Data.DataView
	Friend WithEvents Button11 As System.Windows.Forms.Button
	Friend WithEvents Button13 As System.Windows.Forms.Button
	Friend WithEvents Button14 As System.Windows.Forms.Button

#End Region

	Private Sub PrintForm12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		' Keeps the form hidden while loading, so a record with no pages closes without ever
		' appearing; it is shown again only after at least one page is found.
		Me.Visible = False
		Cursor.Current = Cursors.WaitCursor

		' A RunMode of -1 turns off the print button.
		If RunMode = -1 Then
			Button11.Enabled = False
		Else
			Button11.Enabled = True
		End If

		Me.Text = "印刷プレビュー"
		Me.Height = 600
		Me.Width = 408

		PrintPreviewControl1.UseAntiAlias = True
		PrintDocument1.DefaultPageSettings.Landscape = False

		' All three tables are filled before any filter is applied, so each DataView count below
		' reflects the loaded rows.
		odaShinseikun12.Fill(dsShinseikun, "Table12")
		odaShinseikun12_1.Fill(dsShinseikun, "Table12-1")
		odaShinseikun17.Fill(dsShinseikun, "Table17")

		PageMax = 0

		'結合条件
		Dim FiltStr As String = "HousingID = " & SelectIndex

		Dim ListNum As Integer

		DataView17.RowFilter = FiltStr
		ListNum = DataView17.Count
		' The Table17 page, if present, always takes row 0, so it prints first.
		If ListNum > 0 Then
			PageAttr(PageMax, 0) = 1
			PageMax += 1
		End If

		DataView12.RowFilter = FiltStr
		ListNum = DataView12.Count
		' Table12 and Table12-1 share form code 2 and differ only in column 1, which later selects
		' PrintLayer12 or PrintLayer12_1.
		If ListNum > 0 Then
			PageAttr(PageMax, 0) = 2
			PageAttr(PageMax, 1) = 1
			PageMax += 1
		End If

		DataView12_1.RowFilter = FiltStr
		ListNum = DataView12_1.Count
		If ListNum > 0 Then
			PageAttr(PageMax, 0) = 2
			PageAttr(PageMax, 1) = 2
			PageMax += 1
		End If

		Cursor.Current = Cursors.Default

		' Releases the same views and adapters that AppliEnd does, then stops before the preview
		' is set up.
		If PageMax < 1 Then
			DataView12.Dispose()
			DataView12_1.Dispose()
			DataView17.Dispose()
			odaShinseikun12.Dispose()
			odaShinseikun12_1.Dispose()
			odaShinseikun17.Dispose()
			Me.Close()
			Exit Sub
		End If

		Me.Visible = True

		page = 0
		num = 0
		' Shows the one-based page over the total; with three pages this starts as "1/3".
		TextBox1.Text = CStr(page + 1) + "/" + CStr(PageMax)

		PrintPreviewControl1.AutoZoom = True
		SetMenuItem(1)

		PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
		' Mode 0 shows the preview. Mode 1 prints straight to CurrentPrinterName without showing
		' the dialog, then closes the form.
		Select Case PrintSwitch
			Case 0
				PrintPreviewControl1.Show()
				SetForwardReverse()

			Case 1
				PrintDialog1.Document = PrintDocument1
				PrintDocument1.Print()
				Call AppliEnd()
		End Select

	End Sub

	''' <summary>
	''' Dispatches on the sender's TabIndex through a late-bound call, so the buttons' TabIndex
	''' values must stay 11 and 13 to 16 for each case to fire.
	''' </summary>
	Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click

		Select Case sender.tabindex
			Case 11 '印刷
				If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
					Return
				End If
				' Rendering the preview leaves num at PageMax, so without this reset the printout
				' would start past the last entry.
				num = 0
				PrintDialog1.Document = PrintDocument1
				' A StandardPrintController prints without the progress dialog that
				' PrintDocument's default controller shows.
				PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
				PrintDocument1.Print()

			Case 13 '戻る
				If page > 0 Then
					page -= 1
					TextBox1.Text = CStr(page + 1) + "/" + CStr(PageMax)
					' StartPage is zero-based, the same as page, so it can be assigned directly.
					PrintPreviewControl1.StartPage = page
					SetForwardReverse()
				End If

			Case 14 '進む
				If page < PageMax - 1 Then
					page += 1
					TextBox1.Text = CStr(page + 1) + "/" + CStr(PageMax)
					PrintPreviewControl1.StartPage = page
					SetForwardReverse()
				End If

			Case 15 'ヘルプ
				Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "html\PrintPreview.html")

			Case 16 '閉じる
				Call AppliEnd()
		End Select

	End Sub

	''' <summary>
	''' Enables back and forward from the current page. With a single page both are disabled,
	''' because page is both 0 and PageMax - 1.
	''' </summary>
	Private Sub SetForwardReverse()

		If page = 0 Then
			Button13.Enabled = False
		Else
			Button13.Enabled = True
		End If

		If page = PageMax - 1 Then
			Button14.Enabled = False
		Else
			Button14.Enabled = True
		End If

	End Sub

	''' <summary>
	''' Each zoom menu item turns AutoZoom on or off, sets a fixed factor where needed (2 is 200%,
	''' 0.25 is 25%), and passes its own number to SetMenuItem.
	''' </summary>
	Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
		PrintPreviewControl1.AutoZoom = True
		SetMenuItem(1)
	End Sub

	Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
		PrintPreviewControl1.AutoZoom = False
		PrintPreviewControl1.Zoom = 2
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

	''' <summary>
	''' Shared exit path for the close button and for direct-print mode; it disposes the views and
	''' adapters before closing.
	''' </summary>
	Private Sub AppliEnd()
		DataView12.Dispose()
		DataView12_1.Dispose()
		DataView17.Dispose()
		odaShinseikun12.Dispose()
		odaShinseikun12_1.Dispose()
		odaShinseikun17.Dispose()
		Me.Close()
	End Sub

	''' <summary>
	''' Each call draws one page. Every offset below is in millimetres from posx and posy, which are
	''' reset here, so no page inherits a shift from the one before.
	''' </summary>
	Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

		e.Graphics.PageUnit = GraphicsUnit.Millimeter

		xmax = 141.0

		posx = 20 + LeftMargin
		posy = 15 + TopMargin

		' The body always exits after one pass, so this works as an If. When num is already at or
		' past PageMax on entry, nothing is drawn and HasMorePages keeps its default of False.
		Do While num <= PageMax - 1

			LayerNum = PageAttr(num, 0)
			page2 = PageAttr(num, 1)

			' Trace with all three tables matched: num 0 gives layer 1, num 1 gives layer 2 with
			' sheet 1, and num 2 gives layer 2 with sheet 2. After that num becomes 3 and
			' HasMorePages is False.
			Select Case LayerNum
				Case 1
					' PrintLayer17 clears the page to white, so it must run before
					' PrintDataLayer17 or it would erase the data.
					Call Me.PushTable17()
					Call Me.PrintLayer17(e)
					Call Me.PrintDataLayer17(e)
				Case 2
					' Both Table12 sheets use the same setup call. Only the template choice
					' differs, and page2 is also passed on so the data method knows which sheet it
					' is filling.
					Call Me.PushTable12()
					Select Case page2
						Case 1
							Call Me.PrintLayer12(e)
						Case 2
							Call Me.PrintLayer12_1(e)
					End Select
					Call Me.PrintDataLayer12(e, page2)
			End Select

			num += 1

			If num >= PageMax Then
				e.HasMorePages = False
				Exit Sub
			Else
				e.HasMorePages = True
				Exit Sub
			End If
		Loop

	End Sub

	''' <summary>
	''' Draws the fixed template of the first sheet of the plan-change application: the title, the
	''' applicant declaration, the previous-confirmation section and the office-use boxes at the
	''' bottom.
	''' </summary>
	Private Sub PrintLayer17(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

		Dim pen As New Pen(Color.Black, 0.1F)
		Dim hani As String
		Dim inv As Integer
		Dim strSize As SizeF

		strSize = New SizeF()

		' Wipes anything already on this page's graphics before the template is drawn.
		e.Graphics.Clear(Color.White)

		'全体罫線作画
		Call DrawKeisen(e, posx, posy + 116.0F, 3, xmax)
		' The outer box runs from y 149.5 to 207.5 and is 142.5 wide. It is cut across at 171.5
		' and 180.5, and the part below 171.5 is split into columns at x 37 and 105.5.
		e.Graphics.DrawLine(pen, posx, posy + 149.5F, posx + 142.5F, posy + 149.5F)
		e.Graphics.DrawLine(pen, posx, posy + 171.5F, posx + 142.5F, posy + 171.5F)
		e.Graphics.DrawLine(pen, posx, posy + 180.5F, posx + 142.5F, posy + 180.5F)
		e.Graphics.DrawLine(pen, posx, posy + 207.5F, posx + 142.5F, posy + 207.5F)
		e.Graphics.DrawLine(pen, posx, posy + 149.5F, posx, posy + 207.5F)
		e.Graphics.DrawLine(pen, posx + 142.5F, posy + 149.5F, posx + 142.5F, posy + 207.5F)
		' Adds the rules at 189.5 (inv 0) and 198.5 (inv 1), only in the left (0 to 37) and right
		' (105.5 to 142.5) columns, giving each of those columns four rows of 9 mm.
		For inv = 0 To 1
			e.Graphics.DrawLine(pen, posx, posy + 9 * inv + 189.5F, posx + 37.0F, posy + 9 * inv + 189.5F)
			e.Graphics.DrawLine(pen, posx + 105.5F, posy + 9 * inv + 189.5F, posx + 142.5F, posy + 9 * inv + 189.5F)
		Next
		e.Graphics.DrawLine(pen, posx + 37.0F, posy + 171.5F, posx + 37.0F, posy + 207.5F)
		e.Graphics.DrawLine(pen, posx + 105.5F, posy + 171.5F, posx + 105.5F, posy + 207.5F)

		hani = "第十三号様式（第三条、第三条の三関係）"
		Call DrawStr(e, hani, posx, posy, 9, 1)

		hani = "計画変更確認申請書（工作物）"
		Call DrawPositionStr(e, hani, posx, posy + 33, 156, 16, 1)

		hani = "（第一面）"
		Call DrawPositionStr(e, hani, posx, posy + 45.5F, 156, 9, 1)

		hani = "建築基準法第８８条第１項において準用する同法第６条第１項又は第６条の２第１項の規定による"
		Call DrawStr(e, hani, posx + 3.4F, posy + 60, 9, 1)

		hani = "計画の変更の確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違ありません。"
		Call DrawStr(e, hani, posx, posy + 65, 9, 1)

		hani = "建築主事又は指定確認検査機関"
		Call DrawStr(e, hani, posx + 3.4F, posy + 75, 9, 1)

		hani = "様"
		Call DrawStr(e, hani, posx + 98.8F, posy + 75, 9, 1)

		hani = "平成"
		Call DrawStr(e, hani, posx + 100, posy + 85, 9, 1)

		hani = "年"
		Call DrawStr(e, hani, posx + 114.5F, posy + 85, 9, 1)

		hani = "月"
		Call DrawStr(e, hani, posx + 125.5F, posy + 85, 9, 1)

		hani = "日"
		Call DrawStr(e, hani, posx + 136.5F, posy + 85, 9, 1)

		hani = "申請者氏名"
		Call DrawStr(e, hani, posx + 10.5F, posy + 100.8F, 9, 1)

		hani = "印"
		Call DrawStr(e, hani, posx + 138.5F, posy + 100.8F, 9, 1)

		' The section about the previous confirmation sits 5 mm below the rule drawn at posy +
		' 116.
		hani = "【計画を変更する工作物の直前の確認】"
		Call DrawStr(e, hani, posx, posy + 121, 9, 1)

		hani = "【確認済証番号】"
		Call DrawStr(e, hani, posx + 4, posy + 126, 9, 1)

		hani = "第"
		Call DrawStr(e, hani, posx + 51, posy + 126, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 90, posy + 126, 9, 1)

		hani = "【確認済証交付年月日】"
		Call DrawStr(e, hani, posx + 4, posy + 131, 9, 1)

		hani = "平成"
		Call DrawStr(e, hani, posx + 51, posy + 131, 9, 1)

		hani = "年"
		Call DrawStr(e, hani, posx + 66, posy + 131, 9, 1)

		hani = "月"
		Call DrawStr(e, hani, posx + 78, posy + 131, 9, 1)

		hani = "日"
		Call DrawStr(e, hani, posx + 90, posy + 131, 9, 1)

		hani = "【確認済証交付者】"
		Call DrawStr(e, hani, posx + 4, posy + 136, 9, 1)

		hani = "【計画変更の概要】"
		Call DrawStr(e, hani, posx + 4, posy + 141, 9, 1)

		' Each label sits just inside its cell: the fee label is 1 mm below the 149.5 top, and the
		' other three labels are 3.5 mm below the 171.5 divider, one in each column.
		hani = "※手数料欄"
		Call DrawStr(e, hani, posx + 2.5F, posy + 150.5F, 9, 1)

		hani = "※受付欄"
		Call DrawStr(e, hani, posx + 2.5F, posy + 175, 9, 1)

		hani = "※決済欄"
		Call DrawStr(e, hani, posx + 39.5F, posy + 175, 9, 1)

		hani = "※確認番号欄"
		Call DrawStr(e, hani, posx + 108, posy + 175, 9, 1)

		' The date rows at 184 fall between the 180.5 and 189.5 rules, the number rows at 193
		' between 189.5 and 198.5, and the staff-seal rows at 202 between 198.5 and 207.5.
		hani = "平成"
		Call DrawStr(e, hani, posx + 1, posy + 184, 9, 1)

		hani = "年"
		Call DrawStr(e, hani, posx + 15, posy + 184, 9, 1)

		hani = "月"
		Call DrawStr(e, hani, posx + 24, posy + 184, 9, 1)

		hani = "日"
		Call DrawStr(e, hani, posx + 33, posy + 184, 9, 1)

		hani = "平成"
		Call DrawStr(e, hani, posx + 106.5F, posy + 184, 9, 1)

		hani = "年"
		Call DrawStr(e, hani, posx + 120.5F, posy + 184, 9, 1)

		hani = "月"
		Call DrawStr(e, hani, posx + 129.5F, posy + 184, 9, 1)

		hani = "日"
		Call DrawStr(e, hani, posx + 138.5F, posy + 184, 9, 1)

		hani = "第"
		Call DrawStr(e, hani, posx + 2.5F, posy + 193, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 31, posy + 193, 9, 1)

		hani = "第"
		Call DrawStr(e, hani, posx + 108, posy + 193, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 136.5F, posy + 193, 9, 1)

		hani = "係員印"
		Call DrawStr(e, hani, posx + 2.5F, posy + 202, 9, 1)

		hani = "係員印"
		Call DrawStr(e, hani, posx + 108, posy + 202, 9, 1)

		pen.Dispose()
	End Sub

	''' <summary>
	''' Draws the fixed template of the second sheet: the builder, the agent and four designer
	''' blocks. Unlike PrintLayer17, it does not clear the page first.
	''' </summary>
	Private Sub PrintLayer12(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

		'全体罫線作画
		Call DrawKeisen(e, posx, posy + 5.5F, 3, xmax)
		' Each rule lies 5.5 mm below the last label of the section above and 4.0 mm above the
		' next heading; for example, 31.5 + 5.5 = 37.0 and 37.0 + 4.0 = 41.
		Call DrawKeisen(e, posx, posy + 37.0F, 3, xmax)
		Call DrawKeisen(e, posx, posy + 77.3F, 3, xmax)
		Call DrawKeisen(e, posx, posy + 126.4F, 2, xmax)
		Call DrawKeisen(e, posx, posy + 171.1F, 2, xmax)
		Call DrawKeisen(e, posx, posy + 211.4F, 2, xmax)
		Call DrawKeisen(e, posx, posy + 251.7F, 3, xmax)

		Dim hani As String

		hani = "（第二面）"
		Call DrawPositionStr(e, hani, posx, posy, 156, 9, 1)

		' Rows inside a section step down by 4.4 mm: 13.9, 18.3, 22.7 and so on.
		hani = "【1.築造主】"
		Call DrawStr(e, hani, posx, posy + 9.5F, 9, 1)

		hani = "【ｲ.氏名のﾌﾘｶﾞﾅ】"
		Call DrawStr(e, hani, posx + 7, posy + 13.9F, 9, 1)

		hani = "【ﾛ.氏名】"
		Call DrawStr(e, hani, posx + 7, posy + 18.3F, 9, 1)

		hani = "【ﾊ.郵便番号】"
		Call DrawStr(e, hani, posx + 7, posy + 22.7F, 9, 1)

		hani = "【ﾆ.住所】"
		Call DrawStr(e, hani, posx + 7, posy + 27.1F, 9, 1)

		hani = "【ﾎ.電話番号】"
		Call DrawStr(e, hani, posx + 7, posy + 31.5F, 9, 1)

		hani = "【2.代理者】"
		Call DrawStr(e, hani, posx, posy + 41, 9, 1)

		hani = "【ｲ.資格】"
		Call DrawStr(e, hani, posx + 7, posy + 45.4F, 9, 1)

		' Paired parentheses at x 43 to 55 and 82 to 105 leave gaps between the labels. On the
		' office-name row the second pair closes earlier, at 98.5, to make room for the wider
		' registration label at 102.5.
		hani = "("
		Call DrawStr(e, hani, posx + 43, posy + 45.4F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 55, posy + 45.4F, 9, 1)

		hani = "建築士"
		Call DrawStr(e, hani, posx + 59, posy + 45.4F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 82, posy + 45.4F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 105, posy + 45.4F, 9, 1)

		hani = "登録第"
		Call DrawStr(e, hani, posx + 109.5F, posy + 45.4F, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 139, posy + 45.4F, 9, 1)

		hani = "【ﾛ.氏名】"
		Call DrawStr(e, hani, posx + 7, posy + 49.8F, 9, 1)

		hani = "【ﾊ.建築士事務所名】"
		Call DrawStr(e, hani, posx + 7, posy + 54.2F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 43, posy + 54.2F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 55, posy + 54.2F, 9, 1)

		hani = "建築士事務所"
		Call DrawStr(e, hani, posx + 59, posy + 54.2F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 82, posy + 54.2F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 98.5F, posy + 54.2F, 9, 1)

		hani = "知事登録第"
		Call DrawStr(e, hani, posx + 102.5F, posy + 54.2F, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 139, posy + 54.2F, 9, 1)

		hani = "【ﾆ.郵便番号】"
		Call DrawStr(e, hani, posx + 7, posy + 63.0F, 9, 1)

		hani = "【ﾎ.所在地】"
		Call DrawStr(e, hani, posx + 7, posy + 67.4F, 9, 1)

		hani = "【ﾍ.電話番号】"
		Call DrawStr(e, hani, posx + 7, posy + 71.8F, 9, 1)

		'***設計者(1人目)***

		hani = "【3.設計者】"
		Call DrawStr(e, hani, posx, posy + 81.3F, 9, 1)

		hani = "(代表となる設計者)"
		Call DrawStr(e, hani, posx + 3.5F, posy + 85.7F, 9, 1)

		hani = "【ｲ.資格】"
		Call DrawStr(e, hani, posx + 7, posy + 90.1F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 43, posy + 90.1F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 55, posy + 90.1F, 9, 1)

		hani = "建築士"
		Call DrawStr(e, hani, posx + 59, posy + 90.1F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 82, posy + 90.1F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 105, posy + 90.1F, 9, 1)

		hani = "登録第"
		Call DrawStr(e, hani, posx + 109.5F, posy + 90.1F, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 139, posy + 90.1F, 9, 1)

		hani = "【ﾛ.氏名】"
		Call DrawStr(e, hani, posx + 7, posy + 94.5F, 9, 1)

		hani = "【ﾊ.建築士事務所名】"
		Call DrawStr(e, hani, posx + 7, posy + 98.9F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 43, posy + 98.9F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 55, posy + 98.9F, 9, 1)

		hani = "建築士事務所"
		Call DrawStr(e, hani, posx + 59, posy + 98.9F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 82, posy + 98.9F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 98.5F, posy + 98.9F, 9, 1)

		hani = "知事登録第"
		Call DrawStr(e, hani, posx + 102.5F, posy + 98.9F, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 139, posy + 98.9F, 9, 1)

		hani = "【ﾆ.郵便番号】"
		Call DrawStr(e, hani, posx + 7, posy + 107.7F, 9, 1)

		hani = "【ﾎ.所在地】"
		Call DrawStr(e, hani, posx + 7, posy + 112.1F, 9, 1)

		hani = "【ﾍ.電話番号】"
		Call DrawStr(e, hani, posx + 7, posy + 116.5F, 9, 1)

		hani = "【ﾄ.作成した設計書図書】"
		Call DrawStr(e, hani, posx + 7, posy + 120.9F, 9, 1)

		'***設計者(2人目)***

		hani = "(その他の設計者)"
		' Only the first two blocks carry a heading line; the third and fourth start directly with
		' the qualification row, 4.0 mm below their rules.
		Call DrawStr(e, hani, posx + 3.5F, posy + 130.4F, 9, 1)

		hani = "【ｲ.資格】"
		Call DrawStr(e, hani, posx + 7, posy + 134.8F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 43, posy + 134.8F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 55, posy + 134.8F, 9, 1)

		hani = "建築士"
		Call DrawStr(e, hani, posx + 59, posy + 134.8F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 82, posy + 134.8F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 105, posy + 134.8F, 9, 1)

		hani = "登録第"
		Call DrawStr(e, hani, posx + 109.5F, posy + 134.8F, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 139, posy + 134.8F, 9, 1)

		hani = "【ﾛ.氏名】"
		Call DrawStr(e, hani, posx + 7, posy + 139.2F, 9, 1)

		hani = "【ﾊ.建築士事務所名】"
		Call DrawStr(e, hani, posx + 7, posy + 143.6F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 43, posy + 143.6F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 55, posy + 143.6F, 9, 1)

		hani = "建築士事務所"
		Call DrawStr(e, hani, posx + 59, posy + 143.6F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 82, posy + 143.6F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 98.5F, posy + 143.6F, 9, 1)

		hani = "知事登録第"
		Call DrawStr(e, hani, posx + 102.5F, posy + 143.6F, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 139, posy + 143.6F, 9, 1)

		hani = "【ﾆ.郵便番号】"
		Call DrawStr(e, hani, posx + 7, posy + 152.4F, 9, 1)

		hani = "【ﾎ.所在地】"
		Call DrawStr(e, hani, posx + 7, posy + 156.8F, 9, 1)

		hani = "【ﾍ.電話番号】"
		Call DrawStr(e, hani, posx + 7, posy + 161.2F, 9, 1)

		hani = "【ﾄ.作成した設計書図書】"
		Call DrawStr(e, hani, posx + 7, posy + 165.6F, 9, 1)

		'***設計者(3人目)***

		hani = "【ｲ.資格】"
		Call DrawStr(e, hani, posx + 7, posy + 175.1F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 43, posy + 175.1F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 55, posy + 175.1F, 9, 1)

		hani = "建築士"
		Call DrawStr(e, hani, posx + 59, posy + 175.1F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 82, posy + 175.1F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 105, posy + 175.1F, 9, 1)

		hani = "登録第"
		Call DrawStr(e, hani, posx + 109.5F, posy + 175.1F, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 139, posy + 175.1F, 9, 1)

		hani = "【ﾛ.氏名】"
		Call DrawStr(e, hani, posx + 7, posy + 179.5F, 9, 1)

		hani = "【ﾊ.建築士事務所名】"
		Call DrawStr(e, hani, posx + 7, posy + 183.9F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 43, posy + 183.9F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 55, posy + 183.9F, 9, 1)

		hani = "建築士事務所"
		Call DrawStr(e, hani, posx + 59, posy + 183.9F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 82, posy + 183.9F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 98.5F, posy + 183.9F, 9, 1)

		hani = "知事登録第"
		Call DrawStr(e, hani, posx + 102.5F, posy + 183.9F, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 139, posy + 183.9F, 9, 1)

		hani = "【ﾆ.郵便番号】"
		Call DrawStr(e, hani, posx + 7, posy + 192.7F, 9, 1)

		hani = "【ﾎ.所在地】"
		Call DrawStr(e, hani, posx + 7, posy + 197.1F, 9, 1)

		hani = "【ﾍ.電話番号】"
		Call DrawStr(e, hani, posx + 7, posy + 201.5F, 9, 1)

		hani = "【ﾄ.作成した設計書図書】"
		Call DrawStr(e, hani, posx + 7, posy + 205.9F, 9, 1)

		'***設計者(4人目)***

		hani = "【ｲ.資格】"
		Call DrawStr(e, hani, posx + 7, posy + 215.4F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 43, posy + 215.4F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 55, posy + 215.4F, 9, 1)

		hani = "建築士"
		Call DrawStr(e, hani, posx + 59, posy + 215.4F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 82, posy + 215.4F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 105, posy + 215.4F, 9, 1)

		hani = "登録第"
		Call DrawStr(e, hani, posx + 109.5F, posy + 215.4F, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 139, posy + 215.4F, 9, 1)

		hani = "【ﾛ.氏名】"
		Call DrawStr(e, hani, posx + 7, posy + 219.8F, 9, 1)

		hani = "【ﾊ.建築士事務所名】"
		Call DrawStr(e, hani, posx + 7, posy + 224.2F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 43, posy + 224.2F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 55, posy + 224.2F, 9, 1)

		hani = "建築士事務所"
		Call DrawStr(e, hani, posx + 59, posy + 224.2F, 9, 1)

		hani = "("
		Call DrawStr(e, hani, posx + 82, posy + 224.2F, 9, 1)

		hani = ")"
		Call DrawStr(e, hani, posx + 98.5F, posy + 224.2F, 9, 1)

		hani = "知事登録第"
		Call DrawStr(e, hani, posx + 102.5F, posy + 224.2F, 9, 1)

		hani = "号"
		Call DrawStr(e, hani, posx + 139, posy + 224.2F, 9, 1)

		hani = "【ﾆ.郵便番号】"
		' The drawings row at 246.2 is the last label; the closing rule at 251.7 lies 5.5 mm below
		' it, following the same spacing as the other rules.
		Call DrawStr(e, hani, posx + 7, posy + 233, 9, 1)

		hani = "【ﾎ.所在地】"
		Call DrawStr(e, hani, posx + 7, posy + 237.4F, 9, 1)

		hani = "【ﾍ.電話番号】"
		Call DrawStr(e, hani, posx + 7, posy + 241.8F, 9, 1)

		hani = "【ﾄ.作成した設計書図書】"
		Call DrawStr(e, hani, posx + 7, posy + 246.2F, 9, 1)
	End Sub

End Class
