' Draws two layers of one printed page onto the Graphics of a PrintPageEventArgs. PrintLayer14_1
' lays down the fixed form: horizontal rules, four check boxes and Japanese label text.
' PrintDataLayer18 writes the values held in Layer18 at their positions, using PrintFontSize and
' PrintFontBold. Both place every item as a millimetre offset from the shared posx and posy
' origin, so moving that origin shifts the whole layer together.
Option Strict Off
Option Explicit On


Partial Public Class PrintForm13
	Inherits System.Windows.Forms.Form
	
	'印刷開始位置（ｍｍ）
	
	'レイヤー１４の印刷
	Private Sub PrintLayer14_1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		
		'罫線の描画
		DrawKeisen(e, posx, posy + 5.5, 3, xmax)
		' Each rule sits 4 mm above the next section heading and so separates the sections, e.g.
		' rule at 41.4 and heading 5 at 45.4. The last rule at 155.6 closes the section under
		' heading 10.
		DrawKeisen(e, posx, posy + 41.4, 3, xmax)
		DrawKeisen(e, posx, posy + 68.5, 3, xmax)
		DrawKeisen(e, posx, posy + 108.8, 3, xmax)
		DrawKeisen(e, posx, posy + 118.3, 3, xmax)
		DrawKeisen(e, posx, posy + 127.8, 3, xmax)
		DrawKeisen(e, posx, posy + 146.1, 3, xmax)
		DrawKeisen(e, posx, posy + 155.6, 3, xmax)
		
		'チェックボックスの描画
		DrawCheckBox(e, posx + 38.5, posy + 85.7)
		' The boxes share the 85.7 row of the construction-type item and each sits 3.5 mm left of
		' its label, e.g. box at 38.5 and 新築 at 42, box at 78 and その他 at 81.5.
		DrawCheckBox(e, posx + 51.5, posy + 85.7)
		DrawCheckBox(e, posx + 64.5, posy + 85.7)
		DrawCheckBox(e, posx + 78, posy + 85.7)
		
		'文字の描画
		
		'１４－１
		DrawStr(e, "【4.工事施工者】", posx, posy + 9.5, 9, 1)
		' Sub-item rows step down 4.4 mm and are indented 7 mm from the section heading. After
		' 18.3 the next row is 27.1, not 22.7, so one line is left blank.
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
		
		'１４－２
		DrawStr(e, "【5.敷地の位置】", posx, posy + 45.4, 9, 1)
		DrawStr(e, "【ｲ.地名地番】", posx + 7, posy + 49.8, 9, 1)
		DrawStr(e, "【ﾛ.住居表示】", posx + 7, posy + 54.2, 9, 1)
		DrawStr(e, "【ﾊ.用途地域】", posx + 7, posy + 58.6, 9, 1)
		DrawStr(e, "【ﾆ.その他の区域又は地区】", posx + 7, posy + 63, 9, 1)
		
		'１４－３
		DrawStr(e, "【6.工作物の概要】", posx, posy + 72.5, 9, 1)
		DrawStr(e, "【ｲ.用途】", posx + 7, posy + 76.9, 9, 1)
		DrawStr(e, "(区分", posx + 38.5, posy + 76.9, 9, 1)
		DrawStr(e, ")", posx + 68, posy + 76.9, 9, 1)
		
		DrawStr(e, "【ﾛ.高さ】", posx + 7, posy + 81.3, 9, 1)
		
		DrawStr(e, "【ﾊ.工事種別】", posx + 7, posy + 85.7, 9, 1)
		DrawStr(e, "新築", posx + 42, posy + 85.7, 9, 1)
		DrawStr(e, "増築", posx + 55, posy + 85.7, 9, 1)
		DrawStr(e, "改築", posx + 68, posy + 85.7, 9, 1)
		DrawStr(e, "その他", posx + 81.5, posy + 85.7, 9, 1)
		DrawStr(e, "(", posx + 95, posy + 85.7, 9, 1)
		DrawStr(e, ")", posx + 125, posy + 85.7, 9, 1)
		' These bracketed columns start at x 39, 72.5 and 106. The two rows below reuse the same x
		' values so their values line up under the same three headings.
		DrawStr(e, "(申請部分", posx + 39, posy + 90.1, 9, 1)
		DrawStr(e, ")", posx + 68.5, posy + 90.1, 9, 1)
		DrawStr(e, "(申請以外の部分", posx + 72.5, posy + 90.1, 9, 1)
		DrawStr(e, ")", posx + 102, posy + 90.1, 9, 1)
		DrawStr(e, "(合計", posx + 106, posy + 90.1, 9, 1)
		DrawStr(e, ")", posx + 135.5, posy + 90.1, 9, 1)
		
		
		DrawStr(e, "【ﾆ.築造面積】", posx + 7, posy + 94.5, 9, 1)
		DrawStr(e, "(", posx + 39, posy + 94.5, 9, 1)
		DrawStr(e, ")", posx + 68.5, posy + 94.5, 9, 1)
		DrawStr(e, "(", posx + 72.5, posy + 94.5, 9, 1)
		DrawStr(e, ")", posx + 102, posy + 94.5, 9, 1)
		DrawStr(e, "(", posx + 106, posy + 94.5, 9, 1)
		DrawStr(e, ")", posx + 135.5, posy + 94.5, 9, 1)
		
		DrawStr(e, "【ﾎ.工作物の数】", posx + 7, posy + 98.9, 9, 1)
		DrawStr(e, "(", posx + 39, posy + 98.9, 9, 1)
		DrawStr(e, ")", posx + 68.5, posy + 98.9, 9, 1)
		DrawStr(e, "(", posx + 72.5, posy + 98.9, 9, 1)
		DrawStr(e, ")", posx + 102, posy + 98.9, 9, 1)
		DrawStr(e, "(", posx + 106, posy + 98.9, 9, 1)
		DrawStr(e, ")", posx + 135.5, posy + 98.9, 9, 1)
		
		DrawStr(e, "【ﾍ.その他必要な事項】", posx + 7, posy + 103.3, 9, 1)
		
		'１４－４
		DrawStr(e, "【7.工事着手予定年月日】", posx, posy + 112.8, 9, 1)
		' The date labels use the same x values as the completion date row below, so the two rows
		' line up.
		DrawStr(e, "平成", posx + 48.5, posy + 112.8, 9, 1)
		DrawStr(e, "年", posx + 61.5, posy + 112.8, 9, 1)
		DrawStr(e, "月", posx + 71.5, posy + 112.8, 9, 1)
		DrawStr(e, "日", posx + 81.5, posy + 112.8, 9, 1)
		
		'１４－５
		DrawStr(e, "【8.工事完了予定年月日】", posx, posy + 122.3, 9, 1)
		DrawStr(e, "平成", posx + 48.5, posy + 122.3, 9, 1)
		DrawStr(e, "年", posx + 61.5, posy + 122.3, 9, 1)
		DrawStr(e, "月", posx + 71.5, posy + 122.3, 9, 1)
		DrawStr(e, "日", posx + 81.5, posy + 122.3, 9, 1)
		
		'１４－６
		DrawStr(e, "【9.特定工程工事終了予定年月日】", posx, posy + 131.8, 9, 1)
		DrawStr(e, "(特定工程)", posx + 100, posy + 131.8, 9, 1)
		' The specified-process date is printed twice, on rows 4.4 mm apart, each with its own
		' round number, date and bracketed field.
		DrawStr(e, "(第", posx + 9.5, posy + 136.2, 9, 1)
		DrawStr(e, "回)", posx + 18, posy + 136.2, 9, 1)
		DrawStr(e, "平成", posx + 25.5, posy + 136.2, 9, 1)
		DrawStr(e, "年", posx + 40.5, posy + 136.2, 9, 1)
		DrawStr(e, "月", posx + 52, posy + 136.2, 9, 1)
		DrawStr(e, "日", posx + 63.5, posy + 136.2, 9, 1)
		DrawStr(e, "(", posx + 72.5, posy + 136.2, 9, 1)
		DrawStr(e, ")", posx + 140.5, posy + 136.2, 9, 1)
		
		DrawStr(e, "(第", posx + 9.5, posy + 140.6, 9, 1)
		DrawStr(e, "回)", posx + 18, posy + 140.6, 9, 1)
		DrawStr(e, "平成", posx + 25.5, posy + 140.6, 9, 1)
		DrawStr(e, "年", posx + 40.5, posy + 140.6, 9, 1)
		DrawStr(e, "月", posx + 52, posy + 140.6, 9, 1)
		DrawStr(e, "日", posx + 63.5, posy + 140.6, 9, 1)
		DrawStr(e, "(", posx + 72.5, posy + 140.6, 9, 1)
		DrawStr(e, ")", posx + 140.5, posy + 140.6, 9, 1)
		
		
		
		'１４－７
		DrawStr(e, "【10.許可等】", posx, posy + 150.1, 9, 1)
		
	End Sub
	
	
	'レイヤー１８の印刷
	Private Sub PrintDataLayer18(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		
		' xx holds the left edge of the note lines, and d holds the baseline shared by the three
		' parts of each date.
		Dim xx As Single
		Dim d As Single
		Dim notMax As String
		Dim notOther As String
		
		
		'１15番目　建築主事等の記名押印
		DrawStr(e, Layer18.Director, posx + 62, posy + 75, PrintFontSize, PrintFontBold)
		
		'１16番目　許可等年月日
		d = posy + 85
		' Each date part is drawn only when it is non-empty. It is right-aligned at its x, 11 mm
		' apart, so values of different lengths end at the same point.
		If Layer18.PassesYear <> "" Then
			DrawRightStr(e, Layer18.PassesYear, posx + 113.5, d, PrintFontSize, PrintFontBold)
		End If
		If Layer18.PassesMonth <> "" Then
			DrawRightStr(e, Layer18.PassesMonth, posx + 124.5, d, PrintFontSize, PrintFontBold)
		End If
		If Layer18.PassesDay <> "" Then
			DrawRightStr(e, Layer18.PassesDay, posx + 135.5, d, PrintFontSize, PrintFontBold)
		End If
		
		'１17番目　建築主の氏名
		DrawStr(e, Layer18.Applicant, posx + 33, posy + 100.8, PrintFontSize, PrintFontBold)
		
		'１18番目　建築主の氏名
		DrawStr(e, Layer18.Applicant2, posx + 33, posy + 105.8, PrintFontSize, PrintFontBold)
		
		'１19番目　工事施工者の番号
		DrawPositionStr(e, Layer18.BondNumber, posx + 56, posy + 126, 32, PrintFontSize, PrintFontBold)
		
		'１20番目　工事施工者の許可等年月日
		d = posy + 131
		' The construction company's permit date follows the same skip-if-empty, right-aligned
		' pattern, with parts at x 65.5, 77 and 88.
		If Layer18.BondDateYear <> "" Then
			DrawRightStr(e, Layer18.BondDateYear, posx + 65.5, d, PrintFontSize, PrintFontBold)
		End If
		If Layer18.BondDateMonth <> "" Then
			DrawRightStr(e, Layer18.BondDateMonth, posx + 77, d, PrintFontSize, PrintFontBold)
		End If
		If Layer18.BondDateDay <> "" Then
			DrawRightStr(e, Layer18.BondDateDay, posx + 88, d, PrintFontSize, PrintFontBold)
		End If
		
		
		'１21番目　工事施工者の氏名（法人の場合）
		DrawStr(e, Layer18.BonderName, posx + 50, posy + 136, PrintFontSize, PrintFontBold)
		
		
		'１22番目　備考
		xx = posx + 40
		' The note is split after its 30th character. A 45-character note prints 30 characters at
		' posy+141 and the remaining 15 at posy+144. A note of 30 characters or fewer leaves
		' notOther empty.
		notMax = Layer18.BondNote
		If Len(notMax) > 30 Then
			notOther = Mid(Layer18.BondNote, 31)
			notMax = Microsoft.VisualBasic.Left(Layer18.BondNote, 30)
		Else
			notOther = ""
		End If
		DrawStr(e, notMax, xx, posy + 141, PrintFontSize, PrintFontBold)
		' The second line is 3 mm below the first and prints the whole remainder, however long it
		' is.
		DrawStr(e, notOther, xx, posy + 144, PrintFontSize, PrintFontBold)
		
	End Sub
	
End Class
